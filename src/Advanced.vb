''' <summary>
''' Shows command-line help: on load it concatenates usage text covering each switch with an example
''' call, a redirection example and the distribution-license address, then assigns it to RT.Text;
''' Button1 closes the form.
''' </summary>
Public Class Advanced

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Advanced_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Any error from the next line is ignored, so activation never raises one.
        On Error Resume Next

        ' This runs on every activation, not only at load, so the selection length is reset each
        ' time the form regains focus.
        RT.SelectionLength = 0
    End Sub

    Private Sub Advanced_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim S As String = ""

        S += "You can interface with this tool using a command line." & vbCrLf & vbCrLf
        S += "The following parameters are provided." & vbCrLf & vbCrLf
        S += "Replace 10 with the number of names you want to return." & vbCrLf & vbCrLf
        S += "-----------------------" & vbCrLf & vbCrLf
        ' Each switch gets a caption line and an indented example call, where 10 is the number of
        ' names to return.
        S += "Return Full Random Names:" & vbCrLf & "   namegenerator.exe -name 10" & vbCrLf & vbCrLf
        S += "Return Full Female Names:" & vbCrLf & "   namegenerator.exe -female 10" & vbCrLf & vbCrLf
        S += "Return Full Male Names:" & vbCrLf & "   namegenerator.exe -male 10" & vbCrLf & vbCrLf
        S += "Return Female First Names:" & vbCrLf & "   namegenerator.exe -femalefirst 10" & vbCrLf & vbCrLf
        S += "Return Male First Names:" & vbCrLf & "   namegenerator.exe -malefirst 10" & vbCrLf & vbCrLf
        S += "Return Surnames:" & vbCrLf & "   namegenerator.exe -surname 10" & vbCrLf & vbCrLf
        S += "-----------------------" & vbCrLf & vbCrLf
        S += "Output can also be redirected into files by using:" & vbCrLf & vbCrLf
        S += "   namegenerator.exe -name 100 > myfile.txt" & vbCrLf & vbCrLf
        S += "-----------------------" & vbCrLf & vbCrLf
        S += "Cheap distribution licenses are available at:" & vbCrLf & vbCrLf
        ' This address is built from APP_TAG in basOBRILIN, so it changes with that tag.
        S += DISTRIBUTION_LICENSE_URL() & vbCrLf & vbCrLf

        RT.Text = S
    End Sub

End Class
