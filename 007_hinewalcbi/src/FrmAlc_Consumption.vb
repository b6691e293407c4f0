''' <summary>
''' The patient's alcohol consumption, in units per week and per day, opened from the screening
''' frame of FrmAlc_BI. What is ticked here is filed with the template's entries on save.
''' </summary>
Public Class FrmAlc_Consumption

    Private Sub FrmAlc_Consumption_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        For Each rc As TalrivikDC.RCvalue In {RCWeekly, RCDaily}
            If Not FrmBlank.RcCollection.Contains(rc) Then FrmBlank.RcCollection.Add(rc)
            ' The summary's units rows show an entry's text, so the amount is written there too.
            rc.Extension = rc.vText & " " & rc.Units
        Next
    End Sub

End Class
