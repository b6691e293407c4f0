''' <summary>
''' A DVT screening form for the current patient. On load it builds a navigation tree, sets the
''' version label, shows the summary tab with its RTF notes, writes the header row of GridArray3 and
''' shows a History window. When the background worker completes, Show_History filters the clinical
''' history by a fixed set of read codes, lists the matches in Histgrid, fills GridArray3 through
''' PopArray3, sets Normal or Abnormal from the screening result, runs RCChecks and copies the first
''' three GridArray3 rows into HistGridX. Tree and grid clicks swap the single visible tab page and
''' its notes, and documentation nodes open a PDF in the default browser. The three RC handlers keep
''' the screening statuses consistent, but only once FormLoaded is set.
''' </summary>
Public Class FrmDVT
    Inherits TalrivikDC.FrmBlank
    Public A1 As Integer = 0
    Public A2 As Integer = 0
    Public A3 As Integer = 0
    Public A4 As Integer = 0
    Public A5 As Integer = 0
    Public A6 As Integer = 0
    Public A7 As Integer = 0
    Public A8 As Integer = 0
    Public A9 As Integer = 0
    Public A10 As Integer = 0
    Public Score As Integer = 0
    ''' <summary>
    ''' Set only in Show_History, from the code stored in column 3 of GridArray3 row 2, and never
    ''' reset to False here.
    ''' </summary>
    Dim Normal As Boolean = False
    Dim Abnormal As Boolean = False
    ''' <summary>
    ''' Shown at the end of Load and disposed in BackgroundWorker1_RunWorkerCompleted, so it stays
    ''' open from load until the worker finishes.
    ''' </summary>
    Dim History As New TalrivikDC.History

    Private Sub FrmDVT_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Close does not end this handler, so Exit Sub is needed to skip building the tree and
        ' grid for an aborted form.
        If TalrivikDC.Main.AbortFlag Then Me.Close() : Exit Sub
        Me.Text = "(DVT)" & " " & TalrivikDC.Main.PatientName
        TreeView1.Nodes.Add("Root", "Summary")
        ' Find searches all levels and returns an array, and (0) takes the first match; a key that
        ' is not present throws an index error.
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Screening", "DVT Screening")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Docs", "Documentation")
        TreeView1.Nodes.Find("Docs", True)(0).Nodes.Add("Guidelines", "DVT Guidelines")
        TreeView1.Nodes.Find("Docs", True)(0).Nodes.Add("DVT_info", "Info for DVT patients")
        TreeView1.Nodes.Find("Docs", True)(0).Nodes.Add("Poss_DVT", "Discharge adv - poss DVT")
        TreeView1.Nodes.Find("Docs", True)(0).Nodes.Add("Hosp_DVT", "Discharge adv - attend hosp")
        TreeView1.ExpandAll()
        ' If ClinicalSystem is neither GPASS nor Vision, the label keeps its designer text.
        If TalrivikDC.Main.ClinicalSystem = Clinical.GPASS Then LblVersion.Text = "Version" & " " & TalrivikDC.FrmBlank.HiGVersion
        If TalrivikDC.Main.ClinicalSystem = Clinical.Vision Then LblVersion.Text = "Version" & " " & TalrivikDC.FrmBlank.HiVVersion

        ' Clearing the pages and adding one back leaves exactly one tab visible; the click
        ' handlers use the same pattern to switch pages.
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(Me.TabPage1)

        RTFnotes.Rtf() = My.Resources.StrRtfSummary

        ' Show_History writes the same header values again for each history record.
        GridArray3(0, 0) = "Data"
        GridArray3(0, 1) = "Date"
        GridArray3(0, 2) = "Comments"

        GridArray3(1, 0) = "DVT - enhanced service admin"

        GridArray3(2, 0) = "Screening Results"

        History.Show()
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ' Taking the Date part drops the time of day without depending on the current culture.
        TalrivikDC.Main.DateConsult = DateTimePicker1.Value.Date
        ' DateConsult is updated first so that SetDates works from the newly picked date.
        SetDates()
    End Sub

    Private Sub TreeView1_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick
        Dim p As New System.Diagnostics.Process
        ' The default browser is the executable, and each documentation case passes its PDF URL as
        ' the argument.
        Dim PStart As New System.Diagnostics.ProcessStartInfo(GetDefaultBrowser)
        PStart.WindowStyle = ProcessWindowStyle.Normal

        ' FullPath joins the node texts, not their keys, with the TreeView path separator (a
        ' backslash by default), so renaming a node's text in Load breaks its case here.
        Select Case e.Node.FullPath

            Case "Summary"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(Me.TabPage1)
                RTFnotes.Rtf() = My.Resources.StrRtfSummary
                Exit Select
            Case "Summary\DVT Screening"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(Me.TabPage2)
                RTFnotes.Rtf() = My.Resources.StrRtfReferral
                Exit Select
            Case "Summary\Documentation\DVT Guidelines"
                ' Any failure, such as an empty browser path or WaitForInputIdle on a process
                ' without a message loop, is swallowed and the click does nothing.
                Try
                    PStart.Arguments = "http://www.clinicaldocs.example/documentation/dvt_guidelines.pdf"
                    p.StartInfo = PStart
                    p.Start()
                    p.WaitForInputIdle()
                    SetForegroundWindow(p.MainWindowHandle)
                Catch ex As Exception
                End Try
                Exit Select
            Case "Summary\Documentation\Info for DVT patients"
                Try
                    PStart.Arguments = "http://www.clinicaldocs.example/documentation/info_dvt_patients.pdf"
                    p.StartInfo = PStart
                    p.Start()
                    p.WaitForInputIdle()
                    SetForegroundWindow(p.MainWindowHandle)
                Catch ex As Exception
                End Try
                Exit Select
            Case "Summary\Documentation\Discharge adv - poss DVT"
                Try
                    PStart.Arguments = "http://www.clinicaldocs.example/documentation/discharge_advice_possible_dvt.pdf"
                    p.StartInfo = PStart
                    p.Start()
                    p.WaitForInputIdle()
                    SetForegroundWindow(p.MainWindowHandle)
                Catch ex As Exception
                End Try
                Exit Select
            Case "Summary\Documentation\Discharge adv - attend hosp"
                Try
                    PStart.Arguments = "http://www.clinicaldocs.example/documentation/discharge_advice_suspected_dvt.pdf"
                    p.StartInfo = PStart
                    p.Start()
                    p.WaitForInputIdle()
                    SetForegroundWindow(p.MainWindowHandle)
                Catch ex As Exception
                End Try
                Exit Select
        End Select
        ' For the two Summary cases p was never started, so this only releases the object.
        p.Dispose()
    End Sub

    Private Sub HistGridx_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HistGridX.CellContentClick
        ' Row 0 shows the summary page and rows 1 and 2 both show the referral page; a header
        ' click gives RowIndex -1 and falls to Case Else.
        Select Case e.RowIndex

            Case 0
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(Me.TabPage1)
                RTFnotes.Rtf() = My.Resources.StrRtfSummary
                Exit Select
            Case 1
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(Me.TabPage2)
                RTFnotes.Rtf() = My.Resources.StrRtfReferral
                Exit Select
            Case 2
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(Me.TabPage2)
                RTFnotes.Rtf() = My.Resources.StrRtfReferral
                Exit Select
            Case Else
                Return
        End Select
    End Sub

    Private Sub Show_History()
        Dim I As Short
        ' The IN filter selects only these read codes, and the sort puts the newest start date
        ' first, so Histgrid rows appear newest first.
        Dim Dr() As DataRow = TalrivikDC.Main.ClinicalHistory.Select("readcode in('9kg..', '388z.','1JH..','5858.','58580', '58581', 'G801D','42Qf.', '66Q6.', '9k2..', '8I25.', '7L19B', '8D43.')", "startdate desc")
        ' A single event object is reused for every row, which is why each field is reset at the
        ' top of the loop.
        Dim h As New TalrivikDC.ReadCodeEvent

        ' With no matching rows GetUpperBound(0) is -1 and the loop body never runs.
        For I = 0 To Dr.GetUpperBound(0)
            ' The 1800 date marks a missing value; it stays in place when the column is DBNull.
            h.StartDate = CDate("1/1/1800")
            h.DateRecorded = CDate("1/1/1800")
            h.ReadCode = ""
            h.ReadCodeDescription = ""
            h.ReadCodeMeaningExtension = ""

            If Not IsDBNull(Dr(I)("StartDate")) Then h.StartDate = CDate(Dr(I)("StartDate"))
            If Not IsDBNull(Dr(I)("DateRecorded")) Then h.DateRecorded = CDate(Dr(I)("DateRecorded"))
            If Not IsDBNull(Dr(I)("ReadCode")) Then h.ReadCode = CStr(Dr(I)("ReadCode"))
            If Not IsDBNull(Dr(I)("ReadCodeDescription")) Then h.ReadCodeDescription = CStr(Dr(I)("ReadCodeDescription"))
            If Not IsDBNull(Dr(I)("ReadCodeMeaningExtension")) Then h.ReadCodeMeaningExtension = CStr(Dr(I)("ReadCodeMeaningExtension"))
            ' Any start date before 1900, including the missing-value marker, falls back to
            ' DateRecorded, which may itself still be the 1800 marker.
            If h.StartDate < CDate("1/1/1900") Then h.StartDate = h.DateRecorded

            ' Codes shorter than five characters would make Substring(0, 5) throw, so they become
            ' "ZZZZZ", which matches none of the comparisons.
            If h.ReadCode.Length < 5 Then h.ReadCode = "ZZZZZ"

            ' Together these tests add a Histgrid row for every filtered code except "9k2..",
            ' which only reaches GridArray3 through PopArray3 row 9.
            If h.ReadCode.Substring(0, 5) = "5858." Then
                Histgrid.Rows.Add(h.StartDate, h.ReadCodeDescription, h.ReadCodeMeaningExtension)
            End If
            If h.ReadCode.Substring(0, 5) = "58580" Or h.ReadCode.Substring(0, 5) = "58581" Then
                Histgrid.Rows.Add(h.StartDate, h.ReadCodeDescription, h.ReadCodeMeaningExtension)
            End If

            If h.ReadCode.Substring(0, 5) = "388z." Or h.ReadCode.Substring(0, 5) = "1JH.." Or h.ReadCode.Substring(0, 5) = "9kg.." Then
                Histgrid.Rows.Add(h.StartDate, h.ReadCodeDescription, h.ReadCodeMeaningExtension)
            End If

            If h.ReadCode.Substring(0, 5) = "42Qf." Or h.ReadCode.Substring(0, 5) = "G801D" Then
                Histgrid.Rows.Add(h.StartDate, h.ReadCodeDescription, h.ReadCodeMeaningExtension)
            End If

            If h.ReadCode.Substring(0, 5) = "66Q6." Or h.ReadCode.Substring(0, 5) = "8I25." Or h.ReadCode.Substring(0, 5) = "7L19B" Or h.ReadCode.Substring(0, 5) = "8D43." Then
                Histgrid.Rows.Add(h.StartDate, h.ReadCodeDescription, h.ReadCodeMeaningExtension)
            End If

            ' *********************************************************************************
            ' populate  Grid3

            GridArray3(0, 0) = "Data"
            GridArray3(0, 1) = "Date"
            GridArray3(0, 2) = "Comments"

            ' Every call receives the current record along with its row index, label, date,
            ' comment and the codes listed for that row; row 2 takes the description and row 6
            ' takes the meaning extension as comment, and no call targets row 3.
            PopArray3(1, h.ReadCode, "DVT - enhanced service admin", h.StartDate, "", "9kg..", "", "", "", "", "", "", "")
            PopArray3(2, h.ReadCode, "Screening Results", h.StartDate, h.ReadCodeDescription, "58580", "58581", "", "", "", "", "", "")
            PopArray3(4, h.ReadCode, "Well's criteria", h.StartDate, "", "388z.", "", "", "", "", "", "", "")
            PopArray3(5, h.ReadCode, "Doppler studies", h.StartDate, "", "5858.", "", "", "", "", "", "", "")
            PopArray3(6, h.ReadCode, "D-Dimer level", h.StartDate, h.ReadCodeMeaningExtension, "42Qf.", "", "", "", "", "", "", "")
            PopArray3(7, h.ReadCode, "DVT", h.StartDate, "", "G801D", "", "", "", "", "", "", "")
            PopArray3(8, h.ReadCode, "Warfarin therapy started", h.StartDate, "", "66Q6.", "", "", "", "", "", "", "")
            PopArray3(9, h.ReadCode, "Anticoag ES", h.StartDate, "", "9k2..", "", "", "", "", "", "", "")
            PopArray3(10, h.ReadCode, "Warfarin contraindicated", h.StartDate, "", "8I25.", "", "", "", "", "", "", "")
            PopArray3(11, h.ReadCode, "Heparin injection", h.StartDate, "", "7L19B", "", "", "", "", "", "", "")
            PopArray3(12, h.ReadCode, "Supp stockings", h.StartDate, "", "8D43.", "", "", "", "", "", "", "")
            PopArray3(13, h.ReadCode, "Suspected DVT", h.StartDate, "", "1JH..", "", "", "", "", "", "", "")


        Next I

        ' Column 3 of row 2 is not written anywhere in this form except possibly by PopArray3;
        ' "58580" sets Normal and "58581" sets Abnormal, so a single stored value never sets both.
        If GridArray3(2, 3) <> "" Then
            If GridArray3(2, 3) = "58580" Then Normal = True
        End If

        If GridArray3(2, 3) <> "" Then
            If GridArray3(2, 3) = "58581" Then Abnormal = True
        End If

        ' RCChecks runs after Normal and Abnormal are settled.
        RCChecks()

        ' HistGridX gets three new rows for GridArray3 rows 0 to 2; later GridArray3 rows are not
        ' shown here.
        For I = 0 To 2
            HistGridX.Rows.Add()
        Next

        For I = 0 To 2

            ' Row 0, which holds the header labels, is shaded; GridArray3 columns 0 to 2 go into
            ' grid columns 1 to 3, so grid column 0 stays empty.
            With HistGridX
                .CurrentCell = .Rows(0).Cells(0)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(1)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(2)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(3)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue

                .CurrentCell = .Rows(I).Cells(1)
                .CurrentCell.Value = GridArray3(I, 0)
                .CurrentCell = .Rows(I).Cells(2)
                .CurrentCell.Value = GridArray3(I, 1)
                .CurrentCell = .Rows(I).Cells(3)
                .CurrentCell.Value = GridArray3(I, 2)
            End With
        Next

    End Sub

    Private Sub BtnWells_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnWells.Click
        ' A form shown with ShowDialog is hidden rather than disposed when it closes, so it is
        ' disposed explicitly.
        Dim FrmWell As New FrmWells
        FrmWell.ShowDialog()
        FrmWell.Dispose()
    End Sub

    Private Sub BtnReferral_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnReferral.Click
        Dim FrmRef As New FrmReferral
        FrmRef.ShowDialog()
        FrmRef.Dispose()
    End Sub

    Private Sub RCES_ValueChange() Handles RCES.ValueChange

        ' The FormLoaded guard stops values set during loading from changing statuses; values
        ' other than 0 and 1 change nothing.
        If FormLoaded Then
            ' Ticking ES passes it and marks both Normal and Abnormal as failed, and GetStatus is
            ' called on each control before its ChangeStatus.
            If RCES.Value = 1 Then
                GetStatus(RCES, LblDefault)
                ChangeStatus("Pass", RCES, LblDefault)
                GetStatus(RCNormal, LblDefault)
                ChangeStatus("Fail", RCNormal, LblDefault)
                GetStatus(RCAbnormal, LblDefault)
                ChangeStatus("Fail", RCAbnormal, LblDefault)
            End If
            ' Clearing ES returns all three controls to the Back status.
            If RCES.Value = 0 Then
                ChangeStatus("Back", RCES, LblDefault)
                ChangeStatus("Back", RCNormal, LblDefault)
                ChangeStatus("Back", RCAbnormal, LblDefault)
            End If
        End If
    End Sub

    ' If Normal then Abnormal unknown
    Private Sub RCNormal_ValueChange() Handles RCNormal.ValueChange
        If FormLoaded Then
            If RCNormal.Value = 1 Then
                GetStatus(RCNormal, LblDefault)
                ChangeStatus("Pass", RCNormal, LblDefault)
                GetStatus(RCAbnormal, LblDefault)
                ChangeStatus("Unknown", RCAbnormal, LblDefault)
            End If
            ' Clearing Normal also resets Abnormal, but RCES is left unchanged.
            If RCNormal.Value = 0 Then
                ChangeStatus("Back", RCNormal, LblDefault)
                ChangeStatus("Back", RCAbnormal, LblDefault)
            End If
        End If
    End Sub

    Private Sub RCAbnormal_ValueChange() Handles RCAbnormal.ValueChange
        If FormLoaded Then
            ' Mirrors RCNormal_ValueChange: Abnormal passes and Normal becomes Unknown.
            If RCAbnormal.Value = 1 Then
                GetStatus(RCNormal, LblDefault)
                ChangeStatus("Unknown", RCNormal, LblDefault)
                GetStatus(RCAbnormal, LblDefault)
                ChangeStatus("Pass", RCAbnormal, LblDefault)
            End If
            If RCAbnormal.Value = 0 Then
                ChangeStatus("Back", RCNormal, LblDefault)
                ChangeStatus("Back", RCAbnormal, LblDefault)
            End If
        End If
    End Sub

    Function version() As String
        Dim OVersion As FileVersionInfo
        OVersion = FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location)
        Return (CStr(OVersion.FileMajorPart) + "." + CStr(OVersion.FileMinorPart) + "." + CStr(OVersion.FileBuildPart) + "." + CStr(OVersion.FilePrivatePart))
    End Function

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        TalrivikDC.Main.LoadDemographics = True
        TalrivikDC.Main.LoadPracticeInfo = True
    End Sub

    ''' <summary>
    ''' Show_History must run before SetHighlight so the grids are filled first, and the History
    ''' window is disposed only after both have finished.
    ''' </summary>
    Public Overrides Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)

        Show_History()
        SetHighlight()

        History.Dispose()


        Dim Rc As RCvalue

        For Each Rc In RcCollection
            ' Every RC value gets a tooltip except the one with read code "9N4Z."; every combo in
            ' ComboCollection gets one.
            If Rc.ReadCode <> "9N4Z." Then ToolTipText(Rc)
        Next
        Dim Combo As RcCombo

        For Each Combo In ComboCollection
            ToolTipText(Combo)
        Next

    End Sub

End Class
