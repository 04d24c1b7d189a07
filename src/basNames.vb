' Generates random names by indexing public string arrays: first and middle names come from the
' male or female list, and surnames from eight separate lists. The arrays must be filled before
' any property is read. Every getter keeps drawing until it finds an entry at least two characters
' long and returns that entry passed through UCWords.
Partial Module basNames
Public nMale() As String
Public nFemale() As String
Public nSurnames1() As String
Public nSurnames2() As String
Public nSurnames3() As String
Public nSurnames4() As String
Public nSurnames5() As String
Public nSurnames6() As String
Public nSurnames7() As String
Public nSurnames8() As String

Public ReadOnly Property FemaleFirstName() As String
    Get
        Dim strName As String
        Dim lngDataPos As Integer

        strName = ""
        lngDataPos = 0

        ' Entries shorter than two characters, including empty ones, are skipped by drawing again.
        Do While Len(strName) < 2
            ' Rnd returns a value from 0 up to but not including 1, so with 300 names a draw of
            ' 0.999 gives index 299 and never passes the end.
            lngDataPos = Int(Rnd() * nFemale.Count)
            strName = nFemale(lngDataPos)
        Loop


        FemaleFirstName = UCWords(strName)
    End Get
End Property

Public ReadOnly Property MaleFirstName() As String
    Get
        Dim strName As String
        Dim lngDataPos As Integer

        strName = ""
        lngDataPos = 0

        Do While Len(strName) < 2
            lngDataPos = Int(Rnd() * nMale.Count)
            strName = nMale(lngDataPos)
        Loop


        MaleFirstName = UCWords(strName)
    End Get
End Property

Public ReadOnly Property MiddleName(ByVal isMale As Boolean) As String
    Get
        Dim strName As String
        Dim lngDataPos As Integer

        strName = ""
        lngDataPos = 0

        ' True draws from the male first-name list and anything else from the female list, so a
        ' middle name is a second first name of the chosen gender.
        Do While Len(strName) < 2
            Select Case isMale
                Case True
                    lngDataPos = Int(Rnd() * nMale.Count)
                    strName = nMale(lngDataPos)
                Case Else
                    lngDataPos = Int(Rnd() * nFemale.Count)
                    strName = nFemale(lngDataPos)
            End Select
        Loop


        MiddleName = UCWords(strName)
    End Get
End Property

Public ReadOnly Property LastName() As String
    Get
        Dim strName As String
        Dim lngDataPos As Integer
        Dim lngType As Integer

        strName = ""
        lngDataPos = 0

        Randomize()

        Do While Len(strName) < 2
            ' This yields 0 to 7. Values 1 to 7 select lists one to seven, and 0 falls to Case
            ' Else and list eight, so each list has a one-in-eight chance per draw whatever its
            ' length.
            lngType = Int(Rnd() * 8)
            Select Case lngType

                Case 1
                    lngDataPos = Int(Rnd() * nSurnames1.Count)
                    strName = nSurnames1(lngDataPos)
                Case 2
                    lngDataPos = Int(Rnd() * nSurnames2.Count)
                    strName = nSurnames2(lngDataPos)
                Case 3
                    lngDataPos = Int(Rnd() * nSurnames3.Count)
                    strName = nSurnames3(lngDataPos)
                Case 4
                    lngDataPos = Int(Rnd() * nSurnames4.Count)
                    strName = nSurnames4(lngDataPos)
                Case 5
                    lngDataPos = Int(Rnd() * nSurnames5.Count)
                    strName = nSurnames5(lngDataPos)
                Case 6
                    lngDataPos = Int(Rnd() * nSurnames6.Count)
                    strName = nSurnames6(lngDataPos)
                Case 7
                    lngDataPos = Int(Rnd() * nSurnames7.Count)
                    strName = nSurnames7(lngDataPos)
                Case Else
                    lngDataPos = Int(Rnd() * nSurnames8.Count)
                    strName = nSurnames8(lngDataPos)
            End Select
        Loop


        LastName = UCWords(strName)
    End Get
End Property
End Module
