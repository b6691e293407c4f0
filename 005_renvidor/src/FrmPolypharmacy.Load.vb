' Sets up a patient form that groups care-home, polypharmacy and anticipatory care data, and moves
' the user between its sections. The load handler fills seven coded exception lists, builds a
' summary tree, works out the start of the current April-based year and writes the row and column
' labels into GridArray3 before showing History. The tree handler and both history-grid handlers
' switch sections the same way: they clear every page from TabControl1, add back the one page for
' the chosen item, and set RTFnotes to the summary text or leave it empty. Clicking the guidelines
' node opens a document in the default browser.
Imports TalrivikDC
Imports TalrivikDC.Main
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Windows.Forms.ComboBox

Partial Public Class FrmPolypharmacy
    Inherits TalrivikDC.FrmBlank

#Region "Variable Declarations"

#End Region

#Region "Form Load"
    Private Sub FrmPolypharmacy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' AbortFlag is checked before any setup, so a form flagged to abort closes without filling
        ' the lists, tree or grid. Exit Sub is needed because Close returns and would otherwise
        ' let the rest of this handler run.
        If AbortFlag = True Then
            Close()
            Exit Sub
        End If

        ' The caption keeps a fixed section prefix and appends PatientName, so the window
        ' identifies the patient.
        Me.Text = "(Care Home / ACPA / Polypharmacy) " & PatientName

        ' Every list starts with a blank entry keyed "0" that passes 0 as the third argument. It
        ' is followed by entries keyed "1" upward that pass 2 there, and the display texts, codes
        ' and the "000000" field are passed through unchanged.
        RcCAspirin.AddToList(New TalrivikDC.rcclass("", "", 0, "", "", "", "", "000000", ""), "0")
        RcCAspirin.AddToList(New TalrivikDC.rcclass("Aspirin contra-indicated", "Aspirin prophyl contra-indicat", 2, "", "", "8I24.", "00tw8", "000000", ""), "1")
        RcCAspirin.AddToList(New TalrivikDC.rcclass("Aspirin refused", "Aspirin prophylaxis refused", 2, "", "", "8I38.", "Yah32", "000000", ""), "2")
        RcCAspirin.AddToList(New TalrivikDC.rcclass("Aspirin not indicated", "Aspirin not indicated", 2, "", "", "8I66.", "Yakh8", "000000", ""), "3")
        RcCAspirin.AddToList(New TalrivikDC.rcclass("Aspirin not tolerated", "Aspirin not tolerated", 2, "", "", "8I70.", "Yam1x", "000000", ""), "4")

        ' The anticoagulant list holds eight coded entries, keyed "1" to "8", covering both the
        ' warfarin wording and the general anticoagulation wording.
        RcCAnticoag.AddToList(New TalrivikDC.rcclass("", "", 0, "", "", "", "", "000000", ""), "0")
        RcCAnticoag.AddToList(New TalrivikDC.rcclass("Warfarin contraindicated", "Warfarin contraindicated", 2, "", "", "8I25.", "Yah45", "000000", ""), "1")
        RcCAnticoag.AddToList(New TalrivikDC.rcclass("Warfarin declined", "Warfarin declined", 2, "", "", "8I3E.", "YakhE", "000000", ""), "2")
        RcCAnticoag.AddToList(New TalrivikDC.rcclass("Warfarin not indicated", "Warfarin not indicated", 2, "", "", "8I65.", "Yakh7", "000000", ""), "3")
        RcCAnticoag.AddToList(New TalrivikDC.rcclass("Warfarin not tolerated", "Warfarin not tolerated", 2, "", "", "8I71.", "Yam1y", "000000", ""), "4")
        RcCAnticoag.AddToList(New TalrivikDC.rcclass("Anticoagulation contraindicated", "Anticoagulation contraindicated", 2, "", "", "8I2R.", "YanOI", "000000", ""), "5")
        RcCAnticoag.AddToList(New TalrivikDC.rcclass("Anticoagulation declined", "Anticoagulation declined", 2, "", "", "8I3d.", "YanOM", "000000", ""), "6")
        RcCAnticoag.AddToList(New TalrivikDC.rcclass("Anticoagulation not indicated", "Anticoagulation not indicated", 2, "", "", "8I6N.", "YanOB", "000000", ""), "7")
        RcCAnticoag.AddToList(New TalrivikDC.rcclass("Anticoagulation not tolerated", "Anticoagulation not tolerated", 2, "", "", "8I7A.", "YanNy", "000000", ""), "8")

        RcCClopid.AddToList(New TalrivikDC.rcclass("", "", 0, "", "", "", "", "000000", ""), "0")
        RcCClopid.AddToList(New TalrivikDC.rcclass("Clopidogrel contraindicated", "Clopidogrel contraindicated", 2, "", "", "8I2K.", "Yam3Z", "000000", ""), "1")
        RcCClopid.AddToList(New TalrivikDC.rcclass("Clopidogrel declined", "Clopidogrel declined", 2, "", "", "8I3R.", "Yam3a", "000000", ""), "2")
        RcCClopid.AddToList(New TalrivikDC.rcclass("Clopidogrel not indicated", "Clopidogrel not indicated", 2, "", "", "8I6B.", "Yam2G", "000000", ""), "3")
        RcCClopid.AddToList(New TalrivikDC.rcclass("Clopidogrel not tolerated", "Clopidogrel not tolerated", 2, "", "", "8I72.", "Yam1z", "000000", ""), "4")

        ' The dipyridamole, beta blocker, ACE inhibitor and angiotensin II receptor antagonist
        ' lists follow the same layout as aspirin and clopidogrel: one blank entry, then four
        ' coded entries.
        RcCDipyr.AddToList(New TalrivikDC.rcclass("", "", 0, "", "", "", "", "000000", ""), "0")
        RcCDipyr.AddToList(New TalrivikDC.rcclass("Dipyridamole contraindicated", "Dipyridamole contraindicated", 2, "", "", "8I2b.", "YaoJj", "000000", ""), "1")
        RcCDipyr.AddToList(New TalrivikDC.rcclass("Dipyridamole declined", "Dipyridamole declined", 2, "", "", "8I3n.", "YaoJk", "000000", ""), "2")
        RcCDipyr.AddToList(New TalrivikDC.rcclass("Dipyridamole not indicated", "Dipyridamole not indicated", 2, "", "", "8I6a.", "YaoJl", "000000", ""), "3")
        RcCDipyr.AddToList(New TalrivikDC.rcclass("Dipyridamole not tolerated", "Dipyridamole not tolerated", 2, "", "", "8I7J.", "YaoJm", "000000", ""), "4")

        RcCBBlockers.AddToList(New TalrivikDC.rcclass("", "", 0, "", "", "", "", "000000", ""), "0")
        RcCBBlockers.AddToList(New TalrivikDC.rcclass("Beta blocker contraindicated", "Beta blocker contraindicated", 2, "", "", "8I26.", "Yah46", "000000", ""), "1")
        RcCBBlockers.AddToList(New TalrivikDC.rcclass("Beta blocker therapy refused", "Beta blocker therapy refused", 2, "", "", "8I36.", "Yah2z", "000000", ""), "2")
        RcCBBlockers.AddToList(New TalrivikDC.rcclass("Beta blocker not indicated", "Beta blocker not indicated", 2, "", "", "8I62.", "Yah6w", "000000", ""), "3")
        RcCBBlockers.AddToList(New TalrivikDC.rcclass("Beta blocker not tolerated", "Beta blocker not tolerated", 2, "", "", "8I73.", "Yam20", "000000", ""), "4")

        RcCACE.AddToList(New TalrivikDC.rcclass("", "", 0, "", "", "", "", "000000", ""), "0")
        RcCACE.AddToList(New TalrivikDC.rcclass("ACE inhibitors contraindicated", "ACE inhibitors contraindicated", 2, "", "", "8I28.", "YahJ1", "000000", ""), "1")
        RcCACE.AddToList(New TalrivikDC.rcclass("ACE inhibitor declined", "ACE inhibitor declined", 2, "", "", "8I3D.", "YakhD", "000000", ""), "2")
        RcCACE.AddToList(New TalrivikDC.rcclass("ACE inhibitor not indicated", "ACE inhibitor not indicated", 2, "", "", "8I64.", "Yakh5", "000000", ""), "3")
        RcCACE.AddToList(New TalrivikDC.rcclass("ACE inhibitor not tolerated", "ACE inhibitor not tolerated", 2, "", "", "8I74.", "Yam21", "000000", ""), "4")

        RcCAngio.AddToList(New TalrivikDC.rcclass("", "", 0, "", "", "", "", "000000", ""), "0")
        RcCAngio.AddToList(New TalrivikDC.rcclass("Ang II recpt antag contraindicated", "Ang II recpt antag contraindicated", 2, "", "", "8I2H.", "YalME", "000000", ""), "1")
        RcCAngio.AddToList(New TalrivikDC.rcclass("Ang II recpt antag declined", "Ang II recpt antag declined", 2, "", "", "8I3P.", "Yaltc", "000000", ""), "2")
        RcCAngio.AddToList(New TalrivikDC.rcclass("Ang II recpt antag not indicated", "Ang II recpt antag not indicated", 2, "", "", "8I6C.", "Yam2H", "000000", ""), "3")
        RcCAngio.AddToList(New TalrivikDC.rcclass("Ang II recpt antg not tolerated", "Ang II recpt antg not tolerated", 2, "", "", "8I75.", "Yam23", "000000", ""), "4")


        ' Each node is added with a key (first argument) and display text. Find searches the whole
        ' tree by key, and the (0) index would throw if the key were absent, so each parent must
        ' be added before its children.
        TreeView1.Nodes.Add("Root", "Summary")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("CareHome", "Older Patients in Care Homes")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Review", "Polypharmacy")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("ACPA", "Anticipatory Care")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("History", "History")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Docs", "Documentation/Links")

        ' Placing the guidelines node under Docs gives it the full path
        ' "Summary\Documentation/Links\Polypharmacy Guidelines", which is the text the click
        ' handler matches.
        TreeView1.Nodes.Find("Docs", True)(0).Nodes.Add("Guidelines", "Polypharmacy Guidelines")

        TreeView1.ExpandAll()

        ' ExpandAll opens every node; this call then folds only the documentation branch, and with
        ' False its children too, so the main sections stay visible while the link stays hidden.
        TreeView1.Nodes.Find("Docs", True)(0).Collapse(False)

        RTFnotes.Rtf = My.Resources.StrRtfSummary
        LblVersion.Text = "Version " & FrmBlank.HiVVersion

        ' A date in January to March gives the previous year's 1 April, while a date in April or
        ' later gives this year's 1 April.
        If Today.Month >= 4 Then
            ' The text is converted to DateTime under the current culture, so it is written year
            ' first, which reads as 1 April whatever the culture's day and month order.
            currentyear = Today.Year & "-04-01"
        Else
            currentyear = Today.AddYears(-1).Year & "-04-01"
        End If

        ' The tab control shows one page at a time: all pages are removed and only the summary
        ' page is added back. The click handlers below repeat this pattern.
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(TabPage1)
        ' GridArray3 is a label table in three blocks. Rows 0, 10 and 20 each hold the column
        ' headers Data, Date and Comments, and the rows after each header name their items in
        ' column 0. This handler leaves rows 4 to 9 and 17 to 19 unset.
        GridArray3(0, 0) = "Data"
        GridArray3(0, 1) = "Date"
        GridArray3(0, 2) = "Comments"
        GridArray3(1, 0) = "Polypharmacy Register"
        GridArray3(2, 0) = "Review"
        GridArray3(3, 0) = "Consent to participate in local study"

        GridArray3(10, 0) = "Data"
        GridArray3(10, 1) = "Date"
        GridArray3(10, 2) = "Comments"
        GridArray3(11, 0) = "ACPA completed"
        GridArray3(12, 0) = "Method of identification"
        GridArray3(13, 0) = "Review"
        GridArray3(14, 0) = "Resuscitation status"
        GridArray3(15, 0) = "Patient died"
        GridArray3(16, 0) = "Significant event resolved"

        GridArray3(20, 0) = "Data"
        GridArray3(20, 1) = "Date"
        GridArray3(20, 2) = "Comments"
        GridArray3(21, 0) = "Lives in a care home"
        GridArray3(22, 0) = "General medication review"
        GridArray3(23, 0) = "Assessment completed"
        GridArray3(24, 0) = "Enhanced assessment completed"
        GridArray3(25, 0) = "Palliative care (if applicable):"
        GridArray3(26, 0) = "Palliative care - E.S. admin"
        GridArray3(27, 0) = "Notif to prim care of pall care plan"

        History.Show()

    End Sub

    ''' <summary>
    ''' Dispatches on the clicked node's FullPath, which joins the display texts of the node and its
    ''' ancestors with the tree's path separator (a backslash by default). Renaming a node's text in
    ''' the load handler must therefore be mirrored in these cases.
    ''' </summary>
    Private Sub TreeView1_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick
        Dim thisNode As TreeNode
        ' A process and its start info are prepared on every click, with the default browser's
        ' executable as the program to run; the link cases only add the document address as its
        ' argument.
        Dim WB As New Process()
        Dim SI As New ProcessStartInfo(GetDefaultBrowser())
        SI.WindowStyle = ProcessWindowStyle.Normal
        thisNode = e.Node

        Select Case thisNode.FullPath
            ' Section nodes swap the single visible tab page. Only Summary reloads the summary
            ' text; the other sections blank RTFnotes.
            Case "Summary"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage1)
                RTFnotes.Rtf = My.Resources.StrRtfSummary
                Exit Sub
            Case "Summary\Older Patients in Care Homes"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage6)
                RTFnotes.Rtf = ""
                Exit Sub
            Case "Summary\Polypharmacy"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = ""
                Exit Sub
            Case "Summary\Anticipatory Care"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage4)
                RTFnotes.Rtf = ""
                Exit Sub
            Case "Summary\History"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage5)
                RTFnotes.Rtf = ""
                Exit Sub
            Case "Summary\Documentation/Links\Polypharmacy SLA"
                Try
                    SI.Arguments = "http://www.vendor.example/documentation/slas/polypharmacy_sla_sept10.pdf"
                    WB.StartInfo = SI
                    WB.Start()
                    WB.WaitForInputIdle()
                    SetForegroundWindow(WB.MainWindowHandle)
                Catch ex As Exception
                    'do nothing
                End Try
            ' Starts the browser on the guidance document, waits until it is ready for input, then
            ' brings its main window to the front. Any failure, such as an unusable browser path
            ' or a process with no window for WaitForInputIdle, is swallowed, so the click simply
            ' does nothing.
            Case "Summary\Documentation/Links\Polypharmacy Guidelines"
                Try
                    SI.Arguments = "http://intranet.health.example/PoliciesLibrary/Documents/id1214%20Polypharamcy%20Guidance%20for%20Prescribing%20in%20Frail%20Adults.doc"
                    WB.StartInfo = SI
                    WB.Start()
                    WB.WaitForInputIdle()
                    SetForegroundWindow(WB.MainWindowHandle)
                Catch ex As Exception
                    'do nothing
                End Try
            ' Other nodes, including Documentation/Links itself, fall through to the disposal
            ' below.
            Case Else
        End Select

        ' Reached only by the link cases and by unmatched nodes, because the section cases leave
        ' through Exit Sub before this line.
        WB.Dispose()

    End Sub

    ''' <summary>
    ''' The row index picks the page. Row 0 returns to the summary with its text, and rows 1 to 3
    ''' open the same page as the Polypharmacy tree node. Any other index, including -1 for a header
    ''' cell, leaves the form unchanged.
    ''' </summary>
    Private Sub HistGridx_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HistGridX.CellContentClick

        Select Case e.RowIndex
            Case 0
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage1)
                RTFnotes.Rtf = My.Resources.StrRtfSummary
            Case 1
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = ""
            Case 2
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = ""
            Case 3
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = ""
            Case Else
        End Select

    End Sub

    ''' <summary>
    ''' Rows 1 to 4, 6 and 7 open the same page as the Older Patients in Care Homes node. Rows 0 and
    ''' 5 both show the summary page, but only row 0 reloads the summary text, so after row 5
    ''' RTFnotes stays empty. Other indexes change nothing.
    ''' </summary>
    Private Sub HistGridO_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HistGridO.CellContentClick
        Select Case e.RowIndex
            Case 0
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage1)
                RTFnotes.Rtf = My.Resources.StrRtfSummary
            Case 1
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage6)
                RTFnotes.Rtf = ""
            Case 2
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage6)
                RTFnotes.Rtf = ""
            Case 3
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage6)
                RTFnotes.Rtf = ""
            Case 4
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage6)
                RTFnotes.Rtf = ""
            Case 5
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage1)
                RTFnotes.Rtf = ""
            Case 6
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage6)
                RTFnotes.Rtf = ""
            Case 7
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage6)
                RTFnotes.Rtf = ""
            Case Else
        End Select
    End Sub
#End Region

End Class
