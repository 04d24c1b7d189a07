Module basFunctions

    ''' <summary>
    ''' The text in lower case, so switch words and names compare alike whatever their case.
    ''' </summary>
    Public Function I(ByVal strText As String) As String
        Return LCase(strText)
    End Function

    Public Function ReplaceAnyCase(ByVal strText As String, ByVal strFind As String, ByVal strReplacement As String) As String
        Return Replace(strText, strFind, strReplacement, 1, -1, CompareMethod.Text)
    End Function

    ''' <summary>
    ''' The lngPart-th piece of strText split on strDelimiter, counted from 1.
    ''' </summary>
    Public Function Get_Part(ByVal strText As String, ByVal strDelimiter As String, ByVal lngPart As Integer) As String
        Return Split(strText, strDelimiter)(lngPart - 1)
    End Function

    ''' <summary>
    ''' The first letter of each word in upper case.
    ''' </summary>
    Public Function UCWords(ByVal strText As String) As String
        Return StrConv(strText, VbStrConv.ProperCase)
    End Function

    ''' <summary>
    ''' Opens a web address or a file with the desktop's default program. On Unix this is xdg-open.
    ''' </summary>
    Public Sub OpenURL(ByVal strTarget As String)
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            Process.Start(New ProcessStartInfo("xdg-open", Chr(34) & strTarget & Chr(34)) With {.UseShellExecute = False})
        Else
            Process.Start(strTarget)
        End If
    End Sub

    ''' <summary>
    ''' Writes strData to strPath, after what the file holds when blnAppend is True. A failure puts
    ''' its message into strErrInfo, and also shows it when blnShowError is True.
    ''' </summary>
    Public Function SaveTextToFile(ByVal strData As String, ByVal strPath As String, ByRef strErrInfo As String, ByVal blnAppend As Boolean, ByVal blnShowError As Boolean) As Boolean
        Try
            If blnAppend Then
                IO.File.AppendAllText(strPath, strData)
            Else
                IO.File.WriteAllText(strPath, strData)
            End If
            Return True
        Catch ex As Exception
            strErrInfo = ex.Message
            If blnShowError Then MsgBox(strErrInfo, MsgBoxStyle.Critical)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The file name after the last \ or /.
    ''' </summary>
    Public Function Filename_Only(ByVal strPath As String) As String
        Return Mid(strPath, InStrRev(Replace(strPath, "/", "\"), "\") + 1)
    End Function

    Public Sub KillAFile(ByVal strPath As String)
        ' A failure is silent: the caller checks afterwards that the file is gone.
        On Error Resume Next
        IO.File.Delete(strPath)
    End Sub

End Module
