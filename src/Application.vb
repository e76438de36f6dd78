Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            ' Starts the program with frmMain, the project editor, as main form.
            Me.MainForm = Global.DratInstaller.frmMain
        End Sub
    End Class
End Namespace
