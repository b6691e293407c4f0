<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmPolypharmacy
    Inherits TalrivikDC.FrmBlank

    ''' <summary>
    ''' Date fields that are never assigned hold Date.MinValue (midnight, 1 January 0001), not a
    ''' null. A test for "no date held" therefore has to compare against that value, and that
    ''' default also sorts before every real date.
    ''' </summary>
    Private offregdate As Date
    ''' <summary>
    ''' When neither registration date has been assigned, both hold Date.MinValue. Comparing them
    ''' then gives equality, and any assigned date on one side compares as later than the unassigned
    ''' one.
    ''' </summary>
    Private onregdate As Date
    Private ACPADate As Date
    Private ReviewDate As Date
    Private PolyDate As Date
    Private MedDate As Date
    Private AssessDate As Date
    ''' <summary>
    ''' This is declared as a full Date, not as a year number, so comparisons with it work on whole
    ''' dates and not on year values alone.
    ''' </summary>
    Private currentyear As Date
    ''' <summary>
    ''' Container for non-control components that share the form's lifetime.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, any handler in this class that uses a Handles
    ''' clause on them is attached when the field is assigned. It moves to the new object if the
    ''' field is reassigned.
    ''' </summary>
    Friend WithEvents RCAlert As TalrivikDC.RCvalue
    Friend WithEvents RCID As TalrivikDC.RCvalue
    ''' <summary>
    ''' Generic designer names. Nothing in the name tells which grid each column belongs to.
    ''' </summary>
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' These three columns have plain-word names. Inside the class, the names Comments, Description
    ''' and StartDate refer to the column objects, not to cell values.
    ''' </summary>
    Friend WithEvents Comments As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StartDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Visual Basic identifiers are case-insensitive. Histgrid and HistGridO differ only by the
    ''' trailing O, and a new member spelled HistGrid would clash with Histgrid.
    ''' </summary>
    Friend WithEvents Histgrid As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LblCareHome As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents RCGMedReview As TalrivikDC.RCvalue
    Friend WithEvents RCCareHome As TalrivikDC.RCvalue
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents HistGridO As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' This image column and the three text columns after it follow the same one-image, three-text
    ''' pattern as DataGridViewImageColumn1 and DataGridViewTextBoxColumn1 to 3.
    ''' </summary>
    Friend WithEvents DataGridViewImageColumn2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label29 As Windows.Forms.Label
    Friend WithEvents RCAssessment As TalrivikDC.RCvalue
    Friend WithEvents Label31 As Windows.Forms.Label
    ''' <summary>
    ''' This class is Partial, so these fields are shared with every other part of FrmPolypharmacy
    ''' and can be used there without being declared again.
    ''' </summary>
    Friend WithEvents RCPCReg As TalrivikDC.RCvalue
    Friend WithEvents Label32 As Windows.Forms.Label
    Friend WithEvents RCPCPlan As TalrivikDC.RCvalue
    Friend WithEvents Label3 As Windows.Forms.Label
    Friend WithEvents Label33 As Windows.Forms.Label
    Friend WithEvents RCEnhancedAssessment As TalrivikDC.RCvalue
    Friend WithEvents Label34 As Windows.Forms.Label
End Class
