Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.hi_iucd.FrmIUCD
        End Sub
    End Class
End Namespace
