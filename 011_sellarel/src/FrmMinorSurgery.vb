' Minor surgery review form for the current patient: on load it builds a navigation tree and a
' summary tab, and when the inherited background worker completes it filters Main.ClinicalHistory
' to a fixed list of read codes, lists the matching events in Histgrid and condenses them into the
' five-row GridArray3 summary shown in HistGridX. Dates taken from that summary (ESDate,
' ConsentDate, ProcedureDate, NoConsent) drive the ValueChange handlers of the read-code controls,
' which mark RCProcedure, RCConsent and RCES as "Pass", "Fail" or "Back" through the base form's
' GetStatus and ChangeStatus. Saving sets FormSaving, may prompt to record consent or an enhanced
' service claim, and then hands over to the base save.
Imports EscroDC
Public Class FrmMinorSurgery
    Inherits FrmBlank

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Latches once RCProcedure has been passed, so that ticking a second of the three procedure
    ''' controls does not call GetStatus/ChangeStatus again; it is cleared only when all three are
    ''' back to 0.
    ''' </summary>
    Private ProcedureGroup As Boolean = False ' global variable storing if procedure was incision/excision/injection
    ''' <summary>
    ''' 1/1/1800 is the "not found" value for these dates, left unchanged when Show_History finds no
    ''' matching event, so later comparisons treat it as a date long before the consultation.
    ''' </summary>
    Private ConsentDate As Date = #1/1/1800#
    Private ESDate As Date = #1/1/1800#
    Private NoConsent As Boolean = False ' consent not done or done more than 28 days prior to procedure
    Private ProcedureDate As Date = #1/1/1800#
    Private FormSaving As Boolean = False ' stops event driven rule from firing as will be checked when saving
    Dim History As New EscroDC.History
    ''' <summary>
    ''' An abort requested elsewhere closes the form before any tree nodes, tabs or grid labels are
    ''' built.
    ''' </summary>
    Private Sub FrmMinor_Surgery_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Main.AbortFlag = True Then
            Me.Close()
            Exit Sub
        End If
        Me.Text = "(Minor Surgery) " & Main.PatientName
        TreeView1.Nodes.Add("Root", "Summary")
        ' Nodes.Find searches by key ("Root", "Docs"), while the text given as the second argument
        ' is what NodeMouseClick later matches through FullPath.
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("ES", "Enhanced Service")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Incisions", "Incisions and Excisions")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Injections", "Injections")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Histology", "Histology")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Docs", "Documentation")
        TreeView1.Nodes.Find("Docs", True)(0).Nodes.Add("Consent", "Consent Form")
        TreeView1.ExpandAll()


        If Main.ClinicalSystem = Clinical.GPASS Then LblVersion.Text = "Version " & HiGVersion
        If Main.ClinicalSystem = Clinical.Vision Then LblVersion.Text = "Version " & HiVVersion

        ' Clearing and then adding a single page keeps exactly one tab visible; every navigation
        ' handler below repeats this pattern.
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(Me.TabPage1)
        Me.RTFnotes.Rtf = My.Resources.StrRtfSummary

        ' Row 0 is the header and rows 1 to 4 hold the labels whose date and comment columns
        ' Show_History fills.
        Me.GridArray3(0, 0) = "Data"
        Me.GridArray3(0, 1) = "Date"
        Me.GridArray3(0, 2) = "Comments"
        Me.GridArray3(1, 0) = "Minor surgery - enhanced service"
        Me.GridArray3(2, 0) = "Consent"
        Me.GridArray3(3, 0) = "Type of procedure"
        Me.GridArray3(4, 0) = "Histology specimen"

        ' The History window stays up until BackgroundWorker1_RunWorkerCompleted disposes of it
        ' after the grids are filled.
        History.Show()
    End Sub
    Private Sub TreeView1_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick
        Dim prs As New Process
        ' The process is started with the default browser as the program and the document address
        ' as its argument, so the consent form opens in the browser.
        Dim psi As New ProcessStartInfo(GetDefaultBrowser)
        psi.WindowStyle = ProcessWindowStyle.Normal
        ' FullPath joins node texts with the tree's path separator, "\" by default, which is why
        ' the cases spell out "Summary\...".
        Select Case e.Node.FullPath
            Case "Summary"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(Me.TabPage1)
                Me.RTFnotes.Rtf = My.Resources.StrRtfSummary
            Case "Summary\Enhanced Service"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(Me.TabPage2)
                Me.RTFnotes.Rtf = My.Resources.StrRtfConsent
            Case "Summary\Incisions and Excisions"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(Me.TabPage3)
                Me.RTFnotes.Rtf = My.Resources.StrRtfHistology
            Case "Summary\Injections"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(Me.TabPage4)
                Me.RTFnotes.Rtf = ""
            Case "Summary\Histology"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(Me.TabPage5)
                Me.RTFnotes.Rtf = ""
            Case "Summary\Documentation\Consent Form"
                Try
                    psi.Arguments = "http://www.docs.example/documentation/consent.pdf"
                    prs.StartInfo = psi
                    prs.Start()
                    ' Waiting for input idle gives the browser a main window handle before it is
                    ' brought to the foreground.
                    prs.WaitForInputIdle()
                    SetForegroundWindow(prs.MainWindowHandle)
                Catch ex As Exception
                End Try
        End Select
        ' Runs for every node click, including those that never started the process.
        prs.Dispose()
    End Sub

    ''' <summary>
    ''' Row indexes follow the GridArray3 rows: 0 is the header, 1 to 3 (enhanced service, consent,
    ''' type of procedure) all open TabPage2, and 4 (histology) opens TabPage5.
    ''' </summary>
    Private Sub HistGridx_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HistGridX.CellContentClick
        Select Case e.RowIndex
            Case 0
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(Me.TabPage1)
                Me.RTFnotes.Rtf = My.Resources.StrRtfSummary
            Case 1
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(Me.TabPage2)
                Me.RTFnotes.Rtf = My.Resources.StrRtfConsent
            Case 2
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(Me.TabPage2)
                Me.RTFnotes.Rtf = My.Resources.StrRtfConsent
            Case 3
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(Me.TabPage2)
                Me.RTFnotes.Rtf = My.Resources.StrRtfConsent
            Case 4
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(Me.TabPage5)
                Me.RTFnotes.Rtf = ""
        End Select

    End Sub

    Private Sub Show_History()
        ' Int16 is enough here because x only counts filtered rows and the five summary rows.
        Dim x As Int16 = 0
        ' get data from ClinicalHistory datatable
        Dim ReadCodeFilteredRows() As DataRow = Main.ClinicalHistory.Select( _
        "readcode in('8923.','9kC..','9879.','987A.','9877.','7G251','7G301','7G302','7G325','7G324','7Gz..','7G052','7G05z','7M0L0','7Hz..','7G0C1','7734.','7G245','7Lz..','22L2.','22L3.','SP25z','7K6Z5','7H496','7H495','85BE.','85B3.','85B3.11','7K6Z7','7L19C','7L191','7A68.','77352','SP331','8BB0.','8BB1.','8BB2.','8BB3.','4K12.','4K13.','4K14.')", _
        "startdate desc")

        ' A single ReadCodeEvent is reused, so each field is reset before the row is read, or a
        ' null column would keep the previous row's value.
        Dim CodeDetail As New ReadCodeEvent
        ' With no matching rows GetUpperBound(0) is -1, so the loop is skipped and the summary
        ' dates stay at 1/1/1800.
        For x = 0 To ReadCodeFilteredRows.GetUpperBound(0)
            CodeDetail.StartDate = #1/1/1800#
            CodeDetail.DateRecorded = #1/1/1800#
            CodeDetail.ReadCode = ""
            CodeDetail.ReadCodeDescription = ""
            CodeDetail.ReadCodeMeaningExtension = ""
            If IsDBNull(ReadCodeFilteredRows(x).Item("StartDate")) = False Then CodeDetail.StartDate = CDate(ReadCodeFilteredRows(x).Item("StartDate"))
            If IsDBNull(ReadCodeFilteredRows(x).Item("DateRecorded")) = False Then CodeDetail.DateRecorded = CDate(ReadCodeFilteredRows(x).Item("DateRecorded"))
            If IsDBNull(ReadCodeFilteredRows(x).Item("ReadCode")) = False Then CodeDetail.ReadCode = CStr(ReadCodeFilteredRows(x).Item("ReadCode"))
            If IsDBNull(ReadCodeFilteredRows(x).Item("ReadCodeDescription")) = False Then CodeDetail.ReadCodeDescription = CStr(ReadCodeFilteredRows(x).Item("ReadCodeDescription"))
            If IsDBNull(ReadCodeFilteredRows(x).Item("ReadCodeMeaningExtension")) = False Then CodeDetail.ReadCodeMeaningExtension = CStr(ReadCodeFilteredRows(x).Item("ReadCodeMeaningExtension"))

            ' if startdate is less than 1/1/1900 simply use the date recorded from the clinical system 
            If CodeDetail.StartDate < #1/1/1900# Then CodeDetail.StartDate = CodeDetail.DateRecorded

            ' if ReadCode is less than 5 characters add ZZZZZ
            If CodeDetail.ReadCode.Length < 5 Then CodeDetail.ReadCode = "ZZZZZ"

            ' Substring(0, 5) is safe because short codes were replaced above, and it also lets a
            ' longer code match its five-character stem: "85B3.11" becomes "85B3." and is listed
            ' with the 85B3. group.
            If CodeDetail.ReadCode.Substring(0, 5) = "9kC.." Then
                Me.Histgrid.Rows.Add(CodeDetail.StartDate, CodeDetail.ReadCodeDescription, CodeDetail.ReadCodeMeaningExtension)
            End If

            If CodeDetail.ReadCode.Substring(0, 5) = "8923." Then
                Me.Histgrid.Rows.Add(CodeDetail.StartDate, CodeDetail.ReadCodeDescription, CodeDetail.ReadCodeMeaningExtension)
            End If

            If CodeDetail.ReadCode.Substring(0, 5) = "9879." Or CodeDetail.ReadCode.Substring(0, 5) = "987A." Or CodeDetail.ReadCode.Substring(0, 5) = "9877." Then
                Me.Histgrid.Rows.Add(CodeDetail.StartDate, CodeDetail.ReadCodeDescription, CodeDetail.ReadCodeMeaningExtension)
            End If

            If CodeDetail.ReadCode.Substring(0, 5) = "7G251" Then
                Me.Histgrid.Rows.Add(CodeDetail.StartDate, CodeDetail.ReadCodeDescription, CodeDetail.ReadCodeMeaningExtension)
            End If

            If CodeDetail.ReadCode.Substring(0, 5) = "7G301" Or CodeDetail.ReadCode.Substring(0, 5) = "7G302" Or CodeDetail.ReadCode.Substring(0, 5) = "7G325" Or CodeDetail.ReadCode.Substring(0, 5) = "7G324" Or CodeDetail.ReadCode.Substring(0, 5) = "7Gz.." Or CodeDetail.ReadCode.Substring(0, 5) = "7G052" Or CodeDetail.ReadCode.Substring(0, 5) = "7G05z" Or CodeDetail.ReadCode.Substring(0, 5) = "7M0L0" Or CodeDetail.ReadCode.Substring(0, 5) = "7Hz.." Or CodeDetail.ReadCode.Substring(0, 5) = "7G0C1" Or CodeDetail.ReadCode.Substring(0, 5) = "7734." Or CodeDetail.ReadCode.Substring(0, 5) = "7G245" Or CodeDetail.ReadCode.Substring(0, 5) = "7Lz.." Then
                Me.Histgrid.Rows.Add(CodeDetail.StartDate, CodeDetail.ReadCodeDescription, CodeDetail.ReadCodeMeaningExtension)
            End If

            If CodeDetail.ReadCode.Substring(0, 5) = "22L2." Or CodeDetail.ReadCode.Substring(0, 5) = "22L3." Or CodeDetail.ReadCode.Substring(0, 5) = "SP25z" Then
                Me.Histgrid.Rows.Add(CodeDetail.StartDate, CodeDetail.ReadCodeDescription, CodeDetail.ReadCodeMeaningExtension)
            End If

            If CodeDetail.ReadCode.Substring(0, 5) = "7K6Z5" Or CodeDetail.ReadCode.Substring(0, 5) = "7H496" Or CodeDetail.ReadCode.Substring(0, 5) = "7H495" Or CodeDetail.ReadCode.Substring(0, 5) = "85BE." Or CodeDetail.ReadCode.Substring(0, 5) = "85B3." Or CodeDetail.ReadCode.Substring(0, 5) = "7K6Z7" Or CodeDetail.ReadCode.Substring(0, 5) = "7L19C" Or CodeDetail.ReadCode.Substring(0, 5) = "7L191" Or CodeDetail.ReadCode.Substring(0, 5) = "7A68." Or CodeDetail.ReadCode.Substring(0, 5) = "77352" Then
                Me.Histgrid.Rows.Add(CodeDetail.StartDate, CodeDetail.ReadCodeDescription, CodeDetail.ReadCodeMeaningExtension)
            End If

            If CodeDetail.ReadCode.Substring(0, 5) = "SP331" Or CodeDetail.ReadCode.Substring(0, 5) = "8BB0." Or CodeDetail.ReadCode.Substring(0, 5) = "8BB3." Or CodeDetail.ReadCode.Substring(0, 5) = "8BB1." Or CodeDetail.ReadCode.Substring(0, 5) = "8BB2." Then
                Me.Histgrid.Rows.Add(CodeDetail.StartDate, CodeDetail.ReadCodeDescription, CodeDetail.ReadCodeMeaningExtension)
            End If

            If CodeDetail.ReadCode.Substring(0, 5) = "4K12." Or CodeDetail.ReadCode.Substring(0, 5) = "4K13." Or CodeDetail.ReadCode.Substring(0, 5) = "4K14." Then
                Me.Histgrid.Rows.Add(CodeDetail.StartDate, CodeDetail.ReadCodeDescription, CodeDetail.ReadCodeMeaningExtension)
            End If


            ' Rows come sorted by startdate descending, so each event reaches PopArray3 newest
            ' first; every call passes the row index, label, date, text column and up to eight
            ' candidate codes for that summary row.
            Me.GridArray3(0, 0) = "Data"
            Me.GridArray3(0, 1) = "Date"
            Me.GridArray3(0, 2) = "Comments"
            PopArray3(1, CodeDetail.ReadCode, "Minor surgery - enhanced service", CodeDetail.StartDate, CodeDetail.ReadCodeMeaningExtension, "9kC..", "", "", "", "", "", "", "")
            PopArray3(2, CodeDetail.ReadCode, "Consent", CodeDetail.StartDate, CodeDetail.ReadCodeMeaningExtension, "8923.", "", "", "", "", "", "", "")
            PopArray3(3, CodeDetail.ReadCode, "Type of procedure", CodeDetail.StartDate, CodeDetail.ReadCodeDescription, "9879.", "987A.", "9877.", "", "", "", "", "")
            PopArray3(4, CodeDetail.ReadCode, "Histology specimen", CodeDetail.StartDate, CodeDetail.ReadCodeDescription, "4K12.", "4K13.", "4K14.", "", "", "", "", "")
        Next

        ' set values for ES date, Consent, ProcedureDate and Feedback Date
        If Me.GridArray3(1, 1) <> "" Then Me.ESDate = CDate(Me.GridArray3(1, 1))
        ' The date column of the consent row is parsed with CDate, so it has to hold a date string
        ' whenever it is non-empty.
        If Me.GridArray3(2, 1) <> "" Then Me.ConsentDate = CDate(Me.GridArray3(2, 1))

        ' NoConsent is set when consent is missing or is more than 28 days before the
        ' consultation, e.g. consultation 10 March and consent 1 February gives DateDiff = -37,
        ' which is below -28; a consent dated 12 February gives -26 and leaves NoConsent False.
        If Me.GridArray3(2, 1) = "" Or DateDiff("d", Main.DateConsult, Me.ConsentDate) < -28 Then Me.NoConsent = True

        ' With no procedure row ProcedureDate stays 1/1/1800, so "ProcedureDate <
        ' Main.DateConsult.Date" in RCConsent_ValueChange is then always true.
        If Me.GridArray3(3, 1) <> "" Then Me.ProcedureDate = CDate(Me.GridArray3(3, 1))

        ' RCChecks runs only after ESDate, ConsentDate, NoConsent and ProcedureDate are set.
        Me.RCChecks()


        x = 0
        ' Five rows match GridArray3 rows 0 to 4; column 0 is left blank and columns 1 to 3 take
        ' the label, date and comment.
        While x < 5 ' setting there is five lines in the Hist Summary grid
            HistGridX.Rows.Add()
            x = x + 1
        End While

        x = 0
        ' show data in HistGrid grid
        ' set colours of array
        With Me.HistGridX
            While x < 5
                ' Row 0 is shaded as the header row.
                .CurrentCell = .Rows(0).Cells(0)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(1)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(2)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(3)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue

                .CurrentCell = .Rows(x).Cells(1)
                .CurrentCell.Value = Me.GridArray3(x, 0)
                .CurrentCell = .Rows(x).Cells(2)
                .CurrentCell.Value = Me.GridArray3(x, 1)
                .CurrentCell = .Rows(x).Cells(3)
                .CurrentCell.Value = Me.GridArray3(x, 2)
                x = x + 1
            End While
        End With

    End Sub
    ''' <summary>
    ''' Builds "major.minor.build.private" from the file version of the running assembly, e.g.
    ''' 2.1.0.5.
    ''' </summary>
    Public Function version() As String
        Dim info As FileVersionInfo = FileVersionInfo.GetVersionInfo( _
             System.Reflection.Assembly.GetExecutingAssembly.Location)
        Return info.FileMajorPart & "." & info.FileMinorPart & "." & info.FileBuildPart & "." & info.FilePrivatePart
    End Function
    Private Sub RCIncision_ValueChange() Handles RCIncision.ValueChange, RCExcision.ValueChange, RCInjection.ValueChange
        ' if any of the products are selected then set the type of procedure code.
        If Me.FormLoaded = True Then
            ' AndAlso with ProcedureGroup means only the first of Incision, Excision or Injection
            ' to be ticked passes RCProcedure.
            If (Me.RCIncision.Value = 1 Or Me.RCExcision.Value = 1 Or Me.RCInjection.Value = 1) AndAlso ProcedureGroup = False Then
                Me.GetStatus(Me.RCProcedure, Me.LblDefault)
                Me.ChangeStatus("Pass", Me.RCProcedure, Me.LblDefault)
                ProcedureGroup = True
            End If
            ' Only when all three procedure controls are cleared is RCProcedure set back and the
            ' latch released.
            If Me.RCIncision.Value = 0 And Me.RCExcision.Value = 0 And Me.RCInjection.Value = 0 Then
                Me.ChangeStatus("Back", Me.RCProcedure, Me.LblDefault)
                ProcedureGroup = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs only once FormLoaded is set, so values filled in while the form is opening do not fire
    ''' these rules.
    ''' </summary>
    Private Sub RCConsent_ValueChange() Handles RCConsent.ValueChange
        ' if consent is recorded then tick off the clinical encounters
        If Me.FormLoaded = True Then
            If Me.RCConsent.Value = 1 Then
                Me.GetStatus(Me.RCConsent, Me.LblDefault)
                Me.ChangeStatus("Pass", Me.RCConsent, Me.LblDefault)
                If FormSaving = False Then 'if not saving form (and loading values from db) then tick off procedure
                    ' With consent ticked but no procedure ticked today, a procedure last recorded
                    ' before the consultation date (or never recorded) marks RCProcedure as
                    ' "Fail".
                    If Me.RCIncision.Value = 0 And Me.RCExcision.Value = 0 And Me.RCInjection.Value = 0 And ProcedureDate < Main.DateConsult.Date Then
                        Me.GetStatus(Me.RCProcedure, Me.LblDefault)
                        Me.ChangeStatus("Fail", Me.RCProcedure, Me.LblDefault)
                    End If
                    ' The same test on RCES marks the enhanced service as "Fail" when it is not
                    ' ticked and the procedure date is earlier than the consultation.
                    If Me.RCES.Value = 0 And ProcedureDate < Main.DateConsult.Date Then
                        Me.GetStatus(Me.RCES, Me.LblDefault)
                        Me.ChangeStatus("Fail", Me.RCES, Me.LblDefault)
                    End If
                End If
            End If
            ' Unticking consent sets RCConsent back and, under the same conditions as above, sets
            ' back the "Fail" marks given to RCProcedure and RCES.
            If Me.RCConsent.Value = 0 Then
                Me.ChangeStatus("Back", Me.RCConsent, Me.LblDefault)
                ' has item been removed after procedure - if so take off clinical encounters
                If Me.RCIncision.Value = 0 And Me.RCExcision.Value = 0 And Me.RCInjection.Value = 0 And ProcedureDate < Main.DateConsult.Date Then
                    Me.ChangeStatus("Back", Me.RCProcedure, Me.LblDefault)
                End If
                If Me.RCES.Value = 0 And ProcedureDate < Main.DateConsult.Date Then
                    Me.ChangeStatus("Back", Me.RCES, Me.LblDefault)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Ticking the enhanced service claim passes RCES; unticking sets it back.
    ''' </summary>
    Private Sub RCES_ValueChange() Handles RCES.ValueChange
        ' if enhanced service claim is recorded then mark it as passed
        If Me.FormLoaded = True Then
            If Me.RCES.Value = 1 Then
                Me.GetStatus(Me.RCES, Me.LblDefault)
                Me.ChangeStatus("Pass", Me.RCES, Me.LblDefault)
            End If
            If Me.RCES.Value = 0 Then
                Me.ChangeStatus("Back", Me.RCES, Me.LblDefault)
            End If
        End If

    End Sub
    Public Overrides Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Setting this first stops RCConsent_ValueChange from marking RCProcedure and RCES as
        ' "Fail" when the prompt below sets RCConsent.Value to 1.
        Me.FormSaving = True 'stops all event driven rules

        ' does consent need to be recorded
        If (Me.RCIncision.Value = 1 Or Me.RCExcision.Value = 1 Or Me.RCInjection.Value = 1) And (Me.RCConsent.Value = 0 And NoConsent = True) Then
            Dim MyPrompt As MsgBoxResult
            MyPrompt = MsgBox("Consent should be recorded on the same day or 28 days prior to the procedure." & vbNewLine & vbNewLine & "Do you wish to record consent?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Minor Surgery")

            If MyPrompt = MsgBoxResult.Yes Then
                Me.RCConsent.Value = 1
            End If
        End If

        'does enhanced service need to be recorded?
        If (Me.RCIncision.Value = 1 Or Me.RCExcision.Value = 1 Or Me.RCInjection.Value = 1) And (Me.RCES.Value = 0 And DateDiff("d", Main.DateConsult, Me.ESDate) < 0) Then
            Dim MyPrompt As MsgBoxResult
            MyPrompt = MsgBox("A minor surgery enhanced service claim should be recorded on the same day as the type of procedure." & vbNewLine & vbNewLine & "Do you wish to record an enhanced service claim?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Minor Surgery")

            ' DefaultButton2 makes "No" the default, so the claim is set only on an explicit Yes.
            If MyPrompt = MsgBoxResult.Yes Then
                Me.RCES.Value = 1
            End If
        End If

        ' The base save runs after the prompts, so any consent or claim accepted above is
        ' included.
        MyBase.ToolStripButton6_Click(sender, e)

    End Sub
    Public Overrides Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' History is filled in only after the background work has finished; the History window
        ' shown during load is then disposed.
        Me.Show_History()
        Me.SetHighlight()
        Me.History.Dispose()

        Dim MyRC As EscroDC.RCvalue
        Dim MyCombo As EscroDC.RcCombo
        For Each MyRC In RcCollection
            ' Every read-code control except "9N4Z." gets a tooltip, and each combo in
            ' ComboCollection gets one below.
            If MyRC.ReadCode <> "9N4Z." Then Me.ToolTipText(MyRC)
        Next

        For Each MyCombo In ComboCollection
            Me.ToolTipText(MyCombo)
        Next


    End Sub

End Class
