''' <summary>
''' Runs the console name generator as a separate process and checks its printed lines against the
''' basNames lists. In each case shown the first line is the trial notice, so tests skip it and
''' expect one line more than the names asked for.
''' </summary>
Public Class NameGeneratorTests

    Private Const DEMO_LINE As String = "Running in Demo Mode (Limit 10 names)"

    <Fact>
    Sub FemalePrintsFullFemaleNames()
        Dim output = RunProgram("namegenerator.exe", "-female 3")
        Assert.Equal(DEMO_LINE, output(0))
        Assert.Equal(4, output.Length)
        For Each line In output.Skip(1)
            AssertFullName(line, nFemale)
        Next
    End Sub

    ''' <summary>
    ''' The trial cap, the count clamp, the order of the switches, their case and "- name".
    ''' </summary>
    <Theory>
    <InlineData("-name 50", 10, "full")>
    <InlineData("-surname 0", 1, "surname")>
    <InlineData("-male many", 1, "male")>
    <InlineData("-femalefirst 2", 2, "femalefirst")>
    <InlineData("-malefirst 2", 2, "malefirst")>
    <InlineData("-SURNAME 2", 2, "surname")>
    <InlineData("-   name 2", 2, "full")>
    Sub SwitchesAndCounts(ByVal arguments As String, ByVal count As Integer, ByVal kind As String)
        Dim output = RunProgram("namegenerator.exe", arguments)
        Assert.Equal(DEMO_LINE, output(0))
        ' "-name 50" stops at the trial's 10, while "-surname 0" and the non-numeric "-male many"
        ' each give one name, so 2 lines.
        Assert.Equal(count + 1, output.Length)
        For Each line In output.Skip(1)
            Select Case kind
                Case "femalefirst"
                    Assert.Contains(LCase(line), nFemale)
                Case "malefirst"
                    Assert.Contains(LCase(line), nMale)
                Case "surname"
                    Assert.True(IsSurname(line), line)
                Case Else
                    ' A "full" name may begin with a male or a female first name.
                    AssertFullName(line, If(kind = "male", nMale, nMale.Concat(nFemale)))
            End Select
        Next
    End Sub

    ''' <summary>
    ''' A "First Last" line: the first name from firstNames, the rest a surname.
    ''' </summary>
    Private Shared Sub AssertFullName(ByVal line As String, ByVal firstNames As IEnumerable(Of String))
        Dim first = line.Split(" "c)(0)
        Assert.Contains(LCase(first), firstNames)
        ' All text after the first space is the surname, so "de luca" checks whole.
        Assert.True(IsSurname(line.Substring(first.Length + 1)), line)
    End Sub

    <Fact>
    Sub NoArgumentsPrintNothing()
        ' RunProgram drops empty lines, so an empty array means nothing visible was printed.
        Assert.Empty(RunProgram("namegenerator.exe", ""))
    End Sub

End Class
