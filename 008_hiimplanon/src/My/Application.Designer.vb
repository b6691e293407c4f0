Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.hi_implanon.FrmImplanon
        End Sub
    End Class
End Namespace
