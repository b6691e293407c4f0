Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.hi_learning_dis.FrmLearningDis
        End Sub
    End Class
End Namespace
