' Fills the NPT form from the patient's clinical and prescribing history once the base form's
' background worker completes, and adds the save and button handlers. Show_History walks matching
' clinical rows newest first. It adds listed codes to Histgrid, and some of them also to the
' MonitoringHist array through PopHist, while every row is offered to the GridArray3 summary
' through PopArray3. It then takes the most recent matching prescription, runs the tooltip and
' check routines, and derives CurrentlyOn and Exclude from the enhanced-service start and complete
' codes before copying GridArray3 into HistGridX. The save override prefixes drug, bloods and date
' details onto code extensions once, then hands over to the base save.
Imports TalrivikDC

Partial Public Class FrmNPT
    Inherits TalrivikDC.FrmBlank

    Private Sub Show_History()

        Dim i As Int16

        ' Rows whose code is in the list, or starts with 2B6 or 2B7, come back sorted newest
        ' startdate first, so Histgrid and MonitoringHist fill in that order. A row matched only
        ' by a 2B6 or 2B7 prefix reaches Histgrid only if its first five characters appear in the
        ' alcohol list below.
        Dim HistRows As DataRow() = Main.ClinicalHistory.Select("readcode in('H5...', '66P5.','9kD..','F20..','J4101','J40..','C394.','H563.','7B00.','J6141','M161z','M160.','N040.','M111.','ZV421','N000z','N04z.','M162.','M161.','M16y.','B0...','M1541','C3714','N0455','M154.','B937W','B6z..','66P6.','9kD0.','4695.','4696.','4697.','4692.','4674.','4675.','4676.','4672.','4673.','414..','44MO.','44JB.','44D6.','424..','6612.','66c0.', '41B1.','8HZ..','9N2V.','8H52.')or readcode like '2B6%' or readcode like '2B7%'", "startdate desc")
        ' A single instance is reused for every row, so each field is reset at the top of the
        ' loop.
        Dim RCEvent As New TalrivikDC.ReadCodeEvent

        Dim HistRows2 As DataRow()

        For i = 0 To HistRows.GetUpperBound(0)
            ' The reset stops a DBNull column from keeping the previous row's value; 1800 serves
            ' as the "no date" value tested later.
            RCEvent.StartDate = #1/1/1800#
            RCEvent.DateRecorded = #1/1/1800#
            RCEvent.ReadCode = ""
            RCEvent.ReadCodeDescription = ""
            RCEvent.ReadCodeMeaningExtension = ""

            If IsDBNull(HistRows(i).Item("StartDate")) = False Then
                RCEvent.StartDate = CDate(HistRows(i).Item("StartDate"))
            End If

            If IsDBNull(HistRows(i).Item("DateRecorded")) = False Then
                RCEvent.DateRecorded = CDate(HistRows(i).Item("DateRecorded"))
            End If

            If IsDBNull(HistRows(i).Item("ReadCode")) = False Then
                RCEvent.ReadCode = CStr(HistRows(i).Item("ReadCode"))
            End If

            If IsDBNull(HistRows(i).Item("ReadCodeDescription")) = False Then
                RCEvent.ReadCodeDescription = CStr(HistRows(i).Item("ReadCodeDescription"))
            End If

            If IsDBNull(HistRows(i).Item("ReadCodeMeaningExtension")) = False Then
                RCEvent.ReadCodeMeaningExtension = CStr(HistRows(i).Item("ReadCodeMeaningExtension"))
            End If

            ' A missing or pre-1900 start date falls back to the recorded date; if both were null
            ' the start stays at 1800.
            If RCEvent.StartDate < #1/1/1900# Then
                RCEvent.StartDate = RCEvent.DateRecorded
            End If

            ' Padding short or empty codes to five characters keeps every Substring(0, 5) below
            ' from throwing, and "ZZZZZ" matches none of the branches.
            If RCEvent.ReadCode.Length < 5 Then
                RCEvent.ReadCode = "ZZZZZ"
            End If

            ' Only the first five characters are compared, so a longer code that begins with a
            ' listed code also matches.
            If RCEvent.ReadCode.Substring(0, 5) = "9kD.." Or _
              RCEvent.ReadCode.Substring(0, 5) = "9kD0." Then
                Histgrid.Rows.Add(RCEvent.StartDate, RCEvent.ReadCodeDescription, RCEvent.ReadCodeMeaningExtension)
            End If

            If RCEvent.ReadCode.Substring(0, 5) = "66P5." Or _
             RCEvent.ReadCode.Substring(0, 5) = "66P6." Then
                Histgrid.Rows.Add(RCEvent.StartDate, RCEvent.ReadCodeDescription, RCEvent.ReadCodeMeaningExtension)
            End If

            ' M1541, C3714, N0455, M154. and B937W are selected above and passed to the Diagnosis
            ' entry below, but are not in this list, so they never appear in Histgrid.
            If RCEvent.ReadCode.Substring(0, 5) = "F20.." Or _
                       RCEvent.ReadCode.Substring(0, 5) = "J4101" Or _
                       RCEvent.ReadCode.Substring(0, 5) = "J40.." Or _
                       RCEvent.ReadCode.Substring(0, 5) = "C394." Or _
                       RCEvent.ReadCode.Substring(0, 5) = "H563." Or _
                       RCEvent.ReadCode.Substring(0, 5) = "7B00." Or _
                       RCEvent.ReadCode.Substring(0, 5) = "J6141" Or _
                       RCEvent.ReadCode.Substring(0, 5) = "M161z" Or _
                       RCEvent.ReadCode.Substring(0, 5) = "M160." Or _
                       RCEvent.ReadCode.Substring(0, 5) = "N040." Or _
                       RCEvent.ReadCode.Substring(0, 5) = "M111." Or _
                       RCEvent.ReadCode.Substring(0, 5) = "ZV421" Or _
                       RCEvent.ReadCode.Substring(0, 5) = "N000z" Or _
                       RCEvent.ReadCode.Substring(0, 5) = "N04z." Or _
                       RCEvent.ReadCode.Substring(0, 5) = "M162." Or _
                       RCEvent.ReadCode.Substring(0, 5) = "M161." Or _
                       RCEvent.ReadCode.Substring(0, 5) = "M16y." Or _
                       RCEvent.ReadCode.Substring(0, 5) = "B0..." Or _
                       RCEvent.ReadCode.Substring(0, 5) = "B6z.." Or _
                       RCEvent.ReadCode.Substring(0, 5) = "H5..." Then
                Histgrid.Rows.Add(RCEvent.StartDate, RCEvent.ReadCodeDescription, RCEvent.ReadCodeMeaningExtension)
            End If

            If RCEvent.ReadCode.Substring(0, 5) = "4695." Or _
                    RCEvent.ReadCode.Substring(0, 5) = "4696." Or _
                    RCEvent.ReadCode.Substring(0, 5) = "4697." Or _
                    RCEvent.ReadCode.Substring(0, 5) = "4692." Or _
                    RCEvent.ReadCode.Substring(0, 5) = "4674." Or _
                    RCEvent.ReadCode.Substring(0, 5) = "4675." Or _
                    RCEvent.ReadCode.Substring(0, 5) = "4676." Or _
                    RCEvent.ReadCode.Substring(0, 5) = "4672." Or _
                    RCEvent.ReadCode.Substring(0, 5) = "4673." Then

                Histgrid.Rows.Add(RCEvent.StartDate, RCEvent.ReadCodeDescription, RCEvent.ReadCodeMeaningExtension)

                ' The groups from here through the alcohol list are written to both Histgrid and
                ' the MonitoringHist array that BtnMonitoring shows.
                PopHist(MonitoringHist, RCEvent.StartDate, RCEvent.ReadCodeDescription, RCEvent.ReadCodeMeaningExtension)

            End If

            If RCEvent.ReadCode.Substring(0, 5) = "414.." Or _
                  RCEvent.ReadCode.Substring(0, 5) = "424.." Or _
                  RCEvent.ReadCode.Substring(0, 5) = "44JB." Or _
                  RCEvent.ReadCode.Substring(0, 5) = "44D6." Or _
                  RCEvent.ReadCode.Substring(0, 5) = "44MO." Then

                Histgrid.Rows.Add(RCEvent.StartDate, RCEvent.ReadCodeDescription, RCEvent.ReadCodeMeaningExtension)

                PopHist(MonitoringHist, RCEvent.StartDate, RCEvent.ReadCodeDescription, RCEvent.ReadCodeMeaningExtension)

            End If

            If RCEvent.ReadCode.Substring(0, 5) = "6612." Or _
                  RCEvent.ReadCode.Substring(0, 5) = "66c0." Or _
                  RCEvent.ReadCode.Substring(0, 5) = "41B1." Then

                Histgrid.Rows.Add(RCEvent.StartDate, RCEvent.ReadCodeDescription, RCEvent.ReadCodeMeaningExtension)

                PopHist(MonitoringHist, RCEvent.StartDate, RCEvent.ReadCodeDescription, RCEvent.ReadCodeMeaningExtension)

            End If

            'Broad Alcohol group relevant for NPT
            If RCEvent.ReadCode.Substring(0, 5) = "2B79." Or _
                  RCEvent.ReadCode.Substring(0, 5) = "2B7C." Or _
                  RCEvent.ReadCode.Substring(0, 5) = "2B7A." Or _
                  RCEvent.ReadCode.Substring(0, 5) = "2B7D." Or _
                  RCEvent.ReadCode.Substring(0, 5) = "2B71." Or _
                  RCEvent.ReadCode.Substring(0, 5) = "2B72." Or _
                  RCEvent.ReadCode.Substring(0, 5) = "2B73." Or _
                  RCEvent.ReadCode.Substring(0, 5) = "2B74." Or _
                  RCEvent.ReadCode.Substring(0, 5) = "2B75." Or _
                  RCEvent.ReadCode.Substring(0, 5) = "2B76." Or _
                  RCEvent.ReadCode.Substring(0, 5) = "2B77." Or _
                  RCEvent.ReadCode.Substring(0, 5) = "2B78." Or _
                  RCEvent.ReadCode.Substring(0, 5) = "2B69." Or _
                  RCEvent.ReadCode.Substring(0, 5) = "2B6C." Or _
                  RCEvent.ReadCode.Substring(0, 5) = "2B6A." Or _
                  RCEvent.ReadCode.Substring(0, 5) = "2B6D." Or _
                  RCEvent.ReadCode.Substring(0, 5) = "2B61." Or _
                  RCEvent.ReadCode.Substring(0, 5) = "2B62." Or _
                  RCEvent.ReadCode.Substring(0, 5) = "2B63." Or _
                  RCEvent.ReadCode.Substring(0, 5) = "2B64." Or _
                  RCEvent.ReadCode.Substring(0, 5) = "2B65." Or _
                  RCEvent.ReadCode.Substring(0, 5) = "2B66." Or _
                  RCEvent.ReadCode.Substring(0, 5) = "2B67." Or _
                  RCEvent.ReadCode.Substring(0, 5) = "2B68." Or _
                  RCEvent.ReadCode.Substring(0, 5) = "2B6B." Or _
                  RCEvent.ReadCode.Substring(0, 5) = "2B7B." Then
                Histgrid.Rows.Add(RCEvent.StartDate, RCEvent.ReadCodeDescription, RCEvent.ReadCodeMeaningExtension)
                PopHist(MonitoringHist, RCEvent.StartDate, RCEvent.ReadCodeDescription, RCEvent.ReadCodeMeaningExtension)
            End If

            If RCEvent.ReadCode.Substring(0, 5) = "8HZ.." Or _
                        RCEvent.ReadCode.Substring(0, 5) = "9N2V." Or _
                        RCEvent.ReadCode.Substring(0, 5) = "8H52." Then
                ' These codes go to Histgrid only and play no part in GridArray3.
                Histgrid.Rows.Add(RCEvent.StartDate, RCEvent.ReadCodeDescription, RCEvent.ReadCodeMeaningExtension)
            End If

            '_______________________________________________________NPT Drop down Grid
            GridArray3(0, 0) = "Data"
            ' Row 0 of GridArray3 holds the column headings. PopArray3 is given rows 1, 2, 3, 5
            ' and 6, and row 4 is left for the latest prescription, which is written after the
            ' loops.
            GridArray3(0, 1) = "Date"
            GridArray3(0, 2) = "Comments"
            'NPT - Enhanced Service
            PopArray3(1, RCEvent.ReadCode, "NPT - enhanced service", RCEvent.StartDate, RCEvent.ReadCodeMeaningExtension, "9kD..", "", "", "", "", "", "", "")
            'Started
            PopArray3(2, RCEvent.ReadCode, "High risk treatment started", RCEvent.StartDate, RCEvent.ReadCodeMeaningExtension, "66P5.", "", "", "", "", "", "", "")
            'Diagnosis
            PopArray3(3, RCEvent.ReadCode, "Diagnosis", RCEvent.StartDate, RCEvent.ReadCodeDescription, "J4101", "J40..", "C394.", "H563.", "7B00.", "B6z..", "ZV421", "M111.")
            ' Each PopArray3 call takes eight code slots, so the diagnosis codes are spread over
            ' four calls that all target row 3, and empty strings fill the unused slots.
            PopArray3(3, RCEvent.ReadCode, "Diagnosis", RCEvent.StartDate, RCEvent.ReadCodeDescription, "N040.", "M160.", "M161z", "J6141", "N000z", "N04z.", "M162.", "M161.")
            PopArray3(3, RCEvent.ReadCode, "Diagnosis", RCEvent.StartDate, RCEvent.ReadCodeDescription, "M16y.", "B0...", "M1541", "C3714", "N0455", "M154.", "F20..", "B937W")
            PopArray3(3, RCEvent.ReadCode, "Diagnosis", RCEvent.StartDate, RCEvent.ReadCodeDescription, "H5...", "", "", "", "", "", "", "")
            'High risk treatment stopped
            PopArray3(5, RCEvent.ReadCode, "High risk treatment stopped", RCEvent.StartDate, RCEvent.ReadCodeMeaningExtension, "66P6.", "", "", "", "", "", "", "")
            'NPT - Enhanced Service complete
            PopArray3(6, RCEvent.ReadCode, "NPT - enhanced service complete", RCEvent.StartDate, RCEvent.ReadCodeMeaningExtension, "9kD0.", "", "", "", "", "", "", "")
        Next
        '___________________________________________________________________________________________________

        'Prescribing 01,08,09,10 - always select the most recent, ignoring item group fields as irrelevant
        HistRows = Main.PrescribingHistory.Select("BNFChapter like '01%' or BNFChapter like '08%' or BNFChapter like '09%' or BNFChapter like '10%'", "date desc")
        Dim PEvent As New TalrivikDC.PrescribingEvent
        Dim LastDrug As String = ""
        ' 1800 marks "no date found", and the check after the exclusion logic compares against it.
        Dim LastDate As DateTime = #1/1/1800#
        Dim j As Integer

        For j = 0 To HistRows.GetUpperBound(0)
            PEvent.PDate = #1/1/1800#
            PEvent.BNFChapter = ""
            PEvent.DrugName = ""

            If IsDBNull(HistRows(j).Item("Date")) = False Then
                PEvent.PDate = CDate(HistRows(j).Item("Date"))
            End If

            If IsDBNull(HistRows(j).Item("BNFChapter")) = False Then
                PEvent.BNFChapter = CStr(HistRows(j).Item("BNFChapter"))
            End If

            If IsDBNull(HistRows(j).Item("DrugName")) = False Then
                PEvent.DrugName = CStr(HistRows(j).Item("DrugName"))
            End If

            ' Or evaluates every operand, so StartsWith is used and a short BNFChapter simply
            ' fails to match.
            If PEvent.BNFChapter.StartsWith("0105", StringComparison.Ordinal) Or _
                PEvent.BNFChapter.StartsWith("080103", StringComparison.Ordinal) Or _
                PEvent.BNFChapter.StartsWith("080201", StringComparison.Ordinal) Or _
                PEvent.BNFChapter.StartsWith("080202", StringComparison.Ordinal) Or _
                PEvent.BNFChapter.StartsWith("080204", StringComparison.Ordinal) Or _
                PEvent.BNFChapter.StartsWith("090103", StringComparison.Ordinal) Or _
                PEvent.BNFChapter.StartsWith("100103", StringComparison.Ordinal) Then
                If LastDrug = "" Then 'date ordered descending so most recent should be found first
                    ' A matching row with an empty DrugName leaves LastDrug empty, so the next,
                    ' older match can still take its place.
                    LastDrug = PEvent.DrugName
                    LastDate = PEvent.PDate
                End If

            End If

        Next

        ' Only RCvalue entries of the shared collection with an empty Tag get the single-argument
        ' ToolTipText call.
        For Each Rc As TalrivikDC.RCvalue In FrmBlank.RcCollection
            If Rc.Tag = "" Then
                ToolTipText(Rc)

            End If

        Next

        ToolTipText(RCDiagnosis, 3, 3, LblDiagnosis)
        'This should go after Tooltiptexts, in fact tooltiptext perform very much like demographic values
        'They cannot alter readcode entries, only alertentries (unless important linkages used) 
        'ToolTipText must go before check categories
        'Can only really be used to offer GP comments that are not important
        RCChecks()

        ' Enhanced-service start (9kD..) and complete (9kD0.) rows, both newest first, drive
        ' CurrentlyOn and Exclude.
        Dim HistRows1 As DataRow() = Main.ClinicalHistory.Select("readcode = '9kD..'", "startdate desc")
        HistRows2 = Main.ClinicalHistory.Select("readcode = '9kD0.'", "startdate desc")

        Exclude = False
        CurrentlyOn = False

        ' Nothing for a DateTime is DateTime.MinValue, so with no dated 9kD0. row LastStop stays
        ' at the minimum and no start is cut off by it.
        Dim LastStop As DateTime = Nothing
        Dim FirstStart As DateTime = Nothing

        If HistRows2.Length > 0 AndAlso IsDBNull(HistRows2(0).Item("startdate")) = False Then LastStop = CDate(HistRows2(0).Item("startdate"))

        For Each Row In HistRows1
            ' A 9kD.. row without a startdate is skipped, since CDate of DBNull throws.
            If IsDBNull(Row.Item("startdate")) Then Continue For
            Dim ReadcodeDate As DateTime = CDate(Row.Item("startdate"))

            ' Starts are read newest first, so once one falls before the latest complete date all
            ' older ones do too. For example, with starts on days 30 and 10 and a complete on day
            ' 20, day 30 is counted and day 10 ends the loop.
            If ReadcodeDate < LastStop Then
                Exit For
            End If

            ' CurrentlyOn becomes true when at least one dated start falls on or after the latest
            ' complete date, or when no dated complete exists at all.
            CurrentlyOn = True

            ' The FirstStart = Nothing test lets the first counted row set the value. Since later
            ' rows are no newer, FirstStart ends as the oldest start on or after LastStop.
            If ReadcodeDate < FirstStart Or FirstStart = Nothing Then FirstStart = ReadcodeDate
        Next

        ' Any counted start is at least LastStop, so this holds only when no start was counted and
        ' a dated complete exists. With starts on days 10 and 5 and a complete on day 20,
        ' FirstStart stays at the minimum and Exclude becomes true.
        If LastStop > FirstStart Then
            Exclude = True
        End If


        If GridArray3(2, 1) <> "" Then
            ' Row 2 column 1 holds the "High risk treatment started" date text, so a non-empty
            ' value that cannot be read as a date makes CDate throw.
            Started = CDate(GridArray3(2, 1))
        End If

        ' A matching prescription whose date was null keeps the 1800 value, so row 4 stays blank
        ' for it.
        If LastDrug <> "" And LastDate <> #1/1/1800# Then
            GridArray3(4, 1) = CStr(LastDate)
            GridArray3(4, 2) = LastDrug
        End If

        '____________________________________________________________________NPT Review Tab
        'NPT Grid formatting
        Dim Col As Int16 = 0
        Dim rows As Int16 = 0

        ' Seven rows are added, one for each GridArray3 row from 0 to 6, because the loop below
        ' addresses rows 0 to 6 directly.
        For Col = 0 To 6 Step 1
            HistGridX.Rows.Add()
        Next Col


        For rows = 0 To 6 Step 1

            With HistGridX
                ' Row 0 is the heading row, so its first four cells get the steel-blue background.
                ' This is repeated on every pass.
                .CurrentCell = .Rows(0).Cells(0)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(1)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(2)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(3)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue

                ' The grid columns are shifted by one against the array: GridArray3 columns 0 to 2
                ' land in cells 1 to 3, and cell 0 stays empty. CurrentCell moves with each write
                ' and ends on row 6, cell 3.
                .CurrentCell = .Rows(rows).Cells(1)
                .CurrentCell.Value = CStr(GridArray3(rows, 0))
                .CurrentCell = .Rows(rows).Cells(2)
                .CurrentCell.Value = CStr(GridArray3(rows, 1))
                .CurrentCell = .Rows(rows).Cells(3)
                .CurrentCell.Value = CStr(GridArray3(rows, 2))

            End With
        Next

        '____________________________________________________________________

    End Sub

    ''' <summary>
    ''' Name is late bound as a two-dimensional array. The value goes into the first of slots 0 to
    ''' 40 whose column 0 is empty, and when all 41 are filled the entry is dropped without notice.
    ''' </summary>
    Private Sub PopHist(ByRef Name As Object, ByVal rcdate As Date, ByVal rcdescription As String, ByVal rccomments As String)
        Dim i As Integer = 0

        For i = 0 To 40 Step 1
            If Name(i, 0) = "" Then
                Name(i, 0) = rcdate
                Name(i, 1) = rcdescription
                Name(i, 2) = rccomments
                Exit For
            End If
        Next
    End Sub

    Public Function version() As String

        'Function to retrieve version info above, does not take into account the Escrodc!! Is in assembly properties -but only shows when exe has been completely debugged

        Dim myFileVersionInfo As FileVersionInfo = FileVersionInfo.GetVersionInfo _
        (System.Reflection.Assembly.GetExecutingAssembly.Location)
        Return myFileVersionInfo.FileMajorPart & "." & myFileVersionInfo.FileMinorPart & "." & myFileVersionInfo.FileBuildPart & "." & myFileVersionInfo.FilePrivatePart

    End Function
    Public Overrides Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim x As String = ""
        Dim i As Integer = 0

        ' The saved flag makes the prefixes below apply only once. A second click goes straight to
        ' the base handler, so the extensions are not extended again.
        If saved = False Then
            If RCStarted.Value = 1 And CmboDrug.Text = "" Then
                MsgBox("You have selected High risk treatment started" & vbCrLf & "without indicating a drug name")
                ' Leaving before saved is set and before the base handler runs means nothing is
                ' saved. Only TabPage2 stays visible, with the notes reloaded from the resource.
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = My.Resources.StrRtfES
                Exit Sub
            ElseIf RCStarted.Value = 1 And CmboDrug.Text <> "" Then
                If TxtDuration.Text <> "" Then
                    ' With drug "X" and duration "4 weeks" the extension becomes "[X] Duration - 4
                    ' weeks " followed by the existing extension text.
                    RCStarted.Extension = "[" & CmboDrug.Text & "] Duration - " & TxtDuration.Text & " " & RCStarted.Extension
                Else
                    RCStarted.Extension = "[" & CmboDrug.Text & "] " & RCStarted.Extension
                End If
            End If '___________________________________ext added

            If RCBloods.Value = 1 Then
                With ListBloods
                    For i = 0 To .CheckedItems.Count - 1
                        If x = "" Then
                            x = .CheckedItems(i)
                        Else
                            x = x & ", " & .CheckedItems(i)
                        End If
                    Next i

                End With
                ' Checked blood items are joined with ", ", so A and B give "A, B " before the
                ' existing text. If nothing is checked, the extension just gains a leading space.
                RCBloods.Extension = x & " " & RCBloods.Extension
            End If
            '______________________________________Ext added
            If RCApp.Value = 1 Then
                ' Only the date part of the picker is used, converted to text by string
                ' concatenation.
                RCApp.Extension = DTPickerApp.Value.Date & " " & RCApp.Extension
            End If
            '______________________________________ext added
            If RCNextBloods.Value = 1 Then
                RCNextBloods.Extension = "Next blood tests due - " & DTPickerNextBloods.Value.Date & " " & RCNextBloods.Extension
            End If
            '____________________________________________________________________ext added

            saved = True
        End If

        ' The base handler runs on every click, including when the extensions were already
        ' prefixed earlier.
        MyBase.ToolStripButton6_Click(sender, e)
    End Sub

    Public Overrides Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' Show_History is run here after the base worker has completed, and History is disposed
        ' once it returns.
        Show_History()
        History.Dispose()
    End Sub

    ''' <summary>
    ''' FrmHistGrid reads MonitoringHist through the shared HistArray while it is shown modally. The
    ''' list is cleared afterwards so the next opening starts empty.
    ''' </summary>
    Private Sub BtnMonitoring_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMonitoring.Click
        Dim HistForm As New FrmHistGrid
        HistArray.Add(MonitoringHist)
        HistForm.ShowDialog()
        HistArray.Clear()
        ' A form shown with ShowDialog is hidden rather than disposed when it closes, so it is
        ' disposed here after HistArray has been cleared.
        HistForm.Dispose()
    End Sub

    ''' <summary>
    ''' Enable sets the NPTFlag popup and Disable clears it; the buttons swap once the flag is stored.
    ''' </summary>
    Private Sub BtnPopup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEnable.Click, BtnDisable.Click
        ' Both buttons share this handler, and comparing the sender with BtnEnable decides whether
        ' "1" or "0" is stored.
        Dim Enable As Boolean = sender Is BtnEnable
        Try
            ' The buttons swap only when SetPatientFlag returns True. A False result leaves them
            ' unchanged with no message, while an exception shows the message below.
            If gpasscode.SetPatientFlag(p, "NPTFlag", If(Enable, "1", "0")) Then
                BtnEnable.Visible = Not Enable
                BtnDisable.Visible = Enable
            End If
        Catch ex As Exception
            MsgBox("Unable to set popup")
        End Try
    End Sub

End Class
