Partial Class FrmDrugMisuse
    Inherits EscroDC.FrmBlank

    Friend WithEvents RCHepCDeclined As EscroDC.RCvalue
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents RCHepBImmDec As EscroDC.RCvalue
    Friend WithEvents RCImmOffered As EscroDC.RCvalue
    Friend WithEvents RCFullyImm As EscroDC.RCvalue
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SubmitFrame15 As EscroDC.SubmitFrame
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents SubmitFrame14 As EscroDC.SubmitFrame
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents SubmitFrame13 As EscroDC.SubmitFrame
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
	Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RCHepAImmDec As EscroDC.RCvalue
    Friend WithEvents RCAllImmDec As EscroDC.RCvalue
    Friend WithEvents Histgrid As System.Windows.Forms.DataGridView
    Friend WithEvents StartDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Comments As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents image As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents two As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents three As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents four As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents RCHepCNotInd As EscroDC.RCvalue
    Friend WithEvents RCHepB As EscroDC.RCvalue
    Friend WithEvents LblHepB As System.Windows.Forms.Label
    Friend WithEvents RcCHepAB As EscroDC.RcCombo
    Friend WithEvents RcCHepB As EscroDC.RcCombo
    Friend WithEvents RcCHepA As EscroDC.RcCombo

End Class
