Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.hi_new_alcbi.FrmAlc_BI
        End Sub
    End Class
End Namespace
