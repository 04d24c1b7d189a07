Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Bulk_Random_Name_Generator.MainForm
        End Sub
    End Class
End Namespace
