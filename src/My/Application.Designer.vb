Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.MIRENIX.Frm_main
        End Sub
    End Class
End Namespace
