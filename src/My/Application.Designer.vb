Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ZennoZo.frm_MENU
        End Sub
    End Class
End Namespace
