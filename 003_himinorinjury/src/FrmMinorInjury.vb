' Defines the minor injury data-entry form, built on the shared blank form. On load it stops early
' if the main abort flag is set. Otherwise it titles the window with the patient name, fills the
' tree with the fixed list of injury categories and loads the summary notes. It then sets the
' version label, keeps only the first tab, seeds the history grid headings and shows the history
' form. Changing the date picker writes the consultation date back to Main and then calls
' SetDates.
Option Explicit On
Imports EscroDC

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmMinorInjury
    Inherits EscroDC.FrmBlank

    ''' <summary>
    ''' String table with indices 0 to 40 and 0 to 2, so 41 rows of three columns.
    ''' </summary>
    Dim FullHist(40, 2) As String
    ''' <summary>
    ''' Bound when the form instance is created, so it refers to the same ArrayList object as
    ''' FrmNPT.HistArray, not a copy.
    ''' </summary>
    Public HistArray As ArrayList = FrmNPT.HistArray
    Dim exiting As Boolean = False
    Dim saved As Boolean = False
    ''' <summary>
    ''' Each instance of this form creates its own History object, which Load later shows.
    ''' </summary>
    Dim History As EscroDC.History = New EscroDC.History

    ''' <summary>
    ''' Container used by the designer code for components that need disposing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers be wired to these controls with Handles clauses.
    ''' </summary>
    Friend WithEvents RCRemFBSkin As EscroDC.RCvalue
    Friend WithEvents RCRemFBNose As EscroDC.RCvalue
    Friend WithEvents RCFBTongue As EscroDC.RCvalue
    Friend WithEvents RCFBOrifice As EscroDC.RCvalue
    Friend WithEvents RCFBLarynx As EscroDC.RCvalue
    Friend WithEvents RCFBEye2 As EscroDC.RCvalue
    Friend WithEvents RCFBEar As EscroDC.RCvalue
    Friend WithEvents RCOEEar As EscroDC.RCvalue
    Friend WithEvents RCFBNose As EscroDC.RCvalue
    Friend WithEvents RCOENose As EscroDC.RCvalue
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents RCPartialBurn As EscroDC.RCvalue
    Friend WithEvents RCDressBurn As EscroDC.RCvalue
    Friend WithEvents RCBurn As EscroDC.RCvalue
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents RCSutureHead As EscroDC.RCvalue
    Friend WithEvents RCRemoveSuture As EscroDC.RCvalue
    Friend WithEvents RCCleanSkin As EscroDC.RCvalue
    Friend WithEvents RCSutureSkin As EscroDC.RCvalue
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents RCReferXRay As EscroDC.RCvalue
    Friend WithEvents RCReferOrtho As EscroDC.RCvalue
    Friend WithEvents RCReferOpthalm As EscroDC.RCvalue
    Friend WithEvents RCReferSurgeon As EscroDC.RCvalue
    Friend WithEvents RCReferAE As EscroDC.RCvalue
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents RCMIFollowup As EscroDC.RCvalue
    Friend WithEvents RCES As EscroDC.RCvalue
    ''' <summary>
    ''' Column objects for a grid.
    ''' </summary>
    Friend WithEvents image As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents two As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents three As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents four As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RCDefault As EscroDC.RCvalue
    Friend WithEvents BtnHistory As System.Windows.Forms.Button
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents RCDressSkin As EscroDC.RCvalue
    Friend WithEvents RCDressBurnt As EscroDC.RCvalue
    Friend WithEvents RCDressChange As EscroDC.RCvalue
    Friend WithEvents RCBandage As EscroDC.RCvalue

    ''' <summary>
    ''' InitializeComponent must run before any control field is used, or those fields stay Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    '******************************************************************************
    '*** Function Name: FrmMinorInjury_Load                                     ***
    '*** Purpose: Load form and control layout                                  ***
    '*** Inputs: None                        ***
    '*** Outputs:                                                               ***
    '******************************************************************************

    Private Sub FrmMinorInjury_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Closing here and exiting at once skips all setup below, so none of the tree, tab or grid
        ' state is built for an aborted session.
        If Main.AbortFlag = True Then Me.Close() : Exit Sub

        '======================================================================
        '      Create form name
        ' =====================================================================

        Me.Text = "(Minor Injury) " & PatientName
        '======================================================================
        '      Add default 'Summary' node to TreeView1
        ' =====================================================================
        TreeView1.Nodes.Add("Root", "Summary")
        ' Find searches all levels by key and returns an array, and (0) takes the first match,
        ' which is the "Summary" root added just above. Children appear in the order of these
        ' calls.
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Lacerations", "Lacerations")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Bruises", "Bruises")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Dislocations", "Dislocations")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Fractures", "Fractures")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Head", "Head Injury")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Trauma", "Trauma Head, Limbs, Feet")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Domestic", "Non Simple Domestic First Aid")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Ocular", "Non-penetrating Ocular F/B")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Eye", "Eye Injury")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Foreign", "Foreign Bodies")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Burns", "Burns")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Dressings", "Dressings")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Suturing", "Suturing")
        TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Referral", "Onward Referral")
        ' Expanding after all children are added shows every category under Summary at once.
        TreeView1.ExpandAll()
        ' The notes box starts with the summary text held in the project resources.
        RTFnotes.Rtf = My.Resources.StrRtfSummary

        '================================================================================
        '    Set various text and labels on load, and select relevent screen sections      
        '================================================================================

        'Show clinical version number

        If ClinicalSystem = Clinical.GPASS Then LblVersion.Text = "Version " & HiGVersion
        ' If the clinical system is neither GPASS nor Vision, the label keeps its designer text.
        If ClinicalSystem = Clinical.Vision Then LblVersion.Text = "Version " & HiVVersion

        '======================================================================
        '     Turns off unwanted tabs
        ' =====================================================================
        TabControl1.TabPages.Clear()
        ' Clear only detaches the pages, and the TabPage1 field still holds its page, so adding it
        ' back leaves it as the only tab shown.
        TabControl1.Controls.Add(TabPage1)
        ' ================================================================================
        '     Setup history tab
        ' ================================================================================
        GridArray3(0, 0) = "Data"
        ' Row 0 holds the three column headings, and rows 1 and 2 set only their first column.
        GridArray3(0, 1) = "Date"
        GridArray3(0, 2) = "Comments"
        GridArray3(1, 0) = "Minor injury - enhanced service"

        GridArray3(2, 0) = "Injury"
        ' Shows the history form created when this form was instantiated.
        History.Show()

    End Sub

    '****************************************************************************
    '*** Function name: DateTimePicker1_ValueChanged                        ***
    '*** Purpose: To ensure the date is recorded correctly on changing data ***
    '*** Inputs:                                                            ***
    '*** Outputs:                                                           ***
    '****************************************************************************


    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ' The date is stored as text with two-digit day and month and a four-digit year. SetDates
        ' runs afterwards, so it sees the new value.
        Main.DateConsult = Format(DateTimePicker1.Value, "dd/MM/yyyy")
        SetDates()

    End Sub

End Class
