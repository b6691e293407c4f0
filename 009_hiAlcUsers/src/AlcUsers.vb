' Summarises an alcohol-misuse enhanced service for the current patient. It reads coded clinical
' history, fills the history and management-plan grids, works out whether an episode of care is
' open, lapsed or over a year old, and reacts as the user ticks codes. Load builds the navigation
' tree and grid headers and leaves only the first tab. When the inherited background worker
' completes, it runs Show_History, which fills PlanArray through PopPlanArray and GridArray4
' through PopGridArray. The flags Exclude, CurrentlyOn, Inactive and Year set there are later read
' by the RCOnES and RCOffES handlers to choose messages and to decide whether to change the
' patient's AlcUserFlag, which on GPASS also decides whether BtnEnable or BtnDisable is shown.
Imports EscroDC.FrmBlank
Imports EscroDC.Main
Imports Microsoft.VisualBasic.Compatibility
Imports EscroDC
Imports EscroDC.EmisUsage
Imports EscroDC_Control
Imports EscroDC.gpasscode
Imports System.ComponentModel
Public Class AlcUsers
    Inherits FrmBlank

    ''' <summary>
    ''' Set by Show_History when the latest 'completed' (9k12.) date is later than the start of the
    ''' latest run of 'commenced' (9k1..) codes. The ES handlers then treat the patient as having no
    ''' open episode.
    ''' </summary>
    Dim Exclude As Boolean
    ''' <summary>
    ''' True when at least one 9k1.. record is not older than the latest 9k12. record.
    ''' </summary>
    Dim CurrentlyOn As Boolean
    ''' <summary>
    ''' Number of non-empty date cells PopGridArray finds in GridArray4 from row 2 onward; it is
    ''' recounted on each call.
    ''' </summary>
    Dim ReviewCount As Integer
    ''' <summary>
    ''' Reset on every PopPlanArray call, then left holding the number of occupied rows that came
    ''' before the row just filled.
    ''' </summary>
    Dim AllReviewCount As Integer
    ''' <summary>
    ''' Management plans (661M.) in the order they are read, so newest first. Column 0 holds the
    ''' description, 1 the date as text and 2 the meaning extension. An empty description marks a
    ''' free row.
    ''' </summary>
    Dim PlanArray(30, 3) As String
    ''' <summary>
    ''' True when an episode is open but no management plan has been recorded for over 335 days.
    ''' While set, RCOnES stays disabled until RCOffES is ticked.
    ''' </summary>
    Dim Inactive As Boolean
    ''' <summary>
    ''' True when an open, active episode was commenced over 365 days ago. The RCOnES untick branch
    ''' uses it to bring back the 'extend episode' prompt.
    ''' </summary>
    Dim Year As Boolean
    ''' <summary>
    ''' Makes sure GetStatus and the Pass status for RCDiagnosis run only on the first tick among
    ''' the six diagnosis controls, until all of them are cleared again.
    ''' </summary>
    Dim Diagflag As Boolean = False
    ''' <summary>
    ''' Plays the same role as Diagflag for the four counselling/detox controls and RCDetox.
    ''' </summary>
    Dim Detoxflag As Boolean = False
    ''' <summary>
    ''' Shown at the end of Load and disposed once the background worker completes.
    ''' </summary>
    Dim History As New History


    Private Sub AlcUsers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' A set AbortFlag closes the form before any tree, grid or flag state is built.
        If AbortFlag = True Then
            Me.Close()
            Exit Sub
        End If

        Me.Text = "(Alcohol Users) " + PatientName
        ' The keys "Root" and "Docs" are used only to find parents for the child nodes.
        ' TreeView1_NodeMouseClick matches on FullPath, which is built from the node texts joined
        ' by backslashes, so renaming a node's text stops its click from working.
        Me.TreeView1.Nodes.Add("Root", "Summary")
        'add nodes
        Me.TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("ES", "Commencing enhanced service")
        Me.TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Management", "Management")
        Me.TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("History", "History")
        Me.TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Docs", "Documentation")
        Me.TreeView1.Nodes.Find("Docs", True)(0).Nodes.Add("Detox", "Detox Regime")
        Me.TreeView1.Nodes.Find("Docs", True)(0).Nodes.Add("Counselling", "In-house Counselling")
        Me.TreeView1.ExpandAll()
        Me.RTFnotes.Rtf = My.Resources.StrRtfSummary
        If ClinicalSystem = Clinical.GPASS Then Me.LblVersion.Text = "Version " & HiGVersion
        If ClinicalSystem = Clinical.Vision Then Me.LblVersion.Text = "Version " & HiVVersion
        ' Only TabPage1 stays in the control. The click handlers later clear the pages and add
        ' back one page at a time.
        TabControl1.Controls.Remove(TabPage2)
        TabControl1.Controls.Remove(TabPage3)
        TabControl1.Controls.Remove(TabPage4)
        If ClinicalSystem = Clinical.GPASS Then
            'if patient is alcohol then show disable button
            If Val(GetPatientFlag(p, "AlcUserFlag")) = 1 Then
                Me.BtnEnable.Visible = False
                Me.BtnDisable.Visible = True
            End If
            If Val(GetPatientFlag(p, "AlcUserFlag")) = 0 Or GetPatientFlag(p, "AlcUserFlag") = "" Then
                Me.BtnEnable.Visible = True
                Me.BtnDisable.Visible = False
            End If

        End If
        'populate history grid arrays
        'index 1 == date
        'index2  == 1,2,3
        'index 2 =1 9k1..    - Alcohol Users  - ES commenced (12 months)
        'index 2 =2 "E2500", "E0110", "E01y.", "E23..", "E01y0", "E010." 'diagnosis
        'index 2 =3 "136V.", "136.." 'units
        'index 2 =4  '8BA8. 
        'index 2 =5 "9k12." 'stop codes Enhanced scheme completed
        GridArray3(0, 0) = "Data"             '    ' column one
        ' Row 0 holds the headers. Rows 1 to 5 are the category labels that match the row index
        ' Show_History passes to PopArray3 and the rows HistGridx_CellContentClick switches on.
        GridArray3(0, 1) = "Date"             '    ' column two
        GridArray3(0, 2) = "Comments"             '    ' column three
        GridArray3(1, 0) = "Alcohol Users - ES commenced"
        GridArray3(2, 0) = "Diagnosis"
        GridArray3(3, 0) = "Alcohol consump per week"
        GridArray3(4, 0) = "Counselling/Detoxification"
        GridArray3(5, 0) = "Alcohol Users - ES completed"
        ' Row 0 of GridArray4 is the header; PopGridArray writes plans from row 2 onward.
        GridArray4(0, 0) = "Data"             '    ' column one
        GridArray4(0, 1) = "Date"             '    ' column two
        GridArray4(0, 2) = "Management plan comments"             '    ' column three

        Me.History.Show()
    End Sub


    ''' <summary>
    ''' Walks the selected history codes newest first. For each record it adds a Histgrid row and
    ''' offers the record to each GridArray3 category through PopArray3. From the 9k1.. and 9k12.
    ''' dates it then derives the episode flags, copies plans into GridArray4, sets the inactive or
    ''' 12-month warnings, and finally copies both arrays into HistGridX and DataGridView1.
    ''' </summary>
    Private Sub Show_History()

        ' 1/1/1800 acts as a 'no commencement found' marker, which is tested before PopGridArray
        ' is called.
        Dim lastDateCommenced As Date = #1/1/1800#
        Exclude = False
        CurrentlyOn = False 'On ES

        Inactive = False
        Year = False
        Dim i, b As Short
        Dim dr() As DataRow
        Dim dr2() As DataRow
        Dim Treatplandate As Date = #1/1/1800#
        ' With no history, the method returns with the flags just reset to False and the grids
        ' left empty.
        If IsDBNull(ClinicalHistory) Then Exit Sub
        If IsNothing(ClinicalHistory) Then Exit Sub
        ' The startdate desc sort is what puts the newest plan in PlanArray row 0.
        dr = ClinicalHistory.Select("readcode in('9k1..', '9k12.', 'E2500', 'E0110','E01y.', 'E23..', 'E01y0','E010.','661M.','9NJ1.','8BA8.','9k10.','8H35.','136V.','136..','8H7p.','13Y8.','13Y..', '6782.', '6715.','9c0B.')", "startdate desc")
        ' One instance is reused for every row. Its fields are reset on each pass so that a null
        ' column does not keep the previous record's value.
        Dim RcEvent As New ReadCodeEvent
        Dim Currentdate As Date
        For i = 0 To dr.GetUpperBound(0)
            Console.WriteLine(dr(i)("DateRecorded"))
            Console.WriteLine(dr(i)("ReadCode"))
            RcEvent.StartDate = #1/1/1800#
            RcEvent.DateRecorded = #1/1/1800#
            RcEvent.Readcode = ""
            RcEvent.ReadCodeDescription = ""
            RcEvent.ReadCodeMeaningExtension = ""

            If Not IsDBNull(dr(i)("StartDate")) Then RcEvent.StartDate = CType(dr(i)("StartDate"), Date)
            If Not IsDBNull(dr(i)("DateRecorded")) Then RcEvent.DateRecorded = CType(dr(i)("DateRecorded"), Date)
            If Not IsDBNull(dr(i)("ReadCode")) Then RcEvent.Readcode = CType(dr(i)("ReadCode"), String)
            If Not IsDBNull(dr(i)("ReadCodeDescription")) Then RcEvent.ReadCodeDescription = CType(dr(i)("ReadCodeDescription"), String)
            If Not IsDBNull(dr(i)("ReadCodeMeaningExtension")) Then RcEvent.ReadCodeMeaningExtension = CType(dr(i)("ReadCodeMeaningExtension"), String)
            ' A missing start date stays at 1/1/1800 and so falls back to the recorded date, as
            ' does any real start date before 1900.
            If RcEvent.StartDate < #1/1/1900# Then RcEvent.StartDate = RcEvent.DateRecorded
            ' Codes shorter than five characters are replaced so that Substring(0, 5) below cannot
            ' throw. "ZZZZZ" matches none of the groups.
            If (RcEvent.Readcode.Length < 5) Then RcEvent.Readcode = "ZZZZZ"

            ' History Grid as in Yellow header  e.g. 136V. Units of Alcohol consumed / wk 
            'put into history grid array on the history page
            If RcEvent.Readcode.Substring(0, 5) = "9k1.." Then
                Histgrid.Rows.Add(RcEvent.StartDate, RcEvent.ReadCodeDescription, RcEvent.ReadCodeMeaningExtension)
            End If
            If RcEvent.Readcode.Substring(0, 5) = "9k12." Then
                Histgrid.Rows.Add(RcEvent.StartDate, RcEvent.ReadCodeDescription, RcEvent.ReadCodeMeaningExtension)
            End If
            If RcEvent.Readcode.Substring(0, 5) = "E2500" Or RcEvent.Readcode.Substring(0, 5) = "E0110" Or RcEvent.Readcode.Substring(0, 5) = "E01y." Or RcEvent.Readcode.Substring(0, 5) = "E23.." Or RcEvent.Readcode.Substring(0, 5) = "E01y0" Or RcEvent.Readcode.Substring(0, 5) = "E010." Then
                Histgrid.Rows.Add(RcEvent.StartDate, RcEvent.ReadCodeDescription, RcEvent.ReadCodeMeaningExtension)
            End If
            ' Management plans are the only records also copied into PlanArray.
            If RcEvent.Readcode.Substring(0, 5) = "661M." Then
                Histgrid.Rows.Add(RcEvent.StartDate, RcEvent.ReadCodeDescription, RcEvent.ReadCodeMeaningExtension)
                PopPlanArray(RcEvent.ReadCodeDescription, RcEvent.StartDate, RcEvent.ReadCodeMeaningExtension)
            End If
            If RcEvent.Readcode.Substring(0, 5) = "136V." Or RcEvent.Readcode.Substring(0, 5) = "136.." Or RcEvent.Readcode.Substring(0, 5) = "9k10." _
                 Or RcEvent.Readcode.Substring(0, 5) = "8BA8." Or RcEvent.Readcode.Substring(0, 5) = "9NJ1." Or RcEvent.Readcode.Substring(0, 5) = "8H35." Then
                Histgrid.Rows.Add(RcEvent.StartDate, RcEvent.ReadCodeDescription, RcEvent.ReadCodeMeaningExtension)
            End If
            If RcEvent.Readcode.Substring(0, 5) = "8H7p." Or RcEvent.Readcode.Substring(0, 5) = "13Y8." Or RcEvent.Readcode.Substring(0, 5) = "13Y.." _
                Or RcEvent.Readcode.Substring(0, 5) = "6782." Or RcEvent.Readcode.Substring(0, 5) = "6715." Or RcEvent.Readcode.Substring(0, 5) = "9c0B." Then
                Histgrid.Rows.Add(RcEvent.StartDate, RcEvent.ReadCodeDescription, RcEvent.ReadCodeMeaningExtension)
            End If

            'populate array 3 on the data tab, one row for each index 2 value
            'index 2 =1 9k1..    - Alcohol Users  - ES commenced (12 months)
            'index 2 =2 "E2500", "E0110", "E01y.", "E23..", "E01y0", "E010." 'diagnosis
            'index 2 =3 "136V.", "136.." 'units
            'index 2 =4 "9NJ1.", "8H35.", "8BA8.", "9k10." 'counselling/detoxification
            'index 2 =5 "9k12." 'stop codes Enhanced scheme completed

            GridArray3(0, 0) = "Data"             '    ' column one
            GridArray3(0, 1) = "Date"             '    ' column two
            GridArray3(0, 2) = "Comments"             '    ' column three
            '=============================================================================================================
            For b = 1 To 5
                ' Each record is offered to all five categories. Each call passes the row index,
                ' the record's code, the row label, the date, the text to show and the codes
                ' belonging to that row, with unused code slots left empty.
                If b = 1 Then
                    PopArray3(1, RcEvent.Readcode, "Alcohol Users - ES commenced", RcEvent.StartDate, "", "9k1..", "", "", "", "", "", "", "")

                End If
                '=============================================================
                If b = 2 Then   ' Diagnosis
                    PopArray3(2, RcEvent.Readcode, "Diagnosis", RcEvent.StartDate, RcEvent.ReadCodeDescription, "E2500", "E0110", "E01y.", "E23..", "E01y0", "E010.", "", "")

                End If
                '=============================================================
                If b = 3 Then
                    PopArray3(3, RcEvent.Readcode, "Alcohol consump per week", RcEvent.StartDate, RcEvent.ReadCodeMeaningExtension, "136..", "136V.", "", "", "", "", "", "")
                End If
                '=============================================================
                If b = 4 Then
                    ' Row 4 gets two calls. 9NJ1. and 8H35. supply the description, while 8BA8.
                    ' and 9k10. supply the meaning extension.
                    PopArray3(4, RcEvent.Readcode, "Counselling/Detoxification", RcEvent.StartDate, RcEvent.ReadCodeDescription, "9NJ1.", "8H35.", "", "", "", "", "", "")
                End If
                If b = 4 Then
                    PopArray3(4, RcEvent.Readcode, "Counselling/Detoxification", RcEvent.StartDate, RcEvent.ReadCodeMeaningExtension, "8BA8.", "9k10.", "", "", "", "", "", "")
                End If

                If b = 5 Then
                    PopArray3(5, RcEvent.Readcode, "Alcohol Users - ES completed", RcEvent.StartDate, RcEvent.ReadCodeMeaningExtension, "9k12.", "", "", "", "", "", "", "")
                End If

                '======================================================
            Next
        Next

        ' The date that PopArray3 left in row 1, column 1 is taken as the last commencement date.
        ' If it is not a date, the 1/1/1800 marker remains.
        If IsDate(GridArray3(1, 1)) Then
            lastDateCommenced = CType(GridArray3(1, 1), Date)
        End If

        ' The commenced and completed codes are queried again on their own, newest first, for the
        ' episode calculation.
        dr = ClinicalHistory.Select("readcode = '9k1..'", "startdate desc")   'enhanced service commenced codes, latest first

        dr2 = ClinicalHistory.Select("readcode = '9k12.'", "startdate desc")  'enhanced service completed codes, latest first

        Dim dateon As Date = Date.MinValue  'starting date of the latest group of 9k1.. codes
        Dim dateOff As Date = Date.MinValue  'date of latest 9k12. encountered

        ' With no 9k12. record, dateOff stays at Date.MinValue, so the loop below never exits
        ' early.
        If dr2.Length > 0 Then dateOff = Dated(dr2(0)) 'update date of latest 9k12. encountered


        ' Walks commencements from newest to oldest and stops at the first one older than the
        ' latest completion. Each one reached sets CurrentlyOn, and dateon ends as the oldest of
        ' them, which is the start of the current run. Example: commenced 1 Mar 2020 and 1 Mar
        ' 2021, completed 1 Jun 2020. The 2021 record sets dateon, the 2020 record is older than
        ' June 2020 and stops the loop, so dateon is 1 Mar 2021.
        For Each drow In dr ' drow holds the enhanced service commenced codes (9k1..)
            'end result is latest start date then variables set
            ' if starts after 9k12 then it is current

            Currentdate = Dated(drow)

            If Currentdate < dateOff Then Exit For
            CurrentlyOn = True
            If Currentdate < dateon Or dateon = Date.MinValue Then
                ' updates dateon to starting date of latest group of drow
                dateon = Currentdate
            End If

        Next

        ' With no commencement after the completion, dateon stays at MinValue and the patient is
        ' excluded. A commencement on the same day as the completion does not stop the loop, so
        ' that patient counts as on and not excluded.
        If dateOff > dateon Then

            Exclude = True

        End If

        ' When the run began before the last commencement, row 1 shows the run's start date. Its
        ' comment gives the later commencement as the extension date, for example a run starting
        ' March 2020 re-entered in March 2021.
        If CurrentlyOn = True And (dateon < lastDateCommenced) Then
            GridArray3(1, 1) = CType(dateon, String)
            GridArray3(1, 2) = "Episode of care was extended " & CType(lastDateCommenced, String)
        End If

        ' If no episode run was found, dateon is still MinValue, so every plan on or after 1 Apr
        ' 2009 qualifies.
        If lastDateCommenced <> #1/1/1800# Then

            'grid Array holds the treatment plan codes recorded since the start of the episode

            PopGridArray(dateon)

        End If
        RCChecks()

        'When it is inactive or will become inactive before the next yearly countdown START of ES and it has not been inactive in previous 11Month
        'before last yearly count down START of ES.
        'e.g. on    ES  for a year, case 1, needs treatment plan within 11month
        'e.g. on    ES  for a year, case 2 needs treatment plan since start date of ES or last treatment plan since start date is over 11 month
        If CurrentlyOn = True Then
            'Run a check for inactive

            If IsDate(PlanArray(0, 1)) Then    ' index 1 == date of the latest management plan
                ' PlanArray row 0 is the newest plan because of the descending sort.
                Treatplandate = PlanArray(0, 1)   'latest treatmnt plan date
                ' The 335-day threshold is what the message calls 11 months. For example, a newest
                ' plan 400 days old marks the patient inactive, disables RCOnES and turns the
                ' RCOffES status red.
                If DateDiff("d", Treatplandate, Today) > 335 Then
                    Inactive = True
                    Me.LblEpisodes.Text = "A management plan has not been recorded for more than 11 months and the patient has been marked as inactive. Please close the episode of care by recording 'enhanced service completed' (9k12.) and re-commence the enhanced service (9k1..) to open a new episode of care, if you wish to."
                    Me.LblEpisodes.ForeColor = Color.Red
                    Me.RCOnES.Enabled = False
                    RCOffES.LblStatus.Image = My.Resources.bullet_ball_red__4_
                End If
            Else
                ' With no plan recorded at all, the same 335-day limit is counted from the last
                ' commencement instead.
                If DateDiff("d", lastDateCommenced, Today) > 335 And PlanArray(0, 1) = "" Then
                    Inactive = True
                    Me.LblEpisodes.Text = "A management plan has not been recorded for more than 11 months and the patient has been marked as inactive. Please close the episode of care by recording 'enhanced service completed' (9k12.) and re-commence the enhanced service (9k1..) to open a new episode of care, if you wish to."
                    Me.LblEpisodes.ForeColor = Color.Red
                    Me.RCOnES.Enabled = False
                    RCOffES.LblStatus.Image = My.Resources.bullet_ball_red__4_
                End If
            End If


        End If
        ' case when ON for more than 12month after start of ES, then prompt user to extend ES to 12 months
        If CurrentlyOn And Not Inactive Then
            ' Only an open episode that is not already inactive gets the 12-month prompt. Year
            ' records this for the RCOnES untick branch.
            If DateDiff("d", lastDateCommenced, Today) > 365 Then
                Me.LblEpisodes.Text = "This episode of care is more than 12 months old, please extend the episode of care by recording 'enhanced service commenced' (9k1..), or close the episode of care by recording 'enhanced service completed' (9k12.)."
                Me.LblEpisodes.ForeColor = Color.Red
                Me.RCOnES.LblStatus.Image = My.Resources.bullet_ball_red__4_
                Me.RCOnES.Caption = "Re-enter E.S commenced (to extend episode)"
                Year = True
            End If
        End If

        'Populate the history array on the history page
        'set up grid 

        For b = 0 To 5
            ' Six rows hold GridArray3 rows 0 to 5. Row 0 is coloured as a header, and cell 0 of
            ' every row is left empty.
            Me.HistGridX.Rows.Add()
        Next
        b = 0
        ' colour the top of the grid
        With Me.HistGridX
            .CurrentCell = .Rows.Item(0).Cells(0) '(column, Row)
            .CurrentCell.Style.BackColor = Color.LightSteelBlue
            .CurrentCell = .Rows.Item(0).Cells(1) '(column, Row)
            .CurrentCell.Style.BackColor = Color.LightSteelBlue
            .CurrentCell = .Rows.Item(0).Cells(2) '(column, Row)
            .CurrentCell.Style.BackColor = Color.LightSteelBlue
            .CurrentCell = .Rows.Item(0).Cells(3) '(column, Row)
            .CurrentCell.Style.BackColor = Color.LightSteelBlue
            ' Copies GridArray3 columns 0 to 2 into cells 1 to 3 of the same row. The row index
            ' matches the case numbers in HistGridx_CellContentClick.
            Do
                .CurrentCell = .Rows.Item(b).Cells(1) '(column, Row)
                .CurrentCell.Value = GridArray3(b, 0)
                .CurrentCell = .Rows.Item(b).Cells(2) '(column, Row)
                .CurrentCell.Value = GridArray3(b, 1)
                .CurrentCell = .Rows.Item(b).Cells(3) '(column, Row)
                .CurrentCell.Value = GridArray3(b, 2)
                b += 1
            Loop Until b > 5
        End With
        b = 0
        For b = 0 To 11
            ' Twelve rows mirror GridArray4 rows 0 to 11. Only the date and plan-comment columns
            ' are copied; the description in column 0 is not shown.
            Me.DataGridView1.Rows.Add()
        Next

        b = 0
        'define first row as header background colour
        'populate the table
        With Me.DataGridView1
            .CurrentCell = .Rows.Item(0).Cells(0) '(column, Row)
            .CurrentCell.Style.BackColor = Color.LightSteelBlue
            .CurrentCell = .Rows.Item(0).Cells(1) '(column, Row)
            .CurrentCell.Style.BackColor = Color.LightSteelBlue
            .CurrentCell = .Rows.Item(0).Cells(2) '(column, Row)
            .CurrentCell.Style.BackColor = Color.LightSteelBlue
            Do
                .CurrentCell = .Rows.Item(b).Cells(1) '(column, Row)
                .CurrentCell.Value = GridArray4(b, 1)       ' date field

                .CurrentCell = .Rows.Item(b).Cells(2) '(column, Row)
                .CurrentCell.Value = GridArray4(b, 2)       ' Plan field
                b += 1
            Loop Until b > 11
        End With

    End Sub


    ''' <summary>
    ''' Stores a plan in the first row whose description is empty. Because records arrive newest
    ''' first, row 0 holds the newest plan. Only rows 0 to 10 are searched, so a plan that arrives
    ''' when all of those are filled is not stored. For example, the third plan lands in row 2 and
    ''' leaves AllReviewCount at 2.
    ''' </summary>
    Private Sub PopPlanArray(ByVal RcDescription As String, ByVal RcDate As Date, ByVal Extension As String)
        'store the management plan in the first free row of the plan array
        'rows are filled in the order the records are read, most recent first
        Dim x As Integer
        ' below is for the number of review dates in array
        AllReviewCount = 0
        x = 0
        Do
            If PlanArray(x, 0) = "" Then
                PlanArray(x, 0) = RcDescription
                ' The date is kept as text and is parsed back with IsDate in PopGridArray and
                ' Show_History.
                PlanArray(x, 1) = RcDate
                PlanArray(x, 2) = Extension
                Exit Sub
            End If
            If PlanArray(x, 0) <> "" Then
                AllReviewCount = AllReviewCount + 1
            End If
            x = x + 1

        Loop Until x > 10

    End Sub

    ''' <summary>
    ''' Copies each plan dated on or after both the episode start and 1 Apr 2009 from PlanArray row
    ''' x into GridArray4 row x + 2. A plan is skipped when GridArray4 row x + 1 already holds the
    ''' same date. Example: plans in rows 0 and 1 are both dated 5 May 2022. Row 0 goes to grid row
    ''' 2. For row 1 the check reads grid row 2, finds the same date and skips it.
    ''' </summary>
    Private Sub PopGridArray(ByVal dateRegister As Date) 'for 9k1..
        'copy the management plans recorded since the start of the episode and after 01.04.09 into the grid array
        Dim Studydate As Date
        Dim x As Integer
        ReviewCount = 0

        x = 0
        Do

            If PlanArray(x, 1) <> "" Then
                If IsDate(PlanArray(x, 1)) Then Studydate = CType(PlanArray(x, 1), Date)
                If Studydate >= dateRegister And Studydate >= #4/1/2009# Then
                    If IsDate(GridArray4(x + 1, 1)) Then
                        If CType(GridArray4(x + 1, 1), Date) <> Studydate Then
                            GridArray4(x + 2, 0) = PlanArray(x, 0)
                            GridArray4(x + 2, 1) = PlanArray(x, 1)
                            GridArray4(x + 2, 2) = PlanArray(x, 2)

                        End If
                    Else
                        GridArray4(x + 2, 0) = PlanArray(x, 0)
                        GridArray4(x + 2, 1) = PlanArray(x, 1)
                        GridArray4(x + 2, 2) = PlanArray(x, 2)
                    End If

                End If
            End If
            ' Counts filled date cells in grid rows 2 onward, including any left from earlier
            ' calls.
            If GridArray4(x + 2, 1) <> "" Then
                ReviewCount = ReviewCount + 1
            End If
            x = x + 1

        Loop Until x > 11
    End Sub
    ''' <summary>
    ''' Clicks on the column header have a RowIndex of -1 and fall through to Case Else. Only row 0
    ''' restores the summary text; the other rows blank RTFnotes.
    ''' </summary>
    Private Sub HistGridx_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HistGridX.CellContentClick
        ' Row 0 is the header row of HistGridX. Rows 1, 2 and 5 open the commencing tab, and rows 3
        ' and 4 open the management tab.
        Select Case e.RowIndex
            Case 0
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage1)
                Me.RTFnotes.Rtf = My.Resources.StrRtfSummary

            Case 1
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                Me.RTFnotes.Rtf = ""
            Case 2
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                Me.RTFnotes.Rtf = ""
            Case 3

                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage4)
                Me.RTFnotes.Rtf = ""

            Case 4
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage4)
                Me.RTFnotes.Rtf = ""
            Case 5
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                Me.RTFnotes.Rtf = ""
            Case Else
        End Select

    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

        ' DateConsult is stored as dd/MM/yyyy text before SetDates runs.
        DateConsult = Format(Me.DateTimePicker1.Value, "dd/MM/yyyy")
        'set Cborders etc
        Me.SetDates()


    End Sub

    ''' <summary>
    ''' The document entries open an address in the default browser, wait for it to be idle and
    ''' bring it to the front; any failure is ignored. The Documentation node itself does nothing.
    ''' The Process object is disposed after the Select whichever branch ran.
    ''' </summary>
    Private Sub TreeView1_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick
        Dim myProcess As New Process()   ' To start
        Dim myProcessStartInfo As New ProcessStartInfo(GetDefaultBrowser())
        myProcessStartInfo.WindowStyle = ProcessWindowStyle.Normal
        Select Case e.Node.FullPath
            Case "Summary"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage1)
                Me.RTFnotes.Rtf = My.Resources.StrRtfSummary
            Case "Summary\Commencing enhanced service"


                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                Me.RTFnotes.Rtf = ""

            Case "Summary\Management"


                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage4)
                Me.RTFnotes.Rtf = ""

            Case "Summary\History"

                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage3)
                Me.RTFnotes.Rtf = ""

            Case "Summary\Documentation"
            Case "Summary\Documentation\Detox Regime"
                Try
                    myProcessStartInfo.Arguments = "http://docs.example/documentation/detox_regime.pdf"
                    myProcess.StartInfo = myProcessStartInfo
                    myProcess.Start()
                    myProcess.WaitForInputIdle()
                    SetForegroundWindow(myProcess.MainWindowHandle)

                Catch ex As Exception
                End Try
            Case "Summary\Documentation\In-house Counselling"
                Try
                    myProcessStartInfo.Arguments = "http://docs.example/documentation/inhouse_counselling.pdf"
                    myProcess.StartInfo = myProcessStartInfo
                    myProcess.Start()
                    myProcess.WaitForInputIdle()
                    SetForegroundWindow(myProcess.MainWindowHandle)

                Catch ex As Exception
                End Try

        End Select
        myProcess.Dispose()

    End Sub

    Private Sub LblTrigger_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LblTrigger.LinkClicked
        ' Heading and Body are shared fields filled here and passed to a modal InformationBox,
        ' which is disposed after it closes.
        Heading = ""
        Body = ""
        Heading = "Enhanced Service claims?"
        Body = "Enhanced Service codes can include or exclude patients from your enhanced service claims" & vbNewLine & vbNewLine _
            & "Recording 9k1.. (Enhanced service commenced) will include the patient in your ES claims for a 12 month episode of care (re-entering this code will also extend an existing episode of care for a further 12 months)." _
                    & vbNewLine & vbNewLine & "Recording 9k12. (Enhanced service completed) will close an episode of care and remove the patient from your enhanced service claims at the end of the financial year."
        Dim MyBox As New InformationBox(Heading, Body)
        MyBox.ShowDialog()
        MyBox.Dispose()
    End Sub

    ''' <summary>
    ''' A click on any cell of the management grid opens the management tab.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(TabPage4)
        Me.RTFnotes.Rtf = ""

    End Sub

    ''' <summary>
    ''' Ticking sets Pass, resets the message and caption, and on GPASS sets AlcUserFlag to 1. When
    ''' the record holds no episode (row 1 empty or Exclude), the diagnosis, units, plan and detox
    ''' controls that are still unticked are marked Fail to show what data is needed. Unticking puts
    ''' those controls back and restores the 12-month prompt if Year is set. It clears the flag only
    ''' when the record holds no episode, so an existing episode keeps the flag on.
    ''' </summary>
    Private Sub RCOnES_ValueChange() Handles RCOnES.ValueChange
        ' Records 9k1.. the Commenced ES record
        If FormLoaded Then
            If RCOnES.Value = 1 Then
                Call GetStatus(RCOnES, Me.LblDefault) 'set status if has never been set
                Call Me.ChangeStatus("Pass", RCOnES, Me.LblDefault)


                Me.LblEpisodes.Text = "The following data should be recorded during an episode of care. Commencing the enhanced service will trigger a 12 month episode of care, an episode of care can be extended by re-entering the enhanced service trigger code around the time of the 12 months elapsing."
                Me.LblEpisodes.ForeColor = Color.Black

                RCOnES.Caption = "Alcohol misuse - enhanced service commenced"

                'sets the value of Regime Flag to 1 for popup monitoring
                Dim answer As Boolean

                If ClinicalSystem = Clinical.GPASS Then
                    Try
                        answer = SetPatientFlag(p, "AlcUserFlag", "1")
                        If answer = True Then
                            Me.BtnEnable.Visible = False
                            Me.BtnDisable.Visible = True
                        End If
                    Catch
                        MsgBox("Unable to set popup")
                    End Try
                End If

                ' Diagnosis counts as missing only when all six diagnosis controls are unticked;
                ' detox is checked the same way across its four controls.
                If GridArray3(1, 1) = "" Or Exclude = True Then
                    'Check for Diagnosis and Units

                    If RCvalue3.Value = 0 And RCvalue4.Value = 0 And RCvalue5.Value = 0 And RCvalue6.Value = 0 And RCvalue7.Value = 0 And RCvalue8.Value = 0 Then
                        Call GetStatus(RCDiagnosis, LblDiagnosis)
                        Call ChangeStatus("Fail", RCDiagnosis, LblDefault)
                    End If
                    If RCUnits.Value = 0 Then
                        Call GetStatus(RCUnits, LblDefault)
                        Call ChangeStatus("Fail", RCUnits, LblDefault)
                    End If

                    'check for Treatment Plan


                    If RCPlan.Value = 0 Then
                        Call GetStatus(RCPlan, LblDefault)
                        Call ChangeStatus("Fail", RCPlan, LblDefault)
                    End If

                    If RCvalue10.Value = 0 And RCvalue11.Value = 0 And RCvalue12.Value = 0 And RCvalue13.Value = 0 Then
                        Call GetStatus(RCDetox, LblDetox)
                        Call ChangeStatus("Fail", RCDetox, LblDefault)
                    End If

                End If
            End If ' take off enhanced service to create/ extend current enhanced service
            If RCOnES.Value = 0 Then

                Call ChangeStatus("Back", RCOnES, Me.LblDefault)
                If CurrentlyOn = True And Year = True Then
                    Me.LblEpisodes.Text = "This episode of care is more than 12 months old, please extend the episode of care by recording 'enhanced service commenced' (9k1..), or close the episode of care by recording 'enhanced service completed' (9k12.)."
                    Me.LblEpisodes.ForeColor = Color.Red
                    Me.RCOnES.Caption = "Re-enter E.S commenced (to extend episode)"
                End If

                If RCvalue3.Value = 0 And RCvalue4.Value = 0 And RCvalue5.Value = 0 And RCvalue6.Value = 0 And RCvalue7.Value = 0 And RCvalue8.Value = 0 Then
                    Call ChangeStatus("Back", RCDiagnosis, Me.LblDefault)
                End If
                '======================================================
                If RCUnits.Value = 0 Then
                    Call ChangeStatus("Back", RCUnits, Me.LblDefault)
                End If
                '======================================================
                If RCPlan.Value = 0 Then
                    Call ChangeStatus("Back", RCPlan, Me.LblDefault)
                End If

                If RCvalue10.Value = 0 And RCvalue11.Value = 0 And RCvalue12.Value = 0 And RCvalue13.Value = 0 Then
                    Call ChangeStatus("Back", RCDetox, Me.LblDefault)
                End If
                If GridArray3(1, 1) = "" Or Exclude = True Then

                    'sets the value of Regime Flag to 0 for popup monitoring
                    Dim answer As Boolean
                    If ClinicalSystem = Clinical.GPASS Then

                        Try
                            answer = SetPatientFlag(p, "AlcUserFlag", "0")
                            If answer = True Then
                                Me.BtnEnable.Visible = True
                                Me.BtnDisable.Visible = False
                            End If
                        Catch
                            MsgBox("Unable to set popup")
                        End Try
                    End If
                End If

            End If
        End If
    End Sub


    ''' <summary>
    ''' Ticking 'completed' re-enables RCOnES, which the inactive check may have disabled, and
    ''' clears AlcUserFlag on GPASS. Unticking restores the inactive message and lock when Inactive
    ''' is set. It sets the flag back to 1 only when the record shows an episode that is not
    ''' excluded.
    ''' </summary>
    Private Sub RCOffES_ValueChange() Handles RCOffES.ValueChange
        If FormLoaded Then
            If RCOffES.Value = 1 Then
                Call GetStatus(RCOffES, LblDefault) 'set status if has never been set
                Call Me.ChangeStatus("Pass", RCOffES, Me.LblDefault)
                Me.RCOnES.Enabled = True
                Me.LblEpisodes.Text = "The following data should be recorded during an episode of care. Commencing the enhanced service will trigger a 12 month episode of care, an episode of care can be extended by re-entering the enhanced service trigger code around the time of the 12 months elapsing."
                Me.LblEpisodes.ForeColor = Color.Black

                RCOnES.Caption = "Alcohol misuse - enhanced service commenced"

                'sets the value of Regime Flag to 0 for popup monitoring
                Dim answer As Boolean
                If ClinicalSystem = Clinical.GPASS Then
                    Try
                        answer = SetPatientFlag(p, "AlcUserFlag", "0")
                        If answer = True Then
                            Me.BtnEnable.Visible = True
                            Me.BtnDisable.Visible = False
                        End If
                    Catch
                        MsgBox("Unable to set popup")
                    End Try
                End If

            End If  ' being taken off  the register 
            If RCOffES.Value = 0 Then
                Call Me.ChangeStatus("Back", RCOffES, LblDefault)
                If Inactive = True Then
                    Me.LblEpisodes.Text = "A management plan has not been recorded for more than 11 months and the patient has been marked as inactive. Please close the episode of care by recording 'enhanced service completed' (9k12.) and re-commence the enhanced service (9k1..) to open a new episode of care, if you wish to."
                    Me.LblEpisodes.ForeColor = Color.Red
                    Me.RCOnES.Enabled = False
                End If
                If GridArray3(1, 1) <> "" And Exclude = False Then
                    'sets the value of Regime Flag to 1 for popup monitoring
                    Dim answer As Boolean
                    If ClinicalSystem = Clinical.GPASS Then
                        Try
                            answer = SetPatientFlag(p, "AlcUserFlag", "1")
                            If answer = True Then
                                Me.BtnEnable.Visible = False
                                Me.BtnDisable.Visible = True
                            End If
                        Catch
                            MsgBox("Unable to set popup")
                        End Try
                    End If
                End If

            End If
        End If
    End Sub


    ''' <summary>
    ''' One handler serves all six diagnosis controls. Diagflag applies Pass only on the first tick,
    ''' and clearing all six sets the status back and resets the flag so that the next tick repeats
    ''' the first-tick steps.
    ''' </summary>
    Private Sub RCvalue3_ValueChange() Handles RCvalue4.ValueChange, RCvalue3.ValueChange, RCvalue5.ValueChange, RCvalue6.ValueChange, RCvalue7.ValueChange, RCvalue8.ValueChange

        If FormLoaded Then
            If RCvalue3.Value = 1 Or RCvalue4.Value = 1 Or RCvalue5.Value = 1 Or RCvalue6.Value = 1 Or RCvalue7.Value = 1 Or RCvalue8.Value = 1 Then
                If Diagflag = False Then
                    Call GetStatus(RCDiagnosis, LblDefault) 'only gets status first time value changed
                    Diagflag = True
                    Call Me.ChangeStatus("Pass", RCDiagnosis, LblDefault)

                End If

            End If
            If RCvalue3.Value = 0 And RCvalue4.Value = 0 And RCvalue5.Value = 0 And RCvalue6.Value = 0 And RCvalue7.Value = 0 And RCvalue8.Value = 0 Then
                Diagflag = False
                Call Me.ChangeStatus("Back", RCDiagnosis, LblDefault)
            End If
        End If

    End Sub


    ''' <summary>
    ''' Pass when ticked, Back when cleared.
    ''' </summary>
    Private Sub RCPlan_ValueChange() Handles RCPlan.ValueChange
        If FormLoaded Then
            If RCPlan.Value = 1 Then
                Call GetStatus(RCPlan, LblDefault) 'set status if has never been set
                Call Me.ChangeStatus("Pass", RCPlan, LblDefault)
            End If
            If RCPlan.Value = 0 Then
                Call Me.ChangeStatus("Back", RCPlan, LblDefault)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Pass when ticked, Back when cleared.
    ''' </summary>
    Private Sub RCUnits_ValueChange() Handles RCUnits.ValueChange
        If FormLoaded Then
            If RCUnits.Value = 1 Then
                Call GetStatus(RCUnits, LblDefault) 'set status if has never been set
                Call Me.ChangeStatus("Pass", RCUnits, LblDefault)
            End If
            If RCUnits.Value = 0 Then
                Call Me.ChangeStatus("Back", RCUnits, LblDefault)
            End If
        End If

    End Sub

    ''' <summary>
    ''' One handler serves the four counselling/detox controls. Detoxflag works the same way as
    ''' Diagflag does for diagnosis.
    ''' </summary>
    Private Sub RCvalue10_ValueChange() Handles RCvalue10.ValueChange, RCvalue11.ValueChange, RCvalue12.ValueChange, RCvalue13.ValueChange
        If FormLoaded Then
            If RCvalue10.Value = 1 Or RCvalue11.Value = 1 Or RCvalue12.Value = 1 Or RCvalue13.Value = 1 Then
                If Detoxflag = False Then
                    Call GetStatus(RCDetox, LblDefault) 'set status if has never been set
                    Call Me.ChangeStatus("Pass", RCDetox, LblDefault)
                    Detoxflag = True
                End If
            End If
            If RCvalue10.Value = 0 And RCvalue11.Value = 0 And RCvalue12.Value = 0 And RCvalue13.Value = 0 Then
                Call Me.ChangeStatus("Back", RCDetox, LblDefault)
                Detoxflag = False
            End If

        End If
    End Sub
    ''' <summary>
    ''' Lists what should be recorded in each episode, using the same shared Heading and Body fields
    ''' and the same modal box.
    ''' </summary>
    Private Sub LblManagement_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LblManagement.LinkClicked
        Heading = ""
        Body = ""
        Heading = "What are the management requirements?"
        Body = "During each episode of care (after recording 'enhanced service commenced') the following data should be recorded:" & vbNewLine & vbNewLine _
            & "Current diagnosis" & vbNewLine _
                    & "Weekly alcohol consumption" & vbNewLine _
                    & "In-house counselling and/or Detoxification" & vbNewLine _
                    & "3 management plans recorded within a 12 month period"
        Dim MyBox As New InformationBox(Heading, Body)
        MyBox.ShowDialog()
        MyBox.Dispose()
    End Sub

    ''' <summary>
    ''' Unlike the ES handlers, this runs on any clinical system. The buttons swap only when
    ''' SetPatientFlag returns True; an exception shows a message and leaves the buttons as they
    ''' were.
    ''' </summary>
    Private Sub BtnEnable_Click(sender As System.Object, e As System.EventArgs) Handles BtnEnable.Click
        Dim answer As Boolean
        Try
            answer = SetPatientFlag(p, "AlcUserFlag", "1")
            If answer = True Then
                Me.BtnEnable.Visible = False
                Me.BtnDisable.Visible = True
            End If
        Catch
            MsgBox("Unable to set popup")
        End Try

    End Sub

    ''' <summary>
    ''' Mirror of BtnEnable_Click, writing 0 to the flag.
    ''' </summary>
    Private Sub BtnDisable_Click(sender As System.Object, e As System.EventArgs) Handles BtnDisable.Click
        Dim answer As Boolean
        Try
            answer = SetPatientFlag(p, "AlcUserFlag", "0")
            If answer = True Then
                Me.BtnEnable.Visible = True
                Me.BtnDisable.Visible = False
            End If
        Catch
            MsgBox("Unable to set popup")
        End Try
    End Sub

    Public Function version() As String
        Dim f As FileVersionInfo = FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly().Location)

        Return f.FileMajorPart & "." & f.FileMinorPart & "." & f.FileBuildPart & "." & f.FilePrivatePart
    End Function

    ''' <summary>
    ''' Runs once the inherited background load finishes. Show_History must run before SetHighlight
    ''' so the grids and flags are filled first. The History window is then disposed, and tooltips
    ''' are set on every RCvalue except the one for 9N4Z. and on every combo.
    ''' </summary>
    Public Overrides Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs)
        Call Show_History()
        Call SetHighlight()
        Me.History.Dispose()

        For Each rc As RCvalue In RcCollection
            If rc.ReadCode <> "9N4Z." Then
                ToolTipText(rc)
            End If

        Next
        For Each rc As RcCombo In ComboCollection
            ToolTipText(rc)

        Next

    End Sub


End Class
