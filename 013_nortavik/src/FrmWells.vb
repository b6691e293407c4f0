''' <summary>
''' Totals a Wells score from the form's ticked check boxes, each adding the whole number held in
''' its Tag, and passes the total and each answer to FrmDVT. Ticking or unticking any of the ten
''' boxes recalculates, and the record button copies the results.
''' </summary>
Public Class FrmWells
    Public WellsScore As Integer

    ''' <summary>
    ''' Starts from zero on each call, so unticking a box lowers the total; only controls placed
    ''' directly on the form are counted.
    ''' </summary>
    Private Sub Calc_Wells()
        WellsScore = 0
        Dim ctl As Control
        For Each ctl In Controls
            If TypeOf (ctl) Is CheckBox Then
                Dim chk As CheckBox = CType(ctl, CheckBox)
                If chk.Checked = True Then
                    ' Tag is converted to Integer here; e.g. ticked boxes tagged 1, 1 and -2 total
                    ' 0.
                    WellsScore += chk.Tag
                End If
            End If
        Next
        TxtScore.Text = WellsScore
    End Sub
    Private Sub BtnRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRecord.Click
        ' An empty total records nothing, but the dialog still closes.
        If TxtScore.Text <> "" Then
            ' Marks the Wells item as recorded on FrmDVT and shows the same total there.
            FrmDVT.RCWells.Value = 1
            FrmDVT.RCWells.vText = TxtScore.Text
            FrmDVT.Score = TxtScore.Text
            ' A new recording replaces the answers of an earlier one.
            FrmDVT.A1 = 0 : FrmDVT.A2 = 0 : FrmDVT.A3 = 0 : FrmDVT.A4 = 0 : FrmDVT.A5 = 0 : FrmDVT.A6 = 0 : FrmDVT.A7 = 0 : FrmDVT.A8 = 0 : FrmDVT.A9 = 0 : FrmDVT.A10 = 0
            If ChkQ1.Checked = True Then FrmDVT.A1 = 1
            If ChkQ2.Checked = True Then FrmDVT.A2 = 1
            If ChkQ3.Checked = True Then FrmDVT.A3 = 1
            If ChkQ4.Checked = True Then FrmDVT.A4 = 1
            If ChkQ5.Checked = True Then FrmDVT.A5 = 1
            If ChkQ6.Checked = True Then FrmDVT.A6 = 1
            If ChkQ7.Checked = True Then FrmDVT.A7 = 1
            If ChkQ8.Checked = True Then FrmDVT.A8 = 1
            If ChkQ9.Checked = True Then FrmDVT.A9 = 1
            ' The tenth answer is stored as -2, while answers one to nine are stored as 1.
            If ChkQ10.Checked = True Then FrmDVT.A10 = -2
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' One handler serves all ten boxes, so any change refreshes the shown total.
    ''' </summary>
    Private Sub ChkQ1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkQ1.CheckedChanged, ChkQ2.CheckedChanged, ChkQ3.CheckedChanged, ChkQ4.CheckedChanged, ChkQ5.CheckedChanged, ChkQ6.CheckedChanged, ChkQ7.CheckedChanged, ChkQ8.CheckedChanged, ChkQ9.CheckedChanged, ChkQ10.CheckedChanged
        Calc_Wells()
    End Sub
End Class
