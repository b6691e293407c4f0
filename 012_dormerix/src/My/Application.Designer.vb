Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.dormerix.FrmDepression
        End Sub
    End Class
End Namespace
