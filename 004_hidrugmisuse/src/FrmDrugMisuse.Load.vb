' Sets up a drug misuse review form for one patient and swaps its content as the user moves
' through a navigation tree. Load fills three vaccination pick-lists, builds the tree, works out
' the yearly date bounds, sets the version label and enable/disable buttons for the active
' clinical system, labels the summary grid and shows a single tab. NodeMouseClick then matches the
' clicked node's full text path and puts in one tab page plus its guidance text in the notes box.
' Both methods rely on the same node texts, tab pages and RTFnotes, so a renamed node must be
' renamed in both places.
Imports EscroDC

Partial Public Class FrmDrugMisuse
    Inherits EscroDC.FrmBlank

    Private Sub FrmDrugmisuse_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Closing and returning at once skips all the setup below, so nothing is loaded when Main
        ' has flagged an abort.
        If Main.AbortFlag = True Then
            Me.Close()
            Return
        End If
        Me.Text = "(Drug Misuse) " & Main.PatientName

        ' Each list starts with an all-blank item keyed "0", then one item per dose keyed from "1"
        ' upward in dose order; the codes are passed exactly as written.
        RcCHepA.AddToList(New rcclass("", "", 0S, "", "", "", "", "000000", ""), "0")
        RcCHepA.AddToList(New rcclass("1st Hep A immunisation", "1st hepatitis A vaccination", 2S, "", "", "65FA.", "00eVD", "000000", ""), "1")
        RcCHepA.AddToList(New rcclass("2nd Hep A immunisation", "2nd hepatitis A vaccination", 2S, "", "", "65FB.", "00eVE", "000000", ""), "2")

        RcCHepB.AddToList(New rcclass("", "", 0S, "", "", "", "", "000000", ""), "0")
        RcCHepB.AddToList(New rcclass("1st Hep B immunisation", "1st hepatitis B vaccination", 2S, "", "", "65F1.", "00eV4", "000000", ""), "1")
        RcCHepB.AddToList(New rcclass("2nd Hep B immunisation", "2nd hepatitis B vaccination", 2S, "", "", "65F2.", "00eV5", "000000", ""), "2")
        RcCHepB.AddToList(New rcclass("3rd Hep B immunisation", "3rd hepatitis B vaccination", 2S, "", "", "65F3.", "00eV6", "000000", ""), "3")
        RcCHepB.AddToList(New rcclass("Booster Hep B immunisation", "Boost hepatitis B vaccination", 2S, "", "", "65F4.", "00eV7", "000000", ""), "4")
        RcCHepB.AddToList(New rcclass("Post immunisation serology test", "Immunology test", 2S, "", "", "43b..", "Ya0ue", "000000", ""), "5")

        RcCHepAB.AddToList(New rcclass("", "", 0S, "", "", "", "", "000000", ""), "0")
        RcCHepAB.AddToList(New rcclass("1st Combined Hep A & B immunisation", "1st combined hep A & B vaccn", 2S, "", "", "65MD.", "00eW3", "000000", ""), "1")
        RcCHepAB.AddToList(New rcclass("2nd Combined Hep A & B immunisation", "2nd combined hep A & B vaccn", 2S, "", "", "65ME.", "00eW4", "000000", ""), "2")
        RcCHepAB.AddToList(New rcclass("3rd Combined Hep A & B immunisation", "3rd combined hep A & B vaccn", 2S, "", "", "65MF.", "00eW5", "000000", ""), "3")
        RcCHepAB.AddToList(New rcclass("Booster Combined Hep A & B immunisation", "Booster combined hep A&B vaccn", 2S, "", "", "65MG.", "00eW6", "000000", ""), "4")

        ' Nodes are added under keys for the Find calls below but matched by display text in
        ' NodeMouseClick, so keys must stay unique and texts must match the Case strings there
        ' exactly.
        TreeView1.Nodes.Add("Root", "Summary")
        ' Find with True searches the whole tree and (0) takes the first match; it throws if no
        ' node has that key.
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("ES", "Diagnosis & Enhanced Service")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Lifestyle", "Lifestyle & Harm Reduction")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Appointments", "Appts & Treatment Monitoring")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Child", "Dependent Children")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("BBV", "Blood Borne Virus Testing")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Immunisations", "Hep A & B Immunisations")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("History", "History")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Docs", "Documentation")
        TreeView1.Nodes.Find("Docs", True)(0).Nodes.Add("PTA", "Treatment Agreement")
        TreeView1.Nodes.Find("Docs", True)(0).Nodes.Add("Plan", "Care Plan")
        TreeView1.Nodes.Find("Docs", True)(0).Nodes.Add("Storage", "Safe Storage of Methadone")
        TreeView1.Nodes.Find("Docs", True)(0).Nodes.Add("SMR", "Completion of SMR 25")
        TreeView1.ExpandAll()

        'determine year
        DateTimePicker2.Value = Today
        ' April to December count as the start of a year running April to March, while January to
        ' March fall back a year. With year holding Y, a May load gives 31/3/Y and 1/4/Y+1, and a
        ' February load gives 31/3/Y-1 and 1/4/Y.
        If Today.Month > 3 Then
            April = True
        End If
        If April = True Then
            ' Each bound sits one day outside the year, so a strictly-between test on them would
            ' cover 1 April to 31 March.
            startyear = "#31/3/" & year & "#"
            endyear = "#1/4/" & year + 1 & "#"
        Else
            startyear = "#31/3/" & year - 1 & "#"
            endyear = "#1/4/" & year & "#"
        End If
        ' The quoted '#' marks are literal text, and invariant culture keeps the day-first
        ' d/M/yyyy reading whatever the machine settings; a year that is not four digits makes
        ' ParseExact throw.
        startyeard = Date.ParseExact(startyear, "'#'d/M/yyyy'#'", System.Globalization.CultureInfo.InvariantCulture)
        endyeard = Date.ParseExact(endyear, "'#'d/M/yyyy'#'", System.Globalization.CultureInfo.InvariantCulture)

        ' Each clinical system has its own version string; if neither matches, the label keeps its
        ' designer text.
        If Main.ClinicalSystem = Clinical.GPASS Then
            LblVersion.Text = "Version " & HiGVersion
        End If
        If Main.ClinicalSystem = Clinical.Vision Then
            LblVersion.Text = "Version " & HiVVersion
        End If


        ' The form opens on the Summary page with the same page and text as the Summary case in
        ' NodeMouseClick.
        RTFnotes.Rtf = My.Resources.StrRtfSummary
        ' Clearing removes the pages from the control without disposing them, so the TabPage
        ' fields stay usable when a tree click adds one back.
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(TabPage1)


        If Main.ClinicalSystem = Clinical.GPASS Then
            ' A flag of 1 offers Disable, and 0 or an empty value offers Enable; any other value
            ' leaves both buttons as they were. Only this clinical system reads the flag, so other
            ' systems keep the designer visibility.
            If gpasscode.GetPatientFlag(p, "DrugMisuseFlag") = 1 Then
                BtnEnable.Visible = False
                BtnDisable.Visible = True
            End If
            If gpasscode.GetPatientFlag(p, "DrugMisuseFlag") = 0 Or gpasscode.GetPatientFlag(p, "DrugMisuseFlag") = "" Then
                BtnEnable.Visible = True
                BtnDisable.Visible = False
            End If
        End If

        ' Row 0 holds column headers and column 0 the row labels; rows 1 and 7 are section
        ' headings, with rows 2 to 6 under payment and rows 8 to 22 under best practice.
        Me.GridArray3(0, 0) = "Data" : Me.GridArray3(0, 1) = "Date" : Me.GridArray3(0, 2) = "Comments"
        Me.GridArray3(1, 0) = "Required for payment:"
        Me.GridArray3(2, 0) = "Drug misuse - enhanced service"
        Me.GridArray3(3, 0) = "Management plan agreed"
        Me.GridArray3(4, 0) = "Last man plan review"
        Me.GridArray3(5, 0) = "Previous man plan review"
        Me.GridArray3(6, 0) = "Hep B status"
        Me.GridArray3(7, 0) = "Recommended best practice:"
        Me.GridArray3(8, 0) = "SMR 25"
        Me.GridArray3(9, 0) = "Christo inventory"
        Me.GridArray3(10, 0) = "Toxicology test"
        Me.GridArray3(11, 0) = "Dependent children"
        Me.GridArray3(12, 0) = "CPA form completed"
        Me.GridArray3(13, 0) = "Referred to Social Worker"
        Me.GridArray3(14, 0) = "Info & Consent form"
        Me.GridArray3(15, 0) = "Safe injecting advice"
        Me.GridArray3(16, 0) = "Safe sex advice"
        Me.GridArray3(17, 0) = "HIV status"
        Me.GridArray3(18, 0) = "Hep C antibody status"
        Me.GridArray3(19, 0) = "Hep C PCR status"
        Me.GridArray3(20, 0) = "Hep A immunisation"
        Me.GridArray3(21, 0) = "Hep B immunisation"
        Me.GridArray3(22, 0) = "Drug misuse - E.S. complete"

        ' History is shown last, once every list, page and label above is in place.
        History.Show()
    End Sub

    Private Sub TreeView1_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick
        ' FullPath joins the node texts added in Load with the default "\" separator. The
        ' Documentation node itself shows no page; its entries show the page that records them.
        Select Case e.Node.FullPath
            Case "Summary"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage1)
                RTFnotes.Rtf = My.Resources.StrRtfSummary
            ' Pages without guidance set the notes box to an empty string, so text from the
            ' previous selection does not linger.
            Case "Summary\Diagnosis & Enhanced Service"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = ""
            Case "Summary\Lifestyle & Harm Reduction"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage4)
                RTFnotes.Rtf = My.Resources.StrRtfHR
            Case "Summary\Appts & Treatment Monitoring"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage5)
                RTFnotes.Rtf = My.Resources.StrRtfChristo
            Case "Summary\Dependent Children"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage6)
                RTFnotes.Rtf = My.Resources.StrRtfChildren
            Case "Summary\Blood Borne Virus Testing"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage7)
                RTFnotes.Rtf = My.Resources.StrRtfBBV
            Case "Summary\Hep A & B Immunisations"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage8)
                RTFnotes.Rtf = My.Resources.StrRtfImm
            Case "Summary\History"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage3)
                RTFnotes.Rtf = ""
            ' These three entries share TabPage5 with Appts & Treatment Monitoring but clear the
            ' guidance text instead of loading StrRtfChristo.
            Case "Summary\Documentation\Treatment Agreement", "Summary\Documentation\Care Plan", "Summary\Documentation\Safe Storage of Methadone"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage5)
                RTFnotes.Rtf = ""
            ' SMR 25 reuses TabPage2, the Diagnosis & Enhanced Service page, but brings its own
            ' guidance text where that node shows none.
            Case "Summary\Documentation\Completion of SMR 25"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = My.Resources.StrRtfSMR
        End Select
    End Sub

End Class
