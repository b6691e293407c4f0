Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.hi_AlcUsers.AlcUsers
        End Sub
    End Class
End Namespace
