Partial Class FrmDrugMisuse
    Inherits EscroDC.FrmBlank

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDrugMisuse))
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.RCBBV = New EscroDC.RCvalue
        Me.RCSafeSex = New EscroDC.RCvalue
        Me.RCOverdose = New EscroDC.RCvalue
        Me.RCSafeInjecting = New EscroDC.RCvalue
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.RCSmoker = New EscroDC.RCvalue
        Me.RCSmokingAdvice = New EscroDC.RCvalue
        Me.RCWeekly = New EscroDC.RCvalue
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.RCManPlanReview = New EscroDC.RCvalue
        Me.Label2 = New System.Windows.Forms.Label
        Me.RCManPlan = New EscroDC.RCvalue
        Me.RCCopy = New EscroDC.RCvalue
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.RCMethReviewed = New EscroDC.RCvalue
        Me.RCMethLeaflet = New EscroDC.RCvalue
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.RCToxicology = New EscroDC.RCvalue
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.RCChristo = New EscroDC.RCvalue
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.RCCPN = New EscroDC.RCvalue
        Me.RCSocialWorker = New EscroDC.RCvalue
        Me.RCHealthVisitor = New EscroDC.RCvalue
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.RCCPA = New EscroDC.RCvalue
        Me.RCInfo = New EscroDC.RCvalue
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.RCDelivered = New EscroDC.RCvalue
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.DTPickerDelivery = New System.Windows.Forms.DateTimePicker
        Me.RCPartnerPreg = New EscroDC.RCvalue
        Me.Label4 = New System.Windows.Forms.Label
        Me.RCPatientPreg = New EscroDC.RCvalue
        Me.RCPregnancy = New EscroDC.RCvalue
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.RCNoChildren = New EscroDC.RCvalue
        Me.RCChildren = New EscroDC.RCvalue
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.RCHepCResults = New EscroDC.RCvalue
        Me.RCPCRPos = New EscroDC.RCvalue
        Me.RCHepCPos = New EscroDC.RCvalue
        Me.RCPCRNeg = New EscroDC.RCvalue
        Me.RCHepCTest = New EscroDC.RCvalue
        Me.RCHepCNeg = New EscroDC.RCvalue
        Me.RCHepCDeclined = New EscroDC.RCvalue
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.LblHepB = New System.Windows.Forms.Label
        Me.RCHepB = New EscroDC.RCvalue
        Me.RCHepBImmDec = New EscroDC.RCvalue
        Me.RCImmOffered = New EscroDC.RCvalue
        Me.RCFullyImm = New EscroDC.RCvalue
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.RCHIVResults = New EscroDC.RCvalue
        Me.RCHIVNeg = New EscroDC.RCvalue
        Me.RCHIVTest = New EscroDC.RCvalue
        Me.RCHIVPos = New EscroDC.RCvalue
        Me.RCHIVDeclined = New EscroDC.RCvalue
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.SubmitFrame15 = New EscroDC.SubmitFrame
        Me.RCAllImmDec = New EscroDC.RCvalue
        Me.RcCHepAB = New EscroDC.RcCombo
        Me.Label31 = New System.Windows.Forms.Label
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.SubmitFrame14 = New EscroDC.SubmitFrame
        Me.Label30 = New System.Windows.Forms.Label
        Me.RcCHepB = New EscroDC.RcCombo
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.SubmitFrame13 = New EscroDC.SubmitFrame
        Me.RcCHepA = New EscroDC.RcCombo
        Me.RCHepCNotInd = New EscroDC.RCvalue
        Me.Label29 = New System.Windows.Forms.Label
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.RCHepAImmDec = New EscroDC.RCvalue
        Me.HistGridX = New System.Windows.Forms.DataGridView
        Me.image = New System.Windows.Forms.DataGridViewImageColumn
        Me.two = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.three = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.four = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RCMisuse = New EscroDC.RCvalue
        Me.RCNonOpiate = New EscroDC.RCvalue
        Me.RCOpiate = New EscroDC.RCvalue
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.RCSMR = New EscroDC.RCvalue
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RCOffES = New EscroDC.RCvalue
        Me.RCOnES = New EscroDC.RCvalue
        Me.Histgrid = New System.Windows.Forms.DataGridView
        Me.StartDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Comments = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.Combo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Combo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Frame1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.SubmitFrame15.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.SubmitFrame14.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.SubmitFrame13.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        CType(Me.HistGridX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Histgrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TreeView1
        '
        Me.TreeView1.LineColor = System.Drawing.Color.Black
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage8, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage7, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage6, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage5, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage4, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage2, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage3, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage1, 0)
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.HistGridX)
        Me.TabPage1.Controls.SetChildIndex(Me.LblDefault, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.HistGridX, 0)
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Text = "Diagnosis and Enhanced Service"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Histgrid)
        Me.TabPage3.Text = "History"
        Me.TabPage3.Controls.SetChildIndex(Me.GroupBox6, 0)
        Me.TabPage3.Controls.SetChildIndex(Me.Histgrid, 0)
        '
        'CBoxClinician
        '
        Me.CBoxClinician.Size = New System.Drawing.Size(157, 22)
        '
        'CBoxConsult
        '
        Me.CBoxConsult.Size = New System.Drawing.Size(157, 22)
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox5)
        Me.TabPage4.Controls.Add(Me.GroupBox4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(615, 580)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Lifestyle and Harm Reduction"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RCBBV)
        Me.GroupBox5.Controls.Add(Me.RCSafeSex)
        Me.GroupBox5.Controls.Add(Me.RCOverdose)
        Me.GroupBox5.Controls.Add(Me.RCSafeInjecting)
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(16, 117)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(582, 86)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Harm Reduction"
        '
        'RCBBV
        '
        Me.RCBBV.BackColor = System.Drawing.Color.Transparent
        Me.RCBBV.Caption = "Adivice given on BBV"
        Me.RCBBV.Description = "Patient given advice"
        Me.RCBBV.Extension = Nothing
        Me.RCBBV.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBBV.HiddenExt = "Blood Borne Viruses"
        Me.RCBBV.LabelStatus = Nothing
        Me.RCBBV.Location = New System.Drawing.Point(336, 52)
        Me.RCBBV.Name = "RCBBV"
        Me.RCBBV.Priority = CType(2, Short)
        Me.RCBBV.QualifierType = Nothing
        Me.RCBBV.QualifierValue = Nothing
        Me.RCBBV.RCtermID = "00hxw"
        Me.RCBBV.RCtermIDE = "000000"
        Me.RCBBV.ReadCode = "8CA.."
        Me.RCBBV.SetToolTip = Nothing
        Me.RCBBV.Size = New System.Drawing.Size(215, 20)
        Me.RCBBV.StartDate = New Date(CType(0, Long))
        Me.RCBBV.TabIndex = 3
        Me.RCBBV.Units = Nothing
        Me.RCBBV.Value = CType(0, Short)
        Me.RCBBV.Visibility = True
        Me.RCBBV.vText = ""
        Me.RCBBV.vTextStatus = True
        '
        'RCSafeSex
        '
        Me.RCSafeSex.BackColor = System.Drawing.Color.Transparent
        Me.RCSafeSex.Caption = "Adivice given on safe sex"
        Me.RCSafeSex.Description = "Patient given advice"
        Me.RCSafeSex.Extension = Nothing
        Me.RCSafeSex.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSafeSex.HiddenExt = "Safe sex"
        Me.RCSafeSex.LabelStatus = Nothing
        Me.RCSafeSex.Location = New System.Drawing.Point(6, 52)
        Me.RCSafeSex.Name = "RCSafeSex"
        Me.RCSafeSex.Priority = CType(2, Short)
        Me.RCSafeSex.QualifierType = Nothing
        Me.RCSafeSex.QualifierValue = Nothing
        Me.RCSafeSex.RCtermID = "00hxw"
        Me.RCSafeSex.RCtermIDE = "000000"
        Me.RCSafeSex.ReadCode = "8CA.."
        Me.RCSafeSex.SetToolTip = Nothing
        Me.RCSafeSex.Size = New System.Drawing.Size(215, 20)
        Me.RCSafeSex.StartDate = New Date(CType(0, Long))
        Me.RCSafeSex.TabIndex = 2
        Me.RCSafeSex.Units = Nothing
        Me.RCSafeSex.Value = CType(0, Short)
        Me.RCSafeSex.Visibility = True
        Me.RCSafeSex.vText = ""
        Me.RCSafeSex.vTextStatus = True
        '
        'RCOverdose
        '
        Me.RCOverdose.BackColor = System.Drawing.Color.Transparent
        Me.RCOverdose.Caption = "Overdose leaflet given to patient"
        Me.RCOverdose.Description = "Patient given advice"
        Me.RCOverdose.Extension = Nothing
        Me.RCOverdose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCOverdose.HiddenExt = "Overdose leaflet"
        Me.RCOverdose.LabelStatus = Nothing
        Me.RCOverdose.Location = New System.Drawing.Point(336, 26)
        Me.RCOverdose.Name = "RCOverdose"
        Me.RCOverdose.Priority = CType(2, Short)
        Me.RCOverdose.QualifierType = Nothing
        Me.RCOverdose.QualifierValue = Nothing
        Me.RCOverdose.RCtermID = "00hxw"
        Me.RCOverdose.RCtermIDE = "000000"
        Me.RCOverdose.ReadCode = "8CA.."
        Me.RCOverdose.SetToolTip = Nothing
        Me.RCOverdose.Size = New System.Drawing.Size(215, 20)
        Me.RCOverdose.StartDate = New Date(CType(0, Long))
        Me.RCOverdose.TabIndex = 1
        Me.RCOverdose.Units = Nothing
        Me.RCOverdose.Value = CType(0, Short)
        Me.RCOverdose.Visibility = True
        Me.RCOverdose.vText = ""
        Me.RCOverdose.vTextStatus = True
        '
        'RCSafeInjecting
        '
        Me.RCSafeInjecting.BackColor = System.Drawing.Color.Transparent
        Me.RCSafeInjecting.Caption = "Advice given on safer injecting"
        Me.RCSafeInjecting.Description = "Patient given advice"
        Me.RCSafeInjecting.Extension = Nothing
        Me.RCSafeInjecting.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSafeInjecting.HiddenExt = "Safe injecting"
        Me.RCSafeInjecting.LabelStatus = Nothing
        Me.RCSafeInjecting.Location = New System.Drawing.Point(6, 26)
        Me.RCSafeInjecting.Name = "RCSafeInjecting"
        Me.RCSafeInjecting.Priority = CType(2, Short)
        Me.RCSafeInjecting.QualifierType = Nothing
        Me.RCSafeInjecting.QualifierValue = Nothing
        Me.RCSafeInjecting.RCtermID = "00hxw"
        Me.RCSafeInjecting.RCtermIDE = "000000"
        Me.RCSafeInjecting.ReadCode = "8CA.."
        Me.RCSafeInjecting.SetToolTip = Nothing
        Me.RCSafeInjecting.Size = New System.Drawing.Size(215, 20)
        Me.RCSafeInjecting.StartDate = New Date(CType(0, Long))
        Me.RCSafeInjecting.TabIndex = 0
        Me.RCSafeInjecting.Units = Nothing
        Me.RCSafeInjecting.Value = CType(0, Short)
        Me.RCSafeInjecting.Visibility = True
        Me.RCSafeInjecting.vText = ""
        Me.RCSafeInjecting.vTextStatus = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RCSmoker)
        Me.GroupBox4.Controls.Add(Me.RCSmokingAdvice)
        Me.GroupBox4.Controls.Add(Me.RCWeekly)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(582, 87)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Alcohol and Tobacco Use"
        '
        'RCSmoker
        '
        Me.RCSmoker.BackColor = System.Drawing.Color.Transparent
        Me.RCSmoker.Caption = "Current smoker (tobacco)"
        Me.RCSmoker.Description = "Current smoker"
        Me.RCSmoker.Extension = Nothing
        Me.RCSmoker.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSmoker.HiddenExt = ""
        Me.RCSmoker.LabelStatus = Nothing
        Me.RCSmoker.Location = New System.Drawing.Point(336, 26)
        Me.RCSmoker.Name = "RCSmoker"
        Me.RCSmoker.Priority = CType(2, Short)
        Me.RCSmoker.QualifierType = Nothing
        Me.RCSmoker.QualifierValue = Nothing
        Me.RCSmoker.RCtermID = "00cFx"
        Me.RCSmoker.RCtermIDE = "000000"
        Me.RCSmoker.ReadCode = "137R."
        Me.RCSmoker.SetToolTip = Nothing
        Me.RCSmoker.Size = New System.Drawing.Size(215, 20)
        Me.RCSmoker.StartDate = New Date(CType(0, Long))
        Me.RCSmoker.TabIndex = 2
        Me.RCSmoker.Units = Nothing
        Me.RCSmoker.Value = CType(0, Short)
        Me.RCSmoker.Visibility = True
        Me.RCSmoker.vText = ""
        Me.RCSmoker.vTextStatus = True
        '
        'RCSmokingAdvice
        '
        Me.RCSmokingAdvice.BackColor = System.Drawing.Color.Transparent
        Me.RCSmokingAdvice.Caption = "Smoking cessation advice"
        Me.RCSmokingAdvice.Description = "Smoking cessation advice"
        Me.RCSmokingAdvice.Extension = Nothing
        Me.RCSmokingAdvice.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSmokingAdvice.HiddenExt = ""
        Me.RCSmokingAdvice.LabelStatus = Nothing
        Me.RCSmokingAdvice.Location = New System.Drawing.Point(336, 52)
        Me.RCSmokingAdvice.Name = "RCSmokingAdvice"
        Me.RCSmokingAdvice.Priority = CType(2, Short)
        Me.RCSmokingAdvice.QualifierType = Nothing
        Me.RCSmokingAdvice.QualifierValue = Nothing
        Me.RCSmokingAdvice.RCtermID = "YMFip"
        Me.RCSmokingAdvice.RCtermIDE = "000000"
        Me.RCSmokingAdvice.ReadCode = "8CAL."
        Me.RCSmokingAdvice.SetToolTip = Nothing
        Me.RCSmokingAdvice.Size = New System.Drawing.Size(215, 20)
        Me.RCSmokingAdvice.StartDate = New Date(CType(0, Long))
        Me.RCSmokingAdvice.TabIndex = 1
        Me.RCSmokingAdvice.Units = Nothing
        Me.RCSmokingAdvice.Value = CType(0, Short)
        Me.RCSmokingAdvice.Visibility = True
        Me.RCSmokingAdvice.vText = ""
        Me.RCSmokingAdvice.vTextStatus = True
        '
        'RCWeekly
        '
        Me.RCWeekly.BackColor = System.Drawing.Color.Transparent
        Me.RCWeekly.Caption = "Alcohol units per week"
        Me.RCWeekly.Description = "Alcohol consumption"
        Me.RCWeekly.Extension = Nothing
        Me.RCWeekly.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCWeekly.HiddenExt = ""
        Me.RCWeekly.LabelStatus = Nothing
        Me.RCWeekly.Location = New System.Drawing.Point(6, 26)
        Me.RCWeekly.Name = "RCWeekly"
        Me.RCWeekly.Priority = CType(2, Short)
        Me.RCWeekly.QualifierType = Nothing
        Me.RCWeekly.QualifierValue = Nothing
        Me.RCWeekly.RCtermID = "00cF9"
        Me.RCWeekly.RCtermIDE = "000000"
        Me.RCWeekly.ReadCode = "136.."
        Me.RCWeekly.SetToolTip = Nothing
        Me.RCWeekly.Size = New System.Drawing.Size(257, 20)
        Me.RCWeekly.StartDate = New Date(CType(0, Long))
        Me.RCWeekly.TabIndex = 0
        Me.RCWeekly.Units = "U/week"
        Me.RCWeekly.Value = CType(0, Short)
        Me.RCWeekly.Visibility = True
        Me.RCWeekly.vText = ""
        Me.RCWeekly.vTextStatus = False
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox10)
        Me.TabPage5.Controls.Add(Me.GroupBox9)
        Me.TabPage5.Controls.Add(Me.GroupBox8)
        Me.TabPage5.Controls.Add(Me.GroupBox7)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(615, 580)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Appointments and Treatment Monitoring"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.RCManPlanReview)
        Me.GroupBox10.Controls.Add(Me.Label2)
        Me.GroupBox10.Controls.Add(Me.RCManPlan)
        Me.GroupBox10.Controls.Add(Me.RCCopy)
        Me.GroupBox10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox10.Location = New System.Drawing.Point(16, 263)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(582, 151)
        Me.GroupBox10.TabIndex = 5
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Mangement Plan - An initial management plan should be agreed when the patient is a" & _
            "dded to the register."
        '
        'RCManPlanReview
        '
        Me.RCManPlanReview.BackColor = System.Drawing.Color.Transparent
        Me.RCManPlanReview.Caption = "Substance misuse clinical management plan reviewed"
        Me.RCManPlanReview.Description = "Substance misuse clinical man plan reviewed"
        Me.RCManPlanReview.Extension = Nothing
        Me.RCManPlanReview.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCManPlanReview.HiddenExt = ""
        Me.RCManPlanReview.LabelStatus = Nothing
        Me.RCManPlanReview.Location = New System.Drawing.Point(6, 117)
        Me.RCManPlanReview.Name = "RCManPlanReview"
        Me.RCManPlanReview.Priority = CType(2, Short)
        Me.RCManPlanReview.QualifierType = Nothing
        Me.RCManPlanReview.QualifierValue = Nothing
        Me.RCManPlanReview.RCtermID = "Yao5N"
        Me.RCManPlanReview.RCtermIDE = "000000"
        Me.RCManPlanReview.ReadCode = "9HC3."
        Me.RCManPlanReview.SetToolTip = Nothing
        Me.RCManPlanReview.Size = New System.Drawing.Size(323, 20)
        Me.RCManPlanReview.StartDate = New Date(CType(0, Long))
        Me.RCManPlanReview.TabIndex = 4
        Me.RCManPlanReview.Units = Nothing
        Me.RCManPlanReview.Value = CType(0, Short)
        Me.RCManPlanReview.Visibility = True
        Me.RCManPlanReview.vText = ""
        Me.RCManPlanReview.vTextStatus = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(375, 14)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "A management plan review should be recorded twice in each financial year."
        '
        'RCManPlan
        '
        Me.RCManPlan.BackColor = System.Drawing.Color.Transparent
        Me.RCManPlan.Caption = "Substance misuse clinical management plan agreed"
        Me.RCManPlan.Description = "Substance misuse clinical man plan agreed"
        Me.RCManPlan.Extension = Nothing
        Me.RCManPlan.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCManPlan.HiddenExt = ""
        Me.RCManPlan.LabelStatus = Nothing
        Me.RCManPlan.Location = New System.Drawing.Point(6, 26)
        Me.RCManPlan.Name = "RCManPlan"
        Me.RCManPlan.Priority = CType(2, Short)
        Me.RCManPlan.QualifierType = Nothing
        Me.RCManPlan.QualifierValue = Nothing
        Me.RCManPlan.RCtermID = "Yan90"
        Me.RCManPlan.RCtermIDE = "000000"
        Me.RCManPlan.ReadCode = "9HC2."
        Me.RCManPlan.SetToolTip = Nothing
        Me.RCManPlan.Size = New System.Drawing.Size(323, 20)
        Me.RCManPlan.StartDate = New Date(CType(0, Long))
        Me.RCManPlan.TabIndex = 2
        Me.RCManPlan.Units = Nothing
        Me.RCManPlan.Value = CType(0, Short)
        Me.RCManPlan.Visibility = True
        Me.RCManPlan.vText = ""
        Me.RCManPlan.vTextStatus = True
        '
        'RCCopy
        '
        Me.RCCopy.BackColor = System.Drawing.Color.Transparent
        Me.RCCopy.Caption = "Patient given copy of management plan"
        Me.RCCopy.Description = "Care plan"
        Me.RCCopy.Extension = Nothing
        Me.RCCopy.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCCopy.HiddenExt = "Patient given copy"
        Me.RCCopy.LabelStatus = Nothing
        Me.RCCopy.Location = New System.Drawing.Point(6, 52)
        Me.RCCopy.Name = "RCCopy"
        Me.RCCopy.Priority = CType(2, Short)
        Me.RCCopy.QualifierType = Nothing
        Me.RCCopy.QualifierValue = Nothing
        Me.RCCopy.RCtermID = "Ya22Z"
        Me.RCCopy.RCtermIDE = "000000"
        Me.RCCopy.ReadCode = "8CM.."
        Me.RCCopy.SetToolTip = Nothing
        Me.RCCopy.Size = New System.Drawing.Size(323, 20)
        Me.RCCopy.StartDate = New Date(CType(0, Long))
        Me.RCCopy.TabIndex = 1
        Me.RCCopy.Units = Nothing
        Me.RCCopy.Value = CType(0, Short)
        Me.RCCopy.Visibility = True
        Me.RCCopy.vText = ""
        Me.RCCopy.vTextStatus = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.RCMethReviewed)
        Me.GroupBox9.Controls.Add(Me.RCMethLeaflet)
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox9.Location = New System.Drawing.Point(16, 164)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(582, 85)
        Me.GroupBox9.TabIndex = 4
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Methadone Use"
        '
        'RCMethReviewed
        '
        Me.RCMethReviewed.BackColor = System.Drawing.Color.Transparent
        Me.RCMethReviewed.Caption = "Methadone dispensing frequency reviewed"
        Me.RCMethReviewed.Description = "Other medication review"
        Me.RCMethReviewed.Extension = Nothing
        Me.RCMethReviewed.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCMethReviewed.HiddenExt = "Methadone dispensing"
        Me.RCMethReviewed.LabelStatus = Nothing
        Me.RCMethReviewed.Location = New System.Drawing.Point(6, 26)
        Me.RCMethReviewed.Name = "RCMethReviewed"
        Me.RCMethReviewed.Priority = CType(2, Short)
        Me.RCMethReviewed.QualifierType = Nothing
        Me.RCMethReviewed.QualifierValue = Nothing
        Me.RCMethReviewed.RCtermID = "YalMg"
        Me.RCMethReviewed.RCtermIDE = "000000"
        Me.RCMethReviewed.ReadCode = "8BI.."
        Me.RCMethReviewed.SetToolTip = Nothing
        Me.RCMethReviewed.Size = New System.Drawing.Size(323, 20)
        Me.RCMethReviewed.StartDate = New Date(CType(0, Long))
        Me.RCMethReviewed.TabIndex = 2
        Me.RCMethReviewed.Units = Nothing
        Me.RCMethReviewed.Value = CType(0, Short)
        Me.RCMethReviewed.Visibility = True
        Me.RCMethReviewed.vText = ""
        Me.RCMethReviewed.vTextStatus = True
        '
        'RCMethLeaflet
        '
        Me.RCMethLeaflet.BackColor = System.Drawing.Color.Transparent
        Me.RCMethLeaflet.Caption = "Safe Storage of Methadone Leaflet issued to patient"
        Me.RCMethLeaflet.Description = "Patient medication advice"
        Me.RCMethLeaflet.Extension = Nothing
        Me.RCMethLeaflet.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCMethLeaflet.HiddenExt = ""
        Me.RCMethLeaflet.LabelStatus = Nothing
        Me.RCMethLeaflet.Location = New System.Drawing.Point(6, 52)
        Me.RCMethLeaflet.Name = "RCMethLeaflet"
        Me.RCMethLeaflet.Priority = CType(2, Short)
        Me.RCMethLeaflet.QualifierType = Nothing
        Me.RCMethLeaflet.QualifierValue = Nothing
        Me.RCMethLeaflet.RCtermID = "YalEr"
        Me.RCMethLeaflet.RCtermIDE = "000000"
        Me.RCMethLeaflet.ReadCode = "9c07."
        Me.RCMethLeaflet.SetToolTip = Nothing
        Me.RCMethLeaflet.Size = New System.Drawing.Size(323, 20)
        Me.RCMethLeaflet.StartDate = New Date(CType(0, Long))
        Me.RCMethLeaflet.TabIndex = 1
        Me.RCMethLeaflet.Units = Nothing
        Me.RCMethLeaflet.Value = CType(0, Short)
        Me.RCMethLeaflet.Visibility = True
        Me.RCMethLeaflet.vText = ""
        Me.RCMethLeaflet.vTextStatus = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RCToxicology)
        Me.GroupBox8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox8.Location = New System.Drawing.Point(16, 79)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(582, 71)
        Me.GroupBox8.TabIndex = 3
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Stable drug users should have toxicology checked at least every 3 months: less sta" & _
            "ble patients will require this more frequently."
        '
        'RCToxicology
        '
        Me.RCToxicology.BackColor = System.Drawing.Color.Transparent
        Me.RCToxicology.Caption = "Toxicology screening test"
        Me.RCToxicology.Description = "Toxicology screening test"
        Me.RCToxicology.Extension = Nothing
        Me.RCToxicology.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCToxicology.HiddenExt = ""
        Me.RCToxicology.LabelStatus = Nothing
        Me.RCToxicology.Location = New System.Drawing.Point(6, 40)
        Me.RCToxicology.Name = "RCToxicology"
        Me.RCToxicology.Priority = CType(2, Short)
        Me.RCToxicology.QualifierType = "N/A"
        Me.RCToxicology.QualifierValue = Nothing
        Me.RCToxicology.RCtermID = "Yaf2h"
        Me.RCToxicology.RCtermIDE = "000000"
        Me.RCToxicology.ReadCode = "44qB."
        Me.RCToxicology.SetToolTip = Nothing
        Me.RCToxicology.Size = New System.Drawing.Size(213, 20)
        Me.RCToxicology.StartDate = New Date(CType(0, Long))
        Me.RCToxicology.TabIndex = 2
        Me.RCToxicology.Units = Nothing
        Me.RCToxicology.Value = CType(0, Short)
        Me.RCToxicology.Visibility = True
        Me.RCToxicology.vText = ""
        Me.RCToxicology.vTextStatus = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RCChristo)
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox7.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(582, 49)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        '
        'RCChristo
        '
        Me.RCChristo.BackColor = System.Drawing.Color.Transparent
        Me.RCChristo.Caption = "Christo Inventory completed"
        Me.RCChristo.Description = "Christo inventory for sub-misuse serv score"
        Me.RCChristo.Extension = Nothing
        Me.RCChristo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCChristo.HiddenExt = ""
        Me.RCChristo.LabelStatus = Nothing
        Me.RCChristo.Location = New System.Drawing.Point(6, 18)
        Me.RCChristo.Name = "RCChristo"
        Me.RCChristo.Priority = CType(2, Short)
        Me.RCChristo.QualifierType = Nothing
        Me.RCChristo.QualifierValue = Nothing
        Me.RCChristo.RCtermID = "YapPw"
        Me.RCChristo.RCtermIDE = "000000"
        Me.RCChristo.ReadCode = "388k."
        Me.RCChristo.SetToolTip = Nothing
        Me.RCChristo.Size = New System.Drawing.Size(257, 20)
        Me.RCChristo.StartDate = New Date(CType(0, Long))
        Me.RCChristo.TabIndex = 0
        Me.RCChristo.Units = "/20"
        Me.RCChristo.Value = CType(0, Short)
        Me.RCChristo.Visibility = True
        Me.RCChristo.vText = ""
        Me.RCChristo.vTextStatus = False
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox15)
        Me.TabPage6.Controls.Add(Me.GroupBox14)
        Me.TabPage6.Controls.Add(Me.GroupBox13)
        Me.TabPage6.Controls.Add(Me.GroupBox12)
        Me.TabPage6.Controls.Add(Me.GroupBox11)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(615, 580)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Dependent Children"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.RCCPN)
        Me.GroupBox15.Controls.Add(Me.RCSocialWorker)
        Me.GroupBox15.Controls.Add(Me.RCHealthVisitor)
        Me.GroupBox15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox15.Location = New System.Drawing.Point(16, 380)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(582, 86)
        Me.GroupBox15.TabIndex = 9
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Referral to other sources of support"
        '
        'RCCPN
        '
        Me.RCCPN.BackColor = System.Drawing.Color.Transparent
        Me.RCCPN.Caption = "Referred to CPN/Osprey"
        Me.RCCPN.Description = "Refer to CPN"
        Me.RCCPN.Extension = Nothing
        Me.RCCPN.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCCPN.HiddenExt = "Osprey House"
        Me.RCCPN.LabelStatus = Nothing
        Me.RCCPN.Location = New System.Drawing.Point(319, 25)
        Me.RCCPN.Name = "RCCPN"
        Me.RCCPN.Priority = CType(2, Short)
        Me.RCCPN.QualifierType = Nothing
        Me.RCCPN.QualifierValue = Nothing
        Me.RCCPN.RCtermID = "00i6T"
        Me.RCCPN.RCtermIDE = "000000"
        Me.RCCPN.ReadCode = "8H7B."
        Me.RCCPN.SetToolTip = Nothing
        Me.RCCPN.Size = New System.Drawing.Size(236, 20)
        Me.RCCPN.StartDate = New Date(CType(0, Long))
        Me.RCCPN.TabIndex = 3
        Me.RCCPN.Units = Nothing
        Me.RCCPN.Value = CType(0, Short)
        Me.RCCPN.Visibility = True
        Me.RCCPN.vText = ""
        Me.RCCPN.vTextStatus = True
        '
        'RCSocialWorker
        '
        Me.RCSocialWorker.BackColor = System.Drawing.Color.Transparent
        Me.RCSocialWorker.Caption = "Referred to Social Work"
        Me.RCSocialWorker.Description = "Refer to social worker"
        Me.RCSocialWorker.Extension = Nothing
        Me.RCSocialWorker.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSocialWorker.HiddenExt = ""
        Me.RCSocialWorker.LabelStatus = Nothing
        Me.RCSocialWorker.Location = New System.Drawing.Point(6, 51)
        Me.RCSocialWorker.Name = "RCSocialWorker"
        Me.RCSocialWorker.Priority = CType(2, Short)
        Me.RCSocialWorker.QualifierType = Nothing
        Me.RCSocialWorker.QualifierValue = Nothing
        Me.RCSocialWorker.RCtermID = "00i6N"
        Me.RCSocialWorker.RCtermIDE = "000000"
        Me.RCSocialWorker.ReadCode = "8H75."
        Me.RCSocialWorker.SetToolTip = Nothing
        Me.RCSocialWorker.Size = New System.Drawing.Size(244, 20)
        Me.RCSocialWorker.StartDate = New Date(CType(0, Long))
        Me.RCSocialWorker.TabIndex = 2
        Me.RCSocialWorker.Units = Nothing
        Me.RCSocialWorker.Value = CType(0, Short)
        Me.RCSocialWorker.Visibility = True
        Me.RCSocialWorker.vText = ""
        Me.RCSocialWorker.vTextStatus = True
        '
        'RCHealthVisitor
        '
        Me.RCHealthVisitor.BackColor = System.Drawing.Color.Transparent
        Me.RCHealthVisitor.Caption = "Referred to Health Visitor"
        Me.RCHealthVisitor.Description = "Refer to health visitor"
        Me.RCHealthVisitor.Extension = Nothing
        Me.RCHealthVisitor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHealthVisitor.HiddenExt = ""
        Me.RCHealthVisitor.LabelStatus = Nothing
        Me.RCHealthVisitor.Location = New System.Drawing.Point(6, 25)
        Me.RCHealthVisitor.Name = "RCHealthVisitor"
        Me.RCHealthVisitor.Priority = CType(2, Short)
        Me.RCHealthVisitor.QualifierType = Nothing
        Me.RCHealthVisitor.QualifierValue = Nothing
        Me.RCHealthVisitor.RCtermID = "00i6L"
        Me.RCHealthVisitor.RCtermIDE = "000000"
        Me.RCHealthVisitor.ReadCode = "8H73."
        Me.RCHealthVisitor.SetToolTip = Nothing
        Me.RCHealthVisitor.Size = New System.Drawing.Size(244, 20)
        Me.RCHealthVisitor.StartDate = New Date(CType(0, Long))
        Me.RCHealthVisitor.TabIndex = 1
        Me.RCHealthVisitor.Units = Nothing
        Me.RCHealthVisitor.Value = CType(0, Short)
        Me.RCHealthVisitor.Visibility = True
        Me.RCHealthVisitor.vText = ""
        Me.RCHealthVisitor.vTextStatus = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.RCCPA)
        Me.GroupBox14.Controls.Add(Me.RCInfo)
        Me.GroupBox14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox14.Location = New System.Drawing.Point(16, 281)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(582, 86)
        Me.GroupBox14.TabIndex = 8
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Child Protection"
        '
        'RCCPA
        '
        Me.RCCPA.BackColor = System.Drawing.Color.Transparent
        Me.RCCPA.Caption = "Child protection asses form completed"
        Me.RCCPA.Description = "Child protection procedure"
        Me.RCCPA.Extension = Nothing
        Me.RCCPA.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCCPA.HiddenExt = ""
        Me.RCCPA.LabelStatus = Nothing
        Me.RCCPA.Location = New System.Drawing.Point(6, 25)
        Me.RCCPA.Name = "RCCPA"
        Me.RCCPA.Priority = CType(2, Short)
        Me.RCCPA.QualifierType = Nothing
        Me.RCCPA.QualifierValue = Nothing
        Me.RCCPA.RCtermID = "YMCse"
        Me.RCCPA.RCtermIDE = "000000"
        Me.RCCPA.ReadCode = "64c.."
        Me.RCCPA.SetToolTip = Nothing
        Me.RCCPA.Size = New System.Drawing.Size(244, 20)
        Me.RCCPA.StartDate = New Date(CType(0, Long))
        Me.RCCPA.TabIndex = 2
        Me.RCCPA.Units = Nothing
        Me.RCCPA.Value = CType(0, Short)
        Me.RCCPA.Visibility = True
        Me.RCCPA.vText = ""
        Me.RCCPA.vTextStatus = True
        '
        'RCInfo
        '
        Me.RCInfo.BackColor = System.Drawing.Color.Transparent
        Me.RCInfo.Caption = "Info and consent form completed"
        Me.RCInfo.Description = "Forms - miscellaneous"
        Me.RCInfo.Extension = Nothing
        Me.RCInfo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCInfo.HiddenExt = "Information and consent form for service users completed"
        Me.RCInfo.LabelStatus = Nothing
        Me.RCInfo.Location = New System.Drawing.Point(6, 51)
        Me.RCInfo.Name = "RCInfo"
        Me.RCInfo.Priority = CType(2, Short)
        Me.RCInfo.QualifierType = Nothing
        Me.RCInfo.QualifierValue = Nothing
        Me.RCInfo.RCtermID = "00iSG"
        Me.RCInfo.RCtermIDE = "000000"
        Me.RCInfo.ReadCode = "9K..."
        Me.RCInfo.SetToolTip = Nothing
        Me.RCInfo.Size = New System.Drawing.Size(244, 20)
        Me.RCInfo.StartDate = New Date(CType(0, Long))
        Me.RCInfo.TabIndex = 1
        Me.RCInfo.Units = Nothing
        Me.RCInfo.Value = CType(0, Short)
        Me.RCInfo.Visibility = True
        Me.RCInfo.vText = ""
        Me.RCInfo.vTextStatus = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label5)
        Me.GroupBox13.Controls.Add(Me.RCDelivered)
        Me.GroupBox13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox13.Location = New System.Drawing.Point(16, 216)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(582, 52)
        Me.GroupBox13.TabIndex = 7
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Pregnancy Outcome"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(156, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(231, 14)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "(being cared for at home all or part of the time)"
        '
        'RCDelivered
        '
        Me.RCDelivered.BackColor = System.Drawing.Color.Transparent
        Me.RCDelivered.Caption = "Baby delivered"
        Me.RCDelivered.Description = "Outcome of delivery NOS"
        Me.RCDelivered.Extension = Nothing
        Me.RCDelivered.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDelivered.HiddenExt = "Baby delivered and being cared for a home"
        Me.RCDelivered.LabelStatus = Nothing
        Me.RCDelivered.Location = New System.Drawing.Point(6, 22)
        Me.RCDelivered.Name = "RCDelivered"
        Me.RCDelivered.Priority = CType(2, Short)
        Me.RCDelivered.QualifierType = Nothing
        Me.RCDelivered.QualifierValue = Nothing
        Me.RCDelivered.RCtermID = "00eNN"
        Me.RCDelivered.RCtermIDE = "000000"
        Me.RCDelivered.ReadCode = "633Z."
        Me.RCDelivered.SetToolTip = Nothing
        Me.RCDelivered.Size = New System.Drawing.Size(147, 20)
        Me.RCDelivered.StartDate = New Date(CType(0, Long))
        Me.RCDelivered.TabIndex = 2
        Me.RCDelivered.Units = Nothing
        Me.RCDelivered.Value = CType(0, Short)
        Me.RCDelivered.Visibility = True
        Me.RCDelivered.vText = ""
        Me.RCDelivered.vTextStatus = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.DTPickerDelivery)
        Me.GroupBox12.Controls.Add(Me.RCPartnerPreg)
        Me.GroupBox12.Controls.Add(Me.Label4)
        Me.GroupBox12.Controls.Add(Me.RCPatientPreg)
        Me.GroupBox12.Controls.Add(Me.RCPregnancy)
        Me.GroupBox12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox12.Location = New System.Drawing.Point(16, 104)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(582, 104)
        Me.GroupBox12.TabIndex = 6
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Pregnancy"
        '
        'DTPickerDelivery
        '
        Me.DTPickerDelivery.Location = New System.Drawing.Point(428, 22)
        Me.DTPickerDelivery.Name = "DTPickerDelivery"
        Me.DTPickerDelivery.Size = New System.Drawing.Size(127, 20)
        Me.DTPickerDelivery.TabIndex = 5
        '
        'RCPartnerPreg
        '
        Me.RCPartnerPreg.BackColor = System.Drawing.Color.Transparent
        Me.RCPartnerPreg.Caption = "Patient's partner is pregnant"
        Me.RCPartnerPreg.Description = "Partner pregnant"
        Me.RCPartnerPreg.Extension = Nothing
        Me.RCPartnerPreg.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPartnerPreg.HiddenExt = ""
        Me.RCPartnerPreg.LabelStatus = Nothing
        Me.RCPartnerPreg.Location = New System.Drawing.Point(6, 74)
        Me.RCPartnerPreg.Name = "RCPartnerPreg"
        Me.RCPartnerPreg.Priority = CType(2, Short)
        Me.RCPartnerPreg.QualifierType = Nothing
        Me.RCPartnerPreg.QualifierValue = Nothing
        Me.RCPartnerPreg.RCtermID = "Yaqgu"
        Me.RCPartnerPreg.RCtermIDE = "000000"
        Me.RCPartnerPreg.ReadCode = "13Ir."
        Me.RCPartnerPreg.SetToolTip = Nothing
        Me.RCPartnerPreg.Size = New System.Drawing.Size(244, 20)
        Me.RCPartnerPreg.StartDate = New Date(CType(0, Long))
        Me.RCPartnerPreg.TabIndex = 4
        Me.RCPartnerPreg.Units = Nothing
        Me.RCPartnerPreg.Value = CType(0, Short)
        Me.RCPartnerPreg.Visibility = True
        Me.RCPartnerPreg.vText = ""
        Me.RCPartnerPreg.vTextStatus = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(293, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(133, 14)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Expected date of delivery:"
        '
        'RCPatientPreg
        '
        Me.RCPatientPreg.BackColor = System.Drawing.Color.Transparent
        Me.RCPatientPreg.Caption = "Patient is pregnant"
        Me.RCPatientPreg.Description = "Patient pregnant"
        Me.RCPatientPreg.Extension = Nothing
        Me.RCPatientPreg.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPatientPreg.HiddenExt = ""
        Me.RCPatientPreg.LabelStatus = Nothing
        Me.RCPatientPreg.Location = New System.Drawing.Point(6, 22)
        Me.RCPatientPreg.Name = "RCPatientPreg"
        Me.RCPatientPreg.Priority = CType(2, Short)
        Me.RCPatientPreg.QualifierType = Nothing
        Me.RCPatientPreg.QualifierValue = Nothing
        Me.RCPatientPreg.RCtermID = "00eJC"
        Me.RCPatientPreg.RCtermIDE = "000000"
        Me.RCPatientPreg.ReadCode = "62..."
        Me.RCPatientPreg.SetToolTip = Nothing
        Me.RCPatientPreg.Size = New System.Drawing.Size(244, 20)
        Me.RCPatientPreg.StartDate = New Date(CType(0, Long))
        Me.RCPatientPreg.TabIndex = 2
        Me.RCPatientPreg.Units = Nothing
        Me.RCPatientPreg.Value = CType(0, Short)
        Me.RCPatientPreg.Visibility = True
        Me.RCPatientPreg.vText = ""
        Me.RCPatientPreg.vTextStatus = True
        '
        'RCPregnancy
        '
        Me.RCPregnancy.BackColor = System.Drawing.Color.Transparent
        Me.RCPregnancy.Caption = "Pregnancy+drug dependence"
        Me.RCPregnancy.Description = "Pregnancy+drug dependence"
        Me.RCPregnancy.Extension = Nothing
        Me.RCPregnancy.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPregnancy.HiddenExt = ""
        Me.RCPregnancy.LabelStatus = Nothing
        Me.RCPregnancy.Location = New System.Drawing.Point(6, 48)
        Me.RCPregnancy.Name = "RCPregnancy"
        Me.RCPregnancy.Priority = CType(2, Short)
        Me.RCPregnancy.QualifierType = Nothing
        Me.RCPregnancy.QualifierValue = Nothing
        Me.RCPregnancy.RCtermID = "00mnI"
        Me.RCPregnancy.RCtermIDE = "000000"
        Me.RCPregnancy.ReadCode = "L183."
        Me.RCPregnancy.SetToolTip = Nothing
        Me.RCPregnancy.Size = New System.Drawing.Size(244, 20)
        Me.RCPregnancy.StartDate = New Date(CType(0, Long))
        Me.RCPregnancy.TabIndex = 1
        Me.RCPregnancy.Units = Nothing
        Me.RCPregnancy.Value = CType(0, Short)
        Me.RCPregnancy.Visibility = True
        Me.RCPregnancy.vText = ""
        Me.RCPregnancy.vTextStatus = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label3)
        Me.GroupBox11.Controls.Add(Me.RCNoChildren)
        Me.GroupBox11.Controls.Add(Me.RCChildren)
        Me.GroupBox11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox11.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(582, 79)
        Me.GroupBox11.TabIndex = 5
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Dependent Children"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(253, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(231, 14)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "(being cared for at home all or part of the time)"
        '
        'RCNoChildren
        '
        Me.RCNoChildren.BackColor = System.Drawing.Color.Transparent
        Me.RCNoChildren.Caption = "Patient has NO dependent children"
        Me.RCNoChildren.Description = "Family circumstance NOS"
        Me.RCNoChildren.Extension = Nothing
        Me.RCNoChildren.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCNoChildren.HiddenExt = "No dependent children"
        Me.RCNoChildren.LabelStatus = Nothing
        Me.RCNoChildren.Location = New System.Drawing.Point(6, 22)
        Me.RCNoChildren.Name = "RCNoChildren"
        Me.RCNoChildren.Priority = CType(2, Short)
        Me.RCNoChildren.QualifierType = Nothing
        Me.RCNoChildren.QualifierValue = Nothing
        Me.RCNoChildren.RCtermID = "00cNc"
        Me.RCNoChildren.RCtermIDE = "000000"
        Me.RCNoChildren.ReadCode = "13WZ."
        Me.RCNoChildren.SetToolTip = Nothing
        Me.RCNoChildren.Size = New System.Drawing.Size(244, 20)
        Me.RCNoChildren.StartDate = New Date(CType(0, Long))
        Me.RCNoChildren.TabIndex = 2
        Me.RCNoChildren.Units = Nothing
        Me.RCNoChildren.Value = CType(0, Short)
        Me.RCNoChildren.Visibility = True
        Me.RCNoChildren.vText = ""
        Me.RCNoChildren.vTextStatus = True
        '
        'RCChildren
        '
        Me.RCChildren.BackColor = System.Drawing.Color.Transparent
        Me.RCChildren.Caption = "Patient has dependent children"
        Me.RCChildren.Description = "Family circumstance NOS"
        Me.RCChildren.Extension = Nothing
        Me.RCChildren.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCChildren.HiddenExt = "Has dependent children at home"
        Me.RCChildren.LabelStatus = Nothing
        Me.RCChildren.Location = New System.Drawing.Point(6, 48)
        Me.RCChildren.Name = "RCChildren"
        Me.RCChildren.Priority = CType(2, Short)
        Me.RCChildren.QualifierType = Nothing
        Me.RCChildren.QualifierValue = Nothing
        Me.RCChildren.RCtermID = "00cNB"
        Me.RCChildren.RCtermIDE = "000000"
        Me.RCChildren.ReadCode = "13W.."
        Me.RCChildren.SetToolTip = Nothing
        Me.RCChildren.Size = New System.Drawing.Size(244, 20)
        Me.RCChildren.StartDate = New Date(CType(0, Long))
        Me.RCChildren.TabIndex = 1
        Me.RCChildren.Units = Nothing
        Me.RCChildren.Value = CType(0, Short)
        Me.RCChildren.Visibility = True
        Me.RCChildren.vText = ""
        Me.RCChildren.vTextStatus = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox20)
        Me.TabPage7.Controls.Add(Me.GroupBox19)
        Me.TabPage7.Controls.Add(Me.GroupBox16)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(615, 580)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Blood Borne Virus Testing"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Label7)
        Me.GroupBox20.Controls.Add(Me.Label6)
        Me.GroupBox20.Controls.Add(Me.RCHepCResults)
        Me.GroupBox20.Controls.Add(Me.RCPCRPos)
        Me.GroupBox20.Controls.Add(Me.RCHepCPos)
        Me.GroupBox20.Controls.Add(Me.RCPCRNeg)
        Me.GroupBox20.Controls.Add(Me.RCHepCTest)
        Me.GroupBox20.Controls.Add(Me.RCHepCNeg)
        Me.GroupBox20.Controls.Add(Me.RCHepCDeclined)
        Me.GroupBox20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox20.Location = New System.Drawing.Point(16, 264)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(582, 161)
        Me.GroupBox20.TabIndex = 12
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Hepatitis C status: refer patients who are PCR positive to Hep C clinic"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(317, 54)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(105, 14)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Hepatitis C PCR test:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(13, 54)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(156, 14)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Hepatitis C antibody test result:"
        '
        'RCHepCResults
        '
        Me.RCHepCResults.BackColor = System.Drawing.Color.Transparent
        Me.RCHepCResults.Caption = "Patient informed of results"
        Me.RCHepCResults.Description = "Patient informed - test result"
        Me.RCHepCResults.Extension = Nothing
        Me.RCHepCResults.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHepCResults.HiddenExt = "Hep C screening"
        Me.RCHepCResults.LabelStatus = Nothing
        Me.RCHepCResults.Location = New System.Drawing.Point(6, 130)
        Me.RCHepCResults.Name = "RCHepCResults"
        Me.RCHepCResults.Priority = CType(2, Short)
        Me.RCHepCResults.QualifierType = Nothing
        Me.RCHepCResults.QualifierValue = Nothing
        Me.RCHepCResults.RCtermID = "00dRj"
        Me.RCHepCResults.RCtermIDE = "000000"
        Me.RCHepCResults.ReadCode = "41C.."
        Me.RCHepCResults.SetToolTip = Nothing
        Me.RCHepCResults.Size = New System.Drawing.Size(244, 20)
        Me.RCHepCResults.StartDate = New Date(CType(0, Long))
        Me.RCHepCResults.TabIndex = 7
        Me.RCHepCResults.Units = Nothing
        Me.RCHepCResults.Value = CType(0, Short)
        Me.RCHepCResults.Visibility = True
        Me.RCHepCResults.vText = ""
        Me.RCHepCResults.vTextStatus = True
        '
        'RCPCRPos
        '
        Me.RCPCRPos.BackColor = System.Drawing.Color.Transparent
        Me.RCPCRPos.Caption = "PCR positive"
        Me.RCPCRPos.Description = "Hepatitis C PCR"
        Me.RCPCRPos.Extension = Nothing
        Me.RCPCRPos.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPCRPos.HiddenExt = "PCR positive"
        Me.RCPCRPos.LabelStatus = Nothing
        Me.RCPCRPos.Location = New System.Drawing.Point(308, 104)
        Me.RCPCRPos.Name = "RCPCRPos"
        Me.RCPCRPos.Priority = CType(2, Short)
        Me.RCPCRPos.QualifierType = "P/A"
        Me.RCPCRPos.QualifierValue = "P/A002"
        Me.RCPCRPos.RCtermID = "Yah5c"
        Me.RCPCRPos.RCtermIDE = "000000"
        Me.RCPCRPos.ReadCode = "43h3."
        Me.RCPCRPos.SetToolTip = Nothing
        Me.RCPCRPos.Size = New System.Drawing.Size(244, 20)
        Me.RCPCRPos.StartDate = New Date(CType(0, Long))
        Me.RCPCRPos.TabIndex = 6
        Me.RCPCRPos.Units = Nothing
        Me.RCPCRPos.Value = CType(0, Short)
        Me.RCPCRPos.Visibility = True
        Me.RCPCRPos.vText = ""
        Me.RCPCRPos.vTextStatus = True
        '
        'RCHepCPos
        '
        Me.RCHepCPos.BackColor = System.Drawing.Color.Transparent
        Me.RCHepCPos.Caption = "Antibody positive"
        Me.RCHepCPos.Description = "Hep C antibody test positive"
        Me.RCHepCPos.Extension = Nothing
        Me.RCHepCPos.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHepCPos.HiddenExt = ""
        Me.RCHepCPos.LabelStatus = Nothing
        Me.RCHepCPos.Location = New System.Drawing.Point(6, 104)
        Me.RCHepCPos.Name = "RCHepCPos"
        Me.RCHepCPos.Priority = CType(2, Short)
        Me.RCHepCPos.QualifierType = Nothing
        Me.RCHepCPos.QualifierValue = Nothing
        Me.RCHepCPos.RCtermID = "YagFY"
        Me.RCHepCPos.RCtermIDE = "000000"
        Me.RCHepCPos.ReadCode = "43X3."
        Me.RCHepCPos.SetToolTip = Nothing
        Me.RCHepCPos.Size = New System.Drawing.Size(244, 20)
        Me.RCHepCPos.StartDate = New Date(CType(0, Long))
        Me.RCHepCPos.TabIndex = 5
        Me.RCHepCPos.Units = Nothing
        Me.RCHepCPos.Value = CType(0, Short)
        Me.RCHepCPos.Visibility = True
        Me.RCHepCPos.vText = ""
        Me.RCHepCPos.vTextStatus = True
        '
        'RCPCRNeg
        '
        Me.RCPCRNeg.BackColor = System.Drawing.Color.Transparent
        Me.RCPCRNeg.Caption = "PCR negative"
        Me.RCPCRNeg.Description = "Hepatitis C PCR"
        Me.RCPCRNeg.Extension = Nothing
        Me.RCPCRNeg.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPCRNeg.HiddenExt = "PCR negative"
        Me.RCPCRNeg.LabelStatus = Nothing
        Me.RCPCRNeg.Location = New System.Drawing.Point(308, 78)
        Me.RCPCRNeg.Name = "RCPCRNeg"
        Me.RCPCRNeg.Priority = CType(2, Short)
        Me.RCPCRNeg.QualifierType = "P/A"
        Me.RCPCRNeg.QualifierValue = "P/A001"
        Me.RCPCRNeg.RCtermID = "Yah5c"
        Me.RCPCRNeg.RCtermIDE = "000000"
        Me.RCPCRNeg.ReadCode = "43h3."
        Me.RCPCRNeg.SetToolTip = Nothing
        Me.RCPCRNeg.Size = New System.Drawing.Size(244, 20)
        Me.RCPCRNeg.StartDate = New Date(CType(0, Long))
        Me.RCPCRNeg.TabIndex = 4
        Me.RCPCRNeg.Units = Nothing
        Me.RCPCRNeg.Value = CType(0, Short)
        Me.RCPCRNeg.Visibility = True
        Me.RCPCRNeg.vText = ""
        Me.RCPCRNeg.vTextStatus = True
        '
        'RCHepCTest
        '
        Me.RCHepCTest.BackColor = System.Drawing.Color.Transparent
        Me.RCHepCTest.Caption = "Hep C test taken"
        Me.RCHepCTest.Description = "Hepatitis C screening"
        Me.RCHepCTest.Extension = Nothing
        Me.RCHepCTest.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHepCTest.HiddenExt = ""
        Me.RCHepCTest.LabelStatus = Nothing
        Me.RCHepCTest.Location = New System.Drawing.Point(308, 25)
        Me.RCHepCTest.Name = "RCHepCTest"
        Me.RCHepCTest.Priority = CType(2, Short)
        Me.RCHepCTest.QualifierType = Nothing
        Me.RCHepCTest.QualifierValue = Nothing
        Me.RCHepCTest.RCtermID = "Yamlx"
        Me.RCHepCTest.RCtermIDE = "000000"
        Me.RCHepCTest.ReadCode = "6829."
        Me.RCHepCTest.SetToolTip = Nothing
        Me.RCHepCTest.Size = New System.Drawing.Size(244, 20)
        Me.RCHepCTest.StartDate = New Date(CType(0, Long))
        Me.RCHepCTest.TabIndex = 3
        Me.RCHepCTest.Units = Nothing
        Me.RCHepCTest.Value = CType(0, Short)
        Me.RCHepCTest.Visibility = True
        Me.RCHepCTest.vText = ""
        Me.RCHepCTest.vTextStatus = True
        '
        'RCHepCNeg
        '
        Me.RCHepCNeg.BackColor = System.Drawing.Color.Transparent
        Me.RCHepCNeg.Caption = "Antibody negative"
        Me.RCHepCNeg.Description = "Hep C antibody test negative"
        Me.RCHepCNeg.Extension = Nothing
        Me.RCHepCNeg.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHepCNeg.HiddenExt = ""
        Me.RCHepCNeg.LabelStatus = Nothing
        Me.RCHepCNeg.Location = New System.Drawing.Point(6, 78)
        Me.RCHepCNeg.Name = "RCHepCNeg"
        Me.RCHepCNeg.Priority = CType(2, Short)
        Me.RCHepCNeg.QualifierType = Nothing
        Me.RCHepCNeg.QualifierValue = Nothing
        Me.RCHepCNeg.RCtermID = "YagFZ"
        Me.RCHepCNeg.RCtermIDE = "000000"
        Me.RCHepCNeg.ReadCode = "43X4."
        Me.RCHepCNeg.SetToolTip = Nothing
        Me.RCHepCNeg.Size = New System.Drawing.Size(244, 20)
        Me.RCHepCNeg.StartDate = New Date(CType(0, Long))
        Me.RCHepCNeg.TabIndex = 2
        Me.RCHepCNeg.Units = Nothing
        Me.RCHepCNeg.Value = CType(0, Short)
        Me.RCHepCNeg.Visibility = True
        Me.RCHepCNeg.vText = ""
        Me.RCHepCNeg.vTextStatus = True
        '
        'RCHepCDeclined
        '
        Me.RCHepCDeclined.BackColor = System.Drawing.Color.Transparent
        Me.RCHepCDeclined.Caption = "Screening declined"
        Me.RCHepCDeclined.Description = "Hepatitis C screening declined"
        Me.RCHepCDeclined.Extension = Nothing
        Me.RCHepCDeclined.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHepCDeclined.HiddenExt = ""
        Me.RCHepCDeclined.LabelStatus = Nothing
        Me.RCHepCDeclined.Location = New System.Drawing.Point(6, 25)
        Me.RCHepCDeclined.Name = "RCHepCDeclined"
        Me.RCHepCDeclined.Priority = CType(2, Short)
        Me.RCHepCDeclined.QualifierType = Nothing
        Me.RCHepCDeclined.QualifierValue = Nothing
        Me.RCHepCDeclined.RCtermID = "YaoSS"
        Me.RCHepCDeclined.RCtermIDE = "000000"
        Me.RCHepCDeclined.ReadCode = "8I3v."
        Me.RCHepCDeclined.SetToolTip = Nothing
        Me.RCHepCDeclined.Size = New System.Drawing.Size(244, 20)
        Me.RCHepCDeclined.StartDate = New Date(CType(0, Long))
        Me.RCHepCDeclined.TabIndex = 1
        Me.RCHepCDeclined.Units = Nothing
        Me.RCHepCDeclined.Value = CType(0, Short)
        Me.RCHepCDeclined.Visibility = True
        Me.RCHepCDeclined.vText = ""
        Me.RCHepCDeclined.vTextStatus = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.LblHepB)
        Me.GroupBox19.Controls.Add(Me.RCHepB)
        Me.GroupBox19.Controls.Add(Me.RCHepBImmDec)
        Me.GroupBox19.Controls.Add(Me.RCImmOffered)
        Me.GroupBox19.Controls.Add(Me.RCFullyImm)
        Me.GroupBox19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox19.Location = New System.Drawing.Point(16, 140)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(582, 101)
        Me.GroupBox19.TabIndex = 11
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Hep B status: refer patients with infectious Hepatitis B results for specialist ca" & _
            "re."
        '
        'LblHepB
        '
        Me.LblHepB.AutoSize = True
        Me.LblHepB.Location = New System.Drawing.Point(23, 22)
        Me.LblHepB.Name = "LblHepB"
        Me.LblHepB.Size = New System.Drawing.Size(69, 14)
        Me.LblHepB.TabIndex = 6
        Me.LblHepB.Text = "Hep B status"
        '
        'RCHepB
        '
        Me.RCHepB.BackColor = System.Drawing.Color.Transparent
        Me.RCHepB.Caption = "Hep B status"
        Me.RCHepB.Description = Nothing
        Me.RCHepB.Extension = Nothing
        Me.RCHepB.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHepB.HiddenExt = ""
        Me.RCHepB.LabelStatus = Nothing
        Me.RCHepB.Location = New System.Drawing.Point(6, 19)
        Me.RCHepB.Name = "RCHepB"
        Me.RCHepB.Priority = CType(0, Short)
        Me.RCHepB.QualifierType = Nothing
        Me.RCHepB.QualifierValue = Nothing
        Me.RCHepB.RCtermID = "000000"
        Me.RCHepB.RCtermIDE = "000000"
        Me.RCHepB.ReadCode = "9N4Z."
        Me.RCHepB.SetToolTip = Nothing
        Me.RCHepB.Size = New System.Drawing.Size(56, 20)
        Me.RCHepB.StartDate = New Date(CType(0, Long))
        Me.RCHepB.TabIndex = 5
        Me.RCHepB.Units = Nothing
        Me.RCHepB.Value = CType(0, Short)
        Me.RCHepB.Visibility = True
        Me.RCHepB.Visible = False
        Me.RCHepB.vText = ""
        Me.RCHepB.vTextStatus = True
        '
        'RCHepBImmDec
        '
        Me.RCHepBImmDec.BackColor = System.Drawing.Color.Transparent
        Me.RCHepBImmDec.Caption = "Immunisation declined"
        Me.RCHepBImmDec.Description = "Hep B immunisation declined"
        Me.RCHepBImmDec.Extension = Nothing
        Me.RCHepBImmDec.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHepBImmDec.HiddenExt = ""
        Me.RCHepBImmDec.LabelStatus = Nothing
        Me.RCHepBImmDec.Location = New System.Drawing.Point(308, 72)
        Me.RCHepBImmDec.Name = "RCHepBImmDec"
        Me.RCHepBImmDec.Priority = CType(2, Short)
        Me.RCHepBImmDec.QualifierType = Nothing
        Me.RCHepBImmDec.QualifierValue = Nothing
        Me.RCHepBImmDec.RCtermID = "YaoMm"
        Me.RCHepBImmDec.RCtermIDE = "000000"
        Me.RCHepBImmDec.ReadCode = "8I3r."
        Me.RCHepBImmDec.SetToolTip = Nothing
        Me.RCHepBImmDec.Size = New System.Drawing.Size(244, 20)
        Me.RCHepBImmDec.StartDate = New Date(CType(0, Long))
        Me.RCHepBImmDec.TabIndex = 4
        Me.RCHepBImmDec.Units = Nothing
        Me.RCHepBImmDec.Value = CType(0, Short)
        Me.RCHepBImmDec.Visibility = True
        Me.RCHepBImmDec.vText = ""
        Me.RCHepBImmDec.vTextStatus = True
        '
        'RCImmOffered
        '
        Me.RCImmOffered.BackColor = System.Drawing.Color.Transparent
        Me.RCImmOffered.Caption = "Immunisation offered"
        Me.RCImmOffered.Description = "Immunisation offered"
        Me.RCImmOffered.Extension = Nothing
        Me.RCImmOffered.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCImmOffered.HiddenExt = ""
        Me.RCImmOffered.LabelStatus = Nothing
        Me.RCImmOffered.Location = New System.Drawing.Point(6, 72)
        Me.RCImmOffered.Name = "RCImmOffered"
        Me.RCImmOffered.Priority = CType(2, Short)
        Me.RCImmOffered.QualifierType = Nothing
        Me.RCImmOffered.QualifierValue = Nothing
        Me.RCImmOffered.RCtermID = "00eiF"
        Me.RCImmOffered.RCtermIDE = "000000"
        Me.RCImmOffered.ReadCode = "68N3."
        Me.RCImmOffered.SetToolTip = Nothing
        Me.RCImmOffered.Size = New System.Drawing.Size(244, 20)
        Me.RCImmOffered.StartDate = New Date(CType(0, Long))
        Me.RCImmOffered.TabIndex = 2
        Me.RCImmOffered.Units = Nothing
        Me.RCImmOffered.Value = CType(0, Short)
        Me.RCImmOffered.Visibility = True
        Me.RCImmOffered.vText = ""
        Me.RCImmOffered.vTextStatus = True
        '
        'RCFullyImm
        '
        Me.RCFullyImm.BackColor = System.Drawing.Color.Transparent
        Me.RCFullyImm.Caption = "Fully immunised"
        Me.RCFullyImm.Description = "Up to date with immunisations"
        Me.RCFullyImm.Extension = Nothing
        Me.RCFullyImm.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFullyImm.HiddenExt = "Hep B"
        Me.RCFullyImm.LabelStatus = Nothing
        Me.RCFullyImm.Location = New System.Drawing.Point(6, 46)
        Me.RCFullyImm.Name = "RCFullyImm"
        Me.RCFullyImm.Priority = CType(2, Short)
        Me.RCFullyImm.QualifierType = Nothing
        Me.RCFullyImm.QualifierValue = Nothing
        Me.RCFullyImm.RCtermID = "00eiC"
        Me.RCFullyImm.RCtermIDE = "000000"
        Me.RCFullyImm.ReadCode = "68N1."
        Me.RCFullyImm.SetToolTip = Nothing
        Me.RCFullyImm.Size = New System.Drawing.Size(244, 20)
        Me.RCFullyImm.StartDate = New Date(CType(0, Long))
        Me.RCFullyImm.TabIndex = 1
        Me.RCFullyImm.Units = Nothing
        Me.RCFullyImm.Value = CType(0, Short)
        Me.RCFullyImm.Visibility = True
        Me.RCFullyImm.vText = ""
        Me.RCFullyImm.vTextStatus = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.RCHIVResults)
        Me.GroupBox16.Controls.Add(Me.RCHIVNeg)
        Me.GroupBox16.Controls.Add(Me.RCHIVTest)
        Me.GroupBox16.Controls.Add(Me.RCHIVPos)
        Me.GroupBox16.Controls.Add(Me.RCHIVDeclined)
        Me.GroupBox16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox16.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(582, 109)
        Me.GroupBox16.TabIndex = 10
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "HIV status: refer patients who test positive to GUM"
        '
        'RCHIVResults
        '
        Me.RCHIVResults.BackColor = System.Drawing.Color.Transparent
        Me.RCHIVResults.Caption = "Patient informed of results"
        Me.RCHIVResults.Description = "Patient informed - test result"
        Me.RCHIVResults.Extension = Nothing
        Me.RCHIVResults.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHIVResults.HiddenExt = "HIV screening"
        Me.RCHIVResults.LabelStatus = Nothing
        Me.RCHIVResults.Location = New System.Drawing.Point(6, 77)
        Me.RCHIVResults.Name = "RCHIVResults"
        Me.RCHIVResults.Priority = CType(2, Short)
        Me.RCHIVResults.QualifierType = Nothing
        Me.RCHIVResults.QualifierValue = Nothing
        Me.RCHIVResults.RCtermID = "00dRj"
        Me.RCHIVResults.RCtermIDE = "000000"
        Me.RCHIVResults.ReadCode = "41C.."
        Me.RCHIVResults.SetToolTip = Nothing
        Me.RCHIVResults.Size = New System.Drawing.Size(244, 20)
        Me.RCHIVResults.StartDate = New Date(CType(0, Long))
        Me.RCHIVResults.TabIndex = 5
        Me.RCHIVResults.Units = Nothing
        Me.RCHIVResults.Value = CType(0, Short)
        Me.RCHIVResults.Visibility = True
        Me.RCHIVResults.vText = ""
        Me.RCHIVResults.vTextStatus = True
        '
        'RCHIVNeg
        '
        Me.RCHIVNeg.BackColor = System.Drawing.Color.Transparent
        Me.RCHIVNeg.Caption = "HIV negative"
        Me.RCHIVNeg.Description = "HIV negative"
        Me.RCHIVNeg.Extension = Nothing
        Me.RCHIVNeg.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHIVNeg.HiddenExt = ""
        Me.RCHIVNeg.LabelStatus = Nothing
        Me.RCHIVNeg.Location = New System.Drawing.Point(308, 51)
        Me.RCHIVNeg.Name = "RCHIVNeg"
        Me.RCHIVNeg.Priority = CType(2, Short)
        Me.RCHIVNeg.QualifierType = Nothing
        Me.RCHIVNeg.QualifierValue = Nothing
        Me.RCHIVNeg.RCtermID = "11dYA"
        Me.RCHIVNeg.RCtermIDE = "43C2-1"
        Me.RCHIVNeg.ReadCode = "43C2.11"
        Me.RCHIVNeg.SetToolTip = Nothing
        Me.RCHIVNeg.Size = New System.Drawing.Size(244, 20)
        Me.RCHIVNeg.StartDate = New Date(CType(0, Long))
        Me.RCHIVNeg.TabIndex = 4
        Me.RCHIVNeg.Units = Nothing
        Me.RCHIVNeg.Value = CType(0, Short)
        Me.RCHIVNeg.Visibility = True
        Me.RCHIVNeg.vText = ""
        Me.RCHIVNeg.vTextStatus = True
        '
        'RCHIVTest
        '
        Me.RCHIVTest.BackColor = System.Drawing.Color.Transparent
        Me.RCHIVTest.Caption = "HIV test taken"
        Me.RCHIVTest.Description = "HIV antibody/antigen (Duo)"
        Me.RCHIVTest.Extension = Nothing
        Me.RCHIVTest.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHIVTest.HiddenExt = ""
        Me.RCHIVTest.LabelStatus = Nothing
        Me.RCHIVTest.Location = New System.Drawing.Point(308, 25)
        Me.RCHIVTest.Name = "RCHIVTest"
        Me.RCHIVTest.Priority = CType(2, Short)
        Me.RCHIVTest.QualifierType = Nothing
        Me.RCHIVTest.QualifierValue = Nothing
        Me.RCHIVTest.RCtermID = "Yah5T"
        Me.RCHIVTest.RCtermIDE = "000000"
        Me.RCHIVTest.ReadCode = "43d5."
        Me.RCHIVTest.SetToolTip = Nothing
        Me.RCHIVTest.Size = New System.Drawing.Size(244, 20)
        Me.RCHIVTest.StartDate = New Date(CType(0, Long))
        Me.RCHIVTest.TabIndex = 3
        Me.RCHIVTest.Units = Nothing
        Me.RCHIVTest.Value = CType(0, Short)
        Me.RCHIVTest.Visibility = True
        Me.RCHIVTest.vText = ""
        Me.RCHIVTest.vTextStatus = True
        '
        'RCHIVPos
        '
        Me.RCHIVPos.BackColor = System.Drawing.Color.Transparent
        Me.RCHIVPos.Caption = "HIV positive"
        Me.RCHIVPos.Description = "HIV positive"
        Me.RCHIVPos.Extension = Nothing
        Me.RCHIVPos.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHIVPos.HiddenExt = ""
        Me.RCHIVPos.LabelStatus = Nothing
        Me.RCHIVPos.Location = New System.Drawing.Point(6, 51)
        Me.RCHIVPos.Name = "RCHIVPos"
        Me.RCHIVPos.Priority = CType(2, Short)
        Me.RCHIVPos.QualifierType = Nothing
        Me.RCHIVPos.QualifierValue = Nothing
        Me.RCHIVPos.RCtermID = "11dYB"
        Me.RCHIVPos.RCtermIDE = "43C3-1"
        Me.RCHIVPos.ReadCode = "43C3.11"
        Me.RCHIVPos.SetToolTip = Nothing
        Me.RCHIVPos.Size = New System.Drawing.Size(244, 20)
        Me.RCHIVPos.StartDate = New Date(CType(0, Long))
        Me.RCHIVPos.TabIndex = 2
        Me.RCHIVPos.Units = Nothing
        Me.RCHIVPos.Value = CType(0, Short)
        Me.RCHIVPos.Visibility = True
        Me.RCHIVPos.vText = ""
        Me.RCHIVPos.vTextStatus = True
        '
        'RCHIVDeclined
        '
        Me.RCHIVDeclined.BackColor = System.Drawing.Color.Transparent
        Me.RCHIVDeclined.Caption = "HIV screening declined"
        Me.RCHIVDeclined.Description = "HIV screening declined"
        Me.RCHIVDeclined.Extension = Nothing
        Me.RCHIVDeclined.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHIVDeclined.HiddenExt = ""
        Me.RCHIVDeclined.LabelStatus = Nothing
        Me.RCHIVDeclined.Location = New System.Drawing.Point(6, 25)
        Me.RCHIVDeclined.Name = "RCHIVDeclined"
        Me.RCHIVDeclined.Priority = CType(2, Short)
        Me.RCHIVDeclined.QualifierType = Nothing
        Me.RCHIVDeclined.QualifierValue = Nothing
        Me.RCHIVDeclined.RCtermID = "YaoMK"
        Me.RCHIVDeclined.RCtermIDE = "000000"
        Me.RCHIVDeclined.ReadCode = "8I3p."
        Me.RCHIVDeclined.SetToolTip = Nothing
        Me.RCHIVDeclined.Size = New System.Drawing.Size(244, 20)
        Me.RCHIVDeclined.StartDate = New Date(CType(0, Long))
        Me.RCHIVDeclined.TabIndex = 1
        Me.RCHIVDeclined.Units = Nothing
        Me.RCHIVDeclined.Value = CType(0, Short)
        Me.RCHIVDeclined.Visibility = True
        Me.RCHIVDeclined.vText = ""
        Me.RCHIVDeclined.vTextStatus = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.SubmitFrame15)
        Me.TabPage8.Controls.Add(Me.SubmitFrame14)
        Me.TabPage8.Controls.Add(Me.SubmitFrame13)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(615, 580)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Hep A and B Immunisation"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'SubmitFrame15
        '
        Me.SubmitFrame15.Controls.Add(Me.RCAllImmDec)
        Me.SubmitFrame15.Controls.Add(Me.RcCHepAB)
        Me.SubmitFrame15.Controls.Add(Me.Label31)
        Me.SubmitFrame15.Controls.Add(Me.GroupBox21)
        Me.SubmitFrame15.Controls.Add(Me.Label9)
        Me.SubmitFrame15.Controls.Add(Me.Label13)
        Me.SubmitFrame15.Controls.Add(Me.Label14)
        Me.SubmitFrame15.Controls.Add(Me.TextBox3)
        Me.SubmitFrame15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame15.Location = New System.Drawing.Point(16, 269)
        Me.SubmitFrame15.Name = "SubmitFrame15"
        Me.SubmitFrame15.Size = New System.Drawing.Size(581, 112)
        Me.SubmitFrame15.TabIndex = 16
        Me.SubmitFrame15.TabStop = False
        Me.SubmitFrame15.Text = "Combined Hep A + B immunisation"
        '
        'RCAllImmDec
        '
        Me.RCAllImmDec.BackColor = System.Drawing.Color.Transparent
        Me.RCAllImmDec.Caption = "No consent for any immunisations"
        Me.RCAllImmDec.Description = "No consent for any immunisations"
        Me.RCAllImmDec.Extension = ""
        Me.RCAllImmDec.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCAllImmDec.HiddenExt = ""
        Me.RCAllImmDec.LabelStatus = Nothing
        Me.RCAllImmDec.Location = New System.Drawing.Point(6, 27)
        Me.RCAllImmDec.Name = "RCAllImmDec"
        Me.RCAllImmDec.Priority = CType(2, Short)
        Me.RCAllImmDec.QualifierType = Nothing
        Me.RCAllImmDec.QualifierValue = Nothing
        Me.RCAllImmDec.RCtermID = "00eiI"
        Me.RCAllImmDec.RCtermIDE = "000000"
        Me.RCAllImmDec.ReadCode = "68N6."
        Me.RCAllImmDec.SetToolTip = Nothing
        Me.RCAllImmDec.Size = New System.Drawing.Size(240, 20)
        Me.RCAllImmDec.StartDate = New Date(CType(0, Long))
        Me.RCAllImmDec.TabIndex = 19
        Me.RCAllImmDec.Units = Nothing
        Me.RCAllImmDec.Value = CType(0, Short)
        Me.RCAllImmDec.Visibility = True
        Me.RCAllImmDec.vText = ""
        Me.RCAllImmDec.vTextStatus = True
        '
        'RcCHepAB
        '
        Me.RcCHepAB.BackColor = System.Drawing.Color.Transparent
        Me.RcCHepAB.Caption = Nothing
        Me.RcCHepAB.Description = Nothing
        Me.RcCHepAB.Extension = Nothing
        Me.RcCHepAB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcCHepAB.HiddenExtension = Nothing
        Me.RcCHepAB.LabelStatus = Nothing
        Me.RcCHepAB.Location = New System.Drawing.Point(6, 74)
        Me.RcCHepAB.Name = "RcCHepAB"
        Me.RcCHepAB.Priority = CType(0, Short)
        Me.RcCHepAB.RCtermID = Nothing
        Me.RcCHepAB.RCtermIDE = Nothing
        Me.RcCHepAB.ReadCode = Nothing
        Me.RcCHepAB.SetToolTip = Nothing
        Me.RcCHepAB.Size = New System.Drawing.Size(240, 22)
        Me.RcCHepAB.StartDate = New Date(CType(0, Long))
        Me.RcCHepAB.TabIndex = 22
        Me.RcCHepAB.Tag = "Hep A and B combined immunisations"
        Me.RcCHepAB.Value = CType(0, Short)
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(386, 56)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(43, 14)
        Me.Label31.TabIndex = 18
        Me.Label31.Text = "Twinrix"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.RadioButton6)
        Me.GroupBox21.Location = New System.Drawing.Point(384, 66)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(37, 28)
        Me.GroupBox21.TabIndex = 17
        Me.GroupBox21.TabStop = False
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(11, 11)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton6.TabIndex = 1
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Tag = "Twinrix"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(386, 33)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 14)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Manufacturer:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(22, 58)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(77, 14)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "Immunisations:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(281, 58)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(54, 14)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "Batch No."
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(281, 75)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(63, 20)
        Me.TextBox3.TabIndex = 11
        '
        'SubmitFrame14
        '
        Me.SubmitFrame14.Controls.Add(Me.Label30)
        Me.SubmitFrame14.Controls.Add(Me.RcCHepB)
        Me.SubmitFrame14.Controls.Add(Me.GroupBox22)
        Me.SubmitFrame14.Controls.Add(Me.Label21)
        Me.SubmitFrame14.Controls.Add(Me.Label8)
        Me.SubmitFrame14.Controls.Add(Me.Label10)
        Me.SubmitFrame14.Controls.Add(Me.TextBox2)
        Me.SubmitFrame14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame14.Location = New System.Drawing.Point(16, 162)
        Me.SubmitFrame14.Name = "SubmitFrame14"
        Me.SubmitFrame14.Size = New System.Drawing.Size(581, 94)
        Me.SubmitFrame14.TabIndex = 15
        Me.SubmitFrame14.TabStop = False
        Me.SubmitFrame14.Text = "Hep B immunisation"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(387, 40)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(100, 14)
        Me.Label30.TabIndex = 18
        Me.Label30.Text = "Energix   HBvaxPro"
        '
        'RcCHepB
        '
        Me.RcCHepB.BackColor = System.Drawing.Color.Transparent
        Me.RcCHepB.Caption = Nothing
        Me.RcCHepB.Description = Nothing
        Me.RcCHepB.Extension = Nothing
        Me.RcCHepB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcCHepB.HiddenExtension = Nothing
        Me.RcCHepB.LabelStatus = Nothing
        Me.RcCHepB.Location = New System.Drawing.Point(6, 56)
        Me.RcCHepB.Name = "RcCHepB"
        Me.RcCHepB.Priority = CType(0, Short)
        Me.RcCHepB.RCtermID = Nothing
        Me.RcCHepB.RCtermIDE = Nothing
        Me.RcCHepB.ReadCode = Nothing
        Me.RcCHepB.SetToolTip = Nothing
        Me.RcCHepB.Size = New System.Drawing.Size(240, 22)
        Me.RcCHepB.StartDate = New Date(CType(0, Long))
        Me.RcCHepB.TabIndex = 23
        Me.RcCHepB.Tag = "Hep B immunisations"
        Me.RcCHepB.Value = CType(0, Short)
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.RadioButton5)
        Me.GroupBox22.Controls.Add(Me.RadioButton4)
        Me.GroupBox22.Location = New System.Drawing.Point(384, 49)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(100, 28)
        Me.GroupBox22.TabIndex = 17
        Me.GroupBox22.TabStop = False
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(71, 11)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton5.TabIndex = 2
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Tag = "HBvaxPro"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(22, 11)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton4.TabIndex = 1
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Tag = "Energix"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(386, 15)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(75, 14)
        Me.Label21.TabIndex = 16
        Me.Label21.Text = "Manufacturer:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(22, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(77, 14)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Immunisations:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(281, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(54, 14)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Batch No."
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(281, 57)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(63, 20)
        Me.TextBox2.TabIndex = 11
        '
        'SubmitFrame13
        '
        Me.SubmitFrame13.Controls.Add(Me.RcCHepA)
        Me.SubmitFrame13.Controls.Add(Me.RCHepCNotInd)
        Me.SubmitFrame13.Controls.Add(Me.Label29)
        Me.SubmitFrame13.Controls.Add(Me.GroupBox23)
        Me.SubmitFrame13.Controls.Add(Me.Label19)
        Me.SubmitFrame13.Controls.Add(Me.Label18)
        Me.SubmitFrame13.Controls.Add(Me.Label16)
        Me.SubmitFrame13.Controls.Add(Me.TextBox1)
        Me.SubmitFrame13.Controls.Add(Me.RCHepAImmDec)
        Me.SubmitFrame13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame13.Location = New System.Drawing.Point(16, 16)
        Me.SubmitFrame13.Name = "SubmitFrame13"
        Me.SubmitFrame13.Size = New System.Drawing.Size(581, 134)
        Me.SubmitFrame13.TabIndex = 14
        Me.SubmitFrame13.TabStop = False
        Me.SubmitFrame13.Text = "Hep A immunisation"
        '
        'RcCHepA
        '
        Me.RcCHepA.BackColor = System.Drawing.Color.Transparent
        Me.RcCHepA.Caption = Nothing
        Me.RcCHepA.Description = Nothing
        Me.RcCHepA.Extension = Nothing
        Me.RcCHepA.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcCHepA.HiddenExtension = Nothing
        Me.RcCHepA.LabelStatus = Nothing
        Me.RcCHepA.Location = New System.Drawing.Point(6, 97)
        Me.RcCHepA.Name = "RcCHepA"
        Me.RcCHepA.Priority = CType(0, Short)
        Me.RcCHepA.RCtermID = Nothing
        Me.RcCHepA.RCtermIDE = Nothing
        Me.RcCHepA.ReadCode = Nothing
        Me.RcCHepA.SetToolTip = Nothing
        Me.RcCHepA.Size = New System.Drawing.Size(240, 22)
        Me.RcCHepA.StartDate = New Date(CType(0, Long))
        Me.RcCHepA.TabIndex = 21
        Me.RcCHepA.Tag = "Hep A immunisations"
        Me.RcCHepA.Value = CType(0, Short)
        '
        'RCHepCNotInd
        '
        Me.RCHepCNotInd.BackColor = System.Drawing.Color.Transparent
        Me.RCHepCNotInd.Caption = "Hep A immunisation not indicated"
        Me.RCHepCNotInd.Description = Nothing
        Me.RCHepCNotInd.Extension = ""
        Me.RCHepCNotInd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHepCNotInd.HiddenExt = "Hep A immunisation not indicated"
        Me.RCHepCNotInd.LabelStatus = Nothing
        Me.RCHepCNotInd.Location = New System.Drawing.Point(290, 25)
        Me.RCHepCNotInd.Name = "RCHepCNotInd"
        Me.RCHepCNotInd.Priority = CType(2, Short)
        Me.RCHepCNotInd.QualifierType = Nothing
        Me.RCHepCNotInd.QualifierValue = Nothing
        Me.RCHepCNotInd.RCtermID = "00taR"
        Me.RCHepCNotInd.RCtermIDE = "000000"
        Me.RCHepCNotInd.ReadCode = "ZV647"
        Me.RCHepCNotInd.SetToolTip = Nothing
        Me.RCHepCNotInd.Size = New System.Drawing.Size(240, 20)
        Me.RCHepCNotInd.StartDate = New Date(CType(0, Long))
        Me.RCHepCNotInd.TabIndex = 19
        Me.RCHepCNotInd.Units = Nothing
        Me.RCHepCNotInd.Value = CType(0, Short)
        Me.RCHepCNotInd.Visibility = True
        Me.RCHepCNotInd.vText = ""
        Me.RCHepCNotInd.vTextStatus = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(387, 82)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(159, 14)
        Me.Label29.TabIndex = 17
        Me.Label29.Text = "Avaxim     Epaxal   Havrix Mono"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.RadioButton3)
        Me.GroupBox23.Controls.Add(Me.RadioButton2)
        Me.GroupBox23.Controls.Add(Me.RadioButton1)
        Me.GroupBox23.Location = New System.Drawing.Point(385, 91)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(145, 28)
        Me.GroupBox23.TabIndex = 16
        Me.GroupBox23.TabStop = False
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(112, 11)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Tag = "Havrix Mono"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(65, 11)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Tag = "Epaxal"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(17, 11)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Tag = "Avaxim"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(22, 82)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(77, 14)
        Me.Label19.TabIndex = 14
        Me.Label19.Text = "Immunisations:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(387, 58)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(75, 14)
        Me.Label18.TabIndex = 13
        Me.Label18.Text = "Manufacturer:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(281, 82)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(54, 14)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "Batch No."
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(281, 99)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(63, 20)
        Me.TextBox1.TabIndex = 11
        '
        'RCHepAImmDec
        '
        Me.RCHepAImmDec.BackColor = System.Drawing.Color.Transparent
        Me.RCHepAImmDec.Caption = "Hep A immmunisation declined"
        Me.RCHepAImmDec.Description = "Hep A immunisation declined"
        Me.RCHepAImmDec.Extension = ""
        Me.RCHepAImmDec.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHepAImmDec.HiddenExt = ""
        Me.RCHepAImmDec.LabelStatus = Nothing
        Me.RCHepAImmDec.Location = New System.Drawing.Point(6, 25)
        Me.RCHepAImmDec.Name = "RCHepAImmDec"
        Me.RCHepAImmDec.Priority = CType(2, Short)
        Me.RCHepAImmDec.QualifierType = Nothing
        Me.RCHepAImmDec.QualifierValue = Nothing
        Me.RCHepAImmDec.RCtermID = "YaoMk"
        Me.RCHepAImmDec.RCtermIDE = "000000"
        Me.RCHepAImmDec.ReadCode = "8I3q."
        Me.RCHepAImmDec.SetToolTip = Nothing
        Me.RCHepAImmDec.Size = New System.Drawing.Size(240, 20)
        Me.RCHepAImmDec.StartDate = New Date(CType(0, Long))
        Me.RCHepAImmDec.TabIndex = 9
        Me.RCHepAImmDec.Units = Nothing
        Me.RCHepAImmDec.Value = CType(0, Short)
        Me.RCHepAImmDec.Visibility = True
        Me.RCHepAImmDec.vText = ""
        Me.RCHepAImmDec.vTextStatus = True
        '
        'HistGridX
        '
        Me.HistGridX.AllowUserToAddRows = False
        Me.HistGridX.AllowUserToDeleteRows = False
        Me.HistGridX.AllowUserToResizeRows = False
        Me.HistGridX.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HistGridX.ColumnHeadersVisible = False
        Me.HistGridX.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.image, Me.two, Me.three, Me.four})
        Me.HistGridX.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.HistGridX.Location = New System.Drawing.Point(16, 16)
        Me.HistGridX.MultiSelect = False
        Me.HistGridX.Name = "HistGridX"
        Me.HistGridX.ReadOnly = True
        Me.HistGridX.RowHeadersVisible = False
        Me.HistGridX.RowTemplate.Height = 18
        Me.HistGridX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.HistGridX.Size = New System.Drawing.Size(582, 437)
        Me.HistGridX.TabIndex = 68
        '
        'image
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.NullValue = "System.Drawing.Bitmap"
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.image.DefaultCellStyle = DataGridViewCellStyle1
        Me.image.FillWeight = 75.0!
        Me.image.HeaderText = ""
        Me.image.Image = My.Resources.Resources._14x14__2_
        Me.image.Name = "image"
        Me.image.ReadOnly = True
        Me.image.Width = 20
        '
        'two
        '
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.two.DefaultCellStyle = DataGridViewCellStyle2
        Me.two.HeaderText = "Data"
        Me.two.Name = "two"
        Me.two.ReadOnly = True
        Me.two.Width = 220
        '
        'three
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.three.DefaultCellStyle = DataGridViewCellStyle3
        Me.three.HeaderText = "Date"
        Me.three.Name = "three"
        Me.three.ReadOnly = True
        Me.three.Width = 70
        '
        'four
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.four.DefaultCellStyle = DataGridViewCellStyle4
        Me.four.HeaderText = "Comments"
        Me.four.Name = "four"
        Me.four.ReadOnly = True
        Me.four.Width = 560
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RCMisuse)
        Me.GroupBox1.Controls.Add(Me.RCNonOpiate)
        Me.GroupBox1.Controls.Add(Me.RCOpiate)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(582, 95)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Diagnosis"
        '
        'RCMisuse
        '
        Me.RCMisuse.BackColor = System.Drawing.Color.Transparent
        Me.RCMisuse.Caption = "Misuse of drugs NOS - Recreational or non dependent use"
        Me.RCMisuse.Description = "Misuse of drugs NOS"
        Me.RCMisuse.Extension = Nothing
        Me.RCMisuse.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCMisuse.HiddenExt = "Recreational or non dependent"
        Me.RCMisuse.LabelStatus = Nothing
        Me.RCMisuse.Location = New System.Drawing.Point(6, 61)
        Me.RCMisuse.Name = "RCMisuse"
        Me.RCMisuse.Priority = CType(2, Short)
        Me.RCMisuse.QualifierType = Nothing
        Me.RCMisuse.QualifierValue = Nothing
        Me.RCMisuse.RCtermID = "00kXV"
        Me.RCMisuse.RCtermIDE = "000000"
        Me.RCMisuse.ReadCode = "E25z."
        Me.RCMisuse.SetToolTip = Nothing
        Me.RCMisuse.Size = New System.Drawing.Size(345, 20)
        Me.RCMisuse.StartDate = New Date(CType(0, Long))
        Me.RCMisuse.TabIndex = 2
        Me.RCMisuse.Units = Nothing
        Me.RCMisuse.Value = CType(0, Short)
        Me.RCMisuse.Visibility = True
        Me.RCMisuse.vText = ""
        Me.RCMisuse.vTextStatus = True
        '
        'RCNonOpiate
        '
        Me.RCNonOpiate.BackColor = System.Drawing.Color.Transparent
        Me.RCNonOpiate.Caption = "Non opiate drug dependence"
        Me.RCNonOpiate.Description = "Other drug dependence NOS"
        Me.RCNonOpiate.Extension = Nothing
        Me.RCNonOpiate.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCNonOpiate.HiddenExt = "Non opiate drug dependence"
        Me.RCNonOpiate.LabelStatus = Nothing
        Me.RCNonOpiate.Location = New System.Drawing.Point(242, 26)
        Me.RCNonOpiate.Name = "RCNonOpiate"
        Me.RCNonOpiate.Priority = CType(2, Short)
        Me.RCNonOpiate.QualifierType = Nothing
        Me.RCNonOpiate.QualifierValue = Nothing
        Me.RCNonOpiate.RCtermID = "00kWA"
        Me.RCNonOpiate.RCtermIDE = "000000"
        Me.RCNonOpiate.ReadCode = "E247z"
        Me.RCNonOpiate.SetToolTip = Nothing
        Me.RCNonOpiate.Size = New System.Drawing.Size(206, 20)
        Me.RCNonOpiate.StartDate = New Date(CType(0, Long))
        Me.RCNonOpiate.TabIndex = 1
        Me.RCNonOpiate.Units = Nothing
        Me.RCNonOpiate.Value = CType(0, Short)
        Me.RCNonOpiate.Visibility = True
        Me.RCNonOpiate.vText = ""
        Me.RCNonOpiate.vTextStatus = True
        '
        'RCOpiate
        '
        Me.RCOpiate.BackColor = System.Drawing.Color.Transparent
        Me.RCOpiate.Caption = "Opiate drug dependence"
        Me.RCOpiate.Description = "Drug dependence"
        Me.RCOpiate.Extension = Nothing
        Me.RCOpiate.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCOpiate.HiddenExt = ""
        Me.RCOpiate.LabelStatus = Nothing
        Me.RCOpiate.Location = New System.Drawing.Point(6, 26)
        Me.RCOpiate.Name = "RCOpiate"
        Me.RCOpiate.Priority = CType(2, Short)
        Me.RCOpiate.QualifierType = Nothing
        Me.RCOpiate.QualifierValue = Nothing
        Me.RCOpiate.RCtermID = "00kVO"
        Me.RCOpiate.RCtermIDE = "000000"
        Me.RCOpiate.ReadCode = "E24.."
        Me.RCOpiate.SetToolTip = Nothing
        Me.RCOpiate.Size = New System.Drawing.Size(206, 20)
        Me.RCOpiate.StartDate = New Date(CType(0, Long))
        Me.RCOpiate.TabIndex = 0
        Me.RCOpiate.Units = Nothing
        Me.RCOpiate.Value = CType(0, Short)
        Me.RCOpiate.Visibility = True
        Me.RCOpiate.vText = ""
        Me.RCOpiate.vTextStatus = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.RCSMR)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(16, 125)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(582, 123)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "SMR"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(304, 94)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(95, 14)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "Assessment date:"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(404, 91)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(125, 20)
        Me.DateTimePicker2.TabIndex = 16
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 23)
        Me.Label1.MaximumSize = New System.Drawing.Size(550, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(546, 56)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'RCSMR
        '
        Me.RCSMR.BackColor = System.Drawing.Color.Transparent
        Me.RCSMR.Caption = "Drug addiction notification (SMR 25)"
        Me.RCSMR.Description = "Drug addiction notification"
        Me.RCSMR.Extension = Nothing
        Me.RCSMR.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSMR.HiddenExt = ""
        Me.RCSMR.LabelStatus = Nothing
        Me.RCSMR.Location = New System.Drawing.Point(6, 91)
        Me.RCSMR.Name = "RCSMR"
        Me.RCSMR.Priority = CType(2, Short)
        Me.RCSMR.QualifierType = Nothing
        Me.RCSMR.QualifierValue = Nothing
        Me.RCSMR.RCtermID = "00iRk"
        Me.RCSMR.RCtermIDE = "000000"
        Me.RCSMR.ReadCode = "9G2.."
        Me.RCSMR.SetToolTip = Nothing
        Me.RCSMR.Size = New System.Drawing.Size(278, 20)
        Me.RCSMR.StartDate = New Date(CType(0, Long))
        Me.RCSMR.TabIndex = 0
        Me.RCSMR.Units = Nothing
        Me.RCSMR.Value = CType(0, Short)
        Me.RCSMR.Visibility = True
        Me.RCSMR.vText = ""
        Me.RCSMR.vTextStatus = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RCOffES)
        Me.GroupBox3.Controls.Add(Me.RCOnES)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(16, 262)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(582, 84)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Enhanced Service - If the patient is being actively treated for drug misuse, plea" & _
            "se include them in the E.S."
        '
        'RCOffES
        '
        Me.RCOffES.BackColor = System.Drawing.Color.Transparent
        Me.RCOffES.Caption = "Drug misuse - enhanced service completed"
        Me.RCOffES.Description = "Drug misuse - enhanced services complet"
        Me.RCOffES.Extension = Nothing
        Me.RCOffES.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCOffES.HiddenExt = ""
        Me.RCOffES.LabelStatus = Nothing
        Me.RCOffES.Location = New System.Drawing.Point(6, 51)
        Me.RCOffES.Name = "RCOffES"
        Me.RCOffES.Priority = CType(2, Short)
        Me.RCOffES.QualifierType = Nothing
        Me.RCOffES.QualifierValue = Nothing
        Me.RCOffES.RCtermID = "YanOV"
        Me.RCOffES.RCtermIDE = "000000"
        Me.RCOffES.ReadCode = "9k50."
        Me.RCOffES.SetToolTip = Nothing
        Me.RCOffES.Size = New System.Drawing.Size(278, 20)
        Me.RCOffES.StartDate = New Date(CType(0, Long))
        Me.RCOffES.TabIndex = 2
        Me.RCOffES.Units = Nothing
        Me.RCOffES.Value = CType(0, Short)
        Me.RCOffES.Visibility = True
        Me.RCOffES.vText = ""
        Me.RCOffES.vTextStatus = True
        '
        'RCOnES
        '
        Me.RCOnES.BackColor = System.Drawing.Color.Transparent
        Me.RCOnES.Caption = "Drug misuse - enhanced service commenced"
        Me.RCOnES.Description = "Drug misuse - enhanced services admin"
        Me.RCOnES.Extension = Nothing
        Me.RCOnES.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCOnES.HiddenExt = ""
        Me.RCOnES.LabelStatus = Nothing
        Me.RCOnES.Location = New System.Drawing.Point(6, 25)
        Me.RCOnES.Name = "RCOnES"
        Me.RCOnES.Priority = CType(2, Short)
        Me.RCOnES.QualifierType = Nothing
        Me.RCOnES.QualifierValue = Nothing
        Me.RCOnES.RCtermID = "YanNi"
        Me.RCOnES.RCtermIDE = "000000"
        Me.RCOnES.ReadCode = "9k5.."
        Me.RCOnES.SetToolTip = Nothing
        Me.RCOnES.Size = New System.Drawing.Size(278, 20)
        Me.RCOnES.StartDate = New Date(CType(0, Long))
        Me.RCOnES.TabIndex = 0
        Me.RCOnES.Units = Nothing
        Me.RCOnES.Value = CType(0, Short)
        Me.RCOnES.Visibility = True
        Me.RCOnES.vText = ""
        Me.RCOnES.vTextStatus = True
        '
        'Histgrid
        '
        Me.Histgrid.AllowUserToAddRows = False
        Me.Histgrid.AllowUserToDeleteRows = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Histgrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.Histgrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Histgrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StartDate, Me.Description, Me.Comments})
        Me.Histgrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.Histgrid.Location = New System.Drawing.Point(16, 16)
        Me.Histgrid.MultiSelect = False
        Me.Histgrid.Name = "Histgrid"
        Me.Histgrid.ReadOnly = True
        Me.Histgrid.RowTemplate.Height = 18
        Me.Histgrid.ShowEditingIcon = False
        Me.Histgrid.Size = New System.Drawing.Size(584, 329)
        Me.Histgrid.TabIndex = 57
        '
        'StartDate
        '
        DataGridViewCellStyle6.Format = "d"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.StartDate.DefaultCellStyle = DataGridViewCellStyle6
        Me.StartDate.HeaderText = "Date"
        Me.StartDate.Name = "StartDate"
        Me.StartDate.ReadOnly = True
        Me.StartDate.Width = 75
        '
        'Description
        '
        Me.Description.HeaderText = "Description"
        Me.Description.Name = "Description"
        Me.Description.ReadOnly = True
        Me.Description.Width = 275
        '
        'Comments
        '
        Me.Comments.HeaderText = "Comments"
        Me.Comments.Name = "Comments"
        Me.Comments.ReadOnly = True
        Me.Comments.Width = 600
        '
        'FrmDrugMisuse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(831, 653)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "FrmDrugMisuse"
        Me.Text = "Drug Misuse"
        CType(Me.Combo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Combo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Frame1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.SubmitFrame15.ResumeLayout(False)
        Me.SubmitFrame15.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.SubmitFrame14.ResumeLayout(False)
        Me.SubmitFrame14.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.SubmitFrame13.ResumeLayout(False)
        Me.SubmitFrame13.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        CType(Me.HistGridX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.Histgrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
