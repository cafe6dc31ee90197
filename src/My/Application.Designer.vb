Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.TelvoNix.frmInstall
        End Sub
    End Class
End Namespace
