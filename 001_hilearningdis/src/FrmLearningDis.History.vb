' Builds the learning disability history view from the clinical history table once the base form's
' background worker finishes. Each history row is copied into one reused ReadCodeEvent with
' default values, then routed by its first five read code characters into two detail grids and
' into the 12-row summary array GridArray3 through PopArray3. Next of kin and carer text picked up
' along the way goes to labels, and the summary array is copied into HistGridX after the loop. The
' two toolbar handlers and the closing handler copy the typed next of kin and carer text into
' RCNOK and RCCarerDetails before handing over to the base form.
Imports System.Reflection

Partial Public Class FrmLearningDis
    Inherits EscroDC.FrmBlank

    ''' <summary>
    ''' Fills HistGrid1, Histgrid, the NOK and Carer fields, GridArray3 and HistGridX from
    ''' EscroDC.Main.ClinicalHistory. It depends on the class fields NOK, Carer, Male and GridArray3
    ''' already existing, and it writes HistGridX rows 0 to 11 by index, so the GridArray3 row
    ''' numbers used in the PopArray3 calls must stay within 0 to 11.
    ''' </summary>
    Private Sub Show_History()

        Dim R As Short
        Dim Rows() As DataRow
        Dim HistoryLine As EscroDC.ReadCodeEvent

        ' An empty filter selects every row, and the sort puts the latest start date first.
        ' Because of this order, the "first non-empty" rules for NOK and Carer below keep the most
        ' recent entry. The sort uses the stored StartDate column, so a row whose date is later
        ' filled from DateRecorded keeps its original place.
        Rows = EscroDC.Main.ClinicalHistory.Select("", "startdate desc")
        ' One instance is reused for every row, which is why every property is reset at the top of
        ' the loop.
        HistoryLine = New EscroDC.ReadCodeEvent

        For R = 0 To Rows.GetUpperBound(0) 'for each read code event

            ' Reset each property before reading the row. Without this, a DBNull column would keep
            ' the previous row's value. The 1800 default is below the 1900 cut-off tested further
            ' down, so a missing start date is always caught.
            HistoryLine.StartDate = #1/1/1800#
            HistoryLine.DateRecorded = #1/1/1800#
            HistoryLine.ReadCode = ""
            HistoryLine.ReadCodeDescription = ""
            HistoryLine.ReadCodeMeaningExtension = ""
            HistoryLine.Priority = 0

            ' Every column is tested with IsDBNull before conversion, because CDate, CStr and CInt
            ' throw on DBNull.
            If Not IsDBNull(Rows(R).Item("StartDate")) Then HistoryLine.StartDate = CDate(Rows(R).Item("StartDate"))
            If Not IsDBNull(Rows(R).Item("DateRecorded")) Then HistoryLine.DateRecorded = CDate(Rows(R).Item("DateRecorded"))
            If Not IsDBNull(Rows(R).Item("ReadCode")) Then HistoryLine.ReadCode = CStr(Rows(R).Item("ReadCode"))
            If Not IsDBNull(Rows(R).Item("ReadCodeDescription")) Then HistoryLine.ReadCodeDescription = CStr(Rows(R).Item("ReadCodeDescription"))
            If Not IsDBNull(Rows(R).Item("ReadCodeMeaningExtension")) Then HistoryLine.ReadCodeMeaningExtension = CStr(Rows(R).Item("ReadCodeMeaningExtension"))
            If Not IsDBNull(Rows(R).Item("Priority")) Then HistoryLine.Priority = CInt(Rows(R).Item("Priority"))

            ' Example: if StartDate is null, it stays 1/1/1800, fails the 1900 test and takes
            ' DateRecorded. If DateRecorded is also null, the date shown is 1/1/1800.
            If HistoryLine.StartDate < #1/1/1900# Then HistoryLine.StartDate = HistoryLine.DateRecorded 'use date recorded if date event occurred is missing
            ' Besides the sort order, this keeps every code at least five characters long, so the
            ' Substring(0, 5) calls below cannot throw. An empty or three-character code becomes
            ' "ZZZZZ", which matches none of the lists. Longer codes are compared only on their
            ' first five characters, so "918e.00" matches "918e.".
            If HistoryLine.ReadCode.Length < 5 Then HistoryLine.ReadCode = "ZZZZZ" 'force unknowns to sort at end

            'area screen
            If EscroDC.Main.ClinicalSystem = EscroDC.Main.ClinSystem.EMIS AndAlso HistoryLine.Priority = 0 Then
                ' HistGrid1 takes rows by priority, depending on the clinical system: priority 0
                ' under EMIS and priority 1 under iSOFT. Under any other system, nothing is added.
                ' A null Priority is left at 0, so under EMIS it counts as priority 0.
                HistGrid1.Rows.Add(HistoryLine.StartDate, HistoryLine.ReadCodeDescription, HistoryLine.ReadCodeMeaningExtension)
            End If
            If EscroDC.Main.ClinicalSystem = EscroDC.Main.ClinSystem.iSOFT AndAlso HistoryLine.Priority = 1 Then
                HistGrid1.Rows.Add(HistoryLine.StartDate, HistoryLine.ReadCodeDescription, HistoryLine.ReadCodeMeaningExtension)
            End If

            'on learning disability register
            If HistoryLine.ReadCode.Substring(0, 5) = "918e." Then
                ' The code lists of all the Histgrid categories below do not overlap, so a history
                ' row is added to Histgrid at most once. Rows keep the newest-first order of the
                ' select.
                Histgrid.Rows.Add(HistoryLine.StartDate, HistoryLine.ReadCodeDescription, HistoryLine.ReadCodeMeaningExtension)
            End If

            'severity of learning disability
            If HistoryLine.ReadCode.Substring(0, 5) = "Eu70." Or HistoryLine.ReadCode.Substring(0, 5) = "Eu71." Or HistoryLine.ReadCode.Substring(0, 5) = "Eu72." Or HistoryLine.ReadCode.Substring(0, 5) = "Eu73." Then
                Histgrid.Rows.Add(HistoryLine.StartDate, HistoryLine.ReadCodeDescription, HistoryLine.ReadCodeMeaningExtension)
            End If

            'cause of learning disability
            If HistoryLine.ReadCode.Substring(0, 5) = "PJ0.." Or _
            HistoryLine.ReadCode.Substring(0, 5) = "PK5.." Or _
            HistoryLine.ReadCode.Substring(0, 5) = "PJ63z" Or _
            HistoryLine.ReadCode.Substring(0, 5) = "B927." Or _
            HistoryLine.ReadCode.Substring(0, 5) = "C375z" Or _
            HistoryLine.ReadCode.Substring(0, 5) = "C30z." Or _
            HistoryLine.ReadCode.Substring(0, 5) = "C301." Or _
            HistoryLine.ReadCode.Substring(0, 5) = "F3910" Or _
            HistoryLine.ReadCode.Substring(0, 5) = "PJyy4" Or _
            HistoryLine.ReadCode.Substring(0, 5) = "PKy93" Or _
            HistoryLine.ReadCode.Substring(0, 5) = "PJ3y0" Or _
            HistoryLine.ReadCode.Substring(0, 5) = "Q400." Or _
            HistoryLine.ReadCode.Substring(0, 5) = "Q401." Or _
            HistoryLine.ReadCode.Substring(0, 5) = "Q4023" Or _
            HistoryLine.ReadCode.Substring(0, 5) = "PK80." Or _
            HistoryLine.ReadCode.Substring(0, 5) = "PK84." Or _
            HistoryLine.ReadCode.Substring(0, 5) = "P21z." Or _
            HistoryLine.ReadCode.Substring(0, 5) = "Q21z." Or _
            HistoryLine.ReadCode.Substring(0, 5) = "Q115." Or _
            HistoryLine.ReadCode.Substring(0, 5) = "Q2000" Or _
            HistoryLine.ReadCode.Substring(0, 5) = "SN553" Or _
            HistoryLine.ReadCode.Substring(0, 5) = "F00.." Or _
            HistoryLine.ReadCode.Substring(0, 5) = "F03z." Or _
            HistoryLine.ReadCode.Substring(0, 5) = "SC20z" Or _
            HistoryLine.ReadCode.Substring(0, 5) = "F01.." Or _
            HistoryLine.ReadCode.Substring(0, 5) = "Q411." Or _
            HistoryLine.ReadCode.Substring(0, 5) = "SL122" Or _
            HistoryLine.ReadCode.Substring(0, 5) = "E3z.." Or _
            HistoryLine.ReadCode.Substring(0, 5) = "E140." _
            Then
                ' These 29 codes are the same set passed to the four PopArray3 calls for summary
                ' row 3. A code added or removed here must also change there.
                Histgrid.Rows.Add(HistoryLine.StartDate, HistoryLine.ReadCodeDescription, HistoryLine.ReadCodeMeaningExtension)
            End If

            'living arrangements
            If HistoryLine.ReadCode.Substring(0, 5) = "13F2." Or _
            HistoryLine.ReadCode.Substring(0, 5) = "13F3." Or _
            HistoryLine.ReadCode.Substring(0, 5) = "13F40" Or _
            HistoryLine.ReadCode.Substring(0, 5) = "13F61" Or _
            HistoryLine.ReadCode.Substring(0, 5) = "13F81" Or _
            HistoryLine.ReadCode.Substring(0, 5) = "13F9." Or _
            HistoryLine.ReadCode.Substring(0, 5) = "13FA." Or _
            HistoryLine.ReadCode.Substring(0, 5) = "13FB." Or _
            HistoryLine.ReadCode.Substring(0, 5) = "13FC." Or _
            HistoryLine.ReadCode.Substring(0, 5) = "13FL." Or _
            HistoryLine.ReadCode.Substring(0, 5) = "13FM." Or _
            HistoryLine.ReadCode.Substring(0, 5) = "13FH." Or _
            HistoryLine.ReadCode.Substring(0, 5) = "13FZ." _
            Then
                ' These 13 codes match the two PopArray3 calls for summary row 4.
                Histgrid.Rows.Add(HistoryLine.StartDate, HistoryLine.ReadCodeDescription, HistoryLine.ReadCodeMeaningExtension)
            End If

            'next of kin
            If HistoryLine.ReadCode.Substring(0, 5) = "9182." Then
                Histgrid.Rows.Add(HistoryLine.StartDate, HistoryLine.ReadCodeDescription, HistoryLine.ReadCodeMeaningExtension)
                ' NOK is filled only while it is still empty. A 9182. row with an empty extension
                ' therefore leaves it open for the next, older row. The result is the most recent
                ' non-empty extension, provided NOK is empty when this method starts.
                If NOK = "" Then NOK = HistoryLine.ReadCodeMeaningExtension
            End If

            'main carer
            If HistoryLine.ReadCode.Substring(0, 5) = "9180." Then
                Histgrid.Rows.Add(HistoryLine.StartDate, HistoryLine.ReadCodeDescription, HistoryLine.ReadCodeMeaningExtension)
                ' Same rule as NOK: Carer keeps the most recent non-empty extension of a 9180.
                ' row.
                If Carer = "" Then Carer = HistoryLine.ReadCodeMeaningExtension
            End If

            'support arrangements
            If HistoryLine.ReadCode.Substring(0, 5) = "918F." Then
                ' 918F. rows go to Histgrid only. Summary row 7 is passed 8O5.. alone.
                Histgrid.Rows.Add(HistoryLine.StartDate, HistoryLine.ReadCodeDescription, HistoryLine.ReadCodeMeaningExtension)
            End If
            If HistoryLine.ReadCode.Substring(0, 5) = "8O5.." Then '8O5.. social work assessment
                Histgrid.Rows.Add(HistoryLine.StartDate, HistoryLine.ReadCodeDescription, HistoryLine.ReadCodeMeaningExtension)
            End If

            'incapacity certification
            If HistoryLine.ReadCode.Substring(0, 5) = "ZV680" Then
                Histgrid.Rows.Add(HistoryLine.StartDate, HistoryLine.ReadCodeDescription, HistoryLine.ReadCodeMeaningExtension)
            End If

            'immunisations
            If HistoryLine.ReadCode.Substring(0, 5) = "68N1." Or _
            HistoryLine.ReadCode.Substring(0, 5) = "68N2." _
            Then
                Histgrid.Rows.Add(HistoryLine.StartDate, HistoryLine.ReadCodeDescription, HistoryLine.ReadCodeMeaningExtension)
            End If

            'cervical and mammography screening
            If Not Male Then
                ' These ten codes are the union of the cervical (row 10) and mammography (row 11)
                ' lists passed to PopArray3 below. They are checked only when Male is false.
                If HistoryLine.ReadCode.Substring(0, 5) = "6853." Or _
                HistoryLine.ReadCode.Substring(0, 5) = "685L." Or _
                HistoryLine.ReadCode.Substring(0, 5) = "8I6K." Or _
                HistoryLine.ReadCode.Substring(0, 5) = "9O8Q." Or _
                HistoryLine.ReadCode.Substring(0, 5) = "9O8S." Or _
                HistoryLine.ReadCode.Substring(0, 5) = "6813." Or _
                HistoryLine.ReadCode.Substring(0, 5) = "6816." Or _
                HistoryLine.ReadCode.Substring(0, 5) = "6818." Or _
                HistoryLine.ReadCode.Substring(0, 5) = "6856." Or _
                HistoryLine.ReadCode.Substring(0, 5) = "6862." _
                Then
                    Histgrid.Rows.Add(HistoryLine.StartDate, HistoryLine.ReadCodeDescription, HistoryLine.ReadCodeMeaningExtension)
                End If
            End If

            '3D array no use to sort 2D built in alphabetical order
            GridArray3(0, 0) = "Data" : GridArray3(0, 1) = "Date" : GridArray3(0, 2) = "Comments"

            ' Each PopArray3 call passes a GridArray3 row index, the row's label, the event date,
            ' the text for the comments column and up to eight codes, padded with "". This call
            ' runs for every history row, whatever its code. Row 1 passes the meaning extension as
            ' its comment, while most other rows pass the code description.
            PopArray3(1, HistoryLine.ReadCode, _
                         "On learning disability register", _
                          HistoryLine.StartDate, _
                          HistoryLine.ReadCodeMeaningExtension, _
                          "918e.", _
                          "", _
                          "", _
                          "", _
                          "", _
                          "", _
                          "", _
                          "")

            PopArray3(2, HistoryLine.ReadCode, _
                         "Severity of disability", _
                          HistoryLine.StartDate, _
                          HistoryLine.ReadCodeDescription, _
                          "Eu70.", _
                          "Eu71.", _
                          "Eu72.", _
                          "Eu73.", _
                          "", _
                          "", _
                          "", _
                          "")


            ' The 29 cause codes do not fit into one call's eight code slots, so they are spread
            ' over four calls that all target row 3.
            PopArray3(3, HistoryLine.ReadCode, _
                        "Cause of disability", _
                        HistoryLine.StartDate, _
                        HistoryLine.ReadCodeDescription, _
                        "PJ0..", _
                        "PK5..", _
                        "PJ63z", _
                        "B927.", _
                        "C375z", _
                        "C30z.", _
                        "C301.", _
                        "F3910")

            PopArray3(3, HistoryLine.ReadCode, _
                        "Cause of disability", _
                        HistoryLine.StartDate, _
                        HistoryLine.ReadCodeDescription, _
                        "PJyy4", _
                        "PKy93", _
                        "PJ3y0", _
                        "Q400.", _
                        "Q401.", _
                        "Q4023", _
                        "PK80.", _
                        "PK84.")

            PopArray3(3, HistoryLine.ReadCode, _
                         "Cause of disability", _
                         HistoryLine.StartDate, _
                         HistoryLine.ReadCodeDescription, _
                         "P21z.", _
                         "Q21z.", _
                         "Q115.", _
                         "Q2000", _
                         "SN553", _
                         "F00..", _
                         "F03z.", _
                         "SC20z")

            PopArray3(3, HistoryLine.ReadCode, _
                        "Cause of disability", _
                        HistoryLine.StartDate, _
                        HistoryLine.ReadCodeDescription, _
                        "F01..", _
                        "Q411.", _
                        "SL122", _
                        "E3z..", _
                        "E140.", _
                        "", _
                        "", _
                        "")

            ' Living arrangements needs two calls on row 4 to carry its 13 codes.
            PopArray3(4, HistoryLine.ReadCode, _
                                "Living arrangements", _
                                HistoryLine.StartDate, _
                                HistoryLine.ReadCodeDescription, _
                                "13F2.", _
                                "13F3.", _
                                "13F40", _
                                "13F61", _
                                "13F81", _
                                "13F9.", _
                                "13FA.", _
                                "13FB.")

            PopArray3(4, HistoryLine.ReadCode, _
                                "Living arrangements", _
                                HistoryLine.StartDate, _
                                HistoryLine.ReadCodeDescription, _
                                "13FC.", _
                                "13FL.", _
                                "13FM.", _
                                "13FH.", _
                                "13FZ.", _
                                "", _
                                "", _
                                "")


            ' Next of kin and main carer pass an empty comment. Their text is shown through LblNOK
            ' and LblCarer instead.
            PopArray3(5, HistoryLine.ReadCode, _
                                "Next of kin", _
                                HistoryLine.StartDate, _
                                "", _
                                "9182.", _
                                "", _
                                "", _
                                "", _
                                "", _
                                "", _
                                "", _
                                "")

            PopArray3(6, HistoryLine.ReadCode, _
                                "Main carer", _
                                HistoryLine.StartDate, _
                                "", _
                                "9180.", _
                                "", _
                                "", _
                                "", _
                                "", _
                                "", _
                                "", _
                                "")

            ' Support arrangements passes the meaning extension as its comment.
            PopArray3(7, HistoryLine.ReadCode, _
                                "Support arrangements", _
                                HistoryLine.StartDate, _
                                HistoryLine.ReadCodeMeaningExtension, _
                                "8O5..", _
                                "", _
                                "", _
                                "", _
                                "", _
                                "", _
                                "", _
                                "")

            PopArray3(8, HistoryLine.ReadCode, _
                               "Incapacity certification", _
                               HistoryLine.StartDate, _
                               HistoryLine.ReadCodeMeaningExtension, _
                               "ZV680", _
                               "", _
                               "", _
                               "", _
                               "", _
                               "", _
                               "", _
                               "")

            PopArray3(9, HistoryLine.ReadCode, _
                               "Immunisations", _
                               HistoryLine.StartDate, _
                               HistoryLine.ReadCodeDescription, _
                               "68N1.", _
                               "68N2.", _
                               "", _
                               "", _
                               "", _
                               "", _
                               "", _
                               "")

            ' Rows 10 and 11 are filled only for non-male patients. For male patients they keep
            ' whatever GridArray3 already holds and are greyed out below.
            If Not Male Then
                PopArray3(10, HistoryLine.ReadCode, _
                                        "Cervical screening", _
                                        HistoryLine.StartDate, _
                                        HistoryLine.ReadCodeDescription, _
                                        "6856.", _
                                        "6853.", _
                                        "685L.", _
                                        "8I6K.", _
                                        "9O8Q.", _
                                        "9O8S.", _
                                        "", _
                                        "")

                PopArray3(11, HistoryLine.ReadCode, _
                                        "Mammography screening", _
                                        HistoryLine.StartDate, _
                                        HistoryLine.ReadCodeDescription, _
                                        "6862.", _
                                        "6813.", _
                                        "6816.", _
                                        "6818.", _
                                        "", _
                                        "", _
                                        "", _
                                        "")

            End If


        Next

        ' Runs once after all history rows are processed, so NOK and Carer hold their final values
        ' before they are copied to the labels.
        RCChecks()
        LblNOK.Text = NOK
        LblCarer.Text = Carer

        ' Cervical and mammography entry is switched off for male patients, matching the rows
        ' skipped in the loop.
        If Male Then
            GroupMammography.Enabled = False
            GroupCervical.Enabled = False
        End If

        ' Adds twelve rows, one for each GridArray3 row from 0 (header) to 11 (mammography), so
        ' the index R below can address them.
        For R = 0 To 11
            HistGridX.Rows.Add()
        Next

        ' Copies GridArray3 row R into columns 1 to 3 of HistGridX row R, leaving column 0 empty.
        ' Each cell is reached by moving CurrentCell, so the grid's selection moves with every
        ' write and ends on row 11, column 3.
        For R = 0 To 11
            With HistGridX

                'colour in rubric - avoid use of rubric first column
                .CurrentCell = .Rows(0).Cells(0) 'set current cell in column x to first row
                ' Row 0 holds the Data / Date / Comments header set inside the loop, and all four
                ' of its cells get the header colour. These steps repeat on each of the 12 passes,
                ' with the same result each time.
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(1) 'set current cell in column x to first row
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(2) 'set current cell in column x to first row
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(3) 'set current cell in column x to first row
                .CurrentCell.Style.BackColor = Color.LightSteelBlue

                .CurrentCell = .Rows(R).Cells(1) 'data column
                .CurrentCell.Value = GridArray3(R, 0)
                .CurrentCell = .Rows(R).Cells(2) 'date column
                .CurrentCell.Value = GridArray3(R, 1)
                .CurrentCell = .Rows(R).Cells(3) 'comments column
                .CurrentCell.Value = GridArray3(R, 2)

                If Male Then

                    ' Rows 10 and 11 are the cervical and mammography summary rows. Their text is
                    ' greyed for male patients to match the disabled groups.
                    .CurrentCell = .Rows(10).Cells(1) ' record grey out col 1
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(10).Cells(2) 'record grey out col 2
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(10).Cells(3) 'record grey out col 3
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(11).Cells(1) ' record grey out col 1
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(11).Cells(2) 'record grey out col 2
                    .CurrentCell.Style.ForeColor = Color.Gray
                    .CurrentCell = .Rows(11).Cells(3) 'record grey out col 3
                    .CurrentCell.Style.ForeColor = Color.Gray
                End If

            End With
        Next

    End Sub
    ''' <summary>
    ''' Reads the file version resource of the running assembly's file. The four parts are joined
    ''' with dots in major, minor, build, private order, and each number is turned into text by the
    ''' &amp; operator.
    ''' </summary>
    Public Function version() As String
        Dim V As FileVersionInfo = FileVersionInfo.GetVersionInfo(Assembly.GetExecutingAssembly.Location)
        Return V.FileMajorPart & "." & V.FileMinorPart & "." & V.FileBuildPart & "." & V.FilePrivatePart
    End Function
    ''' <summary>
    ''' RCNOK.Extension and RCCarerDetails.Extension are set before MyBase is called, so the base
    ''' handler works with what was typed. Their Value flags come from the TextChanged handlers
    ''' below, so an empty box leaves the extension unchanged. The same block appears in the three
    ''' overrides, and they must be kept in step.
    ''' </summary>
    Public Overrides Sub ToolStripButton6_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        'delay processing until after data has been entered
        If RCNOK.Value = 1 Then
            RCNOK.Extension = TxtNOK.Text
            ' The relationship is appended on a new line only when something is selected in
            ' ListNOK. For example, a TxtNOK text of "X" and a relationship of "Y" give "X", then
            ' a line break, then "Relationship: Y".
            If ListNOK.Text <> "" Then RCNOK.Extension = RCNOK.Extension & vbCrLf & "Relationship: " & ListNOK.Text
        End If
        If RCCarerDetails.Value = 1 Then RCCarerDetails.Extension = TxtCarer.Text
        MyBase.ToolStripButton6_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Same copy of next of kin and carer text as the other toolbar override, done before the base
    ''' handler runs.
    ''' </summary>
    Public Overrides Sub ToolStripButton7_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        'delay processing until after data has been entered
        If RCNOK.Value = 1 Then
            RCNOK.Extension = TxtNOK.Text
            If ListNOK.Text <> "" Then RCNOK.Extension = RCNOK.Extension & vbCrLf & "Relationship: " & ListNOK.Text
        End If
        If RCCarerDetails.Value = 1 Then RCCarerDetails.Extension = TxtCarer.Text
        MyBase.ToolStripButton7_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Runs the same copy on closing, so text typed without using either toolbar button is still
    ''' placed in the extensions before the base closing handler.
    ''' </summary>
    Public Overrides Sub FrmBlank_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        'delay processing until after data has been entered
        If RCNOK.Value = 1 Then
            RCNOK.Extension = TxtNOK.Text
            If ListNOK.Text <> "" Then RCNOK.Extension = RCNOK.Extension & vbCrLf & "Relationship: " & ListNOK.Text
        End If
        If RCCarerDetails.Value = 1 Then RCCarerDetails.Extension = TxtCarer.Text
        MyBase.FrmBlank_FormClosing(sender, e)
    End Sub

    ''' <summary>
    ''' The FormLoaded guard stops text set while the form is loading from changing RCNOK. After
    ''' loading, RCNOK.Value is 1 whenever the box has text and 0 when it is cleared.
    ''' </summary>
    Private Sub TxtNOK_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtNOK.TextChanged
        If FormLoaded Then

            If TxtNOK.Text <> "" Then RCNOK.Value = 1
            If TxtNOK.Text = "" Then RCNOK.Value = 0

        End If
    End Sub
    ''' <summary>
    ''' Same rule for the carer box: RCCarerDetails.Value follows whether TxtCarer has text once the
    ''' form is loaded.
    ''' </summary>
    Private Sub TxtCarer_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtCarer.TextChanged
        If FormLoaded Then

            If TxtCarer.Text <> "" Then RCCarerDetails.Value = 1
            If TxtCarer.Text = "" Then RCCarerDetails.Value = 0

        End If
    End Sub


    ''' <summary>
    ''' Removes all tab pages and adds back only TabPage9, so only that page is shown. BtnBack
    ''' reverses this with TabPage3.
    ''' </summary>
    Private Sub BtnDiagnosis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDiagnosis.Click
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(TabPage9)
    End Sub
    ''' <summary>
    ''' Shows TabPage3 on its own again, in place of whichever page was showing.
    ''' </summary>
    Private Sub BtnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBack.Click
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(TabPage3)
    End Sub
    ''' <summary>
    ''' Fills the grids from the history data only after the background worker has finished, and
    ''' disposes History after the display is built.
    ''' </summary>
    Public Overrides Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        Show_History()
        History.Dispose()
    End Sub


End Class
