Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.hi_minorinjury.FrmMinorInjury
        End Sub
    End Class
End Namespace
