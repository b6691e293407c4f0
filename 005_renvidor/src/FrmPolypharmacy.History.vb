' Builds the polypharmacy form's history views from the patient's clinical and prescribing tables.
' Show_History first keeps only clinical events with a fixed set of read codes, newest first,
' copying them into Histgrid and into the summary array GridArray3 through PopArray3. It then
' lists recent repeat prescriptions in DrugGrid without duplicates and runs RCChecks. After that
' it works out register status and key dates from the register codes and GridArray3. Finally it
' copies three blocks of GridArray3 into HistGridX, HistGridA and HistGridO.
Imports System.Data
Imports EscroDC
Partial Public Class FrmPolypharmacy
    Inherits EscroDC.FrmBlank

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Expects Main.ClinicalHistory and Main.PrescribingHistory to be loaded and the history grids
    ''' to be empty. Besides filling the grids, it sets form fields such as CareHome, CurrentlyOn,
    ''' onregdate, offregdate, PolyDate, ACPADate, ReviewDate, MedDate and AssessDate.
    ''' </summary>
    Private Sub Show_History()
        Dim CH As DataRow()
        ' The filter takes the exact codes in the IN list plus any code beginning with 22J, sorted
        ' newest start date first, so later rows in CH are older events.
        CH = Main.ClinicalHistory.Select("readcode in('8CMM.','8CMG.','9ke..','9e02.','69D9.','8B3V.','9g2..', '9b03.','13FX.','1R0..','1R1..', '8CG6.', " _
            & "'388i.','8B36.', '8BId.','66RZ.','66R1.','66R2.','66R5.','66R7.','9Q2Z.','8I24.','8I38.','8I66.','8I70.','8I25.','8I3E.','8I65.','8I71.','8I2R.','8I3d.','8I6N.','8I7A.'," _
            & "'8I2K.','8I3R.','8I6B.','8I72.','8I2b.','8I3n.','8I6a.','8I7J.','8I26.','8I36.','8I62.','8I73.','8I28.','8I3D.','8I64.','8I74.','8I2H.','8I3P.','8I6C.','8I75.', 'ZQ3T.') or readcode like '22J%'", "startdate desc")
        ' One ReadCodeEvent is reused for every row instead of creating one per row.
        Dim ThisEvent As New ReadCodeEvent

        Dim PresEvent As New PrescribingEvent
        Dim i As Short
        Dim z, o, y As Integer
        Dim gridrows As DataRow()
        Dim dgv As DataGridView
        For i = 0 To CH.GetUpperBound(0)
            ' Every field is reset before each row, so a null column in this row cannot keep a
            ' value left over from the previous row; 1800 is the "no date" marker.
            ThisEvent.StartDate = #1/1/1800#
            ThisEvent.DateRecorded = #1/1/1800#
            ThisEvent.ReadCode = ""
            ThisEvent.ReadCodeDescription = ""
            ThisEvent.ReadCodeMeaningExtension = ""
            If Not IsDBNull(CH(i)("StartDate")) Then
                ThisEvent.StartDate = CH(i)("StartDate")
            End If
            If Not IsDBNull(CH(i)("DateRecorded")) Then
                ThisEvent.DateRecorded = CH(i)("DateRecorded")
            End If
            If Not IsDBNull(CH(i)("ReadCode")) Then
                ThisEvent.ReadCode = CH(i)("ReadCode")
            End If
            If Not IsDBNull(CH(i)("ReadCodeDescription")) Then
                ThisEvent.ReadCodeDescription = CH(i)("ReadCodeDescription")
            End If
            If Not IsDBNull(CH(i)("ReadCodeMeaningExtension")) Then
                ThisEvent.ReadCodeMeaningExtension = CH(i)("ReadCodeMeaningExtension")
            End If
            ' A missing or pre-1900 start date takes DateRecorded instead; if both are null the
            ' event keeps the 1800 marker.
            If ThisEvent.StartDate < CDate("01 Jan 1900") Then ThisEvent.StartDate = ThisEvent.DateRecorded
            ' Codes shorter than five characters become ZZZZZ so the Substring(0, 5) calls below
            ' cannot throw; such codes then match none of the checks.
            If ThisEvent.ReadCode.Length < 5 Then ThisEvent.ReadCode = "ZZZZZ"
            ' Only the first five characters are compared, so a longer code such as 8B36.00 still
            ' counts as 8B36.
            If ThisEvent.ReadCode.Substring(0, 5) = "8B36." Then
                Histgrid.Rows.Add(ThisEvent.StartDate, ThisEvent.ReadCodeDescription, ThisEvent.ReadCodeMeaningExtension)
            End If
            If ThisEvent.ReadCode.Substring(0, 5) = "9Q2Z." Then
                Histgrid.Rows.Add(ThisEvent.StartDate, ThisEvent.ReadCodeDescription, ThisEvent.ReadCodeMeaningExtension)
            End If
            If ThisEvent.ReadCode.Substring(0, 5) = "8BId." Then
                Histgrid.Rows.Add(ThisEvent.StartDate, ThisEvent.ReadCodeDescription, ThisEvent.ReadCodeMeaningExtension)
            End If
            If ThisEvent.ReadCode.Substring(0, 5) = "66R1." Or ThisEvent.ReadCode.Substring(0, 5) = "66RZ." Then
                Histgrid.Rows.Add(ThisEvent.StartDate, ThisEvent.ReadCodeDescription, ThisEvent.ReadCodeMeaningExtension)
            End If
            If ThisEvent.ReadCode.Substring(0, 5) = "66R2." Then
                Histgrid.Rows.Add(ThisEvent.StartDate, ThisEvent.ReadCodeDescription, ThisEvent.ReadCodeMeaningExtension)
            End If
            If ThisEvent.ReadCode.Substring(0, 5) = "66R5." Or ThisEvent.ReadCode.Substring(0, 5) = "66R7." Then
                Histgrid.Rows.Add(ThisEvent.StartDate, ThisEvent.ReadCodeDescription, ThisEvent.ReadCodeMeaningExtension)
            End If
            If ThisEvent.ReadCode.Substring(0, 5) = "9b03." Or ThisEvent.ReadCode.Substring(0, 5) = "8CMM." Then
                Histgrid.Rows.Add(ThisEvent.StartDate, ThisEvent.ReadCodeDescription, ThisEvent.ReadCodeMeaningExtension)
            End If
            If ThisEvent.ReadCode.Substring(0, 5) = "388i." Or ThisEvent.ReadCode.Substring(0, 5) = "13FX." Then
                ' CareHome is only ever set to True here; a later row never clears it.
                If ThisEvent.ReadCode.Substring(0, 5) = "13FX." Then
                    CareHome = True
                    LblCareHome.Visible = True
                End If
                Histgrid.Rows.Add(ThisEvent.StartDate, ThisEvent.ReadCodeDescription, ThisEvent.ReadCodeMeaningExtension)
            End If
            If ThisEvent.ReadCode.Substring(0, 5) = "1R0.." Or ThisEvent.ReadCode.Substring(0, 5) = "1R1.." Then
                Histgrid.Rows.Add(ThisEvent.StartDate, ThisEvent.ReadCodeDescription, ThisEvent.ReadCodeMeaningExtension)
            End If
            If ThisEvent.ReadCode.Substring(0, 5) = "8CMG." Then
                Histgrid.Rows.Add(ThisEvent.StartDate, ThisEvent.ReadCodeDescription, ThisEvent.ReadCodeMeaningExtension)
            End If
            ' 22J is tested on its first three characters to mirror the LIKE '22J%' filter, so
            ' every death-related code variant lands in Histgrid.
            If ThisEvent.ReadCode.Substring(0, 3) = "22J" Or ThisEvent.ReadCode.Substring(0, 5) = "9g2.." Then
                Histgrid.Rows.Add(ThisEvent.StartDate, ThisEvent.ReadCodeDescription, ThisEvent.ReadCodeMeaningExtension)
            End If
            If ThisEvent.ReadCode.Substring(0, 5) = "8B3V." Or ThisEvent.ReadCode.Substring(0, 5) = "69D9." Or ThisEvent.ReadCode.Substring(0, 5) = "ZQ3T." Then
                Histgrid.Rows.Add(ThisEvent.StartDate, ThisEvent.ReadCodeDescription, ThisEvent.ReadCodeMeaningExtension)
            End If
            If ThisEvent.ReadCode.Substring(0, 5) = "9ke.." Or ThisEvent.ReadCode.Substring(0, 5) = "9e02." Then
                Histgrid.Rows.Add(ThisEvent.StartDate, ThisEvent.ReadCodeDescription, ThisEvent.ReadCodeMeaningExtension)
            End If
            If ThisEvent.ReadCode.Substring(0, 5) = "8I24." Or ThisEvent.ReadCode.Substring(0, 5) = "8I38." Or ThisEvent.ReadCode.Substring(0, 5) = "8I66." Or _
            ThisEvent.ReadCode.Substring(0, 5) = "8I70." Or ThisEvent.ReadCode.Substring(0, 5) = "8I25." Or ThisEvent.ReadCode.Substring(0, 5) = "8I3E." Or _
            ThisEvent.ReadCode.Substring(0, 5) = "8I65." Or ThisEvent.ReadCode.Substring(0, 5) = "8I71." Or ThisEvent.ReadCode.Substring(0, 5) = "8I2R." Or _
            ThisEvent.ReadCode.Substring(0, 5) = "8I3d." Or ThisEvent.ReadCode.Substring(0, 5) = "8I6N." Or ThisEvent.ReadCode.Substring(0, 5) = "8I7A." Or _
            ThisEvent.ReadCode.Substring(0, 5) = "8I2K." Or ThisEvent.ReadCode.Substring(0, 5) = "8I3R." Or ThisEvent.ReadCode.Substring(0, 5) = "8I6B." Or _
            ThisEvent.ReadCode.Substring(0, 5) = "8I72." Or ThisEvent.ReadCode.Substring(0, 5) = "8I2b." Or ThisEvent.ReadCode.Substring(0, 5) = "8I3n." Or _
            ThisEvent.ReadCode.Substring(0, 5) = "8I6a." Or ThisEvent.ReadCode.Substring(0, 5) = "8I7J." Or ThisEvent.ReadCode.Substring(0, 5) = "8I26." Or _
            ThisEvent.ReadCode.Substring(0, 5) = "8I36." Or ThisEvent.ReadCode.Substring(0, 5) = "8I62." Or ThisEvent.ReadCode.Substring(0, 5) = "8I73." Or _
            ThisEvent.ReadCode.Substring(0, 5) = "8I28." Or ThisEvent.ReadCode.Substring(0, 5) = "8I3D." Or ThisEvent.ReadCode.Substring(0, 5) = "8I64." Or _
            ThisEvent.ReadCode.Substring(0, 5) = "8I74." Or ThisEvent.ReadCode.Substring(0, 5) = "8I2H." Or ThisEvent.ReadCode.Substring(0, 5) = "8I3P." Or _
            ThisEvent.ReadCode.Substring(0, 5) = "8I6C." Or ThisEvent.ReadCode.Substring(0, 5) = "8I75." Then

                Histgrid.Rows.Add(ThisEvent.StartDate, ThisEvent.ReadCodeDescription, ThisEvent.ReadCodeMeaningExtension)
            End If
            ' Rows 0, 10 and 20 of GridArray3 hold the column captions for the three summary
            ' blocks. They are written inside the loop, so if no history rows match they are never
            ' set here.
            GridArray3(0, 0) = "Data" : GridArray3(0, 1) = "Date" : GridArray3(0, 2) = "Comments"
            ' Each call passes the target GridArray3 row, this event's code, the row label, the
            ' event date, the text for the comment column, and up to eight codes that the row
            ' accepts, with empty strings as unused slots.
            PopArray3(1, ThisEvent.ReadCode, "Polypharmacy Register", ThisEvent.StartDate, ThisEvent.ReadCodeMeaningExtension, "8B36.", "", "", "", "", "", "", "")
            PopArray3(2, ThisEvent.ReadCode, "Review", ThisEvent.StartDate, ThisEvent.ReadCodeMeaningExtension, "66R1.", "66RZ.", "", "", "", "", "", "")
            PopArray3(3, ThisEvent.ReadCode, "Consent to participate in local study", ThisEvent.StartDate, ThisEvent.ReadCodeMeaningExtension, "9Q2Z.", "", "", "", "", "", "", "")
            GridArray3(10, 0) = "Data" : GridArray3(10, 1) = "Date" : GridArray3(10, 2) = "Comments"
            PopArray3(11, ThisEvent.ReadCode, "ACPA completed", ThisEvent.StartDate, "", "9b03.", "8CMM.", "", "", "", "", "", "")
            ' Row 12 is fed by two codes with different comment sources: the description for 13FX
            ' and the meaning extension for 388i.
            PopArray3(12, ThisEvent.ReadCode, "Method of identification", ThisEvent.StartDate, ThisEvent.ReadCodeDescription, "13FX.", "", "", "", "", "", "", "")
            PopArray3(12, ThisEvent.ReadCode, "Method of identification", ThisEvent.StartDate, ThisEvent.ReadCodeMeaningExtension, "388i.", "", "", "", "", "", "", "")
            PopArray3(13, ThisEvent.ReadCode, "Review", ThisEvent.StartDate, "", "8CMG.", "", "", "", "", "", "", "")
            PopArray3(14, ThisEvent.ReadCode, "Resuscitation status", ThisEvent.StartDate, ThisEvent.ReadCodeDescription, "1R0..", "1R1..", "", "", "", "", "", "")
            ' Only the three-character prefix used in the select filter is passed here, not a full
            ' five-character code.
            PopArray3(15, ThisEvent.ReadCode, "Patient died", ThisEvent.StartDate, "", "22J", "", "", "", "", "", "", "")
            PopArray3(16, ThisEvent.ReadCode, "Significant event resolved", ThisEvent.StartDate, "", "9g2..", "", "", "", "", "", "", "")
            GridArray3(20, 0) = "Data" : GridArray3(20, 1) = "Date" : GridArray3(20, 2) = "Comments"
            ' 13FX feeds both row 12 and row 21, so one care-home event shows in two summary
            ' blocks.
            PopArray3(21, ThisEvent.ReadCode, "Lives in a care home", ThisEvent.StartDate, "", "13FX.", "", "", "", "", "", "", "")
            PopArray3(22, ThisEvent.ReadCode, "General medication review", ThisEvent.StartDate, ThisEvent.ReadCodeMeaningExtension, "8B3V.", "", "", "", "", "", "", "")
            PopArray3(23, ThisEvent.ReadCode, "Assessment completed", ThisEvent.StartDate, ThisEvent.ReadCodeMeaningExtension, "69D9.", "", "", "", "", "", "", "")
            PopArray3(24, ThisEvent.ReadCode, "Enhanced assessment completed", ThisEvent.StartDate, "", "ZQ3T.", "", "", "", "", "", "", "")
            PopArray3(26, ThisEvent.ReadCode, "Palliative care - E.S. admin", ThisEvent.StartDate, ThisEvent.ReadCodeMeaningExtension, "9ke..", "", "", "", "", "", "", "")
            PopArray3(27, ThisEvent.ReadCode, "Notif to prim care of pall care plan", ThisEvent.StartDate, ThisEvent.ReadCodeMeaningExtension, "9e02.", "", "", "", "", "", "", "")

        Next

        ' An empty filter returns every prescribing row, sorted newest first. Within each drug,
        ' the first row this loop sees is the most recent issue.
        CH = Main.PrescribingHistory.Select("", "date desc")

        For y = 0 To CH.GetUpperBound(0)
            ' The shared PrescribingEvent is reset for each row, in the same way as ThisEvent
            ' above.
            PresEvent.PDate = #1/1/1800#
            PresEvent.BNFChapter = ""
            PresEvent.DrugName = ""
            PresEvent.Acute = False
            PresEvent.Inactive = False
            If Not IsDBNull(CH(y)("Date")) Then
                PresEvent.PDate = CH(y)("Date")
            End If
            If Not IsDBNull(CH(y)("BNFChapter")) Then
                PresEvent.BNFChapter = CH(y)("BNFChapter")
            End If
            If Not IsDBNull(CH(y)("DrugName")) Then
                PresEvent.DrugName = CH(y)("DrugName")
            End If
            If Not IsDBNull(CH(y)("Acute")) Then
                PresEvent.Acute = CH(y)("Acute")
            End If
            If Not IsDBNull(CH(y)("Inactive")) Then
                PresEvent.Inactive = CH(y)("Inactive")
            End If
            ' Keeps repeat items only: not acute, not inactive, and issued within the last 183
            ' days or with no recorded date. For example, an item issued 200 days ago is skipped,
            ' while one issued 30 days ago is checked against DrugGrid.
            If (PresEvent.PDate >= Today.Date.AddDays(-183) Or PresEvent.PDate = #1/1/1800#) AndAlso (Not PresEvent.Acute And Not PresEvent.Inactive) Then
                Dim found As Boolean = False
                dgv = DrugGrid
                Dim drugname As String
                With dgv
                    For o = 0 To .Rows.Count - 1
                        drugname = ""
                        ' Moving CurrentCell on each row changes DrugGrid's current cell as a side
                        ' effect of the scan.
                        DrugGrid.CurrentCell = DrugGrid(0, o)
                        ' Each DrugGrid cell holds the date text, a space, then the drug name, as
                        ' written by the Rows.Add below. Removing the first 11 characters expects
                        ' that date text to be ten characters long.
                        drugname = CStr(DrugGrid.CurrentCell.Value).Remove(0, 11)
                        If PresEvent.DrugName = drugname Then
                            found = True
                        End If
                    Next
                End With
                ' Because the rows arrive newest first, the first qualifying issue of a drug is
                ' the one listed. Older repeats of the same name are skipped, so each drug name
                ' appears once.
                If found = False Then DrugGrid.Rows.Add(PresEvent.PDate & " " & PresEvent.DrugName)
            End If
        Next
        z = DrugGrid.RowCount
        ' More than ten listed items turns the label red; for example, 11 rows give red text.
        ' Nothing here sets the colour back.
        If z > 10 Then LblDrugCount.ForeColor = Color.Red
        LblDrugCount.Text = z & " repeat presciptions have been found."
        If z > 0 Then
            ' Selecting and then deselecting the first row leaves DrugGrid with no row
            ' highlighted.
            DrugGrid.Rows(0).Selected = True
            DrugGrid.Rows(0).Selected = False
        End If
        RCChecks()

        ' 8B36 rows mark additions to the register and 8BId rows mark removals; both are sorted
        ' newest first.
        CH = Main.ClinicalHistory.Select("readcode = '8B36.'", "startdate desc")
        gridrows = Main.ClinicalHistory.Select("readcode = '8BId.'", "startdate desc")
        If gridrows.Length > 0 Then
            ' offregdate becomes the date of the most recent 8BId event; with none, it keeps
            ' whatever value it already held.
            offregdate = Dated(gridrows(0))
        End If
        For Each GridRow As DataRow In CH
            ' A null startdate falls back to DateRecorded, as in the first loop.
            Dim RowDate As Date = Dated(GridRow)
            ' Because CH is sorted newest first, the first register entry older than the latest
            ' removal ends the loop, and every remaining entry is older still. For example, with
            ' entries on day 30 and day 10 and a removal on day 20, only the day-30 entry counts.
            If RowDate < offregdate Then
                Exit For
            Else
                CurrentlyOn = True
                ' onregdate ends up as the earliest register date on or after the last removal; a
                ' Date compared with Nothing tests against the default date value.
                If RowDate < onregdate Or onregdate = Nothing Then
                    onregdate = RowDate
                End If
            End If
        Next

        ' Column 1 of each GridArray3 row holds the event date as text, and an empty string means
        ' no matching event was found, so CDate is only tried on filled rows.
        If GridArray3(2, 1) <> "" Then
            PolyDate = CDate(GridArray3(2, 1))
        End If
        ' A recorded death or resolved event marks the matching check as Pass.
        If GridArray3(15, 1) <> "" Then ChangeStatus("Pass", RCDied, LblDefault)
        If GridArray3(16, 1) <> "" Then ChangeStatus("Pass", RCResolved, LblDefault)

        If GridArray3(11, 1) <> "" Then ACPADate = CDate(GridArray3(11, 1))
        If GridArray3(13, 1) <> "" Then
            ReviewDate = CDate(GridArray3(13, 1))
        End If
        If GridArray3(22, 1) <> "" Then MedDate = CDate(GridArray3(22, 1))
        If GridArray3(23, 1) <> "" Then
            AssessDate = CDate(GridArray3(23, 1))
        End If
        Dim j As Short
        ' Four rows are appended and then addressed from index 0, which expects HistGridX to start
        ' empty.
        For j = 0 To 3
            HistGridX.Rows.Add() : Next
        For j = 0 To 3
            With HistGridX
                ' The header row is coloured again on every pass; the result is the same as
                ' colouring it once.
                .CurrentCell = .Rows(0).Cells(0) : .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(1) : .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(2) : .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(3) : .CurrentCell.Style.BackColor = Color.LightSteelBlue
                ' Column 0 is left blank; the label, date and comment fill columns 1 to 3.
                .CurrentCell = .Rows(j).Cells(1)
                .CurrentCell.Value = GridArray3(j, 0)
                .CurrentCell = .Rows(j).Cells(2)
                .CurrentCell.Value = GridArray3(j, 1)
                .CurrentCell = .Rows(j).Cells(3)
                .CurrentCell.Value = GridArray3(j, 2)
            End With
        Next
        For j = 0 To 6
            HistGridA.Rows.Add() : Next
        For j = 0 To 6
            With HistGridA
                .CurrentCell = .Rows(0).Cells(0) : .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(1) : .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(2) : .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(3) : .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(j).Cells(1)
                ' HistGridA shows GridArray3 rows 10 to 16, so grid row j maps to array row j +
                ' 10.
                .CurrentCell.Value = GridArray3(j + 10, 0)
                .CurrentCell = .Rows(j).Cells(2)
                .CurrentCell.Value = GridArray3(j + 10, 1)
                .CurrentCell = .Rows(j).Cells(3)
                .CurrentCell.Value = GridArray3(j + 10, 2)
            End With
        Next
        For j = 0 To 7
            HistGridO.Rows.Add() : Next
        For j = 0 To 7
            With HistGridO
                .CurrentCell = .Rows(0).Cells(0) : .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(1) : .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(2) : .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(3) : .CurrentCell.Style.BackColor = Color.LightSteelBlue
                ' Row 5 of HistGridO is styled as a heading with blue text. Its values come from
                ' GridArray3 row 25, which none of the PopArray3 calls above fills.
                .CurrentCell = .Rows(5).Cells(0) : .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(5).Cells(1) : .CurrentCell.Style.ForeColor = Color.Blue : .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(5).Cells(2) : .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(5).Cells(3) : .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(j).Cells(1)
                ' HistGridO shows GridArray3 rows 20 to 27, so grid row j maps to array row j +
                ' 20.
                .CurrentCell.Value = GridArray3(j + 20, 0)
                .CurrentCell = .Rows(j).Cells(2)
                .CurrentCell.Value = GridArray3(j + 20, 1)
                .CurrentCell = .Rows(j).Cells(3)
                .CurrentCell.Value = GridArray3(j + 20, 2)
            End With
        Next
    End Sub

End Class
