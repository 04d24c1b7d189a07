' Drives the main window of a bulk name generator. On load it lays out the header and footer,
' fills the amount choices and applies the trial limits from the imported module. The generate
' button asks for an output path and removes any existing file there. It then builds each name
' from the module's first-name and surname lists, optionally with a middle name, counter and
' random age, and writes one line per name. Say is the shared log: each stage posts a timestamped
' message to RESULTS and lets the window repaint during long runs. The output-type radio buttons
' choose both the save filter and the field separators.
Imports Bulk_Random_Name_Generator.basOBRILIN
Public Class MainForm
    Public TOTAL_RESULTS As Integer = 0

    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error Resume Next

        ' Layout and title must be set before the first log message, so INIT_OBRILIN runs ahead of
        ' Say.
        INIT_OBRILIN()

        Say("Ready.")

        AMT.Items.Add("10")
        AMT.Items.Add("100")
        AMT.Items.Add("500")
        AMT.Items.Add("1000")
        AMT.Items.Add("10000")
        AMT.Items.Add("50000")
        AMT.Items.Add("100000")
        ' Index 2 makes "500" the default amount; trial mode switches to index 0 ("10") below,
        ' matching the cap of 10 that Button2_Click enforces.
        AMT.SelectedIndex = 2

        If IS_TRIAL_VERSION Then
            AMT.SelectedIndex = 0
        End If

        ' Command() holds the arguments without the program path, trimmed, so an empty string
        ' means the form was started with no arguments.
        Dim STR As String = Trim(Command())

        If STR = "" Then
            'NO COMMAND LINE / FILE ASSOCIATION

        Else
            'COMMAND LINE
            Console.WriteLine()
            ' GetCommandLineArgs includes the executable path as its first element, unlike STR
            ' above; both are echoed to the console for comparison.
            Dim CMDARR() As String = Environment.GetCommandLineArgs()

            Console.WriteLine("CommandLine: {0}", Environment.CommandLine)
            Console.WriteLine("you typed: " + STR)

            Console.WriteLine("GetCommandLineArgs: {0}", String.Join(", ", CMDARR))

            End

            If InStr(I(STR), "-female") > 0 Then
                MsgBox("returning female name")
            Else
                If InStr(I(STR), "-male") > 0 Then
                    MsgBox("returning male name")
                End If
            End If


            Console.WriteLine("you typed: " + STR)

        End If



    End Sub

    Private Sub lblURL_Click(sender As Object, e As EventArgs) Handles lblURL.Click
        OPEN_ORDERING_URL()
    End Sub

    Private Sub ORDERBUTTON_Click(sender As Object, e As EventArgs) Handles ORDERBUTTON.Click
        OPEN_ORDERING_URL()
    End Sub

    Public Sub INIT_OBRILIN()
        'TitleBar
        On Error Resume Next

        ' The trial check below only toggles the order button and title, so it does not depend on
        ' Setup_Panel1 having finished.
        Setup_Panel1()


        If IS_TRIAL_VERSION = True Then
            ORDERBUTTON.Visible = True
            Me.Text = APP_NAME + " [Demo]"
        Else
            ORDERBUTTON.Visible = False
            Me.Text = APP_NAME
        End If

    End Sub

    Public Sub Setup_Panel1()
        ' Every edge margin in the layout derives from this value; for example, a client width of
        ' 600 gives Panel1 a width of 580 starting at x = 10.
        Dim BORDER As Integer = 10

        Panel1.Width = Me.ClientRectangle.Width - (BORDER * 2) : Panel1.Left = BORDER
        ' Panel1 is pinned to the bottom of the client area, sitting BORDER pixels above the
        ' bottom edge.
        Panel1.Top = Me.ClientRectangle.Height - Panel1.ClientRectangle.Height - BORDER

        lblCopyright.Text = "Copyright © ObriLin Software"
        lblCopyright.Left = BORDER
        lblURL.Left = Panel1.ClientRectangle.Width - lblURL.ClientRectangle.Width - BORDER

        ' Half the panel height minus half the label height centres each label vertically; a
        ' 30-pixel panel and a 14-pixel label give a top of 8.
        lblCopyright.Top = (Panel1.ClientRectangle.Height / 2) - (lblCopyright.ClientRectangle.Height / 2)
        lblURL.Top = (Panel1.ClientRectangle.Height / 2) - (lblURL.ClientRectangle.Height / 2)

        lblTITLE.Top = 7 : lblShortDesc.Top = lblTITLE.Bottom - 2

        lblTITLE.Text = APP_NAME
        lblShortDesc.Text = APP_SHORT_DESC
        ICO.Left = BORDER : ICO.Top = 3

        lblTITLE.Left = ICO.Right + 7
        lblShortDesc.Left = lblTITLE.Left + 1

        ORDERBUTTON.Top = (lblLine.ClientRectangle.Height / 2) - (ORDERBUTTON.ClientRectangle.Height / 2)
        ' The button's top offset is reused as its right margin, so its gap to the right edge
        ' equals its vertical inset within lblLine's height.
        ORDERBUTTON.Left = Me.ClientRectangle.Width - ORDERBUTTON.ClientRectangle.Width - ORDERBUTTON.Top

    End Sub

    Public Sub Say(s As String)
        On Error Resume Next
        RESULTS.Items.Insert(0, TimeOfDay.ToLongTimeString + " - " + s)

        Dim MAX_RESULTS As Integer = 1000

        ' Newest entries are inserted at the top, so index MAX_RESULTS is the oldest. With one
        ' insert per call, the list stays at 1000 entries.
        If RESULTS.Items.Count > MAX_RESULTS Then
            RESULTS.Items.RemoveAt(MAX_RESULTS)
        End If
        ' DoEvents lets the list repaint between calls, which is what makes the progress messages
        ' visible while the generation loop in Button2_Click is still running.
        Application.DoEvents()

    End Sub

    Private Sub RESULTS_DoubleClick(sender As Object, e As EventArgs) Handles RESULTS.DoubleClick
        ' Double-clicking the log opens the same options window as Button1, by raising that
        ' button's click.
        Button1.PerformClick()
    End Sub

    Private Sub RESULTS_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RESULTS.SelectedIndexChanged

    End Sub

    Private Sub chkRecursive_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub chkRecursive_ClientSizeChanged(sender As Object, e As EventArgs)


    End Sub

    Private Sub HScrollBar1_Scroll(sender As Object, e As ScrollEventArgs)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        On Error Resume Next

        'Advanced Options
        Dim NEWFORM As New Advanced()
        ' Show rather than ShowDialog, so the options window is modeless and each click opens
        ' another instance.
        NEWFORM.Show()

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Dim FILE_NAME As String = "C:\Users\User\Desktop\male-names\cis-surname.txt"

        Dim FILE_READER As System.IO.StreamReader

        FILE_READER = New System.IO.StreamReader(FILE_NAME)

        Dim ss As String = ""

        Do While FILE_READER.Peek <> -1
            ' Lines are joined with ">" after each one, so a file with lines "a" and "b" becomes
            ' "a>b>" with no line breaks.
            ss = ss + FILE_READER.ReadLine + ">"
        Loop
        FILE_READER.Close()

        ' The joined text is saved in the application's startup folder under the source file's own
        ' name.
        SaveTextToFile(ss, Application.StartupPath + "\" + Filename_Only(FILE_NAME), "", False, False)


    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        On Error Resume Next

        ' CSV is the fallback if neither radio button is checked; the same value later decides the
        ' separators between fields.
        Dim OUTPUT_TYPE As String = "csv"
        If rTXT.Checked Then OUTPUT_TYPE = "txt"
        If rCSV.Checked Then OUTPUT_TYPE = "csv"

        Select Case (OUTPUT_TYPE)
            Case "csv"
                SaveFileDialog1.Filter = "CSV Files|*.csv"
            Case "txt"
                SaveFileDialog1.Filter = "Text Files|*.txt"
        End Select

        SaveFileDialog1.FileName = ""

        If SaveFileDialog1.ShowDialog = DialogResult.OK Then
        Else
            Exit Sub
        End If

        Dim WRITE_PATH As String = SaveFileDialog1.FileName
        Dim WRITE_PATH_NAME_ONLY As String = Filename_Only(WRITE_PATH)


        ' The old file is removed first because every name is written to this path one line per
        ' call; the existence check below catches a file that could not be deleted.
        KillAFile(WRITE_PATH)


        Application.DoEvents()

        If IO.File.Exists(WRITE_PATH) = True Then
            MsgBox("Unable to overwrite file:" + vbCrLf + vbCrLf + WRITE_PATH + vbCrLf + vbCrLf + "It might still be open.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' Val reads the leading number and yields 0 for text it cannot read, so 0 passes the check
        ' below and the loop then writes no names.
        Dim AMOUNT As Integer = Val(AMT.Text)


        If AMOUNT < 0 Then
            MsgBox("Enter a valid amount of names to generate!", MsgBoxStyle.Information, "Notice")
            Exit Sub
        End If

        If IS_TRIAL_VERSION Then

            ' In trial mode the amount is clamped to 10; answering Yes opens the ordering page and
            ' cancels this export, while No continues with 10 names.
            If AMOUNT > 10 Then
                AMT.Text = 10
                AMOUNT = 10
                If MsgBox("Please upgrade to generate more names at once.", MsgBoxStyle.YesNo Or MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                    OPEN_ORDERING_URL()
                    Exit Sub
                End If
            End If
        End If

        Say("Generating Names...")


        ' Randomize seeds Rnd from the system timer, so repeated runs give different names.
        Randomize()
        Dim GENDER As Integer = 0
        Dim WHICH As Integer = 0

        Dim DO_AGE As Boolean = chkAge.Checked
        Dim age As Integer = 0

        Dim AGE_MIN As Integer = Int(age1.Text)
        ' One is added so the age range includes age2: with 18 and 30, Int(Rnd() * 13) + 18 yields
        ' 18 through 30.
        Dim AGE_MAX As Integer = Int(age2.Text) + 1

        If AGE_MIN < 0 Then
            AGE_MIN = 0
        End If

        If AGE_MAX < 0 Then
            AGE_MAX = 1
        End If

        Dim DO_COUNTER As Boolean = chkAddCounter.Checked
        Dim DO_CAPIT As Boolean = chkCapitalize.Checked

        Dim DO_SURNAMES As Boolean = chkSurname.Checked


        Dim DO_MIDDLE_INIT As Boolean = chkMiddle.Checked

        Dim GEN_MALES As Boolean = rMale.Checked
        Dim GEN_FEMALES As Boolean = rFemale.Checked


        Dim _FNAME As String = ""
        Dim _SNAME As String = ""
        Dim MIDDLE_NAME As String = ""

        Dim _LINE As String = ""

        Dim CNTR As Integer = 0

        For CNTR = 1 To AMOUNT

            _FNAME = ""
            _SNAME = ""
            MIDDLE_NAME = ""

            ' With neither gender selected, each name picks male or female at random before
            ' choosing a first name.
            If GEN_MALES = False And GEN_FEMALES = False Then

                'GEN FEM/MALE
                Do While Len(_FNAME) < 2
                    ' Rnd() is in [0, 1), so Int(Rnd() * 2) is 0 or 1; 1 picks the male list and 0
                    ' the female list, and the loop redraws while the name is shorter than two
                    ' characters.
                    GENDER = Int(Rnd() * 2)
                    If GENDER = 1 Then
                        WHICH = Int(Rnd() * nMale.Count)
                        _FNAME = nMale(WHICH)
                    Else
                        WHICH = Int(Rnd() * nFemale.Count)
                        _FNAME = nFemale(WHICH)
                    End If

                Loop
                If GENDER = 1 Then 'MALE
                    If DO_MIDDLE_INIT Then
                        ' MiddleName is passed True on each male path and False on each female
                        ' path, following the gender drawn or selected for the first name.
                        MIDDLE_NAME = MiddleName(True)
                    End If
                Else

                    If DO_MIDDLE_INIT Then
                        MIDDLE_NAME = MiddleName(False)
                    End If

                    'FEMALE
                End If

            Else

                If GEN_MALES Then
                    Do While Len(_FNAME) < 2
                        WHICH = Int(Rnd() * nMale.Count)
                        _FNAME = nMale(WHICH)
                    Loop

                    If DO_MIDDLE_INIT Then
                        MIDDLE_NAME = MiddleName(True)
                    End If
                Else
                    If GEN_FEMALES Then
                        Do While Len(_FNAME) < 2
                            WHICH = Int(Rnd() * nFemale.Count)
                            _FNAME = nFemale(WHICH)
                        Loop

                        If DO_MIDDLE_INIT Then
                            MIDDLE_NAME = MiddleName(False)
                        End If
                    Else

                    End If
                End If

            End If

            If DO_SURNAMES Then
                Do While Len(_SNAME) < 2
                    ' Int(Rnd() * 8) gives 0 through 7; 0 falls to Case Else, so each of the eight
                    ' surname lists has a one-in-eight chance of being used.
                    WHICH = Int(Rnd() * 8)
                    Select Case WHICH
                        Case 1
                            WHICH = Int(Rnd() * nSurnames1.Count)
                            _SNAME = nSurnames1(WHICH)
                        Case 2
                            WHICH = Int(Rnd() * nSurnames2.Count)
                            _SNAME = nSurnames2(WHICH)
                        Case 3
                            WHICH = Int(Rnd() * nSurnames3.Count)
                            _SNAME = nSurnames3(WHICH)
                        Case 4
                            WHICH = Int(Rnd() * nSurnames4.Count)
                            _SNAME = nSurnames4(WHICH)
                        Case 5
                            WHICH = Int(Rnd() * nSurnames5.Count)
                            _SNAME = nSurnames5(WHICH)
                        Case 6
                            WHICH = Int(Rnd() * nSurnames6.Count)
                            _SNAME = nSurnames6(WHICH)
                        Case 7
                            WHICH = Int(Rnd() * nSurnames7.Count)
                            _SNAME = nSurnames7(WHICH)
                        Case Else
                            WHICH = Int(Rnd() * nSurnames8.Count)
                            _SNAME = nSurnames8(WHICH)
                    End Select
                Loop
            End If

            _FNAME = I(_FNAME)
            _SNAME = I(_SNAME)
            If DO_CAPIT Then
                _FNAME = UCWords(_FNAME)
                _SNAME = UCWords(_SNAME)
            End If

            If OUTPUT_TYPE = "csv" Then
                ' The separate-columns option only counts in CSV mode; CheckStuff also disables it
                ' whenever CSV is not selected.
                If chkSeparate.Checked Then
                    If DO_MIDDLE_INIT Then
                        _LINE = _FNAME + ", " + MIDDLE_NAME + ", " + _SNAME

                    Else
                        _LINE = _FNAME + ", " + _SNAME
                    End If

                Else
                    If DO_MIDDLE_INIT Then
                        _LINE = _FNAME + " " + MIDDLE_NAME + " " + _SNAME

                    Else
                        _LINE = _FNAME + " " + _SNAME
                    End If


                End If
            Else
                If DO_MIDDLE_INIT Then
                    _LINE = _FNAME + " " + MIDDLE_NAME + " " + _SNAME

                Else
                    _LINE = _FNAME + " " + _SNAME
                End If
            End If

            If DO_COUNTER Then
                If OUTPUT_TYPE = "csv" Then
                    ' The counter goes in front of the name and the age after it, so with CSV,
                    ' separate columns, a middle name, counter 3 and age 42 the line reads "3,
                    ' first, middle, surname, 42".
                    _LINE = CNTR & ", " & _LINE
                Else
                    _LINE = CNTR & " " & _LINE
                End If
            End If

            If DO_AGE Then
                age = (Int(Rnd() * (AGE_MAX - AGE_MIN)) + AGE_MIN)
                If OUTPUT_TYPE = "csv" Then
                    _LINE = _LINE & ", " & age
                Else
                    _LINE = _LINE & " " & age
                End If
            End If

            ' Progress is logged every 100 names, so an amount of 500 adds five progress messages.
            If CNTR Mod 100 = 0 Then
                Say(CNTR & " / " & AMOUNT)
            End If

            ' A failed write shows its message and stops the export before it is reported complete.
            If SaveTextToFile(_LINE + vbCrLf, WRITE_PATH, "", True, True) = False Then Exit Sub


        Next
        Say("All names have been generated. " & AMOUNT & " names.")

        Say("Operation Complete.")

        If chkOpen.Checked = True Then
            ' OpenURL is given the written file's path, so when chkOpen is ticked the finished
            ' file is opened right after the run.
            OpenURL(WRITE_PATH)
        End If


    End Sub


    Public Sub CheckStuff()

        On Error Resume Next

        ' Called from both radio-button handlers, so the option follows whichever output type ends
        ' up checked.
        chkSeparate.Enabled = rCSV.Checked

    End Sub
    Private Sub rTXT_CheckedChanged(sender As Object, e As EventArgs) Handles rTXT.CheckedChanged
        CheckStuff()
    End Sub

    Private Sub rCSV_CheckedChanged(sender As Object, e As EventArgs) Handles rCSV.CheckedChanged
        CheckStuff()
    End Sub

    Private Sub chkAge_CheckedChanged(sender As Object, e As EventArgs) Handles chkAge.CheckedChanged

        age1.Enabled = chkAge.Checked
        age2.Enabled = chkAge.Checked

    End Sub


End Class
