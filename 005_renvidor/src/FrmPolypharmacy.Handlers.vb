' Polypharmacy review form built on EscroDC.FrmBlank, whose coded values (RC controls) record
' review outcomes and whose drug grid drives extra hidden entries. When either overridden
' toolstrip handler runs or the form closes, every grid row is swept first. Column 1 adds a hidden
' stop value, column 2 a hidden change value, and column 3 appends the drug to RCReview's
' extension. The register reason is then prefixed onto RCOnES before the base handler runs. The
' ValueChange handlers act only once FormLoaded is True, turning a set value into "Pass" on itself
' and "Fail" prompts on follow-up values, and a cleared value into "Back" or "Unknown". The
' BackgroundWorker completion fills history, highlights and tooltips.
Partial Public Class FrmPolypharmacy
    Inherits EscroDC.FrmBlank
    Dim CurrentlyOn As Boolean = False
    Dim Exclude As Boolean = False
    ''' <summary>
    ''' True while RCSPARRA or RCOther has already marked RCID as Pass, so RCID is not re-marked on
    ''' every later change.
    ''' </summary>
    Dim IDGroup As Boolean = False
    ''' <summary>
    ''' Created with the form and disposed in BackgroundWorker1_RunWorkerCompleted, so nothing after
    ''' that point should use it.
    ''' </summary>
    Dim History As New EscroDC.History
    ''' <summary>
    ''' Set when RCCareHome goes to 1, so the clearing branch runs only after an earlier set within
    ''' this form.
    ''' </summary>
    Dim CareHome As Boolean = False
    ''' <summary>
    ''' Builds a four-part version string from the file version of the running assembly, for example
    ''' 1.2.3.4.
    ''' </summary>
    Public Function version() As String
        Dim myFileVersionInfo As FileVersionInfo
        myFileVersionInfo = FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location)
        Return (myFileVersionInfo.FileMajorPart & "." & myFileVersionInfo.FileMinorPart & "." & myFileVersionInfo.FileBuildPart & "." & myFileVersionInfo.FilePrivatePart)
    End Function

    ''' <summary>
    ''' Before handing over to the base handler, sweeps the drug grid and turns its ticks into
    ''' hidden coded values and extension text.
    ''' </summary>
    Public Overrides Sub ToolStripButton6_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Tracks whether a continued drug has been added yet, so the first one gets the label
        ' prefix and later ones only a separator.
        Dim Dummy As Boolean = False

        ' Column 0 holds the drug text, columns 1 to 3 are tick boxes and column 4 holds the
        ' reason text; a row may have several ticks and each one is acted on.
        For counter As Integer = 0 To DrugGrid.RowCount - 1
            With DrugGrid
                ' Each read goes through CurrentCell, so the sweep moves the grid's selection and
                ' leaves it on the last row.
                .CurrentCell = .Rows(counter).Cells(1)
                If .CurrentCell.Value = True Then
                    Dim Script1 As String = ""
                    Dim DrugName As String = ""
                    .CurrentCell = .Rows(counter).Cells(0)
                    ' Keeps the text before the first semicolon and drops its first 11 characters;
                    ' for example "ABCDEFGHIJKAspirin 75mg; daily" gives "Aspirin 75mg".
                    DrugName = .CurrentCell.Value.ToString.Split(";")(0).Remove(0, 11)
                    .CurrentCell = .Rows(counter).Cells(4)
                    Script1 = .CurrentCell.Value
                    ' Passes the drug name as the first argument and the column 4 text as the
                    ' second, so the extension reads "drug - reason".
                    CreateRCStop(DrugName, Script1)
                End If
                .CurrentCell = .Rows(counter).Cells(2)
                If .CurrentCell.Value = True Then
                    Dim Script1 As String = ""
                    Dim DrugName As String = ""
                    .CurrentCell = .Rows(counter).Cells(0)
                    DrugName = .CurrentCell.Value.ToString.Split(";")(0).Remove(0, 11)
                    .CurrentCell = .Rows(counter).Cells(4)
                    Script1 = .CurrentCell.Value
                    CreateRCChange(DrugName, Script1)
                End If
                .CurrentCell = .Rows(counter).Cells(3)
                If .CurrentCell.Value = True Then
                    Dim DrugName As String = ""
                    .CurrentCell = .Rows(counter).Cells(0)
                    DrugName = .CurrentCell.Value.ToString.Split(";")(0).Remove(0, 11)
                    ' A continued drug implies a review, so RCReview is switched on if it was not
                    ' already.
                    If RCReview.Value = 0 Then RCReview.Value = 1
                    ' With rows A and B ticked in column 3, the extension ends " Drugs continued -
                    ' A; B".
                    If Dummy = False Then
                        RCReview.Extension = RCReview.Extension & " Drugs continued - " & DrugName
                        Dummy = True
                    Else
                        RCReview.Extension = RCReview.Extension & "; " & DrugName
                    End If
                End If
            End With
        Next
        '===============================
        If RCOnES.Value = 1 Then
            ' An empty reason leaves RCOnES's extension untouched; otherwise the reason goes in
            ' front, for example reason "Age" and extension "x" give "Added to polypharmacy
            ' register - Age x".
            If CmboRegisterReason.Text <> "" Then
                RCOnES.Extension = "Added to polypharmacy register - " & CmboRegisterReason.Text & " " & RCOnES.Extension
            End If
        End If
        ' The base handler is called last, after every hidden value and extension above has been
        ' set.
        MyBase.ToolStripButton6_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Same grid sweep and register prefix as ToolStripButton6_Click, ending in the base handler
    ''' for this button.
    ''' </summary>
    Public Overrides Sub ToolStripButton7_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Dummy As Boolean = False

        ' This loop matches the other two handlers line for line, so a change to one has to be
        ' copied to the others.
        For counter As Integer = 0 To DrugGrid.RowCount - 1
            With DrugGrid
                .CurrentCell = .Rows(counter).Cells(1)
                If .CurrentCell.Value = True Then
                    Dim Script1 As String = ""
                    Dim DrugName As String = ""
                    .CurrentCell = .Rows(counter).Cells(0)
                    DrugName = .CurrentCell.Value.ToString.Split(";")(0).Remove(0, 11)
                    .CurrentCell = .Rows(counter).Cells(4)
                    Script1 = .CurrentCell.Value
                    CreateRCStop(DrugName, Script1)
                End If
                .CurrentCell = .Rows(counter).Cells(2)
                If .CurrentCell.Value = True Then
                    Dim Script1 As String = ""
                    Dim DrugName As String = ""
                    .CurrentCell = .Rows(counter).Cells(0)
                    DrugName = .CurrentCell.Value.ToString.Split(";")(0).Remove(0, 11)
                    .CurrentCell = .Rows(counter).Cells(4)
                    Script1 = .CurrentCell.Value
                    CreateRCChange(DrugName, Script1)
                End If
                .CurrentCell = .Rows(counter).Cells(3)
                If .CurrentCell.Value = True Then
                    Dim DrugName As String = ""
                    .CurrentCell = .Rows(counter).Cells(0)
                    DrugName = .CurrentCell.Value.ToString.Split(";")(0).Remove(0, 11)
                    If RCReview.Value = 0 Then RCReview.Value = 1
                    If Dummy = False Then
                        RCReview.Extension = RCReview.Extension & " Drugs continued - " & DrugName
                        Dummy = True
                    Else
                        RCReview.Extension = RCReview.Extension & "; " & DrugName
                    End If
                End If
            End With
        Next
        '===============================
        If RCOnES.Value = 1 Then
            If CmboRegisterReason.Text <> "" Then
                RCOnES.Extension = "Added to polypharmacy register - " & CmboRegisterReason.Text & " " & RCOnES.Extension
            End If
        End If
        MyBase.ToolStripButton7_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Runs the same grid sweep while the form is closing, before the base closing logic.
    ''' </summary>
    Public Overrides Sub FrmBlank_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        Dim Dummy As Boolean = False

        For counter As Integer = 0 To DrugGrid.RowCount - 1
            With DrugGrid
                .CurrentCell = .Rows(counter).Cells(1)
                If .CurrentCell.Value = True Then
                    Dim Script1 As String = ""
                    Dim DrugName As String = ""
                    .CurrentCell = .Rows(counter).Cells(0)
                    DrugName = .CurrentCell.Value.ToString.Split(";")(0).Remove(0, 11)
                    .CurrentCell = .Rows(counter).Cells(4)
                    Script1 = .CurrentCell.Value
                    CreateRCStop(DrugName, Script1)
                End If
                .CurrentCell = .Rows(counter).Cells(2)
                If .CurrentCell.Value = True Then
                    Dim Script1 As String = ""
                    Dim DrugName As String = ""
                    .CurrentCell = .Rows(counter).Cells(0)
                    DrugName = .CurrentCell.Value.ToString.Split(";")(0).Remove(0, 11)
                    .CurrentCell = .Rows(counter).Cells(4)
                    Script1 = .CurrentCell.Value
                    CreateRCChange(DrugName, Script1)
                End If
                .CurrentCell = .Rows(counter).Cells(3)
                If .CurrentCell.Value = True Then
                    Dim DrugName As String = ""
                    .CurrentCell = .Rows(counter).Cells(0)
                    DrugName = .CurrentCell.Value.ToString.Split(";")(0).Remove(0, 11)
                    If RCReview.Value = 0 Then RCReview.Value = 1
                    If Dummy = False Then
                        RCReview.Extension = RCReview.Extension & " Drugs continued - " & DrugName
                        Dummy = True
                    Else
                        RCReview.Extension = RCReview.Extension & "; " & DrugName
                    End If
                End If
            End With
        Next
        '===============================
        If RCOnES.Value = 1 Then
            If CmboRegisterReason.Text <> "" Then
                RCOnES.Extension = "Added to polypharmacy register - " & CmboRegisterReason.Text & " " & RCOnES.Extension
            End If
        End If
        ' The closing arguments are handed on unchanged, so cancelling the close is left to the
        ' base handler.
        MyBase.FrmBlank_FormClosing(sender, e)
    End Sub

    ''' <summary>
    ''' Adds a hidden coded value to the form with a fixed read code, term ID and priority "2", set
    ''' to 1 and carrying "first argument - second argument" as its extension.
    ''' </summary>
    Private Sub CreateRCStop(ByVal Script As String, ByVal Reason As String)
        Dim RC As New EscroDC.RCvalue
        Dim ExtensionValue As String = Script + " - " + Reason
        ' The control joins the form's Controls before its properties are set, and it stays there
        ' for the life of the form.
        Controls.Add(RC)
        RC.ReadCode = "66R7."
        RC.RCtermID = "00edU"
        RC.Priority = "2"
        RC.Visible = False
        RC.Value = 1
        RC.Extension = ExtensionValue
    End Sub
    ''' <summary>
    ''' Same as CreateRCStop except for the fixed read code and term ID it assigns.
    ''' </summary>
    Private Sub CreateRCChange(ByVal Script As String, ByVal Reason As String)
        Dim RC As New EscroDC.RCvalue
        Dim ExtensionValue As String = Script + " - " + Reason
        Controls.Add(RC)
        RC.ReadCode = "66R5."
        RC.RCtermID = "00edS"
        RC.Priority = "2"
        RC.Visible = False
        RC.Value = 1
        RC.Extension = ExtensionValue
    End Sub

#Region " Windows Forms Designer generated code "

    ''' <summary>
    ''' Sets two shared flags on EscroDC.Main to True after the designer components exist.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        EscroDC.Main.Prescriptions = True
        EscroDC.Main.Repeats = True
    End Sub

    'Required by the Windows Form Designer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Standard designer disposal: the components container is released only on explicit
        ' disposal, and the base class is always disposed.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Shows only TabPage3 by clearing every tab page first, and loads the RTF text from the
    ''' resources into the notes box.
    ''' </summary>
    Private Sub BtnDrugs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDrugs.Click
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(TabPage3)
        RTFnotes.Rtf = My.Resources.StrRtfQOF
    End Sub

    ''' <summary>
    ''' Undoes BtnDrugs_Click by showing only TabPage2 and blanking the notes.
    ''' </summary>
    Private Sub BtnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBack.Click
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(TabPage2)
        RTFnotes.Rtf = ""
    End Sub

    ''' <summary>
    ''' Setting RCOnES marks it Pass and flags RCReview and RCStudy as Fail while they are still 0.
    ''' Clearing it restores it to Back and resets those two to Unknown only if they are still 0.
    ''' </summary>
    Private Sub RCOnES_ValueChange() Handles RCOnES.ValueChange
        If FormLoaded = True Then
            If RCOnES.Value = 1 Then
                GetStatus(RCOnES, LblDefault)
                ChangeStatus("Pass", RCOnES, LblDefault)
                If RCReview.Value = 0 Then
                    GetStatus(RCReview, LblDefault)
                    ChangeStatus("Fail", RCReview, LblDefault)
                End If
                If RCStudy.Value = 0 Then
                    GetStatus(RCStudy, LblDefault)
                    ChangeStatus("Fail", RCStudy, LblDefault)
                End If
            End If
            If RCOnES.Value = 0 Then
                ChangeStatus("Back", RCOnES, LblDefault)
                If RCReview.Value = 0 Then
                    ChangeStatus("Unknown", RCReview, LblDefault)
                End If
                If RCStudy.Value = 0 Then
                    ChangeStatus("Unknown", RCStudy, LblDefault)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each single-value handler below follows the same pattern: GetStatus then "Pass" when set to
    ''' 1, and "Back" when set to 0.
    ''' </summary>
    Private Sub RCReview_ValueChange() Handles RCReview.ValueChange
        If FormLoaded = True Then
            If RCReview.Value = 1 Then
                GetStatus(RCReview, LblDefault)
                ChangeStatus("Pass", RCReview, LblDefault)
            End If
            If RCReview.Value = 0 Then
                ChangeStatus("Back", RCReview, LblDefault)
            End If
        End If
    End Sub

    Private Sub RCStudy_ValueChange() Handles RCStudy.ValueChange
        If FormLoaded = True Then
            If RCStudy.Value = 1 Then
                GetStatus(RCStudy, LblDefault)
                ChangeStatus("Pass", RCStudy, LblDefault)
            End If
            If RCStudy.Value = 0 Then
                ChangeStatus("Back", RCStudy, LblDefault)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Setting RCvOffES marks it Pass and sets RCReview, RCOnES and RCStudy to Unknown whatever
    ''' their values. Clearing it sends all four back.
    ''' </summary>
    Private Sub RCvOffES_ValueChange() Handles RCvOffES.ValueChange
        If FormLoaded = True Then
            If RCvOffES.Value = 1 Then
                GetStatus(RCvOffES, LblDefault)
                ChangeStatus("Pass", RCvOffES, LblDefault)
                GetStatus(RCReview, LblDefault)
                ChangeStatus("Unknown", RCReview, LblDefault)
                GetStatus(RCOnES, LblDefault)
                ChangeStatus("Unknown", RCOnES, LblDefault)
                GetStatus(RCStudy, LblDefault)
                ChangeStatus("Unknown", RCStudy, LblDefault)
            End If
            If RCvOffES.Value = 0 Then
                ChangeStatus("Back", RCvOffES, LblDefault)
                ChangeStatus("Back", RCReview, LblDefault)
                ChangeStatus("Back", RCOnES, LblDefault)
                ChangeStatus("Back", RCStudy, LblDefault)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads the changed cell from e, so it acts on the row whose value changed. A true value in
    ''' column 3 locks the reason cell in column 4, and a change in any other column unlocks it. The
    ''' handler leaves CurrentCell where it is.
    ''' </summary>
    Private Sub DrugGrid_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DrugGrid.CellValueChanged
        If FormLoaded = True Then
            Dim rowNumber As Integer = 0
            With DrugGrid
                rowNumber = e.RowIndex
                If e.ColumnIndex = 3 Then
                    If .Rows(rowNumber).Cells(3).Value.ToString = "True" Then
                        .Rows(rowNumber).Cells(4).ReadOnly = True
                    Else
                        .Rows(rowNumber).Cells(4).ReadOnly = False
                    End If
                Else
                    .Rows(rowNumber).Cells(4).ReadOnly = False
                End If

            End With
        End If
    End Sub

    ''' <summary>
    ''' Runs once the background load finishes: shows history, applies highlights, then frees
    ''' History.
    ''' </summary>
    Public Overrides Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        Show_History()
        SetHighlight()
        History.Dispose()

        ' Every coded value gets a tooltip except the one with read code "9N4Z.", which is
        ' skipped.
        For Each RC As EscroDC.RCvalue In RcCollection
            If RC.ReadCode = "9N4Z." Then
            Else
                ToolTipText(RC)
            End If
        Next

        For Each RC As EscroDC.RcCombo In ComboCollection
            ToolTipText(RC)
        Next
    End Sub

    ''' <summary>
    ''' Any edit, including clearing the box, sets RCOther to 1 and copies the text into its
    ''' extension, which fires RCOther_ValueChange.
    ''' </summary>
    Private Sub TxtOther_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtOther.TextChanged
        RCOther.Value = 1
        RCOther.Extension = TxtOther.Text
    End Sub
    ''' <summary>
    ''' Setting RCAlert marks it Pass and flags RCID as Fail; clearing it sends both back.
    ''' </summary>
    Private Sub RCAlert_ValueChange() Handles RCAlert.ValueChange
        If FormLoaded = True Then
            If RCAlert.Value = 1 Then
                GetStatus(RCAlert, LblDefault)
                ChangeStatus("Pass", RCAlert, LblDefault)
                GetStatus(RCID, LblDefault)
                ChangeStatus("Fail", RCID, LblDefault)
            End If
            If RCAlert.Value = 0 Then
                ChangeStatus("Back", RCAlert, LblDefault)
                ChangeStatus("Back", RCID, LblDefault)
            End If
        End If
    End Sub

    Private Sub RCACPAReview_ValueChange() Handles RCACPAReview.ValueChange
        If FormLoaded = True Then
            If RCACPAReview.Value = 1 Then
                GetStatus(RCACPAReview, LblDefault)
                ChangeStatus("Pass", RCACPAReview, LblDefault)
            End If
            If RCACPAReview.Value = 0 Then
                ChangeStatus("Back", RCACPAReview, LblDefault)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles two controls: RCID turns Pass when either is set and goes back only when both are 0.
    ''' For example, RCSPARRA=1 passes RCID, a later RCOther=1 changes nothing, and RCID returns
    ''' only after both are 0 again.
    ''' </summary>
    Private Sub RCOther_ValueChange() Handles RCOther.ValueChange, RCSPARRA.ValueChange
        If FormLoaded = True Then
            If RCSPARRA.Value = 1 Or RCOther.Value = 1 Then
                If IDGroup = False Then
                    GetStatus(RCID, LblDefault)
                    ChangeStatus("Pass", RCID, LblDefault)
                    IDGroup = True
                End If
            End If
            If RCSPARRA.Value = 0 And RCOther.Value = 0 Then
                ChangeStatus("Back", RCID, LblDefault)
                IDGroup = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Setting RCCareHome shows the care-home label and flags RCGMedReview and RCAssessment as
    ''' Fail. Clearing it reverses this only if CareHome was set earlier.
    ''' </summary>
    Private Sub RCCareHome_ValueChange() Handles RCCareHome.ValueChange
        If FormLoaded = True Then
            If RCCareHome.Value = 1 Then
                GetStatus(RCCareHome, LblDefault)
                ChangeStatus("Pass", RCCareHome, LblDefault)
                CareHome = True
                LblCareHome.Visible = True
                GetStatus(RCGMedReview, LblDefault)
                ChangeStatus("Fail", RCGMedReview, LblDefault)
                GetStatus(RCAssessment, LblDefault)
                ChangeStatus("Fail", RCAssessment, LblDefault)
            End If
            If RCCareHome.Value = 0 And CareHome = True Then
                ChangeStatus("Back", RCCareHome, LblDefault)
                CareHome = False
                LblCareHome.Visible = False
                ChangeStatus("Back", RCGMedReview, LblDefault)
                ChangeStatus("Back", RCAssessment, LblDefault)
            End If
        End If
    End Sub

    Private Sub RCGMedReview_ValueChange() Handles RCGMedReview.ValueChange
        If FormLoaded = True Then
            If RCGMedReview.Value = 1 Then
                GetStatus(RCGMedReview, LblDefault)
                ChangeStatus("Pass", RCGMedReview, LblDefault)
            End If
            If RCGMedReview.Value = 0 Then
                ChangeStatus("Back", RCGMedReview, LblDefault)
            End If
        End If
    End Sub

    Private Sub RCAssessment_ValueChange() Handles RCAssessment.ValueChange
        If FormLoaded = True Then
            If RCAssessment.Value = 1 Then
                GetStatus(RCAssessment, LblDefault)
                ChangeStatus("Pass", RCAssessment, LblDefault)
            End If
            If RCAssessment.Value = 0 Then
                ChangeStatus("Back", RCAssessment, LblDefault)
            End If
        End If
    End Sub

    Private Sub RCEnhancedAssessment_ValueChange() Handles RCEnhancedAssessment.ValueChange
        If FormLoaded = True Then
            If RCEnhancedAssessment.Value = 1 Then
                GetStatus(RCEnhancedAssessment, LblDefault)
                ChangeStatus("Pass", RCEnhancedAssessment, LblDefault)
            End If
            If RCEnhancedAssessment.Value = 0 Then
                ChangeStatus("Back", RCEnhancedAssessment, LblDefault)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Setting RCPCReg flags RCPCPlan as Fail; clearing it sends both back, whatever RCPCPlan's
    ''' value.
    ''' </summary>
    Private Sub RCPCReg_ValueChange() Handles RCPCReg.ValueChange
        If FormLoaded = True Then
            If RCPCReg.Value = 1 Then
                GetStatus(RCPCReg, LblDefault)
                ChangeStatus("Pass", RCPCReg, LblDefault)
                GetStatus(RCPCPlan, LblDefault)
                ChangeStatus("Fail", RCPCPlan, LblDefault)
            End If
            If RCPCReg.Value = 0 Then
                ChangeStatus("Back", RCPCReg, LblDefault)
                ChangeStatus("Back", RCPCPlan, LblDefault)
            End If
        End If
    End Sub

    Private Sub RRCPCPlan_ValueChange() Handles RCPCPlan.ValueChange
        If FormLoaded = True Then
            If RCPCPlan.Value = 1 Then
                GetStatus(RCPCPlan, LblDefault)
                ChangeStatus("Pass", RCPCPlan, LblDefault)
            End If
            If RCPCPlan.Value = 0 Then
                ChangeStatus("Back", RCPCPlan, LblDefault)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the fixed login page in the browser returned by GetDefaultBrowser and brings that
    ''' window to the front.
    ''' </summary>
    Private Sub BntAdastra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BntAdastra.Click
        Dim startAdastra As New Process()
        ' The browser path is the program to run and the address is passed as its argument.
        Dim startinfoAdastara As New ProcessStartInfo(GetDefaultBrowser)
        Dim strURL As String = ""
        startinfoAdastara.WindowStyle = ProcessWindowStyle.Normal
        Try
            strURL = "https://outofhours.example/awa/Login.aspx"
            startinfoAdastara.Arguments = strURL
            startAdastra.StartInfo = startinfoAdastara
            startAdastra.Start()
            ' Waits until the browser can take input so that MainWindowHandle refers to a created
            ' window.
            startAdastra.WaitForInputIdle()
            SetForegroundWindow(startAdastra.MainWindowHandle)
        Catch ex As Exception

        Finally
            ' Any failure above is swallowed. Disposing the Process object releases only its
            ' handle and leaves the browser running.
            startAdastra.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Same set and clear pattern as the other single-value handlers, with no follow-up values.
    ''' </summary>
    Private Sub RCDied_ValueChange() Handles RCDied.ValueChange
        If FormLoaded = True Then
            If RCDied.Value = 1 Then
                GetStatus(RCDied, LblDefault)
                ChangeStatus("Pass", RCDied, LblDefault)
            End If
            If RCDied.Value = 0 Then
                ChangeStatus("Back", RCDied, LblDefault)
            End If
        End If
    End Sub

    Private Sub RCResolved_ValueChange() Handles RCResolved.ValueChange
        If FormLoaded = True Then
            If RCResolved.Value = 1 Then
                GetStatus(RCResolved, LblDefault)
                ChangeStatus("Pass", RCResolved, LblDefault)
            End If
            If RCResolved.Value = 0 Then
                ChangeStatus("Back", RCResolved, LblDefault)
            End If
        End If
    End Sub
End Class
