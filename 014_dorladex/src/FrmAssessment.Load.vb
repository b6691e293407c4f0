' Sets up the Keep Well assessment form when it loads. It stops at once when AbortFlag is set.
' Otherwise it titles the window with the patient name and fills four pick lists: ethnicity,
' vulnerable group, alcohol and physical activity. It then builds the section tree, shows the
' version and resets the notes box and tab pages before showing History. The pick lists and tree
' are filled once per load, so loading again on the same instance would add a second copy of each
' entry.
Imports EscroDC

Partial Public Class FrmAssessment
    Inherits EscroDC.FrmBlank

    Private Sub FrmAssessment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Returning right after Close keeps the rest of the setup below from running on a form
        ' that is being shut.
        If AbortFlag Then Me.Close() : Return 'crash exit
        Me.Text = "(Keep Well Assessment) " & PatientName
        ' Each list starts with an entry keyed "0" whose first two texts are blank and whose third
        ' argument is "0" rather than "2", so the list can start with nothing picked. The keys
        ' then count up by one per entry in the order added, here "1" to "22".
        RcCEthnicity.AddToList(New rcclass("", "", "0", "", "", "", "", "000000", ""), "0")
        RcCEthnicity.AddToList(New rcclass("White Scottish", "White Scottish", "2", "", "", "9S13.", "", "000000", ""), "1")
        RcCEthnicity.AddToList(New rcclass("White Irish", "White Irish", "2", "", "", "9S11.", "", "000000", ""), "2")
        RcCEthnicity.AddToList(New rcclass("White British", "White British", "2", "", "", "9S10.", "", "000000", ""), "3")
        RcCEthnicity.AddToList(New rcclass("African", "African - ethnic category 2001 census", "2", "", "", "9iC..", "", "", ""), "4")
        RcCEthnicity.AddToList(New rcclass("Arab", "Arab - ethnic category 2001 census", "2", "", "", "9iF9.", "", "000000", ""), "5")
        RcCEthnicity.AddToList(New rcclass("Bangladeshi or British Bangladeshi", "Bangladeshi or Brit Bangladeshi - ethn cat 2001 census", "2", "", "", "9i9..", "", "000000", ""), "6")
        RcCEthnicity.AddToList(New rcclass("Black - other, mixed", "Black - other, mixed", "2", "", "", "9S5..", "", "000000", ""), "7")
        RcCEthnicity.AddToList(New rcclass("Black British", "Black British - ethnic category 2001 census", "2", "", "", "9iD2.", "", "000000", ""), "8")
        RcCEthnicity.AddToList(New rcclass("British or mixed British", "British or mixed British - ethn cat 2001 census", "2", "", "", "9i0..", "", "000000", ""), "9")
        RcCEthnicity.AddToList(New rcclass("Caribbean", "Caribbean - ethnic category 2001 census", "2", "", "", "9iB..", "", "000000", ""), "10")
        RcCEthnicity.AddToList(New rcclass("Chinese", "Chinese - ethnic category 2001 census", "2", "", "", "9iE..", "", "000000", ""), "11")
        RcCEthnicity.AddToList(New rcclass("Indian or British Indian", "Indian or Brit Indian - ethn cat 2001 census", "2", "", "", "9i7..", "", "000000", ""), "12")
        RcCEthnicity.AddToList(New rcclass("Other Asian background", "Other Asian background - ethn cat 2001 census", "2", "", "", "9iA..", "", "000000", ""), "13")
        RcCEthnicity.AddToList(New rcclass("Other Black or Black unspecified", "Other Black or Black unspec'd - ethn cat 2001 census", "2", "", "", "9iD4.", "", "000000", ""), "14")
        RcCEthnicity.AddToList(New rcclass("Other ethnic, mixed origin", "Other ethnic, mixed origin", "2", "", "", "9SB..", "", "000000", ""), "15")
        RcCEthnicity.AddToList(New rcclass("Other mixed background", "Other mixed backg'd - ethn cat 2001 census", "2", "", "", "9i6..", "", "000000", ""), "16")
        RcCEthnicity.AddToList(New rcclass("Other White ethnic group", "Other White ethnic group", "2", "", "", "9S12.", "", "000000", ""), "17")
        RcCEthnicity.AddToList(New rcclass("Pakistani or British Pakistani", "Pakistani or Brit Pakistani - ethn cat 2001 census", "2", "", "", "9i8..", "", "000000", ""), "18")
        RcCEthnicity.AddToList(New rcclass("Polish", "Polish - ethnic category 2001 census", "2", "", "", "9i2F.", "", "000000", ""), "19")
        RcCEthnicity.AddToList(New rcclass("Traveller - gypsy", "Traveller - gypsy", "2", "", "", "9T2..", "", "000000", ""), "20")
        RcCEthnicity.AddToList(New rcclass("Any other group", "Any other group - ethn cat 2001 census", "2", "", "", "9iFK.", "", "000000", ""), "21")
        RcCEthnicity.AddToList(New rcclass("AEthnic group not given - patient refused", "Ethnic group not given - patient refused", "2", "", "", "9SD..", "", "000000", ""), "22")

        ' The vulnerable group list follows the same pattern: an empty "0" entry, then keys "1" to
        ' "3". The first text is the wording shown in the list and the second is a shorter phrase.
        RcCVunGroup.AddToList(New rcclass("", "", "0", "", "", "", "", "000000", ""), "0")
        RcCVunGroup.AddToList(New rcclass("Offenders", "Criminal record", "2", "", "", "13HN.", "", "000000", ""), "1")
        RcCVunGroup.AddToList(New rcclass("Homeless individuals", "Homeless", "2", "", "", "13D..11", "", "000000", ""), "2")
        RcCVunGroup.AddToList(New rcclass("Affected by substance misuse", "History substance misuse", "2", "", "", "1T...", "", "000000", ""), "3")

        ' Alcohol entries run from "1" for teetotaller up to "6" for the heaviest band, so a
        ' higher key means higher stated intake.
        RcCAlcohol.AddToList(New rcclass("", "", "0", "", "", "", "", "000000", ""), "0")
        RcCAlcohol.AddToList(New rcclass("Teetotaller", "Teetotaller", "2", "", "", "1361.", "", "000000", ""), "1")
        RcCAlcohol.AddToList(New rcclass("Trivial drinker - <1u/day", "Trivial drinker - <1u/day", "2", "", "", "1362.", "", "000000", ""), "2")
        RcCAlcohol.AddToList(New rcclass("Light drinker - <1-2u/day", "Light drinker - <1-2u/day", "2", "", "", "1363.", "", "000000", ""), "3")
        RcCAlcohol.AddToList(New rcclass("Moderate drinker - <3-6u/day", "Moderate drinker - <3-6u/day", "2", "", "", "1364.", "", "000000", ""), "4")
        RcCAlcohol.AddToList(New rcclass("Heavy drinker - <7-9u/day", "Heavy drinker - <7-9u/day", "2", "", "", "1365.", "", "000000", ""), "5")
        RcCAlcohol.AddToList(New rcclass("Very heavy drinker - >9u/day", "Very heavy drinker - >9u/day", "2", "", "", "1366.", "", "000000", ""), "6")

        ' Activity entries likewise run from "1" (avoids exercise) to "4" (heavy exercise), so the
        ' key order follows the level of activity.
        RcCPhysical.AddToList(New rcclass("", "", "0", "", "", "", "", "000000", ""), "0")
        RcCPhysical.AddToList(New rcclass("Avoids even trivial exercise", "Avoids even trivial exercise", "2", "", "", "1382.", "", "000000", ""), "1")
        RcCPhysical.AddToList(New rcclass("Enjoys light exercise", "Enjoys light exercise", "2", "", "", "1383.", "", "000000", ""), "2")
        RcCPhysical.AddToList(New rcclass("Enjoys moderate exercise", "Enjoys moderate exercise", "2", "", "", "1384.", "", "000000", ""), "3")
        RcCPhysical.AddToList(New rcclass("Enjoys heavy exercise", "Enjoys heavy exercise", "2", "", "", "1385.", "", "000000", ""), "4")

        ' The root node is added under key "Root" so that each section below can find it again by
        ' that key. The section keys, such as "Social" and "Consent", can later be used to look up
        ' their nodes.
        TreeView1.Nodes.Add("Root", "History")
        ' Find searches all levels and returns an array. Index 0 is always present here because
        ' "Root" was added on the line above, and no other node uses that key.
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Social", "Social Wellbeing")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Exam", "Examination")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("FH", "Family History")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Lifestyle", "Lifestyle")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Screening", "Screening")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Mental", "Mental Wellbeing")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Risk", "Risk")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Advice", "Advice")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Referrals", "Referrals")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Consent", "Consent")
        ' Expanding every node shows all sections under History at once, without the user opening
        ' the root.
        TreeView1.ExpandAll()
        LblVersion.Text = "Version " & HiVVersion
        RTFnotes.Rtf = ""
        ' Clearing the tab pages and adding back only TabPage3 leaves it as the single visible tab
        ' at start. The other pages still exist as objects and can be added again later.
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(TabPage3)
        ' History is shown only after the lists, tree and tabs above have been set up.
        History.Show()
    End Sub

End Class
