Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.renvidor.FrmPolypharmacy
        End Sub
    End Class
End Namespace
