' Shows a patient's subcutaneous contraception history and lets the user record consent,
' insertion, removal and enhanced-service entries for the consultation. Load fills the problem and
' removal-reason pick lists, the navigation tree and the summary grid labels. When the background
' load finishes, Show_History reads matching coded events from Main.ClinicalHistory newest first,
' fills Histgrid and the six-row summary grid, and sets the form's date and flag fields. The
' ValueChange handlers and the save override then use those dates to mark unrecorded items and to
' prompt for consent or an enhanced-service claim before handing off to the base save.
Imports TalrivikDC

Public Class FrmImplanon
    ''' <summary>
    ''' The four dates start at a sentinel far in the past, so "never recorded" compares as earlier
    ''' than any consultation date and gives a very large negative DateDiff; Show_History replaces
    ''' each one only when its summary-grid row has a date.
    ''' </summary>
    Dim ConsentDate As Date = #1/1/1800#
    Dim ESDate As Date = #1/1/1800#
    Dim InsertionDate As Date = #1/1/1800#
    Dim RemovedDate As Date = #1/1/1800#
    ''' <summary>
    ''' Set by Show_History from the summary grid; when both an insertion and a removal exist, only
    ''' the later one stays True, and ClaimBoth marks the same-day case.
    ''' </summary>
    Dim Removed As Boolean = False
    Dim NoConsent As Boolean = False
    Dim Insertion As Boolean = False
    Dim ClaimBoth As Boolean = False
    ''' <summary>
    ''' Raised at the start of the save override so that ticking consent from the save prompt does
    ''' not trigger the Fail marking in RCConsent_ValueChange.
    ''' </summary>
    Dim FormSaving As Boolean = False
    ''' <summary>
    ''' Shown during Load and disposed once the background load completes.
    ''' </summary>
    Dim History As New History

    Private Sub FrmImplanon_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Stop before any lists or grids are built if Main reported an error.
        If Main.AbortFlag = True Then ' Exit if there is a error in Main
            Me.Close()
            Exit Sub
        End If

        Me.Text = "(Subcutaneous Contraception) " & Main.PatientName

        ' Each pick list starts with a blank entry under key "0", and the remaining entries are
        ' keyed "1" upward in the order added.
        RcCProbs.AddToList(New RcClass("", "", 0, "", "", "", "", "000000", ""), "0")
        RcCProbs.AddToList(New RcClass("Abnormal weight gain", "Abnormal weight gain", 2, "", "", "R031.", "00oz7", "000000", ""), "1")
        RcCProbs.AddToList(New RcClass("Depressed mood", "Depressed mood", 2, "", "", "1BT..", "Y7D6y", "000000", ""), "2")
        RcCProbs.AddToList(New RcClass("Menorrhagia", "Menorrhagia", 2, "", "", "K5920", "00mZf", "000000", ""), "3")
        RcCProbs.AddToList(New RcClass("Menstrual disorders", "Menstrual disorders", 2, "", "", "K59..", "00mZT", "000000", ""), "4")
        RcCProbs.AddToList(New RcClass("Skin infections", "Skin/subcutaneous infections", 2, "", "", "M0...", "00n8m", "000000", ""), "5")

        ' The removal-reason list repeats the problem entries and adds reasons that apply only to
        ' removal.
        RcCRemoval.AddToList(New RcClass("", "", 0, "", "", "", "", "000000", ""), "0")
        RcCRemoval.AddToList(New RcClass("Abnormal weight gain", "Abnormal weight gain", 2, "", "", "R031.", "00oz7", "000000", ""), "1")
        RcCRemoval.AddToList(New RcClass("Change of contraception", "Contraception NOS", 2, "", "", "61Z..", "00eJB", "000000", ""), "2")
        RcCRemoval.AddToList(New RcClass("Implant expired", "Subcutaneous contraceptive NOS", 2, "", "", "61KZ.", "00eJ9", "000000", ""), "3")
        RcCRemoval.AddToList(New RcClass("Depressed mood", "Depressed mood", 2, "", "", "1BT..", "Y7D6y", "000000", ""), "4")
        RcCRemoval.AddToList(New RcClass("Menopause", "Menopause", 2, "", "", "1512.", "00cTT", "000000", ""), "5")
        RcCRemoval.AddToList(New RcClass("Menorrhagia", "Menorrhagia", 2, "", "", "K5920", "00mZf", "000000", ""), "6")
        RcCRemoval.AddToList(New RcClass("Menstrual disorders", "Menstrual disorders", 2, "", "", "K59..", "00mZT", "000000", ""), "7")
        RcCRemoval.AddToList(New RcClass("Skin infections", "Skin/subcutaneous infections", 2, "", "", "M0...", "00n8m", "000000", ""), "8")
        RcCRemoval.AddToList(New RcClass("Trying to conceive", "Trying to conceive", 2, "", "", "6125.", "00eHS", "000000", ""), "9")

        'Tree View
        TreeView1.Nodes.Add("Root", "Summary")
        ' The node paths built here must match the FullPath strings tested in
        ' TreeView1_NodeMouseClick, for example "Summary\Documentation\Consent Form".
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("ES", "Enhanced Service")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Docs", "Documentation")
        TreeView1.Nodes.Find("Docs", True)(0).Nodes.Add("Consent", "Consent Form")
        TreeView1.ExpandAll()

        If Main.ClinicalSystem = Clinical.GPASS Then LblVersion.Text = "Version " & FrmBlank.HiGVersion
        If Main.ClinicalSystem = Clinical.Vision Then LblVersion.Text = "Version " & FrmBlank.HiVVersion

        ' Only one tab page is visible at a time: the pages are cleared and the wanted page added
        ' back; the click handlers repeat this pattern.
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(TabPage1)
        RTFnotes.Rtf = My.Resources.StrRtfSummary

        ' Row 0 holds column headers and rows 1 to 5 hold the item labels; Show_History fills the
        ' date and comment columns and copies all six rows into HistGridX.
        GridArray3(0, 0) = "Data"
        GridArray3(0, 1) = "Date"
        GridArray3(0, 2) = "Comments"

        GridArray3(1, 0) = "Minor surgery - enhanced service"
        GridArray3(2, 0) = "Consent"
        GridArray3(3, 0) = "Subcut Contraceptive insertion"
        GridArray3(4, 0) = "Subcut Contraceptive removal"
        GridArray3(5, 0) = "Subcut Contraceptive check"

        History.Show()

    End Sub

    Private Sub TreeView1_NodeMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick

        Dim MyProcess As New System.Diagnostics.Process()
        ' The default browser is started as the executable, and the document address is passed as
        ' its argument.
        Dim MyProcessInfo As New System.Diagnostics.ProcessStartInfo(GetDefaultBrowser)
        MyProcessInfo.WindowStyle = ProcessWindowStyle.Normal

        ' FullPath joins node texts with a backslash, so renaming a node in Load needs the
        ' matching case here.
        Select Case e.Node.FullPath
            Case "Summary"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage1)
                RTFnotes.Rtf = My.Resources.StrRtfSummary
            Case "Summary\Enhanced Service"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = My.Resources.StrRtfConsent
            Case "Summary\Documentation\Consent Form"

                ' Any failure to start or focus the browser is ignored; the form just stays as it
                ' was.
                Try
                    MyProcessInfo.Arguments = "http://www.docs.example/documentation/hi_consent.pdf"
                    MyProcess.StartInfo = MyProcessInfo
                    MyProcess.Start()
                    MyProcess.WaitForInputIdle()
                    SetForegroundWindow(MyProcess.MainWindowHandle)
                Catch ex As Exception
                End Try

        End Select
        ' The process object is disposed after every click, whether or not a browser was started.
        MyProcess.Dispose()

    End Sub

    ''' <summary>
    ''' Row indexes match the GridArray3 rows. Row 0 (headers) opens the summary; rows 1 to 5 open
    ''' the data-entry tab.
    ''' </summary>
    Private Sub HistGridx_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HistGridX.CellContentClick
        ' Rows 1 to 5 all open the same tab and text; any other index, such as -1 for a header
        ' click, leaves the tabs as they are.
        Select Case e.RowIndex
            Case 0
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage1)
                RTFnotes.Rtf = My.Resources.StrRtfSummary
            Case 1
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = My.Resources.StrRtfConsent
            Case 2
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = My.Resources.StrRtfConsent
            Case 3
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = My.Resources.StrRtfConsent
            Case 4, 5
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = My.Resources.StrRtfConsent
        End Select
    End Sub

    Private Sub Show_History()
        Dim n As Int16

        ' Only rows whose code is in this list are read, ordered newest start date first.
        Dim rows() As DataRow = Main.ClinicalHistory.Select("readcode in('7G2AG','892..','9kC..','61KA.','61KB.','M0...','R031.','K5920','1BT..','K59..','7G2HA','7G2H7','6125.','1512.','61Z..','61KZ.','27C..')", "startdate desc")
        ' One record object is reused for every row, so each field is reset below; otherwise a
        ' null column would keep the previous row's value.
        Dim ClinicalRecord As ReadCodeEvent = New ReadCodeEvent
        For n = 0 To rows.GetUpperBound(0)
            ClinicalRecord.StartDate = #1/1/1800#
            ClinicalRecord.DateRecorded = #1/1/1800#
            ClinicalRecord.ReadCode = ""
            ClinicalRecord.ReadCodeDescription = ""
            ClinicalRecord.ReadCodeMeaningExtension = ""

            If Not IsDBNull(rows(n)("StartDate")) Then ClinicalRecord.StartDate = rows(n)("StartDate")
            If Not IsDBNull(rows(n)("DateRecorded")) Then ClinicalRecord.DateRecorded = rows(n)("DateRecorded")
            If Not IsDBNull(rows(n)("ReadCode")) Then ClinicalRecord.ReadCode = rows(n)("ReadCode")
            If Not IsDBNull(rows(n)("ReadCodeDescription")) Then ClinicalRecord.ReadCodeDescription = rows(n)("ReadCodeDescription")
            If Not IsDBNull(rows(n)("ReadCodeMeaningExtension")) Then ClinicalRecord.ReadCodeMeaningExtension = rows(n)("ReadCodeMeaningExtension")

            ' A start date before 1900 counts as missing, and the recorded date is used instead.
            If ClinicalRecord.StartDate < #1/1/1900# Then ClinicalRecord.StartDate = ClinicalRecord.DateRecorded
            ' Codes shorter than five characters become "ZZZZZ" so the Substring(0, 5) tests below
            ' cannot throw and match no group.
            If ClinicalRecord.ReadCode.Length < 5 Then ClinicalRecord.ReadCode = "ZZZZZ"

            ' Each matching row is copied to Histgrid with its date, description and extension,
            ' grouped by code type.
            If ClinicalRecord.ReadCode.Substring(0, 5) = "9kC.." Then
                'Historical Enhanced Service minor surgery
                Histgrid.Rows.Add(ClinicalRecord.StartDate, ClinicalRecord.ReadCodeDescription, ClinicalRecord.ReadCodeMeaningExtension)
            End If
            If ClinicalRecord.ReadCode.Substring(0, 5) = "892.." Then
                'Historical consent
                Histgrid.Rows.Add(ClinicalRecord.StartDate, ClinicalRecord.ReadCodeDescription, ClinicalRecord.ReadCodeMeaningExtension)
            End If
            If ClinicalRecord.ReadCode.Substring(0, 5) = "61KA." Or ClinicalRecord.ReadCode.Substring(0, 5) = "7G2AG" Or ClinicalRecord.ReadCode.Substring(0, 5) = "7G2H7" Or ClinicalRecord.ReadCode.Substring(0, 5) = "7G2HA" Then
                'Historical insertion / Removal
                Histgrid.Rows.Add(ClinicalRecord.StartDate, ClinicalRecord.ReadCodeDescription, ClinicalRecord.ReadCodeMeaningExtension)
            End If
            If ClinicalRecord.ReadCode.Substring(0, 5) = "M0..." Or ClinicalRecord.ReadCode.Substring(0, 5) = "K5920" Or ClinicalRecord.ReadCode.Substring(0, 5) = "6125." Or ClinicalRecord.ReadCode.Substring(0, 5) = "1512." Or ClinicalRecord.ReadCode.Substring(0, 5) = "K59.." Or ClinicalRecord.ReadCode.Substring(0, 5) = "1BT.." Or ClinicalRecord.ReadCode.Substring(0, 5) = "R031." Or ClinicalRecord.ReadCode.Substring(0, 5) = "61Z.." Or ClinicalRecord.ReadCode.Substring(0, 5) = "61KZ." Then
                'Historical check prob codes
                Histgrid.Rows.Add(ClinicalRecord.StartDate, ClinicalRecord.ReadCodeDescription, ClinicalRecord.ReadCodeMeaningExtension)
            End If
            If ClinicalRecord.ReadCode.Substring(0, 5) = "61KB." Or ClinicalRecord.ReadCode.Substring(0, 5) = "27C.." Then
                'Historical check
                Histgrid.Rows.Add(ClinicalRecord.StartDate, ClinicalRecord.ReadCodeDescription, ClinicalRecord.ReadCodeMeaningExtension)
            End If

            'Headers
            GridArray3(0, 0) = "Data"
            ' Row 1 takes code "9kC..", row 2 "892..", row 3 "61KA." or "7G2AG", row 4 "7G2H7" or
            ' "7G2HA", and row 5 "61KB."; each call passes the row, the current code, its label,
            ' date and extension, and the codes for that row.
            GridArray3(0, 1) = "Date"
            GridArray3(0, 2) = "Comments"
            'Largest/Newest entry
            PopArray3(1, ClinicalRecord.ReadCode, "Minor surgery - enhanced service", ClinicalRecord.StartDate, ClinicalRecord.ReadCodeMeaningExtension, "9kC..", "", "", "", "", "", "", "")
            PopArray3(2, ClinicalRecord.ReadCode, "Consent", ClinicalRecord.StartDate, ClinicalRecord.ReadCodeMeaningExtension, "892..", "", "", "", "", "", "", "")
            PopArray3(3, ClinicalRecord.ReadCode, "Subcut Contraceptive insertion", ClinicalRecord.StartDate, ClinicalRecord.ReadCodeMeaningExtension, "61KA.", "7G2AG", "", "", "", "", "", "")
            PopArray3(4, ClinicalRecord.ReadCode, "Subcut Contraceptive removal", ClinicalRecord.StartDate, ClinicalRecord.ReadCodeMeaningExtension, "7G2H7", "7G2HA", "", "", "", "", "", "")
            'Smaller/older entry
            PopArray3(5, ClinicalRecord.ReadCode, "Subcut Contraceptive check", ClinicalRecord.StartDate, "", "61KB.", "", "", "", "", "", "", "")

        Next

        ' An empty date cell leaves the matching field at its sentinel.
        If GridArray3(1, 1) <> "" Then ESDate = GridArray3(1, 1)
        If GridArray3(2, 1) <> "" Then ConsentDate = GridArray3(2, 1)
        ' Consent is treated as missing when none is recorded or it is more than 28 days before
        ' the consultation: consent 29 days earlier gives DateDiff -29, which sets NoConsent,
        ' while 28 days earlier gives -28, which does not.
        If GridArray3(2, 1) = "" Or DateDiff("d", Main.DateConsult, ConsentDate) < -28 Then NoConsent = True

        If GridArray3(3, 1) <> "" Then
            InsertionDate = GridArray3(3, 1)
            Insertion = True
        End If

        If GridArray3(4, 1) <> "" Then
            RemovedDate = GridArray3(4, 1)
            Removed = True
        End If

        ' With both an insertion and a removal, the later date decides the current state; for
        ' example, an insertion after the last removal leaves Insertion True and Removed False.
        ' Equal dates keep both True and set ClaimBoth.
        If Insertion = True And Removed = True Then
            If InsertionDate > RemovedDate Then
                Insertion = True
                Removed = False
            End If
            If RemovedDate > InsertionDate Then
                Insertion = False
                Removed = True
            End If
            If RemovedDate = InsertionDate Then ClaimBoth = True
        End If

        RCChecks()

        Dim i As Int16
        ' Rows 0 to 5 mirror GridArray3 rows 0 to 5. Row 0 holds the headers.
        For i = 0 To 5
            HistGridX.Rows.Add()
        Next

        For i = 0 To 5
            ' Column 0 is left empty; the label, date and comment go in columns 1 to 3, and the
            ' header row's cells are tinted.
            With HistGridX
                .CurrentCell = .Rows(0).Cells(0)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(1)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(2)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(3)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue

                .CurrentCell = .Rows(i).Cells(1)
                .CurrentCell.Value = GridArray3(i, 0)

                .CurrentCell = .Rows(i).Cells(2)
                .CurrentCell.Value = GridArray3(i, 1)

                .CurrentCell = .Rows(i).Cells(3)
                .CurrentCell.Value = GridArray3(i, 2)
            End With
        Next

    End Sub

    Function version() As String
        Dim fileVersion As System.Diagnostics.FileVersionInfo
        fileVersion = System.Diagnostics.FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location)
        ' Joins the four parts of the executing assembly's file version with dots, for example
        ' 1.2.3.4.
        version = fileVersion.FileMajorPart & "." & fileVersion.FileMinorPart & "." & fileVersion.FileBuildPart & "." & fileVersion.FilePrivatePart
    End Function

    Private Sub RCConsent_ValueChange() Handles RCConsent.ValueChange
        ' Changes made before FormLoaded is set are ignored.
        If FormLoaded Then

            ' Ticking consent marks each unticked insertion, removal or enhanced-service control
            ' as Fail when its last date is before today, which includes never recorded; this is
            ' skipped while saving.
            If RCConsent.Value = 1 Then
                GetStatus(RCConsent, LblDefault)
                ChangeStatus("Pass", RCConsent, LblDefault)

                If FormSaving = False Then
                    If RCInsertion.Value = 0 And InsertionDate < Main.DateConsult.Date Then
                        GetStatus(RCInsertion, LblDefault)
                        ChangeStatus("Fail", RCInsertion, LblDefault)
                    End If
                    If RCRemoval.Value = 0 And RemovedDate < Main.DateConsult.Date Then
                        GetStatus(RCRemoval, LblDefault)
                        ChangeStatus("Fail", RCRemoval, LblDefault)
                    End If
                    If RCES.Value = 0 And (InsertionDate < Main.DateConsult.Date Or RemovedDate < Main.DateConsult.Date) Then
                        GetStatus(RCES, LblDefault)
                        ChangeStatus("Fail", RCES, LblDefault)
                    End If
                End If

            End If

            ' Unticking consent sets consent and the same unticked controls back with "Back",
            ' using the same date tests as the ticked case.
            If RCConsent.Value = 0 Then
                ChangeStatus("Back", RCConsent, LblDefault)

                If RCInsertion.Value = 0 And InsertionDate < Main.DateConsult.Date Then
                    GetStatus(RCInsertion, LblDefault)
                    ChangeStatus("Back", RCInsertion, LblDefault)
                End If
                If RCRemoval.Value = 0 And RemovedDate < Main.DateConsult.Date Then
                    ChangeStatus("Back", RCRemoval, LblDefault)
                End If
                If RCES.Value = 0 And (InsertionDate < Main.DateConsult.Date Or RemovedDate < Main.DateConsult.Date) Then
                    ChangeStatus("Back", RCES, LblDefault)
                End If
            End If

        End If
    End Sub
    ''' <summary>
    ''' Ticking sets the control to "Pass", and unticking sets it back with "Back"; the removal and
    ''' enhanced-service handlers below follow the same pattern.
    ''' </summary>
    Private Sub RCInsertion_ValueChange() Handles RCInsertion.ValueChange
        If FormLoaded Then
            If RCInsertion.Value = 1 Then
                GetStatus(RCInsertion, LblDefault)
                ChangeStatus("Pass", RCInsertion, LblDefault)
            End If

            If RCInsertion.Value = 0 Then ChangeStatus("Back", RCInsertion, LblDefault)

        End If
    End Sub
    Private Sub RCRemoval_ValueChange() Handles RCRemoval.ValueChange
        If FormLoaded Then

            If RCRemoval.Value = 1 Then
                GetStatus(RCRemoval, LblDefault)
                ChangeStatus("Pass", RCRemoval, LblDefault)
            End If

            If RCRemoval.Value = 0 Then ChangeStatus("Back", RCRemoval, LblDefault)

        End If

    End Sub
    Private Sub RCES_ValueChange() Handles RCES.ValueChange
        If FormLoaded Then

            If RCES.Value = 1 Then
                GetStatus(RCES, LblDefault)
                ChangeStatus("Pass", RCES, LblDefault)
            End If
            If RCES.Value = 0 Then ChangeStatus("Back", RCES, LblDefault)

        End If
    End Sub

    ''' <summary>
    ''' Runs before the base save: FormSaving is raised first so that ticking consent here does not
    ''' mark other controls as Fail.
    ''' </summary>
    Public Overrides Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormSaving = True

        ' Prompts only when a procedure is ticked, consent is unticked and the last consent is
        ' more than 28 days old or missing; No is the default button.
        If (RCInsertion.Value = 1 Or RCRemoval.Value = 1) And RCConsent.Value = 0 And DateDiff("d", Main.DateConsult, ConsentDate) < -28 Then
            If MsgBox("Consent should be recorded on the same day or 28 days prior to the procedure." & vbCrLf & vbCrLf & "Do you wish to record consent?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "Implanon") = MsgBoxResult.Yes Then
                RCConsent.Value = 1
            End If
        End If

        ' DateDiff below zero means the last enhanced-service claim is older than the consultation
        ' or missing, so a claim is offered when a procedure is ticked.
        If (RCInsertion.Value = 1 Or RCRemoval.Value = 1) And RCES.Value = 0 And DateDiff("d", Main.DateConsult, ESDate) < 0 Then
            If MsgBox("A minor surgery enhanced service claim should be recorded on the same day as the type of procedure." & vbCrLf & vbCrLf & "Do you wish to record an enhanced service claim?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "Implanon") = MsgBoxResult.Yes Then
                RCES.Value = 1
            End If
        End If

        ' The base class save runs whatever was answered above.
        MyBase.ToolStripButton6_Click(sender, e)
    End Sub

    ''' <summary>
    ''' History is built only once the background work completes, and the History window shown
    ''' during Load is then disposed.
    ''' </summary>
    Public Overrides Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        Show_History()
        SetHighlight()
        History.Dispose()

        Dim Rc As RCvalue
        For Each Rc In RcCollection
            ' Every coded value except "9N4Z." gets a tooltip, and every combo gets one too.
            If Rc.ReadCode <> "9N4Z." Then
                ToolTipText(Rc)
            End If
        Next

        Dim Rcc As RcCombo
        For Each Rcc In ComboCollection
            ToolTipText(Rcc)
        Next

    End Sub

End Class
