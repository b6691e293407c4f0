' Drives an alcohol screening and brief intervention form. It builds a navigation tree, scores a
' questionnaire from radio-button tags, copies matching coded entries from the patient's clinical
' history into a grid, and marks three recording steps (presentation, screening, intervention) as
' Pass, Fail or Back. Load sets up the tree and tabs, and the overridden RunWorkerCompleted
' handler then calls Show_History, which fills GridArray3 and sets each step's starting status
' from the history dates. From then on, value-change handlers keep each step's status in line with
' the controls the user ticks, using the Sign, ScreeningGroup and BIGroup flags so a step is
' marked only once per tick. They also prompt for the presentation step when screening or
' intervention is recorded without it, and the radio-button handlers allow one answer per question
' and rescore on every change.
Option Strict Off
Option Explicit On

Imports TalrivikDC

Public Class FrmAlc_BI
    Inherits TalrivikDC.FrmBlank

    ' temporary dates for testing order
    Dim SignDate As Date = #1/1/1800#
    Dim ScreeningDate As Date = #1/1/1800#
    Dim BIDate As Date = #1/1/1800#

    ''' <summary>
    ''' Latch set when the screening step is first marked Pass, so further ticks in the same group
    ''' do not rerun GetStatus, ChangeStatus or the presentation prompt; it is cleared when all
    ''' three screening controls return to 0.
    ''' </summary>
    Dim ScreeningGroup As Boolean = False    'Boolean to denote when radio buttons have been clicked
    ''' <summary>
    ''' Same latch for the intervention group, cleared when RCBICompleted, RCBIDeclined and
    ''' RCBIOther are all 0.
    ''' </summary>
    Dim BIGroup As Boolean = False           'Boolean to denote when radio buttons have been clicked
    ''' <summary>
    ''' Same latch for RCSign on its own.
    ''' </summary>
    Dim Sign As Boolean = False
    Dim Saved As Boolean = False        ' flag for user to use to check that something has been saved

    ''' <summary>
    ''' Shown during load and disposed in BackgroundWorker1_RunWorkerCompleted once Show_History has
    ''' finished.
    ''' </summary>
    Dim History As New TalrivikDC.History

    Private Sub frmAlcBI_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' When AbortFlag is already set, the form closes before any tree, tab or label is built.
        If Main.AbortFlag Then
            Me.Close()
            Exit Sub
        End If

        Me.Text = "(Alcohol BI) " & Main.PatientName
        ' Node keys ("Root", "Docs") are only used by Find to attach children, but the click
        ' handler matches on node text paths, so renaming a node's text breaks its Case.
        TreeView1.Nodes.Add("Root", "Screening and BI")

        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("History", "History")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Docs", "Documentation")
        TreeView1.Nodes.Find("Docs", True)(0).Nodes.Add("FAST", "FAST Questionnaire")
        TreeView1.Nodes.Find("Docs", True)(0).Nodes.Add("FASTG", "FAST Guidelines")

        TreeView1.ExpandAll()

        ' The version label is filled only for the test clinical system; elsewhere it keeps its
        ' designer text.
        If Main.ClinicalSystem = TalrivikDC.Enums.ClinicalSystems.ClinicaWTest Then
            LblVersion.Text = "Version " & HiVVersion
        End If

        LblResult.Text = ""

        'No need to see these tabs at the moment.
        TabControl1.Controls.Remove(TabPage2)
        ' Removing pages from Controls leaves the TabPage objects alive, which lets the tree click
        ' handler add TabPage1 or TabPage3 back later; TabPage2 is never re-added in this file.
        TabControl1.Controls.Remove(TabPage3)
        'show History user control
        History.Show()
    End Sub

    Private Sub TreeView1_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick
        'These are processes that will be started when the user clicks on the tree

        Dim p As New Process
        ' The browser executable comes from GetDefaultBrowser, and each documentation case sets
        ' the page address as its argument.
        Dim psi As New ProcessStartInfo(GetDefaultBrowser)
        psi.WindowStyle = ProcessWindowStyle.Normal
        ' FullPath joins node texts with the tree's path separator, a backslash by default, so
        ' clicking the guidelines node gives "Screening and BI\Documentation\FAST Guidelines".
        Select Case e.Node.FullPath
            Case "Screening and BI"
                ' Clearing first means only the chosen page is ever visible.
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage1)
            Case "Screening and BI\History"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage3)

            ' The Documentation folder node itself does nothing when clicked.
            Case "Screening and BI\Documentation"
            Case "Screening and BI\Documentation\FAST Questionnaire"
                Try
                    psi.Arguments = "http://www.vendor.example/documentation/gen_fast_units.pdf"
                    p.StartInfo = psi
                    p.Start()
                    ' WaitForInputIdle lets the browser create its main window before it is
                    ' brought forward; any failure in starting, waiting or focusing is swallowed
                    ' so the form stays open.
                    p.WaitForInputIdle()
                    SetForegroundWindow(p.MainWindowHandle)
                Catch ex As Exception
                    'do nothing but dont crash
                End Try
            Case "Screening and BI\Documentation\FAST Guidelines"
                Try
                    psi.Arguments = "http://www.nice.org.uk/niceMedia/documents/manual_fastalcohol.pdf"
                    p.StartInfo = psi
                    p.Start()
                    p.WaitForInputIdle()
                    SetForegroundWindow(p.MainWindowHandle)
                Catch ex As Exception
                    'do nothing but dont crash
                End Try
        End Select
        ' Dispose runs on every click, including clicks that never started a process.
        p.Dispose()
    End Sub

    ''' <summary>
    ''' Fills Histgrid and GridArray3 from the patient's clinical history and sets the starting Pass
    ''' or Fail status of RCSign, RCScreening and RCBI. Column 1 of rows 1 to 3 is read afterwards
    ''' as a date string, and an empty cell means no qualifying entry.
    ''' </summary>
    Private Sub Show_History() 'This sub populates the history grid

        Dim i As Short
        Dim QueryRows() As DataRow
        ' One ReadCodeEvent is reused for every row, which is why each field is reset at the top
        ' of the loop.
        Dim ReadCodeLine As New ReadCodeEvent
        'Set up grid array and headings

        GridArray3(0, 0) = "Data"
        GridArray3(0, 1) = "Date"
        GridArray3(0, 2) = "Comments"

        GridArray3(1, 0) = "SIGN 74 Category"
        GridArray3(2, 0) = "FAST Questionnaire"
        GridArray3(3, 0) = "Brief Intervention"

        'Search for relevant Readcodes and dates
        QueryRows = Main.ClinicalHistory.Select("readcode in( '9O13.','9k16.', '9O...', '8IA7.', '9k14.', '9k1A.', '8IAF.') or readcode like '136%'", "startdate desc")


        ' DataTable.Select returns an empty array when nothing matches, so GetUpperBound gives -1
        ' and the loop body never runs; rows arrive newest first by the raw startdate column.
        For i = 0 To QueryRows.GetUpperBound(0)
            Console.WriteLine(QueryRows(i).Item("DateRecorded"))
            Console.WriteLine(QueryRows(i).Item("ReadCode"))

            ' These defaults stand in for DBNull fields, so a null in this row never carries over
            ' the previous row's value.
            ReadCodeLine.StartDate = #1/1/1900#
            ReadCodeLine.DateRecorded = #1/1/1900#
            ReadCodeLine.ReadCode = ""
            ReadCodeLine.ReadCodeDescription = ""
            ReadCodeLine.ReadCodeMeaningExtension = ""

            If Not IsDBNull(QueryRows(i).Item("StartDate")) Then
                ReadCodeLine.StartDate = CDate(QueryRows(i).Item("StartDate"))
            End If
            If Not IsDBNull(QueryRows(i).Item("DateRecorded")) Then
                ReadCodeLine.DateRecorded = CDate(QueryRows(i).Item("DateRecorded"))
            End If
            If Not IsDBNull(QueryRows(i).Item("ReadCode")) Then
                ReadCodeLine.ReadCode = CStr(QueryRows(i).Item("ReadCode"))
            End If
            If Not IsDBNull(QueryRows(i).Item("ReadCodeDescription")) Then
                ReadCodeLine.ReadCodeDescription = CStr(QueryRows(i).Item("ReadCodeDescription"))
            End If
            If Not IsDBNull(QueryRows(i).Item("ReadCodeMeaningExtension")) Then
                ReadCodeLine.ReadCodeMeaningExtension = CStr(QueryRows(i).Item("ReadCodeMeaningExtension"))
            End If
            ' Any start date before 1949, including the 1/1/1900 default left by a null, is
            ' replaced by DateRecorded. The query's ordering is not redone, so such a row keeps
            ' the place its raw start date gave it.
            If ReadCodeLine.StartDate < #1/1/1949# Then ReadCodeLine.StartDate = ReadCodeLine.DateRecorded
            ' Codes under five characters become "ZZZZZ", so the Substring(0, 5) calls below
            ' cannot throw and match none of the listed codes; a bare "136" is therefore not
            ' shown.
            If ReadCodeLine.ReadCode.Length < 5 Then ReadCodeLine.ReadCode = "ZZZZZ"
            'if the header data is old, there may be no start date so use date recorded instead

            If ReadCodeLine.ReadCode.Substring(0, 5) = "9O13." Then 'populating history display grid
                Histgrid.Rows.Add(ReadCodeLine.StartDate, ReadCodeLine.ReadCodeDescription, ReadCodeLine.ReadCodeMeaningExtension)
                'add in the new row
            End If

            ' Each code the query selects falls into exactly one of these four tests, so every
            ' returned row with a code of five or more characters is added to Histgrid once, as
            ' date, description and meaning extension.
            If ReadCodeLine.ReadCode.Substring(0, 5) = "9k16." Or
                ReadCodeLine.ReadCode.Substring(0, 5) = "9O..." Or
                ReadCodeLine.ReadCode.Substring(0, 5) = "8IA7." Then
                Histgrid.Rows.Add(ReadCodeLine.StartDate, ReadCodeLine.ReadCodeDescription, ReadCodeLine.ReadCodeMeaningExtension)
                'add in the new row - note the grid will show all readcodes in the list, even though not all will be populated. 
            End If

            If ReadCodeLine.ReadCode.Substring(0, 3) = "136" Then
                Histgrid.Rows.Add(ReadCodeLine.StartDate, ReadCodeLine.ReadCodeDescription, ReadCodeLine.ReadCodeMeaningExtension)
            End If

            If ReadCodeLine.ReadCode.Substring(0, 5) = "9k14." Or
                 ReadCodeLine.ReadCode.Substring(0, 5) = "9k1A." Or
                ReadCodeLine.ReadCode.Substring(0, 5) = "8IAF." Then
                Histgrid.Rows.Add(ReadCodeLine.StartDate, ReadCodeLine.ReadCodeDescription, ReadCodeLine.ReadCodeMeaningExtension)
            End If

            'If this is a new episode, pop it onto the top of the array, in order to keep the array ordered by date


            GridArray3(0, 0) = "Data"
            GridArray3(0, 1) = "Date"
            GridArray3(0, 2) = "Comments"

            ' place substitution/inclusion Rcs on one line
            PopArray3(1, ReadCodeLine.ReadCode, "SIGN 74 presentation/clicical suspicion", ReadCodeLine.StartDate, "",
            "9O13.", "", "", "", "", "", "", "")
            ' Row 1 is fed by 9O13. and 9k16., and 9k16. is also listed for row 2, so one 9k16.
            ' entry is offered to both rows.
            PopArray3(1, ReadCodeLine.ReadCode, "SIGN 74 presentation/clicical suspicion", ReadCodeLine.StartDate, "",
            "9k16.", "", "", "", "", "", "", "")
            ' For row 2 the value passed is the meaning extension for 9O... and 9k16. but the
            ' description for 8IA7.; row 3 passes the description for 8IAF. and 9k14. and the
            ' meaning extension for 9k1A.
            PopArray3(2, ReadCodeLine.ReadCode, "FAST Questionnaire", ReadCodeLine.StartDate,
            ReadCodeLine.ReadCodeMeaningExtension, "9O...", "9k16.", "", "", "", "", "", "")
            PopArray3(2, ReadCodeLine.ReadCode, "FAST Questionnaire", ReadCodeLine.StartDate, ReadCodeLine.ReadCodeDescription,
            "8IA7.", "", "", "", "", "", "", "")
            PopArray3(3, ReadCodeLine.ReadCode, "Brief Intervention", ReadCodeLine.StartDate,
            ReadCodeLine.ReadCodeDescription, "8IAF.", "9k14.", "", "", "", "", "", "")
            PopArray3(3, ReadCodeLine.ReadCode, "Brief Intervention", ReadCodeLine.StartDate, ReadCodeLine.ReadCodeMeaningExtension,
             "9k1A.", "", "", "", "", "", "", "")

            'substitution codes
            PopArray3(4, ReadCodeLine.ReadCode, "Daily Alc Consump", ReadCodeLine.StartDate,
            ReadCodeLine.ReadCodeMeaningExtension, "136X.", "136Z.", "", "", "", "", "", "")
            ' Rows 4 and 5 get no label before the loop; their labels reach GridArray3 only
            ' through these calls.
            PopArray3(5, ReadCodeLine.ReadCode, "Weekly Alc Consumpn", ReadCodeLine.StartDate, ReadCodeLine.ReadCodeMeaningExtension,
             "136V.", "136..", "", "", "", "", "", "")
        Next

        ' RCChecks runs after every history row has been offered to GridArray3 and before the date
        ' cells are read below.
        RCChecks()

        ' When a presentation date exists, a screening or intervention entry dated before it is
        ' blanked in columns 1 to 3 and counts as not done. Example: presentation 10 March and
        ' screening 1 March gives SignDate > ScreeningDate, so row 2 is cleared; a screening on
        ' the same day is kept because the test is strictly greater. CDate parses the cell text
        ' with the current culture.
        If Not GridArray3(1, 1) = "" Then
            SignDate = CDate(GridArray3(1, 1))
            ' An empty cell leaves the 1/1/1800 default, which is earlier than SignDate, so the
            ' matching row is "cleared" while already empty and nothing changes.
            If Not GridArray3(2, 1) = "" Then ScreeningDate = CDate(GridArray3(2, 1))
            If Not GridArray3(3, 1) = "" Then BIDate = CDate(GridArray3(3, 1))

            If SignDate > ScreeningDate Then
                GridArray3(2, 1) = ""
                GridArray3(2, 2) = ""
                GridArray3(2, 3) = ""
            End If
            If SignDate > BIDate Then
                GridArray3(3, 1) = ""
                GridArray3(3, 2) = ""
                GridArray3(3, 3) = ""
            End If
        End If

        ' Statuses depend only on whether column 1 is empty after the pruning above, so a pruned
        ' screening or intervention row starts as Fail.
        If GridArray3(1, 1) = "" Then
            ChangeStatus("Fail", RCSign, LblDefault)
        Else
            ChangeStatus("Pass", RCSign, LblDefault)
        End If

        If GridArray3(2, 1) = "" Then
            ChangeStatus("Fail", RCScreening, LblDefault)
        Else
            ChangeStatus("Pass", RCScreening, LblDefault)
        End If

        If GridArray3(3, 1) = "" Then
            ChangeStatus("Fail", RCBI, LblDefault)
        Else
            ChangeStatus("Pass", RCBI, LblDefault)
        End If

    End Sub

    ''' <summary>
    ''' All eighteen buttons share this handler. It fires both for the button being unchecked and
    ''' for the one being checked, so a single answer change scores the form more than once, with
    ''' the same result each time.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, RadioButton4.CheckedChanged, RadioButton5.CheckedChanged, RadioButton6.CheckedChanged, RadioButton7.CheckedChanged, _
    RadioButton8.CheckedChanged, RadioButton9.CheckedChanged, RadioButton10.CheckedChanged, RadioButton11.CheckedChanged, RadioButton12.CheckedChanged, RadioButton13.CheckedChanged, RadioButton14.CheckedChanged, _
    RadioButton15.CheckedChanged, RadioButton16.CheckedChanged, RadioButton17.CheckedChanged, RadioButton18.CheckedChanged
        'Enables and disables radiobuttons dependant on answers already given

        If RadioButton2.Checked = True Or RadioButton3.Checked = True Then
            RadioButton6.Enabled = True
            RadioButton7.Enabled = True
            RadioButton8.Enabled = True
            RadioButton9.Enabled = True
            RadioButton10.Enabled = True
            RadioButton11.Enabled = True
            RadioButton12.Enabled = True
            RadioButton13.Enabled = True
            RadioButton14.Enabled = True
            RadioButton15.Enabled = True
            RadioButton16.Enabled = True
            RadioButton17.Enabled = True
            RadioButton18.Enabled = True
            LblQ2.Enabled = True
            LblQ3.Enabled = True
            LblQ4.Enabled = True
        Else
            RadioButton6.Enabled = False
            RadioButton7.Enabled = False
            RadioButton8.Enabled = False
            RadioButton9.Enabled = False
            RadioButton10.Enabled = False
            RadioButton11.Enabled = False
            RadioButton12.Enabled = False
            RadioButton13.Enabled = False
            RadioButton14.Enabled = False
            RadioButton15.Enabled = False
            RadioButton16.Enabled = False
            RadioButton17.Enabled = False
            RadioButton18.Enabled = False
            LblQ2.Enabled = False
            LblQ3.Enabled = False
            LblQ4.Enabled = False
        End If
        ' Scoring runs after the enable pass so it sees the final Enabled states.
        Calc_Fast()
    End Sub

    ''' <summary>
    ''' Sums the Tag of every checked and enabled radio button inside a GroupBox placed directly on
    ''' TabPage1, so answers left on questions 2 to 4 after question 1 disables them do not count.
    ''' Tags are strings "0" to "4" and are converted implicitly under Option Strict Off. For
    ''' example, Q1 Monthly (2) plus Q2 Less than monthly (1) gives 3, shown as "3 - Positive".
    ''' </summary>
    Private Sub Calc_Fast()
        Dim Alcresult As Double = 0

        ' Only GroupBoxes placed directly on TabPage1, and radio buttons directly inside them, are
        ' visited; a button moved into a nested panel drops out of the total.
        For Each ctl As Control In TabPage1.Controls
            If TypeOf ctl Is GroupBox Then
                For Each rbtn As Control In ctl.Controls
                    If TypeOf rbtn Is RadioButton Then
                        Dim rb As RadioButton = rbtn
                        If rb.Checked = True And rb.Enabled = True Then
                            ' A Tag that is not numeric text makes this late-bound addition throw.
                            Alcresult += rb.Tag
                        End If
                    End If
                Next
            End If
        Next

        ' A score of 0 to 2 is Negative and 3 or more is Positive; with nothing checked the label
        ' reads "0 - Negative", so after any radio change the label is never empty.
        If Alcresult < 3 Then

            LblResult.Text = Alcresult & " - Negative"
        End If

        If Alcresult >= 3 Then
            LblResult.Text = Alcresult & " - Positive"
        End If

        ' RCFast receives the bare number, while LblResult carries the verdict text that
        ' BtnResult_Click later passes to Main.GetValue.
        RCFast.vText = Alcresult

    End Sub

    Private Sub BtnSign74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSign74.Click
        'Opens web page

        Dim p As New Process
        Dim psi As New ProcessStartInfo(GetDefaultBrowser)
        psi.WindowStyle = ProcessWindowStyle.Normal
        ' Same launch pattern as the documentation tree nodes: any failure is ignored, and the
        ' process object is disposed afterwards.
        Try
            psi.Arguments = "http://www.sign.ac.uk/guidelines/fulltext/74/annex2.html"
            p.StartInfo = psi
            p.Start()
            p.WaitForInputIdle()
            SetForegroundWindow(p.MainWindowHandle)
        Catch ex As Exception
            'do nothing but dont crash
        End Try
        p.Dispose()

    End Sub

    Public Overloads Function version() As String

        Dim fvi As System.Diagnostics.FileVersionInfo = System.Diagnostics.FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location)
        Return fvi.FileMajorPart & "." & fvi.FileMinorPart & "." & fvi.FileBuildPart & "." & fvi.FilePrivatePart

    End Function

    ''' <summary>
    ''' The consumption form opens modally through its default instance, so this form waits until it
    ''' is closed.
    ''' </summary>
    Private Sub BtnAlcConsumption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAlcConsumption.Click
        'Show alcohol consumption form

        FrmAlc_Consumption.ShowDialog()

    End Sub

    ''' <summary>
    ''' Clicking a radio button gives it focus, and this handler uses Focused to find it. It then
    ''' clears the other buttons of the same question: 1 to 5, 6 to 10, 11 to 15 and 16 to 18. A
    ''' button checked without taking focus changes nothing here, and each assignment raises
    ''' CheckedChanged, so the enabling and scoring rerun.
    ''' </summary>
    Private Sub RadioButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButton1.Click, RadioButton2.Click, RadioButton3.Click, RadioButton4.Click, RadioButton5.Click, RadioButton6.Click, RadioButton7.Click, RadioButton8.Click, RadioButton9.Click, RadioButton10.Click, RadioButton11.Click, RadioButton12.Click, RadioButton13.Click, RadioButton14.Click, RadioButton15.Click, RadioButton16.Click, RadioButton17.Click, RadioButton18.Click
        'sorts out the radio buttons checked/unchecked properties
        If RadioButton1.Focused = True Then
            RadioButton1.Checked = True
            RadioButton2.Checked = False
            RadioButton3.Checked = False
            RadioButton4.Checked = False
            RadioButton5.Checked = False
        End If
        If RadioButton2.Focused = True Then
            RadioButton2.Checked = True
            RadioButton1.Checked = False
            RadioButton3.Checked = False
            RadioButton4.Checked = False
            RadioButton5.Checked = False
        End If
        If RadioButton3.Focused = True Then
            RadioButton3.Checked = True
            RadioButton1.Checked = False
            RadioButton2.Checked = False
            RadioButton4.Checked = False
            RadioButton5.Checked = False
        End If
        If RadioButton4.Focused = True Then
            RadioButton4.Checked = True
            RadioButton1.Checked = False
            RadioButton2.Checked = False
            RadioButton3.Checked = False
            RadioButton5.Checked = False
        End If
        If RadioButton5.Focused = True Then
            RadioButton5.Checked = True
            RadioButton1.Checked = False
            RadioButton2.Checked = False
            RadioButton3.Checked = False
            RadioButton4.Checked = False
        End If
        If RadioButton6.Focused = True Then
            RadioButton6.Checked = True
            RadioButton7.Checked = False
            RadioButton8.Checked = False
            RadioButton9.Checked = False
            RadioButton10.Checked = False
        End If
        If RadioButton7.Focused = True Then
            RadioButton7.Checked = True
            RadioButton6.Checked = False
            RadioButton8.Checked = False
            RadioButton9.Checked = False
            RadioButton10.Checked = False
        End If
        If RadioButton8.Focused = True Then
            RadioButton8.Checked = True
            RadioButton6.Checked = False
            RadioButton7.Checked = False
            RadioButton9.Checked = False
            RadioButton10.Checked = False
        End If
        If RadioButton9.Focused = True Then
            RadioButton9.Checked = True
            RadioButton6.Checked = False
            RadioButton7.Checked = False
            RadioButton8.Checked = False
            RadioButton10.Checked = False
        End If
        If RadioButton10.Focused = True Then
            RadioButton10.Checked = True
            RadioButton6.Checked = False
            RadioButton7.Checked = False
            RadioButton8.Checked = False
            RadioButton9.Checked = False
        End If
        If RadioButton11.Focused = True Then
            RadioButton11.Checked = True
            RadioButton12.Checked = False
            RadioButton13.Checked = False
            RadioButton14.Checked = False
            RadioButton15.Checked = False
        End If
        If RadioButton12.Focused = True Then
            RadioButton12.Checked = True
            RadioButton11.Checked = False
            RadioButton13.Checked = False
            RadioButton14.Checked = False
            RadioButton15.Checked = False
        End If
        If RadioButton13.Focused = True Then
            RadioButton13.Checked = True
            RadioButton11.Checked = False
            RadioButton12.Checked = False
            RadioButton14.Checked = False
            RadioButton15.Checked = False
        End If
        If RadioButton14.Focused = True Then
            RadioButton14.Checked = True
            RadioButton11.Checked = False
            RadioButton12.Checked = False
            RadioButton13.Checked = False
            RadioButton15.Checked = False
        End If
        If RadioButton15.Focused = True Then
            RadioButton15.Checked = True
            RadioButton11.Checked = False
            RadioButton12.Checked = False
            RadioButton13.Checked = False
            RadioButton14.Checked = False
        End If
        If RadioButton16.Focused = True Then
            RadioButton16.Checked = True
            RadioButton17.Checked = False
            RadioButton18.Checked = False
        End If
        If RadioButton17.Focused = True Then
            RadioButton17.Checked = True
            RadioButton16.Checked = False
            RadioButton18.Checked = False
        End If
        If RadioButton18.Focused = True Then
            RadioButton18.Checked = True
            RadioButton16.Checked = False
            RadioButton17.Checked = False
        End If
    End Sub

    Private Sub RCSign_ValueChange() Handles RCSign.ValueChange
        If FormLoaded = False Then Exit Sub
        ' Only the first change to 1 marks Pass; the Sign latch stops GetStatus and ChangeStatus
        ' from repeating while the value stays 1. Values other than 0 and 1 change nothing.
        If RCSign.Value = 1 Then
            If Sign = False Then
                GetStatus(RCSign, LblDefault)
                ChangeStatus("Pass", RCSign, LblDefault)
                Sign = True
            End If
        End If
        ' Returning to 0 sets the status to Back and re-arms the latch, so the next 1 marks Pass
        ' again.
        If RCSign.Value = 0 Then
            ChangeStatus("Back", RCSign, LblDefault)
            Sign = False
        End If
    End Sub

    Private Sub BtnResult_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResult.Click
        ' Nothing is recorded until a score exists; LblResult is emptied at load and filled by
        ' Calc_Fast.
        If Not LblResult.Text = "" Then
            ' RCFast is switched on only when it is off, and its text is then replaced by what
            ' Main.GetValue returns for the whole label text, such as "3 - Positive".
            If RCFast.Value = 0 Then RCFast.Value = 1
            RCFast.vText = Main.GetValue(LblResult.Text)
        End If
    End Sub

    Private Sub RCFast_ValueChange() Handles RCFast.ValueChange, RCScreenDec.ValueChange, RCOtherAg.ValueChange
        If FormLoaded = False Then Exit Sub
        ' Any one of the three controls at 1 marks screening Pass, but only once per latch cycle.
        If RCFast.Value = 1 Or RCOtherAg.Value = 1 Or RCScreenDec.Value = 1 Then
            'this replaces RCScreening values as it is invisible
            If ScreeningGroup = False Then
                GetStatus(RCScreening, LblDefault)
                ChangeStatus("Pass", RCScreening, LblDefault)
                ScreeningGroup = True
                ' The prompt appears only when the presentation is neither ticked now nor found in
                ' history (GridArray3(1, 1) empty). Its default button is No, and Yes ticks
                ' RCSign.
                If RCSign.Value = 0 And GridArray3(1, 1) = "" Then 'no sign date
                    If MsgBox("The SIGN 74 presentation that prompted you to offer screening should be recorded" & _
                                  " on the same day or prior to screening." & vbCrLf & "Do you wish to record this now?", _
                                  MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, _
                                  "Alcohol screening & Brief Intervention") = MsgBoxResult.Yes Then
                        RCSign.Value = 1
                    End If
                End If
            End If
        End If
        ' Only when all three are 0 is the status set to Back and the latch cleared; a mix of
        ' states leaves both unchanged.
        If RCFast.Value = 0 And RCOtherAg.Value = 0 And RCScreenDec.Value = 0 Then
            ChangeStatus("Back", RCScreening, LblDefault)
            ScreeningGroup = False
        End If
    End Sub


    ''' <summary>
    ''' Mirrors the screening handler for RCBICompleted, RCBIDeclined and RCBIOther against RCBI,
    ''' with its own BIGroup latch and the same presentation prompt.
    ''' </summary>
    Private Sub RCBICompleted_ValueChange() Handles RCBICompleted.ValueChange, RCBIDeclined.ValueChange, RCBIOther.ValueChange
        'this replaces RCBi value as it is invisible
        If FormLoaded = False Then Exit Sub
        If RCBICompleted.Value = 1 Or RCBIDeclined.Value = 1 Or RCBIOther.Value = 1 Then

            If BIGroup = False Then
                GetStatus(RCBI, LblDefault)
                ChangeStatus("Pass", RCBI, LblDefault)
                BIGroup = True

                If RCSign.Value = 0 And GridArray3(1, 1) = "" Then 'no sign date
                    If MsgBox("The SIGN 74 presentation that prompted you to offer screening should be recorded" & _
                                  " on the same day or prior to screening." & vbCrLf & "Do you wish to record this now?", _
                                  MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, _
                                  "Alcohol screening & Brief Intervention") = MsgBoxResult.Yes Then
                        RCSign.Value = 1
                    End If
                End If
            End If
        End If
        If RCBICompleted.Value = 0 And RCBIDeclined.Value = 0 And RCBIOther.Value = 0 Then
            ChangeStatus("Back", RCBI, LblDefault)
            BIGroup = False
        End If
    End Sub

    ''' <summary>
    ''' Show_History runs first, and the History control is disposed only after the grid and
    ''' statuses are filled. Tooltips are then refreshed for every entry in RcCollection except code
    ''' "9N4Z." and for every combo in ComboCollection.
    ''' </summary>
    Public Overrides Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' do the things that are timed consuming and independent of the session.

        Show_History()
        History.Dispose()

        Dim RCLine As TalrivikDC.RCvalue
        Dim tempcontrol As TalrivikDC.RcCombo
        For Each RCLine In RcCollection
            If RCLine.ReadCode <> "9N4Z." Then ToolTipText(RCLine)
        Next
        For Each tempcontrol In ComboCollection
            ToolTipText(tempcontrol) 'update the tooltip
        Next
    End Sub


    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
    End Sub

End Class
