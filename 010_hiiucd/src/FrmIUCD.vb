' Presents an IUCD fitting and checking template for one patient. On load it fills two coded
' pick-lists, a navigation tree and the label column of a summary array. Once the base form's
' background work completes, it filters the patient's clinical history by read code into a history
' grid and a summary grid. The summary dates then set flags saying whether indication, counselling
' and chlamydia screening were recorded within 92 days before the consultation. Value-change
' handlers track which of the fitting, indication, counselling, screening and enhanced service
' groups are ticked, and move each group's status between Pass, Fail and Back. The save handler
' uses those flags to prompt for missing data, then appends type and batch to the fitted entry and
' hands on to the base form.
Imports EscroDC.Main
Imports EscroDC.FrmBlank
Imports EscroDC

Public Class FrmIUCD
    ''' <summary>
    ''' ES mirrors whether the enhanced service control RCES is ticked. Only RCES_ValueChange sets
    ''' it, and the three group handlers read it to decide whether RCES should be marked Fail.
    ''' </summary>
    Private ES As Boolean = False
    ''' <summary>
    ''' FittedGroup, IndicationGroup, CounsellingGroup and ScreeningGroup record whether each group
    ''' is currently marked Pass. This stops a second box in the same group from repeating the Pass,
    ''' and lets a group tell whether it is the only one of indication, counselling and screening
    ''' that is set.
    ''' </summary>
    Private FittedGroup As Boolean = False
    Private IndicationGroup As Boolean = False
    Private CounsellingGroup As Boolean = False
    Private ScreeningGroup As Boolean = False
    ''' <summary>
    ''' The 1800 default is earlier than any real record, so a date not found in history compares as
    ''' earlier than the consultation and earlier than any removal. For example, with no fitting on
    ''' record, FittedDate &lt; DateConsult.Date holds and the Fail marks in the group handlers
    ''' apply.
    ''' </summary>
    Private FittedDate As Date = #1/1/1800#
    Private RemovedDate As Date = #1/1/1800#
    Private IndicationDate As Date = #1/1/1800#
    Private CounsellingDate As Date = #1/1/1800#
    Private ScreeningDate As Date = #1/1/1800#
    ''' <summary>
    ''' Set to true by the save, toolbar and closing handlers before their saved test, so it is true
    ''' after any of them runs even when nothing is appended.
    ''' </summary>
    Private FormSaving As Boolean = False
    ''' <summary>
    ''' True when the latest removal date is later than the latest fitting date, as worked out in
    ''' Show_History.
    ''' </summary>
    Private Removed As Boolean = False
    ''' <summary>
    ''' NoScreening, NoCounselling and NoIndication are true when that item is absent from history
    ''' or older than 92 days before the consultation; the save handler clears them again when the
    ''' item is ticked on this form.
    ''' </summary>
    Private NoScreening As Boolean = False
    Private NoCounselling As Boolean = False
    Private NoIndication As Boolean = False

    ''' <summary>
    ''' Becomes true at the end of the first save that gets past the prompts, so later runs of the
    ''' save, toolbar and closing handlers skip appending type and batch to the fitted extension.
    ''' </summary>
    Private saved As Boolean = False

    ''' <summary>
    ''' A separate form shown at the end of load and disposed when the background work completes.
    ''' </summary>
    Private History As New History

    Private Sub FrmIUCD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' On abort the form closes before any list, tree or array is filled.
        If AbortFlag Then
            Me.Close()
            Exit Sub
        End If

        Me.Text = "(IUCD) " & PatientName

        ' Each pick-list starts with a blank entry under key "0", then coded entries keyed in
        ' order, up to "9" for problems and "12" for removal reasons; several entries appear in
        ' both lists with the same codes.
        RcCProblems.AddToList(New rcclass("", "", 0, "", "", "", "", "000000", ""), "0")
        RcCProblems.AddToList(New rcclass("IUD threads lost", "IUD threads lost", 2, "", "", "615E.", "00eI7", "000000", ""), "1")
        RcCProblems.AddToList(New rcclass("IUD partially expelled", "IUD partially expelled", 2, "", "", "615D.", "00eI6", "000000", ""), "2")
        RcCProblems.AddToList(New rcclass("IUD failure - pregnant", "IUD failure - pregnant", 2, "", "", "615C.", "00eI5", "000000", ""), "3")
        RcCProblems.AddToList(New rcclass("IUD expelled", "IUD expelled", 2, "", "", "615B.", "00eI4", "000000", ""), "4")
        RcCProblems.AddToList(New rcclass("Female pelvic inflam. dis. NOS", "Female pelvic inflam. dis. NOS", 2, "", "", "K40z.", "00mTu", "000000", ""), "5")
        RcCProblems.AddToList(New rcclass("Perforation of uterus - IUD", "Perforation of uterus - IUD", 2, "", "", "SP03215", "15qlT", "SP032-4", ""), "6")
        RcCProblems.AddToList(New rcclass("Adverse reaction- progesterone", "Adverse reaction- progesterone", 2, "", "", "TJ22A", "00s8a", "000000", ""), "7")
        RcCProblems.AddToList(New rcclass("Ectopic pregnancy", "Ectopic pregnancy", 2, "", "", "L03..", "00mcx", "000000", ""), "8")
        RcCProblems.AddToList(New rcclass("Menorrhagia", "Menorrhagia", 2, "", "", "K5920", "00mZf", "000000", ""), "9")

        RcCRemoval.AddToList(New rcclass("", "", 0, "", "", "", "", "000000", ""), "0")
        RcCRemoval.AddToList(New rcclass("Intermenstrual bleeding-irreg.", "Intermenstrual bleeding-irreg.", 2, "", "", "K596.11", "11mZn", "K596-1", ""), "1")
        RcCRemoval.AddToList(New rcclass("Dyspareunia", "Dyspareunia", 2, "", "", "15D..", "00cVD", "000000", ""), "2")
        RcCRemoval.AddToList(New rcclass("Menopause", "Menopause", 2, "", "", "1512.", "00cTT", "000000", ""), "3")
        RcCRemoval.AddToList(New rcclass("Trying to conceive", "Trying to conceive", 2, "", "", "6125.", "00eHS", "000000", ""), "4")
        RcCRemoval.AddToList(New rcclass("IUD partially expelled", "IUD partially expelled", 2, "", "", "615D.", "00eI6", "000000", ""), "5")
        RcCRemoval.AddToList(New rcclass("Female pelvic inflam. dis. NOS", "Female pelvic inflam. dis. NOS", 2, "", "", "K40z.", "00mTu", "000000", ""), "6")
        RcCRemoval.AddToList(New rcclass("Perforation of uterus - IUD", "Perforation of uterus - IUD", 2, "", "", "SP03215", "15qlT", "SP032-4", ""), "7")
        RcCRemoval.AddToList(New rcclass("IUCD Change due", "IUCD Change due", 2, "", "", "6159.", "00eI2", "000000", ""), "8")
        RcCRemoval.AddToList(New rcclass("Change of contraception", "Contraception NOS", 2, "", "", "61Z..", "00eJB", "000000", ""), "9")
        RcCRemoval.AddToList(New rcclass("Adverse reaction- progesterone", "Adverse reaction- progesterone", 2, "", "", "TJ22A", "00s8a", "000000", ""), "10")
        RcCRemoval.AddToList(New rcclass("Patient pregnant", "Patient pregnant", 2, "", "", "62...", "00eJC", "000000", ""), "11")
        RcCRemoval.AddToList(New rcclass("Menorrhagia", "Menorrhagia", 2, "", "", "K5920", "00mZf", "000000", ""), "12")

        ' These node texts must match the FullPath strings tested in TreeView1_NodeMouseClick,
        ' which joins them with a backslash, e.g. "Summary\IUCD Fitting"; renaming a node without
        ' changing those cases stops its page from showing.
        TreeView1.Nodes.Add("Root", "Summary")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("ES", "IUCD Fitting")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Checks", "Checking and Removal")

        TreeView1.ExpandAll()

        ' Only the two named clinical systems set the label; any other system leaves its designer
        ' text.
        If ClinicalSystem = Clinical.GPASS Then LblVersion.Text = "Version " & HiGVersion
        If ClinicalSystem = Clinical.Vision Then LblVersion.Text = "Version " & HiVVersion


        ' Pages are cleared and one is added back so that only the page for the chosen section is
        ' visible; both click handlers repeat the same pattern.
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(TabPage1)
        RTFnotes.Rtf = My.Resources.StrRtfSummary

        ' Row 0 holds headers and rows 1 to 6 hold the labels shown in the summary grid;
        ' Show_History writes the header again and fills in dates and comments.
        GridArray3(0, 0) = "Data"
        GridArray3(0, 1) = "Date"
        GridArray3(0, 2) = "Comments"

        GridArray3(1, 0) = "IUCD fitting - enhanced service"
        GridArray3(2, 0) = "IUCD fitted/re-fitted"
        GridArray3(3, 0) = "Indication for IUCD"
        GridArray3(4, 0) = "Counselling"
        GridArray3(5, 0) = "Chlamydia screening"
        GridArray3(6, 0) = "IUCD removed"
        ' The History form stays open until BackgroundWorker1_RunWorkerCompleted disposes it after
        ' the history grids are built.
        History.Show()

    End Sub

    ''' <summary>
    ''' Chooses the tab page and help text from the clicked node's full path; a node not listed
    ''' leaves the current page showing.
    ''' </summary>
    Private Sub TreeView1_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick

        Dim newProcess As New Process()
        Dim newstartInfo As ProcessStartInfo = New ProcessStartInfo(GetDefaultBrowser())
        With newstartInfo
            .WindowStyle = ProcessWindowStyle.Normal
        End With

        Select Case e.Node.FullPath
            Case "Summary"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage1)
                RTFnotes.Rtf = My.Resources.StrRtfSummary

            Case "Summary\IUCD Fitting"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = My.Resources.StrRtfFitting

            Case "Summary\Checking and Removal"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage3)
                RTFnotes.Rtf = My.Resources.StrRtfCheck

        End Select
    End Sub

    ''' <summary>
    ''' Maps summary rows to pages: row 0 is the header and shows the summary, rows 1 to 5 (enhanced
    ''' service, fitting, indication, counselling, screening) show the fitting page, and row 6
    ''' (removal) and higher show the checking page.
    ''' </summary>
    Private Sub HistGridx_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HistGridX.CellContentClick
        Select Case e.RowIndex
            Case 0
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage1)
                RTFnotes.Rtf = My.Resources.StrRtfSummary

            Case 1
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = My.Resources.StrRtfFitting

            Case 2
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = My.Resources.StrRtfFitting

            Case 3
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = My.Resources.StrRtfFitting

            Case 4
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = My.Resources.StrRtfFitting

            Case 5
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = My.Resources.StrRtfFitting

            Case 6
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage3)
                RTFnotes.Rtf = My.Resources.StrRtfCheck

            Case 7
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage3)
                RTFnotes.Rtf = My.Resources.StrRtfCheck

            Case 8
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage3)
                RTFnotes.Rtf = My.Resources.StrRtfCheck

        End Select
    End Sub


    ''' <summary>
    ''' Filters the clinical history to the IUCD-related read codes, newest first, and copies each
    ''' row into the history grid. Each row is also passed to PopArray3 for every summary row. The
    ''' summary dates are then turned into the flags the save handler reads, and the summary grid
    ''' HistGridX is filled. It runs from BackgroundWorker1_RunWorkerCompleted, so ClinicalHistory
    ''' and DateConsult must be ready by then.
    ''' </summary>
    Private Sub Show_History()

        Dim y As Short

        ' The filter matches whole stored codes only, so a code must appear here exactly as stored
        ' to be picked up; "startdate desc" puts the newest record first.
        Dim DvRec As DataRow() = ClinicalHistory.Select("readcode in('677B.','61A..','615..','8I3T.','43U..','43U8.','43U6.','8I6h.','9kA0.','6151.','6153.','8D75.','615L.','615F.','6156.','6154.','6155.','615E.','615D.','615C.','615B.','K40z.','SP032','TJ22A','L03..','K5920','6152.','K596.','15D..','1512.','6125.','6159.','61Z..','62...','27C..')", "startdate desc")
        ' One ReadCodeEvent is reused for every row, so all its fields are reset at the top of
        ' each pass to stop a null column keeping the previous row's value.
        Dim RecRead As New ReadCodeEvent

        For y = 0 To DvRec.GetUpperBound(0)

            RecRead.StartDate = #1/1/1900#
            RecRead.DateRecorded = #1/1/1900#
            RecRead.ReadCode = ""
            RecRead.ReadCodeDescription = ""
            RecRead.ReadCodeMeaningExtension = ""

            If Not IsDBNull(DvRec(y)("StartDate")) Then RecRead.StartDate = DvRec(y)("StartDate")
            If Not IsDBNull(DvRec(y)("DateRecorded")) Then RecRead.DateRecorded = DvRec(y)("DateRecorded")
            If Not IsDBNull(DvRec(y)("ReadCode")) Then RecRead.ReadCode = DvRec(y)("ReadCode")
            If Not IsDBNull(DvRec(y)("ReadCodeDescription")) Then RecRead.ReadCodeDescription = DvRec(y)("ReadCodeDescription")
            If Not IsDBNull(DvRec(y)("ReadCodeMeaningExtension")) Then RecRead.ReadCodeMeaningExtension = DvRec(y)("ReadCodeMeaningExtension")

            ' A start date before 1960 is treated as missing and replaced by the recorded date; a
            ' row with neither date ends up with the 1900 default taken from DateRecorded.
            If RecRead.StartDate < #1/1/1960# Then RecRead.StartDate = RecRead.DateRecorded

            ' Codes shorter than five characters become "ZZZZZ", so Substring(0, 5) below cannot
            ' throw and the code matches none of the groups.
            If RecRead.ReadCode.Length < 5 Then RecRead.ReadCode = "ZZZZZ"

            ' Each group test adds the same three columns, the groups do not overlap and together
            ' they cover every code in the filter, so each selected row appears exactly once in
            ' Histgrid, newest first.
            If RecRead.ReadCode.Substring(0, 5) = "9kA0." Then
                Histgrid.Rows.Add(RecRead.StartDate, RecRead.ReadCodeDescription, RecRead.ReadCodeMeaningExtension)
            End If

            If RecRead.ReadCode.Substring(0, 5) = "677B." Then
                Histgrid.Rows.Add(RecRead.StartDate, RecRead.ReadCodeDescription, RecRead.ReadCodeMeaningExtension)
            End If

            If RecRead.ReadCode.Substring(0, 5) = "61A.." Or RecRead.ReadCode.Substring(0, 5) = "615.." Or RecRead.ReadCode.Substring(0, 5) = "K5920" Then
                Histgrid.Rows.Add(RecRead.StartDate, RecRead.ReadCodeDescription, RecRead.ReadCodeMeaningExtension)
            End If

            If RecRead.ReadCode.Substring(0, 5) = "8I3T." Or RecRead.ReadCode.Substring(0, 5) = "43U.." Or RecRead.ReadCode.Substring(0, 5) = "43U8." Or RecRead.ReadCode.Substring(0, 5) = "43U6." Or RecRead.ReadCode.Substring(0, 5) = "8I6h." Then
                Histgrid.Rows.Add(RecRead.StartDate, RecRead.ReadCodeDescription, RecRead.ReadCodeMeaningExtension)
            End If

            If RecRead.ReadCode.Substring(0, 5) = "6151." Or RecRead.ReadCode.Substring(0, 5) = "6153." Then
                Histgrid.Rows.Add(RecRead.StartDate, RecRead.ReadCodeDescription, RecRead.ReadCodeMeaningExtension)
            End If

            If RecRead.ReadCode.Substring(0, 5) = "8D75." Or RecRead.ReadCode.Substring(0, 5) = "27C.." Then
                Histgrid.Rows.Add(RecRead.StartDate, RecRead.ReadCodeDescription, RecRead.ReadCodeMeaningExtension)
            End If

            If RecRead.ReadCode.Substring(0, 5) = "615L." Or RecRead.ReadCode.Substring(0, 5) = "615F." Then
                Histgrid.Rows.Add(RecRead.StartDate, RecRead.ReadCodeDescription, RecRead.ReadCodeMeaningExtension)
            End If

            If RecRead.ReadCode.Substring(0, 5) = "6156." Or RecRead.ReadCode.Substring(0, 5) = "6154." Or RecRead.ReadCode.Substring(0, 5) = "6155." Then
                Histgrid.Rows.Add(RecRead.StartDate, RecRead.ReadCodeDescription, RecRead.ReadCodeMeaningExtension)
            End If

            If RecRead.ReadCode.Substring(0, 5) = "615E." Or RecRead.ReadCode.Substring(0, 5) = "615D." Or RecRead.ReadCode.Substring(0, 5) = "615C." Or RecRead.ReadCode.Substring(0, 5) = "615B." Or RecRead.ReadCode.Substring(0, 5) = "K40z." Or RecRead.ReadCode.Substring(0, 5) = "SP032" Or RecRead.ReadCode.Substring(0, 5) = "TJ22A" Or RecRead.ReadCode.Substring(0, 5) = "L03.." Then
                Histgrid.Rows.Add(RecRead.StartDate, RecRead.ReadCodeDescription, RecRead.ReadCodeMeaningExtension)
            End If

            If RecRead.ReadCode.Substring(0, 5) = "6152." Or RecRead.ReadCode.Substring(0, 5) = "K596." Or RecRead.ReadCode.Substring(0, 5) = "15D.." Or RecRead.ReadCode.Substring(0, 5) = "1512." Or RecRead.ReadCode.Substring(0, 5) = "6125." Or RecRead.ReadCode.Substring(0, 5) = "6159." Or RecRead.ReadCode.Substring(0, 5) = "61Z.." Or RecRead.ReadCode.Substring(0, 5) = "62..." Then
                Histgrid.Rows.Add(RecRead.StartDate, RecRead.ReadCodeDescription, RecRead.ReadCodeMeaningExtension)
            End If

            GridArray3(0, 0) = "Data"
            GridArray3(0, 1) = "Date"
            GridArray3(0, 2) = "Comments"

            ' Each call passes the summary row, the current code, the row label, the date and the
            ' text to show, followed by up to eight codes that belong to that row. The text is the
            ' meaning extension for rows 1, 4 and 6, the description for the others and nothing
            ' for row 10. Rows 9 and 10 get their labels here rather than at load.
            PopArray3(1, RecRead.ReadCode, "IUCD fitting - enhanced service", RecRead.StartDate, RecRead.ReadCodeMeaningExtension, "9kA0.", "", "", "", "", "", "", "")
            PopArray3(2, RecRead.ReadCode, "IUCD fitted/re-fitted", RecRead.StartDate, RecRead.ReadCodeDescription, "6151.", "6153.", "", "", "", "", "", "")
            PopArray3(3, RecRead.ReadCode, "Indication for IUCD", RecRead.StartDate, RecRead.ReadCodeDescription, "61A..", "615..", "K5920", "", "", "", "", "")
            PopArray3(4, RecRead.ReadCode, "Counselling", RecRead.StartDate, RecRead.ReadCodeMeaningExtension, "677B.", "", "", "", "", "", "", "")
            PopArray3(5, RecRead.ReadCode, "Chlamydia screening", RecRead.StartDate, RecRead.ReadCodeDescription, "8I3T.", "43U..", "43U8.", "43U6.", "8I6h.", "", "", "")
            PopArray3(6, RecRead.ReadCode, "IUCD removed", RecRead.StartDate, RecRead.ReadCodeMeaningExtension, "6152.", "", "", "", "", "", "", "")
            PopArray3(9, RecRead.ReadCode, "Check outcome", RecRead.StartDate, RecRead.ReadCodeDescription, "6156.", "6154.", "6155.", "", "", "", "", "")
            PopArray3(10, RecRead.ReadCode, "Condom provision", RecRead.StartDate, "", "8D75.", "", "", "", "", "", "", "")

        Next

        ' Very important to turn the dates in GridArray3 into dates here for the comparisons later.
        ' To compare, the variable must be in its final form (datetime).

        If GridArray3(2, 1) <> "" Then FittedDate = CDate(GridArray3(2, 1))
        ' Dates are taken only from cells that are filled, so an empty cell keeps the 1800
        ' default.
        If GridArray3(6, 1) <> "" Then RemovedDate = CDate(GridArray3(6, 1))

        ' With the 1800 defaults, a removal on record and no fitting gives Removed = True, while a
        ' fitting on record and no removal leaves it False; equal dates also leave it False.
        If RemovedDate > FittedDate Then Removed = True

        If GridArray3(3, 1) <> "" Then IndicationDate = CDate(GridArray3(3, 1))
        If GridArray3(4, 1) <> "" Then CounsellingDate = CDate(GridArray3(4, 1))
        If GridArray3(5, 1) <> "" Then ScreeningDate = CDate(GridArray3(5, 1))

        ' DateDiff("d", DateConsult, X) is X minus the consultation in days. A record 100 days
        ' before gives -100 and sets the flag, while one 92 days before gives -92 and does not; an
        ' empty cell sets the flag directly.
        If GridArray3(3, 1) = "" Or DateDiff("d", DateConsult, IndicationDate) < -92 Then NoIndication = True
        If GridArray3(4, 1) = "" Or DateDiff("d", DateConsult, CounsellingDate) < -92 Then NoCounselling = True
        If GridArray3(5, 1) = "" Or DateDiff("d", DateConsult, ScreeningDate) < -92 Then NoScreening = True

        RCChecks()

        ' Seven rows match GridArray3 rows 0 to 6; rows 9 and 10 filled above are not copied into
        ' this grid.
        For y = 0 To 6
            HistGridX.Rows.Add()
        Next

        ' Row 0 is shaded as a header on every pass. GridArray3 columns 0 to 2 go into grid
        ' columns 1 to 3, leaving column 0 empty. Setting CurrentCell before each write moves the
        ' grid's selection, which ends on row 6, column 3.
        For y = 0 To 6
            With HistGridX
                .CurrentCell = .Rows(0).Cells(0)
                .CurrentCell.Style.BackColor = System.Drawing.Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(1)
                .CurrentCell.Style.BackColor = System.Drawing.Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(2)
                .CurrentCell.Style.BackColor = System.Drawing.Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(3)
                .CurrentCell.Style.BackColor = System.Drawing.Color.LightSteelBlue

                .CurrentCell = .Rows(y).Cells(1)
                .CurrentCell.Value = GridArray3(y, 0)
                .CurrentCell = .Rows(y).Cells(2)
                .CurrentCell.Value = GridArray3(y, 1)
                .CurrentCell = .Rows(y).Cells(3)
                .CurrentCell.Value = GridArray3(y, 2)
            End With
        Next

    End Sub

    Public Overloads Function version() As String
        Dim f As FileVersionInfo
        Dim s As String
        f = System.Diagnostics.FileVersionInfo.GetVersionInfo( _
          System.Reflection.Assembly.GetExecutingAssembly.Location)

        With f
            s = .FileMajorPart & "." & .FileMinorPart & "." & _
                .FileBuildPart & "." & .FilePrivatePart
        End With
        Return s
    End Function

    ''' <summary>
    ''' Before handing on to the base form, checks that indication, counselling and chlamydia
    ''' screening are present within 92 days, offers to record the enhanced service claim, then
    ''' appends type and batch. The checks run only while no save has completed, and only when
    ''' CmboOther is empty.
    ''' </summary>
    Public Overrides Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        FormSaving = True

        If Not saved Then

            If CmboOther.Text = "" Then
                ' Each flag is cleared when a matching box is ticked now or the history date lies
                ' within 92 days. The test is > -92 here and < -92 at load, so a record exactly 92
                ' days old counts as present both times. For screening, RCPositive and RCNegative
                ' also count.
                If RCMenorrhagia.Value = 1 Or RCPCContra.Value = 1 Or RCIUCDContra.Value = 1 Or DateDiff("d", DateConsult, IndicationDate) > -92 Then NoIndication = False

                If RCDeclined.Value = 1 Or RCTestDone.Value = 1 Or RCNotIndicated.Value = 1 Or RCPositive.Value = 1 Or RCNegative.Value = 1 Or DateDiff("d", DateConsult, ScreeningDate) > -92 Then NoScreening = False
                If RCCounselling.Value = 1 Or DateDiff("d", DateConsult, CounsellingDate) > -92 Then NoCounselling = False

                ' Prompts appear only when fitting or re-fitting is ticked. Answering Yes to an
                ' amend prompt leaves before saved is set, so the next save runs all the checks
                ' again.
                If RCFitted.Value = 1 Or RCReFitted.Value = 1 Then
                    If RCES.Value = 0 And (NoIndication Or NoScreening Or NoCounselling) Then
                        If MsgBox("And indication for IUCD, counselling and Chlamydia screening should be recorded on the same day or during the 3 months prior to fitting." & vbNewLine & vbNewLine & _
                                  "IUCD fitting - enhanced service claim should be recorded on the same day as fitting." & vbNewLine & vbNewLine & _
                                  "Do you wish to add or ammend any data?", _
                                  MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Question, _
                                  "IUCD") = MsgBoxResult.Yes Then Exit Sub
                    End If
                    ' With the claim already ticked, only the 92-day rule is restated.
                    If RCES.Value = 1 And (NoIndication Or NoScreening Or NoCounselling) Then
                        If MsgBox("And indication for IUCD, counselling and Chlamydia screening should be recorded on the same day or during the 3 months prior to fitting." & vbNewLine & vbNewLine & _
                                 "Do you wish to add or ammend any data?", _
                                 MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Question, _
                                 "IUCD") = MsgBoxResult.Yes Then Exit Sub
                    End If

                    ' True when at least one of the three items is present. So with RCES unticked
                    ' and one item missing, the user can get the first prompt and, after answering
                    ' No, this offer as well; Yes ticks RCES.
                    If RCES.Value = 0 And (Not NoIndication Or Not NoScreening Or Not NoCounselling) Then
                        If MsgBox("IUCD fitting - enhanced service claim should be recorded on the same day as fitting." & vbNewLine & vbNewLine & "Do you wish to record and enhanced service claim?", _
                                 MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Question, _
                                 "IUCD") = MsgBoxResult.Yes Then
                            RCES.Value = 1
                        End If
                    End If

                End If
            End If

            ' Type and batch are appended only when Type is filled; an empty batch still gives " /
            ' Batch: )". Example: "IUCD fitted - Other Practice (Type: T / Batch: )". The saved
            ' flag stops a second append on a later save or on close; a Yes to amend above leaves
            ' before this, so nothing is appended twice.
            If RCFitted.Value = 1 And TxtType.Text <> "" Then RCFitted.Extension = RCFitted.Extension & " (Type: " & TxtType.Text & " / Batch: " & TxtBatch.Text & ")"
            If RCReFitted.Value = 1 And TxtType.Text <> "" Then RCReFitted.Extension = RCReFitted.Extension & " (Type: " & TxtType.Text & " / Batch: " & TxtBatch.Text & ")"
            saved = True
        End If

        MyBase.ToolStripButton6_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Appends type and batch while no save has completed, without the completeness prompts of the
    ''' save handler, then hands on to the base form.
    ''' </summary>
    Public Overrides Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        FormSaving = True

        If Not saved Then

            If RCFitted.Value = 1 And TxtType.Text <> "" Then RCFitted.Extension = RCFitted.Extension & " (Type: " & TxtType.Text & " / Batch: " & TxtBatch.Text & ")"
            If RCReFitted.Value = 1 And TxtType.Text <> "" Then RCReFitted.Extension = RCReFitted.Extension & " (Type: " & TxtType.Text & " / Batch: " & TxtBatch.Text & ")"

        End If
        MyBase.ToolStripButton7_Click(sender, e)

    End Sub
    ''' <summary>
    ''' On closing, appends type and batch if no save has done so yet, then runs the base closing
    ''' logic.
    ''' </summary>
    Public Overrides Sub FrmBlank_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)

        FormSaving = True

        If Not saved Then

            If RCFitted.Value = 1 And TxtType.Text <> "" Then RCFitted.Extension = RCFitted.Extension & " (Type: " & TxtType.Text & " / Batch: " & TxtBatch.Text & ")"
            If RCReFitted.Value = 1 And TxtType.Text <> "" Then RCReFitted.Extension = RCReFitted.Extension & " (Type: " & TxtType.Text & " / Batch: " & TxtBatch.Text & ")"

        End If
        MyBase.FrmBlank_FormClosing(sender, e)
    End Sub

    ''' <summary>
    ''' Ignored until FormLoaded is true. It replaces rather than extends the fitted or re-fitted
    ''' extension with "IUCD fitted - " and the chosen item, so a later pick overwrites an earlier
    ''' one; type and batch are added at save, and a non-empty choice also skips the save prompts.
    ''' </summary>
    Private Sub CmboOther_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmboOther.SelectedIndexChanged
        If Not FormLoaded Then Exit Sub
        If CmboOther.Text = "" Then Exit Sub

        If RCFitted.Value = 1 Then RCFitted.Extension = "IUCD fitted - " & CmboOther.Text
        If RCReFitted.Value = 1 Then RCReFitted.Extension = "IUCD fitted - " & CmboOther.Text

    End Sub

    ''' <summary>
    ''' Handles the three indication boxes as one group. The first box ticked marks RCIndication
    ''' Pass once. If no counselling or screening group is set yet, it also marks the enhanced
    ''' service and fitting Fail when they are not ticked and no fitting is dated on or after the
    ''' consultation day. Clearing all three boxes reverses this with Back.
    ''' </summary>
    Private Sub RCMenorrhagia_ValueChange() Handles RCMenorrhagia.ValueChange, RCIUCDContra.ValueChange, RCPCContra.ValueChange
        If Not FormLoaded Then Exit Sub
        If (RCMenorrhagia.Value = 1 Or RCIUCDContra.Value = 1 Or RCPCContra.Value = 1) Then
            ' The group flag stops a second box in the group from repeating the Pass; GetStatus is
            ' called before each Pass or Fail change.
            If IndicationGroup = False Then
                GetStatus(RCIndication, LblDefault)
                ChangeStatus("Pass", RCIndication, LblDefault)
                IndicationGroup = True

                If ScreeningGroup = False And CounsellingGroup = False Then
                    If ES = False Then
                        ' Example: a fitting recorded on the consultation day makes FittedDate
                        ' equal to DateConsult.Date, so no Fail is shown; with no fitting on
                        ' record, the 1800 default makes the test true.
                        If FittedDate < DateConsult.Date Then
                            GetStatus(RCES, LblDefault)
                            ChangeStatus("Fail", RCES, LblDefault)
                        End If
                    End If
                    If FittedGroup = False Then
                        If FittedDate < DateConsult.Date Then
                            GetStatus(RCFitting, LblDefault)
                            ChangeStatus("Fail", RCFitting, LblDefault)
                        End If
                    End If
                End If
            End If
        End If

        ' Back is applied to RCES and RCFitting only when no other of the three groups is still
        ' set, matching the condition under which the first group marked them Fail.
        If RCMenorrhagia.Value = 0 And RCIUCDContra.Value = 0 And RCPCContra.Value = 0 Then

            ChangeStatus("Back", RCIndication, LblDefault)
            IndicationGroup = False

            If ScreeningGroup = False And CounsellingGroup = False Then
                If ES = False Then
                    If FittedDate < DateConsult.Date Then
                        ChangeStatus("Back", RCES, LblDefault)
                    End If
                End If
                If FittedGroup = False Then
                    If FittedDate < DateConsult.Date Then
                        ChangeStatus("Back", RCFitting, LblDefault)
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Follows the indication handler's pattern for the single counselling box, with indication and
    ''' screening as the other groups.
    ''' </summary>
    Private Sub RCCounselling_ValueChange() Handles RCCounselling.ValueChange
        If Not FormLoaded Then Exit Sub
        If RCCounselling.Value = 1 Then
            If CounsellingGroup = False Then
                GetStatus(RCCounselling, LblDefault)
                ChangeStatus("Pass", RCCounselling, LblDefault)
                CounsellingGroup = True

                If ScreeningGroup = False And IndicationGroup = False Then
                    If ES = False Then
                        If FittedDate < DateConsult.Date Then
                            GetStatus(RCES, LblDefault)
                            ChangeStatus("Fail", RCES, LblDefault)
                        End If
                    End If
                    If FittedGroup = False Then
                        If FittedDate < DateConsult.Date Then
                            GetStatus(RCFitting, LblDefault)
                            ChangeStatus("Fail", RCFitting, LblDefault)
                        End If
                    End If
                End If
            End If
        End If

        If RCCounselling.Value = 0 Then
            ChangeStatus("Back", RCCounselling, LblDefault)
            CounsellingGroup = False
            If ScreeningGroup = False And IndicationGroup = False Then
                If ES = False Then
                    If FittedDate < DateConsult.Date Then
                        ChangeStatus("Back", RCES, LblDefault)
                    End If
                End If
                If FittedGroup = False Then
                    If FittedDate < DateConsult.Date Then
                        ChangeStatus("Back", RCFitting, LblDefault)
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Follows the same pattern for screening over three boxes; RCPositive and RCNegative are not
    ''' handled here, though the save check counts them.
    ''' </summary>
    Private Sub RCTestDone_ValueChange() Handles RCTestDone.ValueChange, RCDeclined.ValueChange, RCNotIndicated.ValueChange
        If Not FormLoaded Then Exit Sub
        If RCTestDone.Value = 1 Or RCDeclined.Value = 1 Or RCNotIndicated.Value = 1 Then
            If ScreeningGroup = False Then
                GetStatus(RCScreening, LblDefault)
                ChangeStatus("Pass", RCScreening, LblDefault)
                ScreeningGroup = True
                If CounsellingGroup = False And IndicationGroup = False Then
                    If ES = False Then
                        If FittedDate < DateConsult.Date Then
                            GetStatus(RCES, LblDefault)
                            ChangeStatus("Fail", RCES, LblDefault)
                        End If
                    End If
                    If FittedGroup = False Then
                        If FittedDate < DateConsult.Date Then
                            GetStatus(RCFitting, LblDefault)
                            ChangeStatus("Fail", RCFitting, LblDefault)
                        End If
                    End If
                End If
            End If
        End If

        If RCTestDone.Value = 0 And RCDeclined.Value = 0 And RCNotIndicated.Value = 0 Then
            ChangeStatus("Back", RCScreening, LblDefault)
            ScreeningGroup = False

            If CounsellingGroup = False And IndicationGroup = False Then
                If ES = False Then
                    If FittedDate < DateConsult.Date Then
                        ChangeStatus("Back", RCES, LblDefault)
                    End If
                End If
                If FittedGroup = False Then
                    If FittedDate < DateConsult.Date Then
                        ChangeStatus("Back", RCFitting, LblDefault)
                    End If
                End If
            End If
        End If


    End Sub

    ''' <summary>
    ''' Fitting or re-fitting marks RCFitting Pass and sets FittedGroup, which stops the group
    ''' handlers from marking it Fail; clearing both boxes returns it with Back. Unlike the group
    ''' handlers, it repeats the Pass on each change while either box is ticked.
    ''' </summary>
    Private Sub RCFitted_ValueChange() Handles RCFitted.ValueChange, RCReFitted.ValueChange
        If Not FormLoaded Then Exit Sub
        If RCFitted.Value = 1 Or RCReFitted.Value = 1 Then
            GetStatus(RCFitting, LblDefault)
            ChangeStatus("Pass", RCFitting, LblDefault)
            FittedGroup = True
        End If

        If RCFitted.Value = 0 And RCReFitted.Value = 0 Then
            GetStatus(RCFitting, LblDefault)
            ChangeStatus("Back", RCFitting, LblDefault)
            FittedGroup = False

        End If
    End Sub

    ''' <summary>
    ''' Keeps ES in step with RCES and moves its status to Pass or Back; while ES is true, the group
    ''' handlers leave RCES alone.
    ''' </summary>
    Private Sub RCES_ValueChange() Handles RCES.ValueChange
        If FormLoaded Then
            If RCES.Value = 1 Then
                GetStatus(RCES, LblDefault)
                ChangeStatus("Pass", RCES, LblDefault)
                ES = True

            End If

            If RCES.Value = 0 Then
                GetStatus(RCES, LblDefault)
                ChangeStatus("Back", RCES, LblDefault)
                ES = False

            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs after the base form's background work. It builds the history grids, calls SetHighlight,
    ''' disposes the History form shown at load, and sets tooltips on every RCvalue except the one
    ''' with code "9N4Z." and on every combo.
    ''' </summary>
    Public Overrides Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        Show_History()
        SetHighlight()
        History.Dispose()

        For Each RC As RCvalue In RcCollection
            If RC.ReadCode <> "9N4Z." Then ToolTipText(RC)
        Next
        For Each RC As RcCombo In ComboCollection
            ToolTipText(RC)
        Next
    End Sub

End Class
