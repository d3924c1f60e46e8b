Namespace My
    ' The program starts through My.Application, which opens the Interface Config dialog.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.RenviRio.Config_Site
        End Sub
    End Class
End Namespace
