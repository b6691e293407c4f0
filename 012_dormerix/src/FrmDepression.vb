' Runs a depression-care form. On load it fills a printer picker, seeds two coded diagnosis lists,
' builds a navigation tree and labels the headers of two grid arrays. Clicks on tree nodes and on
' history-grid rows then swap which single tab page is shown and load a matching resource text
' into RTFnotes. Documentation nodes instead open a PDF in the default browser. The load handler
' must run first, because the click handler matches on the node texts it creates.
Imports Microsoft.VisualBasic.Compatibility
Imports TalrivikDC

Partial Public Class FrmDepression
    Inherits TalrivikDC.FrmBlank

    ''' <summary>
    ''' Parts of Main.PatientName split on " - ", filled in the load handler.
    ''' </summary>
    Private PName() As String

    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Comments As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CmboPrinters As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Recurring-episode diagnosis choices, seeded on load with keys "0" to "5"; RcCSingle gets
    ''' keys "0" to "4".
    ''' </summary>
    Friend WithEvents RcCRecurring As TalrivikDC.RcCombo
    Friend WithEvents RcCSingle As TalrivikDC.RcCombo

#Region "Nodes"

    Private Sub FrmDepression_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' An abort already raised closes the form at once, so none of the setup below runs.
        If Main.AbortFlag = True Then Me.Close() : Exit Sub

        Me.Text = "(Depression) " & PatientName
        PDOB = PatientAge
        ' A name without " - " gives a one-element array.
        PName = Split(Main.PatientName, " - ")

        Dim i As Integer = 0
        Dim RegKey As Microsoft.Win32.RegistryKey
        ' Every installed printer is listed, then "None" is appended as the last entry, so there
        ' is always a choice meaning no printer.
        For i = 0 To System.Drawing.Printing.PrinterSettings.InstalledPrinters.Count - 1
            Dim prname As String = ""
            prname = System.Drawing.Printing.PrinterSettings.InstalledPrinters.Item(i)
            CmboPrinters.Items.Add(prname)
        Next
        CmboPrinters.Items.Add("None")
        defaultname = defaultprinter()
        Try
            ' CreateSubKey opens the key or creates it if absent, so GetValue falls back to ""
            ' when nothing was saved. Any registry error is swallowed and RegPrinter keeps
            ' whatever it already held.
            RegKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Talrivik")
            RegPrinter = CType(RegKey.GetValue("RegPrinter", ""), String)
        Catch ex As Exception
        End Try
        ' Priority is saved printer, then system default, then "None". For example, with no saved
        ' value and a default named X, X is selected.
        If RegPrinter <> "" Then
            CmboPrinters.SelectedItem = RegPrinter
        Else
            If defaultname = "" Then
                CmboPrinters.SelectedItem = "None"
            Else
                CmboPrinters.SelectedItem = defaultname
            End If
        End If

        ' Print is disabled when the selection is "None" or empty.
        If CmboPrinters.Text = "" Or CmboPrinters.Text = "None" Then
            BtnPrint.Enabled = False
        Else
            BtnPrint.Enabled = True
        End If

        ' Key "0" is a blank entry with a Short of 0, which gives an empty choice; every real
        ' diagnosis entry carries 2 instead.
        RcCSingle.AddToList(New TalrivikDC.rcclass("", "", CType(0, Short), "", "", "", "", "000000", ""), "0")
        RcCSingle.AddToList(New TalrivikDC.rcclass("Mild (+/- Distress)", "Single major depression-mild", CType(2, Short), "", "", "E1121", "00kRN", "000000", ""), "1")
        RcCSingle.AddToList(New TalrivikDC.rcclass("Moderate", "Single major depress.-moderate", CType(2, Short), "", "", "E1122", "00kRO", "000000", ""), "2")
        RcCSingle.AddToList(New TalrivikDC.rcclass("Severe", "Single major depression-severe", CType(2, Short), "", "", "E1123", "00kRP", "000000", ""), "3")
        RcCSingle.AddToList(New TalrivikDC.rcclass("Severe with psychosis", "Single major depress. -severe, with psychosis", CType(2, Short), "", "", "E1124", "00kRQ", "000000", ""), "4")

        RcCRecurring.AddToList(New TalrivikDC.rcclass("", "", CType(0, Short), "", "", "", "", "000000", ""), "0")
        RcCRecurring.AddToList(New TalrivikDC.rcclass("Mild (+/- Distress)", "Recurr.major depression-mild", CType(2, Short), "", "", "E1131", "00kRW", "000000", ""), "1")
        RcCRecurring.AddToList(New TalrivikDC.rcclass("Moderate", "Recurr.major depress.-moderate", CType(2, Short), "", "", "E1132", "00kRX", "000000", ""), "2")
        RcCRecurring.AddToList(New TalrivikDC.rcclass("Severe", "Recurr.major depression-severe", CType(2, Short), "", "", "E1133", "00kRY", "000000", ""), "3")
        RcCRecurring.AddToList(New TalrivikDC.rcclass("Severe with psychosis", "Recurr.maj.depres.-severe with psychosis", CType(2, Short), "", "", "E1134", "00kRZ", "000000", ""), "4")
        ' Only the recurring list has a key "5" entry.
        RcCRecurring.AddToList(New TalrivikDC.rcclass("Manic depression (bipolar)", "Mixed bipolar affective-unspec", CType(2, Short), "", "", "E1160", "00kRx", "000000", ""), "5")


        ' Nodes get keys so Find can reach them. NodeMouseClick matches on FullPath, which joins
        ' node texts with "\", so renaming any text here needs the matching Case changed too.
        TreeView1.Nodes.Add("Root", "Summary")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("ES", "Enhanced Service")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Referrals", "Contrib Factors and Referrals")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("History", "History")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Docs", "Documentation")
        ' Children of Docs open external documents rather than tab pages.
        TreeView1.Nodes.Find("Docs", True)(0).Nodes.Add("PHQ9Guidelines", "Guidance for PHQ9")
        TreeView1.Nodes.Find("Docs", True)(0).Nodes.Add("PHQ9", "PHQ9 Assessment")
        TreeView1.Nodes.Find("Docs", True)(0).Nodes.Add("SelfHelp", "Guided Self Help")
        TreeView1.Nodes.Find("Docs", True)(0).Nodes.Add("Edinburgh", "Edinburgh Depression Scale")
        TreeView1.Nodes.Find("Docs", True)(0).Nodes.Add("Questions", "Depression Screening Questions")
        TreeView1.ExpandAll()

        ' The version label is set for these two ClinicalSystem values only; any other value
        ' leaves its text unchanged.
        If ClinicalSystem = Clinical.GPASS Then
            LblVersion.Text = "Version " & HiGVersion
        End If
        If ClinicalSystem = Clinical.Vision Then
            LblVersion.Text = "Version " & HiVVersion
        End If

        LblResult.Text = ""
        ' Starts on the Summary page, the same state as clicking the Summary node.
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(TabPage1)
        RTFnotes.Rtf = My.Resources.StrRtfSummary
        If ClinicalSystem = Clinical.GPASS Then
            ' A flag of 1 shows Disable, and an empty or 0 flag shows Enable. Any other value
            ' leaves both buttons as they were. Each test may read the flag twice.
            If gpasscode.GetPatientFlag(p, "DepressionFlag") <> "" AndAlso gpasscode.GetPatientFlag(p, "DepressionFlag") = 1 Then
                BtnEnable.Visible = False
                BtnDisable.Visible = True
            End If
            If gpasscode.GetPatientFlag(p, "DepressionFlag") = "" OrElse gpasscode.GetPatientFlag(p, "DepressionFlag") = 0 Then
                BtnEnable.Visible = True
                BtnDisable.Visible = False
            End If
        End If

        ' Row 0 holds the column headers. Rows 1 to 5 label the data items, with columns 1 and 2
        ' left for date and comments.
        GridArray3(0, 0) = "Data"
        GridArray3(0, 1) = "Date"
        GridArray3(0, 2) = "Comments"
        GridArray3(1, 0) = "Depression - E.S. commenced"
        GridArray3(2, 0) = "PHQ9"
        GridArray3(3, 0) = "BPA"
        GridArray3(4, 0) = "Diagnosis"
        GridArray3(5, 0) = "Depression - E.S. completed"

        ' Only the header row of GridArray4 is set here.
        GridArray4(0, 0) = "Data"
        GridArray4(0, 1) = "Date"
        GridArray4(0, 2) = "Management plan comments"

        History.Show()

    End Sub

    Private Sub TreeView1_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick

        ' A Process and its start info are built on every click, even for nodes that only switch
        ' tabs, and are disposed at the end.
        Dim Process1 As New Process
        ' The default browser becomes the program, and each document address is passed to it as
        ' the argument.
        Dim ProcessInfo As New ProcessStartInfo(GetDefaultBrowser())
        ProcessInfo.WindowStyle = ProcessWindowStyle.Normal

        ' For example, clicking "PHQ9 Assessment" yields "Summary\Documentation\PHQ9 Assessment".
        Dim node As String = e.Node.FullPath

        ' The Documentation node itself has no Case, so clicking it changes nothing.
        Select Case node
            Case "Summary"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage1)
                RTFnotes.Rtf = My.Resources.StrRtfSummary
            Case "Summary\Enhanced Service"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = My.Resources.StrRtfES
            Case "Summary\Contrib Factors and Referrals"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage3)
                RTFnotes.Rtf = ""
                '-------------------------------------
                '           DOCUMENTATION
                '-------------------------------------
            Case "Summary\Documentation\Guidance for PHQ9"
                ' WaitForInputIdle waits until the browser can take input, so MainWindowHandle is
                ' usable for SetForegroundWindow. Any failure in starting or waiting is ignored,
                ' and the foreground call is then skipped.
                Try
                    ProcessInfo.Arguments = "http://docs.example/gen_docs/region/PHQ9%20interpretation.pdf"
                    Process1.StartInfo = ProcessInfo
                    Process1.Start()
                    Process1.WaitForInputIdle()
                    SetForegroundWindow(Process1.MainWindowHandle)
                Catch ex As Exception
                End Try
            Case "Summary\Documentation\PHQ9 Assessment"
                Try
                    ProcessInfo.Arguments = "http://docs.example/gen_docs/region/PHQ.pdf"
                    Process1.StartInfo = ProcessInfo
                    Process1.Start()
                    Process1.WaitForInputIdle()
                    SetForegroundWindow(Process1.MainWindowHandle)
                Catch ex As Exception
                End Try
            Case "Summary\Documentation\Guided Self Help"
                Try
                    ProcessInfo.Arguments = "http://docs.example/Trusts/Region/documentation/hi_self_help.pdf"
                    Process1.StartInfo = ProcessInfo
                    Process1.Start()
                    Process1.WaitForInputIdle()
                    SetForegroundWindow(Process1.MainWindowHandle)
                Catch ex As Exception
                End Try
            Case "Summary\Documentation\Edinburgh Depression Scale"
                Try
                    ProcessInfo.Arguments = "http://docs.example/Trusts/Region/documentation/hi_gen_edinburgh%20postnatal%20depresssion%20scale_EPDS.pdf"
                    Process1.StartInfo = ProcessInfo
                    Process1.Start()
                    Process1.WaitForInputIdle()
                    SetForegroundWindow(Process1.MainWindowHandle)
                Catch ex As Exception
                End Try
            Case "Summary\Documentation\Depression Screening Questions"
                Try
                    ProcessInfo.Arguments = "http://docs.example/Trusts/Region/documentation/hi_dep_screening.pdf"
                    Process1.StartInfo = ProcessInfo
                    Process1.Start()
                    Process1.WaitForInputIdle()
                    SetForegroundWindow(Process1.MainWindowHandle)
                Catch ex As Exception
                End Try
            Case "Summary\History"
                TabControl1.TabPages.Clear()
                ' History uses TabPage5, which is declared in this file alongside the grid's
                ' Comments column.
                TabControl1.Controls.Add(TabPage5)
                RTFnotes.Rtf = ""
        End Select
        ' Disposing frees only this Process object's resources; the browser it started keeps
        ' running.
        Process1.Dispose()
    End Sub

#End Region

    Private Sub HistGridx_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HistGridX.CellContentClick

        ' Row 0 shows the Summary page, and rows 1 to 5 all show the Enhanced Service page. Any
        ' other index, including -1 for the header row, does nothing.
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
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = My.Resources.StrRtfES
            Case 5
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = My.Resources.StrRtfES
        End Select

    End Sub

End Class
