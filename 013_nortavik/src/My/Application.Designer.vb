Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.nortavik.FrmDVT
        End Sub
    End Class
End Namespace
