''' <summary>
''' Drives the trial build's main window through its own controls and checks what each action shows,
''' writes and opens. WithMainForm gives each test that uses it a new shown form on a separate STA
''' thread, and Click answers the dialogs an action raises, in the order given. Opened reads one log
''' shared by all tests, so every test that checks it calls ClearOpened first, and the assembly's
''' no-parallel setting keeps runs from mixing entries. The last test instead starts the built
''' program with arguments and reads what it prints.
''' </summary>
Public Class MainFormTests

    ''' <summary>
    ''' Using disposes the form even when an assertion throws; OnUiThread then rethrows that failure
    ''' on the test's own thread.
    ''' </summary>
    Private Shared Sub WithMainForm(ByVal body As Action(Of MainForm))
        OnUiThread(Sub()
                       Using form As New MainForm()
                           form.Show()
                           body(form)
                       End Using
                   End Sub)
    End Sub

    <Fact>
    Sub StartShowsTheTrialWindow()
        WithMainForm(Sub(form)
                         Assert.Equal("Bulk Random Name Generator [Demo]", form.Text)
                         Assert.Equal(APP_NAME, form.lblTITLE.Text)
                         Assert.Equal(APP_SHORT_DESC, form.lblShortDesc.Text)
                         ' The amount box lists these choices in this order and starts on the
                         ' trial's limit of 10.
                         Assert.Equal({"10", "100", "500", "1000", "10000", "50000", "100000"}, form.AMT.Items.Cast(Of String)())
                         Assert.Equal("10", form.AMT.Text)
                         Assert.EndsWith(" - Ready.", form.RESULTS.Items(0))
                         Assert.True(form.ORDERBUTTON.Visible)
                     End Sub)
    End Sub

    <Fact>
    Sub ExportWritesTextNamesWithCounterAndAgeAndOpensTheFile()
        ' A new temp path per test, so a file left by another test cannot pass the Exists or
        ' ReadAllLines checks.
        Dim path = NewPath(".txt")
        ClearOpened()
        WithMainForm(Sub(form)
                         form.chkAge.Checked = True
                         ' The temp path contains "/", so Click types it into the save dialog and
                         ' presses Save; the later result message then sits above the earlier one.
                         Click(form.Button2, path)
                         Assert.EndsWith(" - Operation Complete.", form.RESULTS.Items(0))
                         Assert.EndsWith(" - All names have been generated. 10 names.", form.RESULTS.Items(1))
                     End Sub)
        Dim lines = IO.File.ReadAllLines(path)
        Assert.Equal(10, lines.Length)
        For n = 1 To 10
            ' With age on, a line reads counter, first name, surname, age. For "3 Anna De Luca 42"
            ' the words are 3, Anna, De, Luca, 42: Skip(2).Take(5 - 3) rejoins "De Luca", and the
            ' last word is the age.
            Dim words = lines(n - 1).Split(" "c)
            Assert.Equal(CStr(n), words(0))
            Assert.True(IsFirstName(words(1)), lines(n - 1))
            Assert.True(IsSurname(String.Join(" ", words.Skip(2).Take(words.Length - 3))), lines(n - 1))
            Assert.InRange(CInt(words.Last()), 18, 70)
        Next
        Assert.True(Opened(path))
    End Sub

    <Fact>
    Sub CsvSeparatesColumnsWithMiddleNameAndKeepsLowerCaseWithoutCapitalize()
        Dim path = NewPath(".csv")
        WithMainForm(Sub(form)
                         form.rCSV.Checked = True
                         form.chkSeparate.Checked = True
                         form.chkMiddle.Checked = True
                         form.chkCapitalize.Checked = False
                         form.chkOpen.Checked = False
                         Click(form.Button2, path)
                     End Sub)
        Dim lines = IO.File.ReadAllLines(path)
        Assert.Equal(10, lines.Length)
        For n = 1 To 10
            ' With separate columns and a middle name, each line splits into counter, first,
            ' middle and surname; a two-word surname stays one column because the split is on ",
            ' ".
            Dim columns = lines(n - 1).Split({", "}, StringSplitOptions.None)
            Assert.Equal(4, columns.Length)
            Assert.Equal(CStr(n), columns(0))
            Assert.Equal(LCase(columns(1)), columns(1))
            Assert.True(IsFirstName(columns(1)) And IsFirstName(columns(2)), lines(n - 1))
            Assert.Equal(LCase(columns(3)), columns(3))
            Assert.True(IsSurname(columns(3)), lines(n - 1))
        Next
    End Sub

    <Fact>
    Sub NegativeAmountGivesNoticeAndNoFile()
        Dim path = NewPath(".txt")
        WithMainForm(Sub(form)
                         form.AMT.Text = "-5"
                         ' The save dialog is answered first and the notice's OK last, so Last()
                         ' is the notice caption; no file may exist afterwards.
                         Assert.Equal("Notice", Click(form.Button2, path, "OK").Last())
                     End Sub)
        Assert.False(IO.File.Exists(path))
    End Sub

    <Theory>
    <InlineData("No", 10)>
    <InlineData("Yes", 0)>
    Sub TrialAsksToUpgradeAboveTenNames(ByVal answer As String, ByVal linesWritten As Integer)
        Dim path = NewPath(".txt")
        ClearOpened()
        WithMainForm(Sub(form)
                         form.AMT.Text = "50"
                         form.chkOpen.Checked = False
                         ' Answers go in order, the save path first and then the upgrade prompt.
                         ' Asking for 50 resets the amount to 10 either way; "No" writes ten
                         ' lines, "Yes" writes none and opens the order page.
                         Click(form.Button2, path, answer)
                         Assert.Equal("10", form.AMT.Text)
                     End Sub)
        Assert.Equal(linesWritten, If(IO.File.Exists(path), IO.File.ReadAllLines(path).Length, 0))
        Assert.Equal(answer = "Yes", Opened(ORDER_URL()))
    End Sub

    <Fact>
    Sub OptionsFollowOutputTypeAndAgeChoice()
        WithMainForm(Sub(form)
                         Assert.False(form.chkSeparate.Enabled)
                         form.rCSV.Checked = True
                         Assert.True(form.chkSeparate.Enabled)
                         form.rTXT.Checked = True
                         Assert.False(form.chkSeparate.Enabled)

                         Assert.False(form.age1.Enabled Or form.age2.Enabled)
                         form.chkAge.Checked = True
                         Assert.True(form.age1.Enabled And form.age2.Enabled)
                         form.chkAge.Checked = False
                         Assert.False(form.age1.Enabled Or form.age2.Enabled)
                     End Sub)
    End Sub

    <Fact>
    Sub AdvancedWindowShowsCommandLineHelpFromButtonAndResults()
        WithMainForm(Sub(form)
                         form.Button1.PerformClick()
                         ' Single both requires exactly one help window and fetches it.
                         Dim help = Application.OpenForms.OfType(Of Advanced)().Single()
                         For Each switch In {"-name", "-female", "-male", "-femalefirst", "-malefirst", "-surname"}
                             Assert.Contains("namegenerator.exe " & switch & " 10" & vbCrLf, help.RT.Text)
                         Next
                         Assert.EndsWith(DISTRIBUTION_LICENSE_URL() & vbCrLf & vbCrLf, help.RT.Text)
                         help.Button1.PerformClick()
                         Assert.Empty(Application.OpenForms.OfType(Of Advanced)())

                         ' Double-clicking the results list opens the same help window; closing it
                         ' keeps that window out of later tests.
                         RaiseMouse(form.RESULTS, "DoubleClick")
                         Application.OpenForms.OfType(Of Advanced)().Single().Close()
                     End Sub)
    End Sub

    <Fact>
    Sub BuyItNowAndAddressOpenTheOrderPage()
        WithMainForm(Sub(form)
                         Assert.Equal("https://vendor.example/order/bulk-random-name-generator", ORDER_URL())
                         ' The log is cleared before each action, so the label's check cannot pass
                         ' on the entry the button left.
                         ClearOpened()
                         form.ORDERBUTTON.PerformClick()
                         Assert.True(Opened(ORDER_URL()))
                         ClearOpened()
                         RaiseMouse(form.lblURL, "Click")
                         Assert.True(Opened(ORDER_URL()))
                     End Sub)
    End Sub

    <Fact>
    Sub StartedWithArgumentsPrintsThemAndEnds()
        Dim exitCode As Integer = -1
        ' Started with arguments, the program skips the window, prints three lines and exits with
        ' 0. The third line joins every argument with ", ", the program's own path first, hence
        ' the EndsWith checks.
        Dim output = RunProgram("BulkRandomNameGenerator.exe", "-female 3", exitCode)
        Assert.Equal(0, exitCode)
        Assert.Equal(3, output.Length)
        Assert.StartsWith("CommandLine: ", output(0))
        Assert.EndsWith("BulkRandomNameGenerator.exe -female 3", output(0))
        Assert.Equal("you typed: -female 3", output(1))
        Assert.EndsWith("BulkRandomNameGenerator.exe, -female, 3", output(2))
    End Sub

End Class
