Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.BC2Launcher.frmMain
        End Sub
    End Class
End Namespace
