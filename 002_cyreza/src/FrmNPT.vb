' Drives a patient form, derived from FrmBlank, that records data for an enhanced service around
' high risk treatment and its monitoring. On load it fills four coded combo boxes (urine protein,
' urine blood, left eye and right eye acuity) and builds a three-item tree under a Summary root.
' It also sets the version label and, for one clinical system, the enable and disable buttons from
' a patient flag. It then labels the rows of the shared GridArray3 and shows the History form.
' Clicks on the tree or on the HistGridX grid swap in a single tab page and matching rich text
' notes, and the tree's last item opens a web page in the default browser.
Imports System.Data.odbc
Imports TalrivikDC
Imports TalrivikDC.Main
Imports VB = Microsoft.VisualBasic
Imports TalrivikDC.FrmBlank
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmNPT
     Inherits FrmBlank

#Region "Variables"
    Dim CurrentlyOn As Boolean
    Dim Exclude As Boolean
    Dim DiagnosisGroup As Boolean
    Dim StartedGroup As Boolean
    Dim dates As Boolean
    ''' <summary>
    ''' Two-dimensional string table with indexes 0 to 40 by 0 to 2, so it holds 41 rows of three
    ''' columns.
    ''' </summary>
    Dim MonitoringHist(40, 2) As String
    Dim saved As Boolean
    Dim Started As DateTime
    ''' <summary>
    ''' Created when the form is constructed, and shown at the end of the Load handler.
    ''' </summary>
    Dim History As New TalrivikDC.History
    ''' <summary>
    ''' Shared, so every FrmNPT instance reads and writes the same list, and its contents outlive
    ''' any single form.
    ''' </summary>
    Public Shared HistArray As New System.Collections.ArrayList
#End Region

#Region "Controls"
    ''' <summary>
    ''' Designer-generated control fields; WithEvents is what lets handlers such as
    ''' HistGridx_CellContentClick attach with a Handles clause.
    ''' </summary>
    Friend WithEvents Comments As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RcCRight As TalrivikDC.RcCombo
    Friend WithEvents RcCLeft As TalrivikDC.RcCombo
    Friend WithEvents RcCBlood As TalrivikDC.RcCombo
    ''' <summary>
    ''' Designer container for components created alongside the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Histgrid As System.Windows.Forms.DataGridView
    Friend WithEvents StartDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents HistGridX As System.Windows.Forms.DataGridView
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents image As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents two As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents three As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents four As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RCStarted As TalrivikDC.RCvalue
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CmboDrug As System.Windows.Forms.ComboBox
    Friend WithEvents RCES As TalrivikDC.RCvalue
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LblDiagnosis As System.Windows.Forms.Label
    Friend WithEvents RCDiagnosis As TalrivikDC.RCvalue
    Friend WithEvents RCPsoriasis As TalrivikDC.RCvalue
    Friend WithEvents RCEczema As TalrivikDC.RCvalue
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtDuration As System.Windows.Forms.TextBox
    Friend WithEvents RCLymph As TalrivikDC.RCvalue
    Friend WithEvents RCArthritis As TalrivikDC.RCvalue
    Friend WithEvents RCCrohns As TalrivikDC.RCvalue
    Friend WithEvents RCColitis As TalrivikDC.RCvalue
    Friend WithEvents RCInflamm As TalrivikDC.RCvalue
    Friend WithEvents RCSimilarDis As TalrivikDC.RCvalue
    Friend WithEvents RCOtherPsoriasis As TalrivikDC.RCvalue
    Friend WithEvents RCPsoriaticArth As TalrivikDC.RCvalue
    Friend WithEvents RCParapsoriasis As TalrivikDC.RCvalue
    Friend WithEvents RCOral As TalrivikDC.RCvalue
    Friend WithEvents RCIdiopathic As TalrivikDC.RCvalue
    Friend WithEvents RCHepatitis As TalrivikDC.RCvalue
    Friend WithEvents RCHeart As TalrivikDC.RCvalue
    Friend WithEvents RCKidney As TalrivikDC.RCvalue
    Friend WithEvents RCAuto As TalrivikDC.RCvalue
    Friend WithEvents RCLupus As TalrivikDC.RCvalue
    Friend WithEvents RCMS As TalrivikDC.RCvalue
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RCESOff As TalrivikDC.RCvalue
    Friend WithEvents RCStopped As TalrivikDC.RCvalue
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBloods As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RCSerum As TalrivikDC.RCvalue
    Friend WithEvents RCBloods As TalrivikDC.RCvalue
    Friend WithEvents RCNextBloods As TalrivikDC.RCvalue
    Friend WithEvents RCApp As TalrivikDC.RCvalue
    Friend WithEvents DTPickerApp As System.Windows.Forms.DateTimePicker
    Friend WithEvents DTPickerNextBloods As System.Windows.Forms.DateTimePicker
    Friend WithEvents BtnMonitoring As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents RCOpthalmRef As TalrivikDC.RCvalue
    Friend WithEvents RCOptSeen As TalrivikDC.RCvalue
    Friend WithEvents RCOptRef As TalrivikDC.RCvalue
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LinkLblHydrox As System.Windows.Forms.LinkLabel
    Friend WithEvents RCvalue1 As TalrivikDC.RCvalue
    Friend WithEvents RcCProtein As TalrivikDC.RcCombo
    Friend WithEvents RCRespOther As TalrivikDC.RCvalue
#End Region

#Region "Form Load"

    ''' <summary>
    ''' Runs once when the form first loads, before any click handler can fire, so every list, tree
    ''' node and grid label below is in place before the user interacts.
    ''' </summary>
    Private Sub FrmNPT_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' When AbortFlag is already set, the form closes before anything else runs, so none of the
        ' lists, tree or grid labels below are built.
        If AbortFlag = True Then Me.Close() : Exit Sub
        ' Show_History reads the DMARD prescriptions, which load only when asked for.
        Prescriptions = True
        ' The title bar shows the prefix followed by the current patient's name.
        Me.Text = "(NPT) " + PatientName
        ' Each combo starts with a blank entry at key "0" carrying 0 instead of 2, so the user can
        ' leave the field unset; the coded entries follow with keys "1" upward.
        RcCProtein.AddToList(New TalrivikDC.rcclass("", "", 0), "0")
        ' Each coded entry passes the short text, the longer text, the value 2 and, in the last
        ' two arguments, the two code strings stored with that choice.
        RcCProtein.AddToList(New TalrivikDC.rcclass("Urine protein test negative", "Urine protein test negative", 2, , , "4672.", "00djS"), "1")
        RcCProtein.AddToList(New TalrivikDC.rcclass("Urine protein test = trace", "Urine protein test = trace", 2, , , "4673.", "00djT"), "2")
        RcCProtein.AddToList(New TalrivikDC.rcclass("Urine protein test = +", "Urine protein test = +", 2, , , "4674.", "00djU"), "3")
        RcCProtein.AddToList(New TalrivikDC.rcclass("Urine protein test = ++", "Urine protein test = ++", 2, , , "4675.", "00djV"), "4")
        RcCProtein.AddToList(New TalrivikDC.rcclass("Urine protein test = +++", "Urine protein test = +++", 2, , , "4676.", "00djW"), "5")

        ' Same layout as the protein list: a blank key "0", then four coded results keyed "1" to
        ' "4".
        RcCBlood.AddToList(New TalrivikDC.rcclass("", "", 0), "0")
        RcCBlood.AddToList(New TalrivikDC.rcclass("Urine blood test negative", "Urine blood test negative", 2, , , "4692.", "00djl"), "1")
        RcCBlood.AddToList(New TalrivikDC.rcclass("Urine blood test = +", "Urine blood test = +", 2, , , "4695.", "00djo"), "2")
        RcCBlood.AddToList(New TalrivikDC.rcclass("Urine blood test = ++", "Urine blood test = ++", 2, , , "4696.", "00djp"), "3")
        RcCBlood.AddToList(New TalrivikDC.rcclass("Urine blood test = +++", "Urine blood test = +++", 2, , , "4697.", "00djq"), "4")


        ' Keys "1" to "4" hold the low-vision findings, and keys "5" to "13" hold the acuity
        ' readings from 6/4 down to 6/60.
        RcCLeft.AddToList(New TalrivikDC.rcclass("", "", 0), "0")
        RcCLeft.AddToList(New TalrivikDC.rcclass("L-eye counts fingers only", "O/E - L-eye counts fingers only", 2, , , "2B79.", "00d2D"), "1")
        RcCLeft.AddToList(New TalrivikDC.rcclass("L-eye sees hand movements", "O/E - L-eye sees hand movements", 2, , , "2B7C.", "00d2G"), "2")
        RcCLeft.AddToList(New TalrivikDC.rcclass("L-eye perceives light only", "O/E - L-eye perceives light only", 2, , , "2B7A.", "00d2E"), "3")
        RcCLeft.AddToList(New TalrivikDC.rcclass("L-eye completely blind", "O/E - L-eye completely blind", 2, , , "2B7B.", "00d2F"), "4")
        RcCLeft.AddToList(New TalrivikDC.rcclass("Visual acuity L-eye =6/4", "O/E - Visual acuity L-eye =6/4", 2, , , "2B7D.", "YakpG"), "5")
        RcCLeft.AddToList(New TalrivikDC.rcclass("Visual acuity L-eye =6/5", "O/E - Visual acuity L-eye =6/5", 2, , , "2B71.", "00d25"), "6")
        RcCLeft.AddToList(New TalrivikDC.rcclass("Visual acuity L-eye =6/6", "O/E - Visual acuity L-eye =6/6", 2, , , "2B72.", "00d26"), "7")
        RcCLeft.AddToList(New TalrivikDC.rcclass("Visual acuity L-eye =6/9", "O/E - Visual acuity L-eye =6/9", 2, , , "2B73.", "00d27"), "8")
        RcCLeft.AddToList(New TalrivikDC.rcclass("Visual acuity L-eye =6/12", "O/E - Visual acuity L-eye =6/12", 2, , , "2B74.", "00d28"), "9")
        RcCLeft.AddToList(New TalrivikDC.rcclass("Visual acuity L-eye =6/18", "O/E - Visual acuity L-eye =6/18", 2, , , "2B75.", "00d29"), "10")
        RcCLeft.AddToList(New TalrivikDC.rcclass("Visual acuity L-eye =6/24", "O/E - Visual acuity L-eye =6/24", 2, , , "2B76.", "00d2A"), "11")
        RcCLeft.AddToList(New TalrivikDC.rcclass("Visual acuity L-eye =6/36", "O/E - Visual acuity L-eye =6/36", 2, , , "2B77.", "00d2B"), "12")
        RcCLeft.AddToList(New TalrivikDC.rcclass("Visual acuity L-eye =6/60", "O/E - Visual acuity L-eye =6/60", 2, , , "2B78.", "00d2C"), "13")


        ' Mirrors the left-eye list entry for entry, so the same key means the same finding for
        ' either eye.
        RcCRight.AddToList(New TalrivikDC.rcclass("", "", 0), "0")
        RcCRight.AddToList(New TalrivikDC.rcclass("R-eye counts fingers only", "O/E - R-eye counts fingers only", 2, , , "2B69.", "00d1z"), "1")
        RcCRight.AddToList(New TalrivikDC.rcclass("R-eye sees hand movements", "O/E - R-eye sees hand movements", 2, , , "2B6C.", "00d22"), "2")
        RcCRight.AddToList(New TalrivikDC.rcclass("R-eye perceives light only", "O/E - R-eye perceives light only", 2, , , "2B6A.", "00d20"), "3")
        RcCRight.AddToList(New TalrivikDC.rcclass("R-eye completely blind", "O/E - R-eye completely blind", 2, , , "2B6B.", "00d21"), "4")
        RcCRight.AddToList(New TalrivikDC.rcclass("Visual acuity R-eye =6/4", "O/E - Visual acuity R-eye =6/4", 2, , , "2B6D.", "YakpE"), "5")
        RcCRight.AddToList(New TalrivikDC.rcclass("Visual acuity R-eye =6/5", "O/E - Visual acuity R-eye =6/5", 2, , , "2B61.", "00d1r"), "6")
        RcCRight.AddToList(New TalrivikDC.rcclass("Visual acuity R-eye =6/6", "O/E - Visual acuity R-eye =6/6", 2, , , "2B62.", "00d1s"), "7")
        RcCRight.AddToList(New TalrivikDC.rcclass("Visual acuity R-eye =6/9", "O/E - Visual acuity R-eye =6/9", 2, , , "2B63.", "00d1t"), "8")
        RcCRight.AddToList(New TalrivikDC.rcclass("Visual acuity R-eye =6/12", "O/E - Visual acuity R-eye =6/12", 2, , , "2B64.", "00d1u"), "9")
        RcCRight.AddToList(New TalrivikDC.rcclass("Visual acuity R-eye =6/18", "O/E - Visual acuity R-eye =6/18", 2, , , "2B65.", "00d1v"), "10")
        RcCRight.AddToList(New TalrivikDC.rcclass("Visual acuity R-eye =6/24", "O/E - Visual acuity R-eye =6/24", 2, , , "2B66.", "00d1w"), "11")
        RcCRight.AddToList(New TalrivikDC.rcclass("Visual acuity R-eye =6/36", "O/E - Visual acuity R-eye =6/36", 2, , , "2B67.", "00d1x"), "12")
        RcCRight.AddToList(New TalrivikDC.rcclass("Visual acuity R-eye =6/60", "O/E - Visual acuity R-eye =6/60", 2, , , "2B68.", "00d1y"), "13")

        ' The click handler matches on FullPath, which joins node texts with a backslash, so the
        ' texts given here ("Summary", "Enhanced Service" and so on) must match its Case strings
        ' exactly. Node keys such as "Root" are only used for Find.
        TreeView1.Nodes.Add("Root", "Summary")
        ' Find searches the whole tree by key and returns an array, and index 0 takes the single
        ' node keyed "Root".
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("ES", "Enhanced Service")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Monitoring", "Monitoring")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("CKS", "CKS Website")
        TreeView1.ExpandAll()

        ' The version label is set only for these two clinical systems; for any other it keeps its
        ' designer text.
        If ClinicalSystem = Clinical.GPASS Then
            LblVersion.Text = "Version " & HiGVersion
        End If

        If ClinicalSystem = Clinical.Vision Then
            LblVersion.Text = "Version " & HiVVersion
        End If

        ' Clearing the pages and adding one back leaves a single visible tab; the click handlers
        ' repeat this pattern to switch pages.
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(TabPage1)
        RTFnotes.Rtf = My.Resources.StrRtfSummary

        If ClinicalSystem = Clinical.GPASS Then
            ' AndAlso stops the numeric comparison when the flag is empty, because comparing an
            ' empty string with 1 would fail to convert. A flag of 1 shows only the disable
            ' button.
            If gpasscode.GetPatientFlag(p, "NPTFlag") <> "" AndAlso gpasscode.GetPatientFlag(p, "NPTFlag") = 1 Then
                BtnEnable.Visible = False
                BtnDisable.Visible = True
            End If
            ' OrElse skips the comparison with 0 when the flag is empty. An empty or 0 flag shows
            ' only the enable button; any other value matches neither test and leaves the buttons
            ' as the designer set them.
            If gpasscode.GetPatientFlag(p, "NPTFlag") = "" OrElse gpasscode.GetPatientFlag(p, "NPTFlag") = 0 Then
                BtnEnable.Visible = True
                BtnDisable.Visible = False
            End If
        End If

        ' Row 0 holds the column headings Data, Date and Comments, and column 0 of rows 1 to 6
        ' holds the label of each history row.
        GridArray3(0, 0) = "Data"
        GridArray3(0, 1) = "Date"
        GridArray3(0, 2) = "Comments"
        GridArray3(1, 0) = "NPT - enhanced service"
        GridArray3(2, 0) = "High risk treatment started"
        GridArray3(3, 0) = "Diagnosis"
        GridArray3(4, 0) = "Prescription"
        GridArray3(5, 0) = "High risk treatment stopped"
        GridArray3(6, 0) = "NPT - enhanced service complete"
        ' Comes last, so the grid labels and the prescription setting above are already in place
        ' when the History form is shown.
        History.Show()

    End Sub

#End Region

#Region "Summary Click"


    ''' <summary>
    ''' Handles tree clicks. The first three nodes replace the visible tab page and its notes, while
    ''' the last node launches the browser and leaves the page unchanged.
    ''' </summary>
    Private Sub TreeView1_NodeMouseClick(ByVal sender As Object, ByVal e As TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick
        Dim Process As New Process
        ' GetDefaultBrowser supplies the executable to run, and the URL is passed to it as a
        ' command-line argument.
        Dim StartInfo = New ProcessStartInfo(GetDefaultBrowser)
        StartInfo.WindowStyle = ProcessWindowStyle.Normal

        ' A click on any node whose path matches no case changes nothing.
        Select Case e.Node.FullPath
            Case Is = "Summary"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage1)
                RTFnotes.Rtf = My.Resources.StrRtfSummary
            Case Is = "Summary\Enhanced Service"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = My.Resources.StrRtfES
            Case Is = "Summary\Monitoring"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage3)
                RTFnotes.Rtf = My.Resources.StrRtfMonitoring
            ' Any failure in launching or focusing the browser is caught and ignored, so the form
            ' stays as it was.
            Case Is = "Summary\CKS Website"
                Try
                    StartInfo.Arguments = "http://www.cks.nhs.uk/dmards"
                    Process.StartInfo = StartInfo
                    Process.Start()
                    ' Waiting until the new process is idle gives it time to create its main
                    ' window, so MainWindowHandle is available for SetForegroundWindow.
                    Process.WaitForInputIdle()
                    SetForegroundWindow(Process.MainWindowHandle)
                Catch ex As Exception
                End Try

        End Select
        ' Disposed after every click, including clicks that never started a process, since the
        ' Process object is created before the Select.
        Process.Dispose()

    End Sub

#End Region

#Region "Grid Symptoms Clicked"


    ''' <summary>
    ''' Maps a clicked grid row to a tab page. Rows 0 and 4 bring up the summary page; rows 1, 2, 3,
    ''' 5 and 6 bring up the enhanced service page.
    ''' </summary>
    Private Sub HistGridx_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HistGridX.CellContentClick

        ' A header click gives RowIndex -1, which matches no case, and rows past 6 also fall
        ' through without changing the page.
        Select Case e.RowIndex
            Case 0
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage1)
                RTFnotes.Rtf = My.Resources.StrRtfSummary
            Case 1
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = My.Resources.StrRtfES
            Case 2
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = My.Resources.StrRtfES
            Case 3
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = My.Resources.StrRtfES
            Case 4
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage1)
                RTFnotes.Rtf = My.Resources.StrRtfSummary
            Case 5
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = My.Resources.StrRtfES
            Case 6
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = My.Resources.StrRtfES
        End Select

    End Sub

#End Region
End Class
