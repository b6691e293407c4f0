Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.dorladex.FrmAssessment
        End Sub
    End Class
End Namespace
