Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.sellarel.FrmMinorSurgery
        End Sub
    End Class
End Namespace
