Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.cyreza.FrmNPT
        End Sub
    End Class
End Namespace
