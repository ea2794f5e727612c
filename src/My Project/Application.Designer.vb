Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.File_Renamer.Rename_Files
        End Sub
    End Class
End Namespace
