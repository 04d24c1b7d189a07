''' <summary>
''' Console entry point that reads the command line and takes the second space-separated word as a
''' count clamped to 1 through 1,000,000. It then prints that many names for the first recognized
''' switch, testing switches in a fixed order.
''' </summary>
Public Module clsStartup

Public Sub Main()
    Dim lngNamesToGen As Integer
    Dim strTemp As String
    Dim lngCounter As Integer
    Dim lngGender As Integer
    Dim strMulti As String

    strTemp = Trim(Command)
    If strTemp = "" Then

        Exit Sub
    End If

    strTemp = I(Command)

    strMulti = "1"
    lngCounter = 0

    lngNamesToGen = 0
    ' Repeated so that a switch typed with spaces after its hyphen, such as "-  name", is joined
    ' back together before matching.
    strTemp = ReplaceAnyCase(strTemp, "- ", "-")
    strTemp = ReplaceAnyCase(strTemp, "- ", "-")
    strTemp = ReplaceAnyCase(strTemp, "- ", "-")
    strTemp = Trim(strTemp)
    If InStr(strTemp, " ") > 0 Then
        strMulti = Get_Part(strTemp, " ", 2)


        ' A count that is non-numeric or below one falls back to 1, so both "-name abc" and "-name
        ' 0" print one name.
        If IsNumeric(strMulti) = False Then strMulti = "1"
        If Val(strMulti) < 1 Then strMulti = "1"
        If Val(strMulti) > 1000000 Then strMulti = "1000000"

    End If

    lngNamesToGen = Val(strMulti)

    Randomize()
    If IS_TRIAL_VERSION = True Then
        Console.WriteLine("Running in Demo Mode (Limit 10 names)")
        If lngNamesToGen > 10 Then lngNamesToGen = 10
    End If


    ' The first-name switches are tested before "-female" and "-male" because "-femalefirst"
    ' contains "-female" and "-malefirst" contains "-male", and would otherwise print full names.
    If InStr(strTemp, "-femalefirst") > 0 Then
        For lngCounter = 1 To lngNamesToGen
            Console.WriteLine(basNames.FemaleFirstName())
        Next
        Exit Sub
    End If
    If InStr(strTemp, "-malefirst") > 0 Then
        For lngCounter = 1 To lngNamesToGen
            Console.WriteLine(basNames.MaleFirstName())
        Next
        Exit Sub
    End If
    If InStr(strTemp, "-name") > 0 Then
        lngGender = 0

        For lngCounter = 1 To lngNamesToGen
            ' This gives 0 or 1 with about even odds: 1 picks a female first name and 0 a male
            ' one.
            lngGender = Int(Rnd() * 2)
            If lngGender = 1 Then
                Console.WriteLine(basNames.FemaleFirstName() & " " & basNames.LastName())
            Else
                Console.WriteLine(basNames.MaleFirstName() & " " & basNames.LastName())
            End If

        Next
        Exit Sub
    End If
    If InStr(strTemp, "-female") > 0 Then

        For lngCounter = 1 To lngNamesToGen
            Console.WriteLine(basNames.FemaleFirstName() & " " & basNames.LastName())
        Next
        Exit Sub
    End If
    If InStr(strTemp, "-male") > 0 Then

        For lngCounter = 1 To lngNamesToGen
            Console.WriteLine(basNames.MaleFirstName() & " " & basNames.LastName())
        Next
        Exit Sub
    End If
    If InStr(strTemp, "-surname") > 0 Then

        For lngCounter = 1 To lngNamesToGen
            Console.WriteLine(basNames.LastName())
        Next
        Exit Sub
    End If


End Sub


End Module
