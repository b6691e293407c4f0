Partial Class FrmLearningDis
    Inherits TalrivikDC.FrmBlank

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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLearningDis))
        Me.HistGridX = New System.Windows.Forms.DataGridView()
        Me.image = New System.Windows.Forms.DataGridViewImageColumn()
        Me.two = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.three = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.four = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.LblLiving = New System.Windows.Forms.Label()
        Me.RCLiving = New TalrivikDC.RCvalue()
        Me.RCRelatives = New TalrivikDC.RCvalue()
        Me.RCOther = New TalrivikDC.RCvalue()
        Me.RCShelter = New TalrivikDC.RCvalue()
        Me.RCRough = New TalrivikDC.RCvalue()
        Me.RCBedsitter = New TalrivikDC.RCvalue()
        Me.RCHostel = New TalrivikDC.RCvalue()
        Me.RCHospital = New TalrivikDC.RCvalue()
        Me.RCNursing = New TalrivikDC.RCvalue()
        Me.RCSheltered = New TalrivikDC.RCvalue()
        Me.RCLodgings = New TalrivikDC.RCvalue()
        Me.RCNoHelp = New TalrivikDC.RCvalue()
        Me.RCBnB = New TalrivikDC.RCvalue()
        Me.RCHelp = New TalrivikDC.RCvalue()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.RCSupport = New TalrivikDC.RCvalue()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.LblCarerDet = New System.Windows.Forms.Label()
        Me.RCCarer = New TalrivikDC.RCvalue()
        Me.TxtCarer = New System.Windows.Forms.TextBox()
        Me.RCCarerDetails = New TalrivikDC.RCvalue()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LblNOKDet = New System.Windows.Forms.Label()
        Me.ListNOK = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtNOK = New System.Windows.Forms.TextBox()
        Me.RCNOK = New TalrivikDC.RCvalue()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.RCIncapacity = New TalrivikDC.RCvalue()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.HistGrid1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Histgrid = New System.Windows.Forms.DataGridView()
        Me.StartDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Comments = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LblNOK = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LblCarer = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RCRegister = New TalrivikDC.RCvalue()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.LblSeverity = New System.Windows.Forms.Label()
        Me.RCSeverity = New TalrivikDC.RCvalue()
        Me.RCProfound = New TalrivikDC.RCvalue()
        Me.RCModerate = New TalrivikDC.RCvalue()
        Me.RCSevere = New TalrivikDC.RCvalue()
        Me.RCMild = New TalrivikDC.RCvalue()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.RCCatch22 = New TalrivikDC.RCvalue()
        Me.RCPrader = New TalrivikDC.RCvalue()
        Me.RCFragileX = New TalrivikDC.RCvalue()
        Me.RCAmino = New TalrivikDC.RCvalue()
        Me.RCMucopoly = New TalrivikDC.RCvalue()
        Me.RCVonReckl = New TalrivikDC.RCvalue()
        Me.RCTurners = New TalrivikDC.RCvalue()
        Me.RCMuscularD = New TalrivikDC.RCvalue()
        Me.RCTuberous = New TalrivikDC.RCvalue()
        Me.RCPhenyl = New TalrivikDC.RCvalue()
        Me.RCDowns = New TalrivikDC.RCvalue()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.RCLowWeight = New TalrivikDC.RCvalue()
        Me.RCCerebral = New TalrivikDC.RCvalue()
        Me.RCAsphyxia = New TalrivikDC.RCvalue()
        Me.BtnBack = New System.Windows.Forms.Button()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.RCAutism = New TalrivikDC.RCvalue()
        Me.RCRetardation = New TalrivikDC.RCvalue()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.RCIntracranial = New TalrivikDC.RCvalue()
        Me.RCLead = New TalrivikDC.RCvalue()
        Me.RCEncephalitis = New TalrivikDC.RCvalue()
        Me.RCPerinatal = New TalrivikDC.RCvalue()
        Me.RCBacterialMen = New TalrivikDC.RCvalue()
        Me.RCMeningitis = New TalrivikDC.RCvalue()
        Me.RCBatteredBaby = New TalrivikDC.RCvalue()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.RCMicrocephalus = New TalrivikDC.RCvalue()
        Me.RCToxo = New TalrivikDC.RCvalue()
        Me.RCValporate = New TalrivikDC.RCvalue()
        Me.RCCytomegalo = New TalrivikDC.RCvalue()
        Me.RCFetalAlcohol = New TalrivikDC.RCvalue()
        Me.RCRubella = New TalrivikDC.RCvalue()
        Me.BtnDiagnosis = New System.Windows.Forms.Button()
        Me.RCDiagnosis = New TalrivikDC.RCvalue()
        Me.LblDiagnosis = New System.Windows.Forms.Label()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.GroupMammography = New System.Windows.Forms.GroupBox()
        Me.RcCMammography = New TalrivikDC.RcCombo()
        Me.LblMammography = New System.Windows.Forms.Label()
        Me.RCMammography = New TalrivikDC.RCvalue()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RCMammDone = New TalrivikDC.RCvalue()
        Me.GroupCervical = New System.Windows.Forms.GroupBox()
        Me.RcCCervical = New TalrivikDC.RcCombo()
        Me.LblCervical = New System.Windows.Forms.Label()
        Me.RCCervical = New TalrivikDC.RCvalue()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RCCervDone = New TalrivikDC.RCvalue()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.LblImmunisations = New System.Windows.Forms.Label()
        Me.RCImmunisations = New TalrivikDC.RCvalue()
        Me.RCImmNotDone = New TalrivikDC.RCvalue()
        Me.RCImmdone = New TalrivikDC.RCvalue()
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
        CType(Me.HistGridX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.HistGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.Histgrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupMammography.SuspendLayout()
        Me.GroupCervical.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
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
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage10, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage9, 0)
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
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.HistGridX)
        Me.TabPage1.Controls.SetChildIndex(Me.LblDefault, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.HistGridX, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.GroupBox3, 0)
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Text = "Disability Register and Severity"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.LblDiagnosis)
        Me.TabPage3.Controls.Add(Me.RCDiagnosis)
        Me.TabPage3.Controls.Add(Me.BtnDiagnosis)
        Me.TabPage3.Controls.Add(Me.GroupBox8)
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        Me.TabPage3.Text = "Common Diagnosis"
        Me.TabPage3.Controls.SetChildIndex(Me.GroupBox6, 0)
        Me.TabPage3.Controls.SetChildIndex(Me.GroupBox7, 0)
        Me.TabPage3.Controls.SetChildIndex(Me.GroupBox8, 0)
        Me.TabPage3.Controls.SetChildIndex(Me.BtnDiagnosis, 0)
        Me.TabPage3.Controls.SetChildIndex(Me.RCDiagnosis, 0)
        Me.TabPage3.Controls.SetChildIndex(Me.LblDiagnosis, 0)
        '
        'CBoxClinician
        '
        Me.CBoxClinician.Size = New System.Drawing.Size(157, 22)
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(16, 274)
        '
        'CBoxConsult
        '
        Me.CBoxConsult.Size = New System.Drawing.Size(157, 22)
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
        Me.HistGridX.Size = New System.Drawing.Size(582, 237)
        Me.HistGridX.TabIndex = 87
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
        Me.image.Image = Global.hi_learning_dis.My.Resources.Resources._14x14__2_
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
        Me.two.Width = 180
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
        Me.four.Width = 600
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox12)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(615, 580)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Living Arrangements"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.LblLiving)
        Me.GroupBox12.Controls.Add(Me.RCLiving)
        Me.GroupBox12.Controls.Add(Me.RCRelatives)
        Me.GroupBox12.Controls.Add(Me.RCOther)
        Me.GroupBox12.Controls.Add(Me.RCShelter)
        Me.GroupBox12.Controls.Add(Me.RCRough)
        Me.GroupBox12.Controls.Add(Me.RCBedsitter)
        Me.GroupBox12.Controls.Add(Me.RCHostel)
        Me.GroupBox12.Controls.Add(Me.RCHospital)
        Me.GroupBox12.Controls.Add(Me.RCNursing)
        Me.GroupBox12.Controls.Add(Me.RCSheltered)
        Me.GroupBox12.Controls.Add(Me.RCLodgings)
        Me.GroupBox12.Controls.Add(Me.RCNoHelp)
        Me.GroupBox12.Controls.Add(Me.RCBnB)
        Me.GroupBox12.Controls.Add(Me.RCHelp)
        Me.GroupBox12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox12.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(582, 218)
        Me.GroupBox12.TabIndex = 57
        Me.GroupBox12.TabStop = False
        '
        'LblLiving
        '
        Me.LblLiving.AutoSize = True
        Me.LblLiving.Location = New System.Drawing.Point(22, 13)
        Me.LblLiving.Name = "LblLiving"
        Me.LblLiving.Size = New System.Drawing.Size(176, 14)
        Me.LblLiving.TabIndex = 61
        Me.LblLiving.Text = "Please record one of the following:"
        '
        'RCLiving
        '
        Me.RCLiving.BackColor = System.Drawing.Color.Transparent
        Me.RCLiving.Caption = "Living arrangements"
        Me.RCLiving.Description = Nothing
        Me.RCLiving.Extension = Nothing
        Me.RCLiving.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCLiving.HiddenExt = ""
        Me.RCLiving.LabelStatus = Nothing
        Me.RCLiving.Location = New System.Drawing.Point(6, 11)
        Me.RCLiving.Name = "RCLiving"
        Me.RCLiving.Priority = CType(0, Short)
        Me.RCLiving.QualifierType = Nothing
        Me.RCLiving.QualifierValue = Nothing
        Me.RCLiving.RCtermID = "000000"
        Me.RCLiving.RCtermIDE = "000000"
        Me.RCLiving.ReadCode = "9N4Z."
        Me.RCLiving.SetToolTip = Nothing
        Me.RCLiving.Size = New System.Drawing.Size(53, 20)
        Me.RCLiving.StartDate = New Date(CType(0, Long))
        Me.RCLiving.TabIndex = 60
        Me.RCLiving.Units = Nothing
        Me.RCLiving.Value = CType(0, Short)
        Me.RCLiving.Visibility = True
        Me.RCLiving.Visible = False
        Me.RCLiving.vText = ""
        Me.RCLiving.vTextStatus = True
        '
        'RCRelatives
        '
        Me.RCRelatives.BackColor = System.Drawing.Color.Transparent
        Me.RCRelatives.Caption = "Lives with relatives"
        Me.RCRelatives.Description = "Lives with relatives"
        Me.RCRelatives.Extension = Nothing
        Me.RCRelatives.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCRelatives.HiddenExt = ""
        Me.RCRelatives.LabelStatus = Nothing
        Me.RCRelatives.Location = New System.Drawing.Point(6, 187)
        Me.RCRelatives.Name = "RCRelatives"
        Me.RCRelatives.Priority = CType(2, Short)
        Me.RCRelatives.QualifierType = Nothing
        Me.RCRelatives.QualifierValue = Nothing
        Me.RCRelatives.RCtermID = "00cIA"
        Me.RCRelatives.RCtermIDE = "000000"
        Me.RCRelatives.ReadCode = "13FH."
        Me.RCRelatives.SetToolTip = Nothing
        Me.RCRelatives.Size = New System.Drawing.Size(230, 20)
        Me.RCRelatives.StartDate = New Date(CType(0, Long))
        Me.RCRelatives.TabIndex = 13
        Me.RCRelatives.Units = Nothing
        Me.RCRelatives.Value = CType(0, Short)
        Me.RCRelatives.Visibility = True
        Me.RCRelatives.vText = ""
        Me.RCRelatives.vTextStatus = True
        '
        'RCOther
        '
        Me.RCOther.BackColor = System.Drawing.Color.Transparent
        Me.RCOther.Caption = "Housing - other"
        Me.RCOther.Description = "Housing NOS"
        Me.RCOther.Extension = Nothing
        Me.RCOther.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCOther.HiddenExt = ""
        Me.RCOther.LabelStatus = Nothing
        Me.RCOther.Location = New System.Drawing.Point(324, 161)
        Me.RCOther.Name = "RCOther"
        Me.RCOther.Priority = CType(2, Short)
        Me.RCOther.QualifierType = Nothing
        Me.RCOther.QualifierValue = Nothing
        Me.RCOther.RCtermID = "00cIC"
        Me.RCOther.RCtermIDE = "000000"
        Me.RCOther.ReadCode = "13FZ."
        Me.RCOther.SetToolTip = Nothing
        Me.RCOther.Size = New System.Drawing.Size(230, 20)
        Me.RCOther.StartDate = New Date(CType(0, Long))
        Me.RCOther.TabIndex = 12
        Me.RCOther.Units = Nothing
        Me.RCOther.Value = CType(0, Short)
        Me.RCOther.Visibility = True
        Me.RCOther.vText = ""
        Me.RCOther.vTextStatus = True
        '
        'RCShelter
        '
        Me.RCShelter.BackColor = System.Drawing.Color.Transparent
        Me.RCShelter.Caption = "Sleeping in night shelter"
        Me.RCShelter.Description = "Sleeping in night shelter"
        Me.RCShelter.Extension = Nothing
        Me.RCShelter.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCShelter.HiddenExt = ""
        Me.RCShelter.LabelStatus = Nothing
        Me.RCShelter.Location = New System.Drawing.Point(324, 135)
        Me.RCShelter.Name = "RCShelter"
        Me.RCShelter.Priority = CType(2, Short)
        Me.RCShelter.QualifierType = Nothing
        Me.RCShelter.QualifierValue = Nothing
        Me.RCShelter.RCtermID = "YMEcC"
        Me.RCShelter.RCtermIDE = "000000"
        Me.RCShelter.ReadCode = "13FM."
        Me.RCShelter.SetToolTip = Nothing
        Me.RCShelter.Size = New System.Drawing.Size(230, 20)
        Me.RCShelter.StartDate = New Date(CType(0, Long))
        Me.RCShelter.TabIndex = 11
        Me.RCShelter.Units = Nothing
        Me.RCShelter.Value = CType(0, Short)
        Me.RCShelter.Visibility = True
        Me.RCShelter.vText = ""
        Me.RCShelter.vTextStatus = True
        '
        'RCRough
        '
        Me.RCRough.BackColor = System.Drawing.Color.Transparent
        Me.RCRough.Caption = "Living rough"
        Me.RCRough.Description = "Living rough"
        Me.RCRough.Extension = Nothing
        Me.RCRough.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCRough.HiddenExt = ""
        Me.RCRough.LabelStatus = Nothing
        Me.RCRough.Location = New System.Drawing.Point(324, 109)
        Me.RCRough.Name = "RCRough"
        Me.RCRough.Priority = CType(2, Short)
        Me.RCRough.QualifierType = Nothing
        Me.RCRough.QualifierValue = Nothing
        Me.RCRough.RCtermID = "YMEc8"
        Me.RCRough.RCtermIDE = "000000"
        Me.RCRough.ReadCode = "13FL."
        Me.RCRough.SetToolTip = Nothing
        Me.RCRough.Size = New System.Drawing.Size(230, 20)
        Me.RCRough.StartDate = New Date(CType(0, Long))
        Me.RCRough.TabIndex = 10
        Me.RCRough.Units = Nothing
        Me.RCRough.Value = CType(0, Short)
        Me.RCRough.Visibility = True
        Me.RCRough.vText = ""
        Me.RCRough.vTextStatus = True
        '
        'RCBedsitter
        '
        Me.RCBedsitter.BackColor = System.Drawing.Color.Transparent
        Me.RCBedsitter.Caption = "Living in bedsitter"
        Me.RCBedsitter.Description = "Living in bedsitter"
        Me.RCBedsitter.Extension = Nothing
        Me.RCBedsitter.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBedsitter.HiddenExt = ""
        Me.RCBedsitter.LabelStatus = Nothing
        Me.RCBedsitter.Location = New System.Drawing.Point(324, 83)
        Me.RCBedsitter.Name = "RCBedsitter"
        Me.RCBedsitter.Priority = CType(2, Short)
        Me.RCBedsitter.QualifierType = Nothing
        Me.RCBedsitter.QualifierValue = Nothing
        Me.RCBedsitter.RCtermID = "00cI0"
        Me.RCBedsitter.RCtermIDE = "000000"
        Me.RCBedsitter.ReadCode = "13FC."
        Me.RCBedsitter.SetToolTip = Nothing
        Me.RCBedsitter.Size = New System.Drawing.Size(230, 20)
        Me.RCBedsitter.StartDate = New Date(CType(0, Long))
        Me.RCBedsitter.TabIndex = 9
        Me.RCBedsitter.Units = Nothing
        Me.RCBedsitter.Value = CType(0, Short)
        Me.RCBedsitter.Visibility = True
        Me.RCBedsitter.vText = ""
        Me.RCBedsitter.vTextStatus = True
        '
        'RCHostel
        '
        Me.RCHostel.BackColor = System.Drawing.Color.Transparent
        Me.RCHostel.Caption = "Living in hostel"
        Me.RCHostel.Description = "Living in hostel"
        Me.RCHostel.Extension = Nothing
        Me.RCHostel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHostel.HiddenExt = ""
        Me.RCHostel.LabelStatus = Nothing
        Me.RCHostel.Location = New System.Drawing.Point(6, 161)
        Me.RCHostel.Name = "RCHostel"
        Me.RCHostel.Priority = CType(2, Short)
        Me.RCHostel.QualifierType = Nothing
        Me.RCHostel.QualifierValue = Nothing
        Me.RCHostel.RCtermID = "00cHx"
        Me.RCHostel.RCtermIDE = "000000"
        Me.RCHostel.ReadCode = "13F9."
        Me.RCHostel.SetToolTip = Nothing
        Me.RCHostel.Size = New System.Drawing.Size(230, 20)
        Me.RCHostel.StartDate = New Date(CType(0, Long))
        Me.RCHostel.TabIndex = 8
        Me.RCHostel.Units = Nothing
        Me.RCHostel.Value = CType(0, Short)
        Me.RCHostel.Visibility = True
        Me.RCHostel.vText = ""
        Me.RCHostel.vTextStatus = True
        '
        'RCHospital
        '
        Me.RCHospital.BackColor = System.Drawing.Color.Transparent
        Me.RCHospital.Caption = "Long stay hospital inpatient"
        Me.RCHospital.Description = "Long stay hospital inpatient"
        Me.RCHospital.Extension = Nothing
        Me.RCHospital.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHospital.HiddenExt = ""
        Me.RCHospital.LabelStatus = Nothing
        Me.RCHospital.Location = New System.Drawing.Point(6, 135)
        Me.RCHospital.Name = "RCHospital"
        Me.RCHospital.Priority = CType(2, Short)
        Me.RCHospital.QualifierType = Nothing
        Me.RCHospital.QualifierValue = Nothing
        Me.RCHospital.RCtermID = "00cHw"
        Me.RCHospital.RCtermIDE = "000000"
        Me.RCHospital.ReadCode = "13F81"
        Me.RCHospital.SetToolTip = Nothing
        Me.RCHospital.Size = New System.Drawing.Size(230, 20)
        Me.RCHospital.StartDate = New Date(CType(0, Long))
        Me.RCHospital.TabIndex = 7
        Me.RCHospital.Units = Nothing
        Me.RCHospital.Value = CType(0, Short)
        Me.RCHospital.Visibility = True
        Me.RCHospital.vText = ""
        Me.RCHospital.vTextStatus = True
        '
        'RCNursing
        '
        Me.RCNursing.BackColor = System.Drawing.Color.Transparent
        Me.RCNursing.Caption = "Lives in a nursing home"
        Me.RCNursing.Description = "Lives in a nursing home"
        Me.RCNursing.Extension = Nothing
        Me.RCNursing.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCNursing.HiddenExt = ""
        Me.RCNursing.LabelStatus = Nothing
        Me.RCNursing.Location = New System.Drawing.Point(6, 109)
        Me.RCNursing.Name = "RCNursing"
        Me.RCNursing.Priority = CType(2, Short)
        Me.RCNursing.QualifierType = Nothing
        Me.RCNursing.QualifierValue = Nothing
        Me.RCNursing.RCtermID = "00cHp"
        Me.RCNursing.RCtermIDE = "000000"
        Me.RCNursing.ReadCode = "13F61"
        Me.RCNursing.SetToolTip = Nothing
        Me.RCNursing.Size = New System.Drawing.Size(230, 20)
        Me.RCNursing.StartDate = New Date(CType(0, Long))
        Me.RCNursing.TabIndex = 6
        Me.RCNursing.Units = Nothing
        Me.RCNursing.Value = CType(0, Short)
        Me.RCNursing.Visibility = True
        Me.RCNursing.vText = ""
        Me.RCNursing.vTextStatus = True
        '
        'RCSheltered
        '
        Me.RCSheltered.BackColor = System.Drawing.Color.Transparent
        Me.RCSheltered.Caption = "Resident sheltered accommodation"
        Me.RCSheltered.Description = "Resident sheltered accommodation"
        Me.RCSheltered.Extension = Nothing
        Me.RCSheltered.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSheltered.HiddenExt = ""
        Me.RCSheltered.LabelStatus = Nothing
        Me.RCSheltered.Location = New System.Drawing.Point(6, 83)
        Me.RCSheltered.Name = "RCSheltered"
        Me.RCSheltered.Priority = CType(2, Short)
        Me.RCSheltered.QualifierType = Nothing
        Me.RCSheltered.QualifierValue = Nothing
        Me.RCSheltered.RCtermID = "00cHk"
        Me.RCSheltered.RCtermIDE = "000000"
        Me.RCSheltered.ReadCode = "13F40"
        Me.RCSheltered.SetToolTip = Nothing
        Me.RCSheltered.Size = New System.Drawing.Size(230, 20)
        Me.RCSheltered.StartDate = New Date(CType(0, Long))
        Me.RCSheltered.TabIndex = 5
        Me.RCSheltered.Units = Nothing
        Me.RCSheltered.Value = CType(0, Short)
        Me.RCSheltered.Visibility = True
        Me.RCSheltered.vText = ""
        Me.RCSheltered.vTextStatus = True
        '
        'RCLodgings
        '
        Me.RCLodgings.BackColor = System.Drawing.Color.Transparent
        Me.RCLodgings.Caption = "Living in lodgings"
        Me.RCLodgings.Description = "Living in lodgings"
        Me.RCLodgings.Extension = Nothing
        Me.RCLodgings.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCLodgings.HiddenExt = ""
        Me.RCLodgings.LabelStatus = Nothing
        Me.RCLodgings.Location = New System.Drawing.Point(324, 57)
        Me.RCLodgings.Name = "RCLodgings"
        Me.RCLodgings.Priority = CType(2, Short)
        Me.RCLodgings.QualifierType = Nothing
        Me.RCLodgings.QualifierValue = Nothing
        Me.RCLodgings.RCtermID = "00cHz"
        Me.RCLodgings.RCtermIDE = "000000"
        Me.RCLodgings.ReadCode = "13FB."
        Me.RCLodgings.SetToolTip = Nothing
        Me.RCLodgings.Size = New System.Drawing.Size(230, 20)
        Me.RCLodgings.StartDate = New Date(CType(0, Long))
        Me.RCLodgings.TabIndex = 4
        Me.RCLodgings.Units = Nothing
        Me.RCLodgings.Value = CType(0, Short)
        Me.RCLodgings.Visibility = True
        Me.RCLodgings.vText = ""
        Me.RCLodgings.vTextStatus = True
        '
        'RCNoHelp
        '
        Me.RCNoHelp.BackColor = System.Drawing.Color.Transparent
        Me.RCNoHelp.Caption = "Lives alone - no help available"
        Me.RCNoHelp.Description = "Lives alone - no help available"
        Me.RCNoHelp.Extension = Nothing
        Me.RCNoHelp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCNoHelp.HiddenExt = ""
        Me.RCNoHelp.LabelStatus = Nothing
        Me.RCNoHelp.Location = New System.Drawing.Point(6, 57)
        Me.RCNoHelp.Name = "RCNoHelp"
        Me.RCNoHelp.Priority = CType(2, Short)
        Me.RCNoHelp.QualifierType = Nothing
        Me.RCNoHelp.QualifierValue = Nothing
        Me.RCNoHelp.RCtermID = "00cHh"
        Me.RCNoHelp.RCtermIDE = "000000"
        Me.RCNoHelp.ReadCode = "13F3."
        Me.RCNoHelp.SetToolTip = Nothing
        Me.RCNoHelp.Size = New System.Drawing.Size(230, 20)
        Me.RCNoHelp.StartDate = New Date(CType(0, Long))
        Me.RCNoHelp.TabIndex = 3
        Me.RCNoHelp.Units = Nothing
        Me.RCNoHelp.Value = CType(0, Short)
        Me.RCNoHelp.Visibility = True
        Me.RCNoHelp.vText = ""
        Me.RCNoHelp.vTextStatus = True
        '
        'RCBnB
        '
        Me.RCBnB.BackColor = System.Drawing.Color.Transparent
        Me.RCBnB.Caption = "Living in B and B accommodation"
        Me.RCBnB.Description = "Living in B and B accommodation"
        Me.RCBnB.Extension = Nothing
        Me.RCBnB.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBnB.HiddenExt = ""
        Me.RCBnB.LabelStatus = Nothing
        Me.RCBnB.Location = New System.Drawing.Point(324, 31)
        Me.RCBnB.Name = "RCBnB"
        Me.RCBnB.Priority = CType(2, Short)
        Me.RCBnB.QualifierType = Nothing
        Me.RCBnB.QualifierValue = Nothing
        Me.RCBnB.RCtermID = "00cHy"
        Me.RCBnB.RCtermIDE = "000000"
        Me.RCBnB.ReadCode = "13FA."
        Me.RCBnB.SetToolTip = Nothing
        Me.RCBnB.Size = New System.Drawing.Size(230, 20)
        Me.RCBnB.StartDate = New Date(CType(0, Long))
        Me.RCBnB.TabIndex = 2
        Me.RCBnB.Units = Nothing
        Me.RCBnB.Value = CType(0, Short)
        Me.RCBnB.Visibility = True
        Me.RCBnB.vText = ""
        Me.RCBnB.vTextStatus = True
        '
        'RCHelp
        '
        Me.RCHelp.BackColor = System.Drawing.Color.Transparent
        Me.RCHelp.Caption = "Lives alone - help available"
        Me.RCHelp.Description = "Lives alone - help available"
        Me.RCHelp.Extension = Nothing
        Me.RCHelp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHelp.HiddenExt = ""
        Me.RCHelp.LabelStatus = Nothing
        Me.RCHelp.Location = New System.Drawing.Point(6, 31)
        Me.RCHelp.Name = "RCHelp"
        Me.RCHelp.Priority = CType(2, Short)
        Me.RCHelp.QualifierType = Nothing
        Me.RCHelp.QualifierValue = Nothing
        Me.RCHelp.RCtermID = "00cHg"
        Me.RCHelp.RCtermIDE = "000000"
        Me.RCHelp.ReadCode = "13F2."
        Me.RCHelp.SetToolTip = Nothing
        Me.RCHelp.Size = New System.Drawing.Size(230, 20)
        Me.RCHelp.StartDate = New Date(CType(0, Long))
        Me.RCHelp.TabIndex = 1
        Me.RCHelp.Units = Nothing
        Me.RCHelp.Value = CType(0, Short)
        Me.RCHelp.Visibility = True
        Me.RCHelp.vText = ""
        Me.RCHelp.vTextStatus = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox14)
        Me.TabPage5.Controls.Add(Me.GroupBox13)
        Me.TabPage5.Controls.Add(Me.GroupBox1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(615, 580)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "N.O.K. and Carer Details"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.RCSupport)
        Me.GroupBox14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox14.Location = New System.Drawing.Point(16, 344)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(582, 50)
        Me.GroupBox14.TabIndex = 2
        Me.GroupBox14.TabStop = False
        '
        'RCSupport
        '
        Me.RCSupport.BackColor = System.Drawing.Color.Transparent
        Me.RCSupport.Caption = "Special needs support"
        Me.RCSupport.Description = "Special needs support"
        Me.RCSupport.Extension = Nothing
        Me.RCSupport.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSupport.HiddenExt = ""
        Me.RCSupport.LabelStatus = Nothing
        Me.RCSupport.Location = New System.Drawing.Point(6, 20)
        Me.RCSupport.Name = "RCSupport"
        Me.RCSupport.Priority = CType(0, Short)
        Me.RCSupport.QualifierType = Nothing
        Me.RCSupport.QualifierValue = Nothing
        Me.RCSupport.RCtermID = "YajUC"
        Me.RCSupport.RCtermIDE = "000000"
        Me.RCSupport.ReadCode = "8O5.."
        Me.RCSupport.SetToolTip = Nothing
        Me.RCSupport.Size = New System.Drawing.Size(181, 20)
        Me.RCSupport.StartDate = New Date(CType(0, Long))
        Me.RCSupport.TabIndex = 2
        Me.RCSupport.Units = Nothing
        Me.RCSupport.Value = CType(0, Short)
        Me.RCSupport.Visibility = True
        Me.RCSupport.vText = ""
        Me.RCSupport.vTextStatus = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.LblCarerDet)
        Me.GroupBox13.Controls.Add(Me.RCCarer)
        Me.GroupBox13.Controls.Add(Me.TxtCarer)
        Me.GroupBox13.Controls.Add(Me.RCCarerDetails)
        Me.GroupBox13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox13.Location = New System.Drawing.Point(16, 180)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(582, 154)
        Me.GroupBox13.TabIndex = 1
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Main Carer Details"
        '
        'LblCarerDet
        '
        Me.LblCarerDet.AutoSize = True
        Me.LblCarerDet.Location = New System.Drawing.Point(26, 21)
        Me.LblCarerDet.Name = "LblCarerDet"
        Me.LblCarerDet.Size = New System.Drawing.Size(180, 14)
        Me.LblCarerDet.TabIndex = 2
        Me.LblCarerDet.Text = "Enter main carer details (inc tel no.):"
        '
        'RCCarer
        '
        Me.RCCarer.BackColor = System.Drawing.Color.Transparent
        Me.RCCarer.Caption = "Has a carer"
        Me.RCCarer.Description = "Has a carer"
        Me.RCCarer.Extension = Nothing
        Me.RCCarer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCCarer.HiddenExt = ""
        Me.RCCarer.LabelStatus = Nothing
        Me.RCCarer.Location = New System.Drawing.Point(255, 38)
        Me.RCCarer.Name = "RCCarer"
        Me.RCCarer.Priority = CType(2, Short)
        Me.RCCarer.QualifierType = Nothing
        Me.RCCarer.QualifierValue = Nothing
        Me.RCCarer.RCtermID = "00tpS"
        Me.RCCarer.RCtermIDE = "000000"
        Me.RCCarer.ReadCode = "918F."
        Me.RCCarer.SetToolTip = Nothing
        Me.RCCarer.Size = New System.Drawing.Size(120, 20)
        Me.RCCarer.StartDate = New Date(CType(0, Long))
        Me.RCCarer.TabIndex = 3
        Me.RCCarer.Units = Nothing
        Me.RCCarer.Value = CType(0, Short)
        Me.RCCarer.Visibility = True
        Me.RCCarer.vText = ""
        Me.RCCarer.vTextStatus = True
        '
        'TxtCarer
        '
        Me.TxtCarer.Location = New System.Drawing.Point(25, 38)
        Me.TxtCarer.Multiline = True
        Me.TxtCarer.Name = "TxtCarer"
        Me.TxtCarer.Size = New System.Drawing.Size(222, 100)
        Me.TxtCarer.TabIndex = 1
        '
        'RCCarerDetails
        '
        Me.RCCarerDetails.BackColor = System.Drawing.Color.Transparent
        Me.RCCarerDetails.Caption = "Carer details"
        Me.RCCarerDetails.Description = "Carer's details"
        Me.RCCarerDetails.Extension = Nothing
        Me.RCCarerDetails.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCCarerDetails.HiddenExt = ""
        Me.RCCarerDetails.LabelStatus = Nothing
        Me.RCCarerDetails.Location = New System.Drawing.Point(6, 38)
        Me.RCCarerDetails.Name = "RCCarerDetails"
        Me.RCCarerDetails.Priority = CType(2, Short)
        Me.RCCarerDetails.QualifierType = Nothing
        Me.RCCarerDetails.QualifierValue = Nothing
        Me.RCCarerDetails.RCtermID = "00iEA"
        Me.RCCarerDetails.RCtermIDE = "000000"
        Me.RCCarerDetails.ReadCode = "9180."
        Me.RCCarerDetails.SetToolTip = Nothing
        Me.RCCarerDetails.Size = New System.Drawing.Size(55, 20)
        Me.RCCarerDetails.StartDate = New Date(CType(0, Long))
        Me.RCCarerDetails.TabIndex = 0
        Me.RCCarerDetails.Units = Nothing
        Me.RCCarerDetails.Value = CType(0, Short)
        Me.RCCarerDetails.Visibility = True
        Me.RCCarerDetails.Visible = False
        Me.RCCarerDetails.vText = ""
        Me.RCCarerDetails.vTextStatus = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LblNOKDet)
        Me.GroupBox1.Controls.Add(Me.ListNOK)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TxtNOK)
        Me.GroupBox1.Controls.Add(Me.RCNOK)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(582, 154)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Next of Kin"
        '
        'LblNOKDet
        '
        Me.LblNOKDet.AutoSize = True
        Me.LblNOKDet.Location = New System.Drawing.Point(26, 21)
        Me.LblNOKDet.Name = "LblNOKDet"
        Me.LblNOKDet.Size = New System.Drawing.Size(151, 14)
        Me.LblNOKDet.TabIndex = 2
        Me.LblNOKDet.Text = "Enter NOK details (inc tel no.):"
        '
        'ListNOK
        '
        Me.ListNOK.FormattingEnabled = True
        Me.ListNOK.ItemHeight = 14
        Me.ListNOK.Items.AddRange(New Object() {"Parent", "Sibling", "Other"})
        Me.ListNOK.Location = New System.Drawing.Point(268, 38)
        Me.ListNOK.Name = "ListNOK"
        Me.ListNOK.Size = New System.Drawing.Size(96, 46)
        Me.ListNOK.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(264, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 14)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Relationship:"
        '
        'TxtNOK
        '
        Me.TxtNOK.Location = New System.Drawing.Point(25, 38)
        Me.TxtNOK.Multiline = True
        Me.TxtNOK.Name = "TxtNOK"
        Me.TxtNOK.Size = New System.Drawing.Size(222, 100)
        Me.TxtNOK.TabIndex = 1
        '
        'RCNOK
        '
        Me.RCNOK.BackColor = System.Drawing.Color.Transparent
        Me.RCNOK.Caption = "N.O.K."
        Me.RCNOK.Description = "Patient's next of kin"
        Me.RCNOK.Extension = Nothing
        Me.RCNOK.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCNOK.HiddenExt = ""
        Me.RCNOK.LabelStatus = Nothing
        Me.RCNOK.Location = New System.Drawing.Point(6, 38)
        Me.RCNOK.Name = "RCNOK"
        Me.RCNOK.Priority = CType(2, Short)
        Me.RCNOK.QualifierType = Nothing
        Me.RCNOK.QualifierValue = Nothing
        Me.RCNOK.RCtermID = "00iEC"
        Me.RCNOK.RCtermIDE = "000000"
        Me.RCNOK.ReadCode = "9182."
        Me.RCNOK.SetToolTip = Nothing
        Me.RCNOK.Size = New System.Drawing.Size(55, 20)
        Me.RCNOK.StartDate = New Date(CType(0, Long))
        Me.RCNOK.TabIndex = 0
        Me.RCNOK.Units = Nothing
        Me.RCNOK.Value = CType(0, Short)
        Me.RCNOK.Visibility = True
        Me.RCNOK.Visible = False
        Me.RCNOK.vText = ""
        Me.RCNOK.vTextStatus = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox15)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(615, 580)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Incapacity Certification"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.RCIncapacity)
        Me.GroupBox15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox15.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(582, 50)
        Me.GroupBox15.TabIndex = 3
        Me.GroupBox15.TabStop = False
        '
        'RCIncapacity
        '
        Me.RCIncapacity.BackColor = System.Drawing.Color.Transparent
        Me.RCIncapacity.Caption = "Issue of Incapacity Certificate"
        Me.RCIncapacity.Description = "[V]Issue of incapacity certif."
        Me.RCIncapacity.Extension = Nothing
        Me.RCIncapacity.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCIncapacity.HiddenExt = ""
        Me.RCIncapacity.LabelStatus = Nothing
        Me.RCIncapacity.Location = New System.Drawing.Point(6, 20)
        Me.RCIncapacity.Name = "RCIncapacity"
        Me.RCIncapacity.Priority = CType(2, Short)
        Me.RCIncapacity.QualifierType = Nothing
        Me.RCIncapacity.QualifierValue = Nothing
        Me.RCIncapacity.RCtermID = "13tb8"
        Me.RCIncapacity.RCtermIDE = "000000"
        Me.RCIncapacity.ReadCode = "ZV680"
        Me.RCIncapacity.SetToolTip = Nothing
        Me.RCIncapacity.Size = New System.Drawing.Size(210, 20)
        Me.RCIncapacity.StartDate = New Date(CType(0, Long))
        Me.RCIncapacity.TabIndex = 2
        Me.RCIncapacity.Units = Nothing
        Me.RCIncapacity.Value = CType(0, Short)
        Me.RCIncapacity.Visibility = True
        Me.RCIncapacity.vText = ""
        Me.RCIncapacity.vTextStatus = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.HistGrid1)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(615, 580)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "High Priority History"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'HistGrid1
        '
        Me.HistGrid1.AllowUserToAddRows = False
        Me.HistGrid1.AllowUserToDeleteRows = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.HistGrid1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.HistGrid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HistGrid1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.HistGrid1.Location = New System.Drawing.Point(16, 16)
        Me.HistGrid1.Name = "HistGrid1"
        Me.HistGrid1.ReadOnly = True
        Me.HistGrid1.RowTemplate.Height = 18
        Me.HistGrid1.ShowEditingIcon = False
        Me.HistGrid1.Size = New System.Drawing.Size(584, 446)
        Me.HistGrid1.TabIndex = 92
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle6.Format = "d"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn1.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 75
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 275
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Comments"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 600
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Histgrid)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(615, 580)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "History"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Histgrid
        '
        Me.Histgrid.AllowUserToAddRows = False
        Me.Histgrid.AllowUserToDeleteRows = False
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Histgrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.Histgrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Histgrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StartDate, Me.Description, Me.Comments})
        Me.Histgrid.Location = New System.Drawing.Point(16, 16)
        Me.Histgrid.Name = "Histgrid"
        Me.Histgrid.ReadOnly = True
        Me.Histgrid.RowTemplate.Height = 18
        Me.Histgrid.ShowEditingIcon = False
        Me.Histgrid.Size = New System.Drawing.Size(584, 446)
        Me.Histgrid.TabIndex = 91
        '
        'StartDate
        '
        DataGridViewCellStyle8.Format = "d"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.StartDate.DefaultCellStyle = DataGridViewCellStyle8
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
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LblNOK)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(18, 265)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(187, 154)
        Me.GroupBox2.TabIndex = 93
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Next of kin details"
        '
        'LblNOK
        '
        Me.LblNOK.AutoSize = True
        Me.LblNOK.Location = New System.Drawing.Point(8, 23)
        Me.LblNOK.MaximumSize = New System.Drawing.Size(240, 100)
        Me.LblNOK.Name = "LblNOK"
        Me.LblNOK.Size = New System.Drawing.Size(19, 14)
        Me.LblNOK.TabIndex = 90
        Me.LblNOK.Text = "***"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LblCarer)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(249, 265)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(187, 154)
        Me.GroupBox3.TabIndex = 94
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Main carer details"
        '
        'LblCarer
        '
        Me.LblCarer.AutoSize = True
        Me.LblCarer.Location = New System.Drawing.Point(9, 23)
        Me.LblCarer.MaximumSize = New System.Drawing.Size(240, 100)
        Me.LblCarer.Name = "LblCarer"
        Me.LblCarer.Size = New System.Drawing.Size(19, 14)
        Me.LblCarer.TabIndex = 91
        Me.LblCarer.Text = "***"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RCRegister)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(582, 55)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Register"
        '
        'RCRegister
        '
        Me.RCRegister.BackColor = System.Drawing.Color.Transparent
        Me.RCRegister.Caption = "On learning disabilities register"
        Me.RCRegister.Description = "On learning disabilities register"
        Me.RCRegister.Extension = Nothing
        Me.RCRegister.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCRegister.HiddenExt = ""
        Me.RCRegister.LabelStatus = Nothing
        Me.RCRegister.Location = New System.Drawing.Point(6, 21)
        Me.RCRegister.Name = "RCRegister"
        Me.RCRegister.Priority = CType(2, Short)
        Me.RCRegister.QualifierType = Nothing
        Me.RCRegister.QualifierValue = Nothing
        Me.RCRegister.RCtermID = "Yanrb"
        Me.RCRegister.RCtermIDE = "000000"
        Me.RCRegister.ReadCode = "918e."
        Me.RCRegister.SetToolTip = Nothing
        Me.RCRegister.Size = New System.Drawing.Size(221, 20)
        Me.RCRegister.StartDate = New Date(CType(0, Long))
        Me.RCRegister.TabIndex = 0
        Me.RCRegister.Units = Nothing
        Me.RCRegister.Value = CType(0, Short)
        Me.RCRegister.Visibility = True
        Me.RCRegister.vText = ""
        Me.RCRegister.vTextStatus = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.LblSeverity)
        Me.GroupBox5.Controls.Add(Me.RCSeverity)
        Me.GroupBox5.Controls.Add(Me.RCProfound)
        Me.GroupBox5.Controls.Add(Me.RCModerate)
        Me.GroupBox5.Controls.Add(Me.RCSevere)
        Me.GroupBox5.Controls.Add(Me.RCMild)
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(16, 83)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(582, 97)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Severity of disablility"
        '
        'LblSeverity
        '
        Me.LblSeverity.AutoSize = True
        Me.LblSeverity.Location = New System.Drawing.Point(22, 19)
        Me.LblSeverity.Name = "LblSeverity"
        Me.LblSeverity.Size = New System.Drawing.Size(176, 14)
        Me.LblSeverity.TabIndex = 62
        Me.LblSeverity.Text = "Please record one of the following:"
        '
        'RCSeverity
        '
        Me.RCSeverity.BackColor = System.Drawing.Color.Transparent
        Me.RCSeverity.Caption = "Severity"
        Me.RCSeverity.Description = Nothing
        Me.RCSeverity.Extension = Nothing
        Me.RCSeverity.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSeverity.HiddenExt = ""
        Me.RCSeverity.LabelStatus = Nothing
        Me.RCSeverity.Location = New System.Drawing.Point(6, 17)
        Me.RCSeverity.Name = "RCSeverity"
        Me.RCSeverity.Priority = CType(0, Short)
        Me.RCSeverity.QualifierType = Nothing
        Me.RCSeverity.QualifierValue = Nothing
        Me.RCSeverity.RCtermID = "000000"
        Me.RCSeverity.RCtermIDE = "000000"
        Me.RCSeverity.ReadCode = "9N4Z."
        Me.RCSeverity.SetToolTip = Nothing
        Me.RCSeverity.Size = New System.Drawing.Size(53, 20)
        Me.RCSeverity.StartDate = New Date(CType(0, Long))
        Me.RCSeverity.TabIndex = 5
        Me.RCSeverity.Units = Nothing
        Me.RCSeverity.Value = CType(0, Short)
        Me.RCSeverity.Visibility = True
        Me.RCSeverity.Visible = False
        Me.RCSeverity.vText = ""
        Me.RCSeverity.vTextStatus = True
        '
        'RCProfound
        '
        Me.RCProfound.BackColor = System.Drawing.Color.Transparent
        Me.RCProfound.Caption = "Profound mental retardation IQ<20"
        Me.RCProfound.Description = "[X]Profound mental retardation"
        Me.RCProfound.Extension = Nothing
        Me.RCProfound.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCProfound.HiddenExt = ""
        Me.RCProfound.LabelStatus = Nothing
        Me.RCProfound.Location = New System.Drawing.Point(320, 65)
        Me.RCProfound.Name = "RCProfound"
        Me.RCProfound.Priority = CType(2, Short)
        Me.RCProfound.QualifierType = Nothing
        Me.RCProfound.QualifierValue = Nothing
        Me.RCProfound.RCtermID = "00khn"
        Me.RCProfound.RCtermIDE = "000000"
        Me.RCProfound.ReadCode = "Eu73."
        Me.RCProfound.SetToolTip = Nothing
        Me.RCProfound.Size = New System.Drawing.Size(240, 20)
        Me.RCProfound.StartDate = New Date(CType(0, Long))
        Me.RCProfound.TabIndex = 4
        Me.RCProfound.Units = Nothing
        Me.RCProfound.Value = CType(0, Short)
        Me.RCProfound.Visibility = True
        Me.RCProfound.vText = ""
        Me.RCProfound.vTextStatus = True
        '
        'RCModerate
        '
        Me.RCModerate.BackColor = System.Drawing.Color.Transparent
        Me.RCModerate.Caption = "Moderate mental retardation IQ 35-49"
        Me.RCModerate.Description = "[X]Moderate mental retardation"
        Me.RCModerate.Extension = Nothing
        Me.RCModerate.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCModerate.HiddenExt = ""
        Me.RCModerate.LabelStatus = Nothing
        Me.RCModerate.Location = New System.Drawing.Point(6, 65)
        Me.RCModerate.Name = "RCModerate"
        Me.RCModerate.Priority = CType(2, Short)
        Me.RCModerate.QualifierType = Nothing
        Me.RCModerate.QualifierValue = Nothing
        Me.RCModerate.RCtermID = "00khd"
        Me.RCModerate.RCtermIDE = "000000"
        Me.RCModerate.ReadCode = "Eu71."
        Me.RCModerate.SetToolTip = Nothing
        Me.RCModerate.Size = New System.Drawing.Size(240, 20)
        Me.RCModerate.StartDate = New Date(CType(0, Long))
        Me.RCModerate.TabIndex = 3
        Me.RCModerate.Units = Nothing
        Me.RCModerate.Value = CType(0, Short)
        Me.RCModerate.Visibility = True
        Me.RCModerate.vText = ""
        Me.RCModerate.vTextStatus = True
        '
        'RCSevere
        '
        Me.RCSevere.BackColor = System.Drawing.Color.Transparent
        Me.RCSevere.Caption = "Severe mental retardation IQ 20-34"
        Me.RCSevere.Description = "[X]Severe mental retardation"
        Me.RCSevere.Extension = Nothing
        Me.RCSevere.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSevere.HiddenExt = ""
        Me.RCSevere.LabelStatus = Nothing
        Me.RCSevere.Location = New System.Drawing.Point(320, 39)
        Me.RCSevere.Name = "RCSevere"
        Me.RCSevere.Priority = CType(2, Short)
        Me.RCSevere.QualifierType = Nothing
        Me.RCSevere.QualifierValue = Nothing
        Me.RCSevere.RCtermID = "00khi"
        Me.RCSevere.RCtermIDE = "000000"
        Me.RCSevere.ReadCode = "Eu72."
        Me.RCSevere.SetToolTip = Nothing
        Me.RCSevere.Size = New System.Drawing.Size(240, 20)
        Me.RCSevere.StartDate = New Date(CType(0, Long))
        Me.RCSevere.TabIndex = 2
        Me.RCSevere.Units = Nothing
        Me.RCSevere.Value = CType(0, Short)
        Me.RCSevere.Visibility = True
        Me.RCSevere.vText = ""
        Me.RCSevere.vTextStatus = True
        '
        'RCMild
        '
        Me.RCMild.BackColor = System.Drawing.Color.Transparent
        Me.RCMild.Caption = "Mild mental retardation IQ 50-70"
        Me.RCMild.Description = "[X]Mild mental retardation"
        Me.RCMild.Extension = Nothing
        Me.RCMild.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCMild.HiddenExt = ""
        Me.RCMild.LabelStatus = Nothing
        Me.RCMild.Location = New System.Drawing.Point(6, 39)
        Me.RCMild.Name = "RCMild"
        Me.RCMild.Priority = CType(2, Short)
        Me.RCMild.QualifierType = Nothing
        Me.RCMild.QualifierValue = Nothing
        Me.RCMild.RCtermID = "00khY"
        Me.RCMild.RCtermIDE = "000000"
        Me.RCMild.ReadCode = "Eu70."
        Me.RCMild.SetToolTip = Nothing
        Me.RCMild.Size = New System.Drawing.Size(240, 20)
        Me.RCMild.StartDate = New Date(CType(0, Long))
        Me.RCMild.TabIndex = 1
        Me.RCMild.Units = Nothing
        Me.RCMild.Value = CType(0, Short)
        Me.RCMild.Visibility = True
        Me.RCMild.vText = ""
        Me.RCMild.vTextStatus = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RCCatch22)
        Me.GroupBox7.Controls.Add(Me.RCPrader)
        Me.GroupBox7.Controls.Add(Me.RCFragileX)
        Me.GroupBox7.Controls.Add(Me.RCAmino)
        Me.GroupBox7.Controls.Add(Me.RCMucopoly)
        Me.GroupBox7.Controls.Add(Me.RCVonReckl)
        Me.GroupBox7.Controls.Add(Me.RCTurners)
        Me.GroupBox7.Controls.Add(Me.RCMuscularD)
        Me.GroupBox7.Controls.Add(Me.RCTuberous)
        Me.GroupBox7.Controls.Add(Me.RCPhenyl)
        Me.GroupBox7.Controls.Add(Me.RCDowns)
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox7.Location = New System.Drawing.Point(16, 76)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(582, 183)
        Me.GroupBox7.TabIndex = 56
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Genetic"
        '
        'RCCatch22
        '
        Me.RCCatch22.BackColor = System.Drawing.Color.Transparent
        Me.RCCatch22.Caption = "Velocardiofacial syndrome (Catch 22)"
        Me.RCCatch22.Description = "Velocardiofacial syndrome"
        Me.RCCatch22.Extension = Nothing
        Me.RCCatch22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCCatch22.HiddenExt = ""
        Me.RCCatch22.LabelStatus = Nothing
        Me.RCCatch22.Location = New System.Drawing.Point(315, 126)
        Me.RCCatch22.Name = "RCCatch22"
        Me.RCCatch22.Priority = CType(2, Short)
        Me.RCCatch22.QualifierType = Nothing
        Me.RCCatch22.QualifierValue = Nothing
        Me.RCCatch22.RCtermID = "Y20ne"
        Me.RCCatch22.RCtermIDE = "PJ3y0-1"
        Me.RCCatch22.ReadCode = "PJ3y011"
        Me.RCCatch22.SetToolTip = Nothing
        Me.RCCatch22.Size = New System.Drawing.Size(245, 20)
        Me.RCCatch22.StartDate = New Date(CType(0, Long))
        Me.RCCatch22.TabIndex = 11
        Me.RCCatch22.Units = Nothing
        Me.RCCatch22.Value = CType(0, Short)
        Me.RCCatch22.Visibility = True
        Me.RCCatch22.vText = ""
        Me.RCCatch22.vTextStatus = True
        '
        'RCPrader
        '
        Me.RCPrader.BackColor = System.Drawing.Color.Transparent
        Me.RCPrader.Caption = "Prader - Willi syndrome"
        Me.RCPrader.Description = "Prader - Willi syndrome"
        Me.RCPrader.Extension = Nothing
        Me.RCPrader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPrader.HiddenExt = ""
        Me.RCPrader.LabelStatus = Nothing
        Me.RCPrader.Location = New System.Drawing.Point(315, 100)
        Me.RCPrader.Name = "RCPrader"
        Me.RCPrader.Priority = CType(2, Short)
        Me.RCPrader.QualifierType = Nothing
        Me.RCPrader.QualifierValue = Nothing
        Me.RCPrader.RCtermID = "00ogd"
        Me.RCPrader.RCtermIDE = "000000"
        Me.RCPrader.ReadCode = "PKy93"
        Me.RCPrader.SetToolTip = Nothing
        Me.RCPrader.Size = New System.Drawing.Size(245, 20)
        Me.RCPrader.StartDate = New Date(CType(0, Long))
        Me.RCPrader.TabIndex = 10
        Me.RCPrader.Units = Nothing
        Me.RCPrader.Value = CType(0, Short)
        Me.RCPrader.Visibility = True
        Me.RCPrader.vText = ""
        Me.RCPrader.vTextStatus = True
        '
        'RCFragileX
        '
        Me.RCFragileX.BackColor = System.Drawing.Color.Transparent
        Me.RCFragileX.Caption = "Fragile X syndrome"
        Me.RCFragileX.Description = "Fragile X syndrome"
        Me.RCFragileX.Extension = Nothing
        Me.RCFragileX.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFragileX.HiddenExt = ""
        Me.RCFragileX.LabelStatus = Nothing
        Me.RCFragileX.Location = New System.Drawing.Point(315, 74)
        Me.RCFragileX.Name = "RCFragileX"
        Me.RCFragileX.Priority = CType(2, Short)
        Me.RCFragileX.QualifierType = Nothing
        Me.RCFragileX.QualifierValue = Nothing
        Me.RCFragileX.RCtermID = "Y7IhW"
        Me.RCFragileX.RCtermIDE = "000000"
        Me.RCFragileX.ReadCode = "PJyy4"
        Me.RCFragileX.SetToolTip = Nothing
        Me.RCFragileX.Size = New System.Drawing.Size(245, 20)
        Me.RCFragileX.StartDate = New Date(CType(0, Long))
        Me.RCFragileX.TabIndex = 9
        Me.RCFragileX.Units = Nothing
        Me.RCFragileX.Value = CType(0, Short)
        Me.RCFragileX.Visibility = True
        Me.RCFragileX.vText = ""
        Me.RCFragileX.vTextStatus = True
        '
        'RCAmino
        '
        Me.RCAmino.BackColor = System.Drawing.Color.Transparent
        Me.RCAmino.Caption = "Amino-acid metabolism disturbance"
        Me.RCAmino.Description = "Amino-acid metabolism dis.NOS"
        Me.RCAmino.Extension = Nothing
        Me.RCAmino.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCAmino.HiddenExt = ""
        Me.RCAmino.LabelStatus = Nothing
        Me.RCAmino.Location = New System.Drawing.Point(6, 152)
        Me.RCAmino.Name = "RCAmino"
        Me.RCAmino.Priority = CType(2, Short)
        Me.RCAmino.QualifierType = Nothing
        Me.RCAmino.QualifierValue = Nothing
        Me.RCAmino.RCtermID = "00kBe"
        Me.RCAmino.RCtermIDE = "000000"
        Me.RCAmino.ReadCode = "C30z."
        Me.RCAmino.SetToolTip = Nothing
        Me.RCAmino.Size = New System.Drawing.Size(245, 20)
        Me.RCAmino.StartDate = New Date(CType(0, Long))
        Me.RCAmino.TabIndex = 8
        Me.RCAmino.Units = Nothing
        Me.RCAmino.Value = CType(0, Short)
        Me.RCAmino.Visibility = True
        Me.RCAmino.vText = ""
        Me.RCAmino.vTextStatus = True
        '
        'RCMucopoly
        '
        Me.RCMucopoly.BackColor = System.Drawing.Color.Transparent
        Me.RCMucopoly.Caption = "Mucopolysaccharidosis"
        Me.RCMucopoly.Description = "Mucopolysaccharidosis NOS"
        Me.RCMucopoly.Extension = Nothing
        Me.RCMucopoly.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCMucopoly.HiddenExt = ""
        Me.RCMucopoly.LabelStatus = Nothing
        Me.RCMucopoly.Location = New System.Drawing.Point(6, 126)
        Me.RCMucopoly.Name = "RCMucopoly"
        Me.RCMucopoly.Priority = CType(2, Short)
        Me.RCMucopoly.QualifierType = Nothing
        Me.RCMucopoly.QualifierValue = Nothing
        Me.RCMucopoly.RCtermID = "00kFk"
        Me.RCMucopoly.RCtermIDE = "000000"
        Me.RCMucopoly.ReadCode = "C375z"
        Me.RCMucopoly.SetToolTip = Nothing
        Me.RCMucopoly.Size = New System.Drawing.Size(245, 20)
        Me.RCMucopoly.StartDate = New Date(CType(0, Long))
        Me.RCMucopoly.TabIndex = 7
        Me.RCMucopoly.Units = Nothing
        Me.RCMucopoly.Value = CType(0, Short)
        Me.RCMucopoly.Visibility = True
        Me.RCMucopoly.vText = ""
        Me.RCMucopoly.vTextStatus = True
        '
        'RCVonReckl
        '
        Me.RCVonReckl.BackColor = System.Drawing.Color.Transparent
        Me.RCVonReckl.Caption = "Neurofibromatosis - Von Reckl."
        Me.RCVonReckl.Description = "Neurofibromatosis - Von Reckl."
        Me.RCVonReckl.Extension = Nothing
        Me.RCVonReckl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCVonReckl.HiddenExt = ""
        Me.RCVonReckl.LabelStatus = Nothing
        Me.RCVonReckl.Location = New System.Drawing.Point(6, 100)
        Me.RCVonReckl.Name = "RCVonReckl"
        Me.RCVonReckl.Priority = CType(2, Short)
        Me.RCVonReckl.QualifierType = Nothing
        Me.RCVonReckl.QualifierValue = Nothing
        Me.RCVonReckl.RCtermID = "00jiA"
        Me.RCVonReckl.RCtermIDE = "000000"
        Me.RCVonReckl.ReadCode = "B927."
        Me.RCVonReckl.SetToolTip = Nothing
        Me.RCVonReckl.Size = New System.Drawing.Size(245, 20)
        Me.RCVonReckl.StartDate = New Date(CType(0, Long))
        Me.RCVonReckl.TabIndex = 6
        Me.RCVonReckl.Units = Nothing
        Me.RCVonReckl.Value = CType(0, Short)
        Me.RCVonReckl.Visibility = True
        Me.RCVonReckl.vText = ""
        Me.RCVonReckl.vTextStatus = True
        '
        'RCTurners
        '
        Me.RCTurners.BackColor = System.Drawing.Color.Transparent
        Me.RCTurners.Caption = "Turner's syndrome"
        Me.RCTurners.Description = "Turner's syndrome NOS"
        Me.RCTurners.Extension = Nothing
        Me.RCTurners.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCTurners.HiddenExt = ""
        Me.RCTurners.LabelStatus = Nothing
        Me.RCTurners.Location = New System.Drawing.Point(6, 74)
        Me.RCTurners.Name = "RCTurners"
        Me.RCTurners.Priority = CType(2, Short)
        Me.RCTurners.QualifierType = Nothing
        Me.RCTurners.QualifierValue = Nothing
        Me.RCTurners.RCtermID = "00odm"
        Me.RCTurners.RCtermIDE = "000000"
        Me.RCTurners.ReadCode = "PJ63z"
        Me.RCTurners.SetToolTip = Nothing
        Me.RCTurners.Size = New System.Drawing.Size(245, 20)
        Me.RCTurners.StartDate = New Date(CType(0, Long))
        Me.RCTurners.TabIndex = 5
        Me.RCTurners.Units = Nothing
        Me.RCTurners.Value = CType(0, Short)
        Me.RCTurners.Visibility = True
        Me.RCTurners.vText = ""
        Me.RCTurners.vTextStatus = True
        '
        'RCMuscularD
        '
        Me.RCMuscularD.BackColor = System.Drawing.Color.Transparent
        Me.RCMuscularD.Caption = "Duchenne muscular dystrophy"
        Me.RCMuscularD.Description = "Duchenne muscular dystrophy"
        Me.RCMuscularD.Extension = Nothing
        Me.RCMuscularD.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCMuscularD.HiddenExt = ""
        Me.RCMuscularD.LabelStatus = Nothing
        Me.RCMuscularD.Location = New System.Drawing.Point(315, 48)
        Me.RCMuscularD.Name = "RCMuscularD"
        Me.RCMuscularD.Priority = CType(2, Short)
        Me.RCMuscularD.QualifierType = Nothing
        Me.RCMuscularD.QualifierValue = Nothing
        Me.RCMuscularD.RCtermID = "00kun"
        Me.RCMuscularD.RCtermIDE = "000000"
        Me.RCMuscularD.ReadCode = "F3910"
        Me.RCMuscularD.SetToolTip = Nothing
        Me.RCMuscularD.Size = New System.Drawing.Size(245, 20)
        Me.RCMuscularD.StartDate = New Date(CType(0, Long))
        Me.RCMuscularD.TabIndex = 4
        Me.RCMuscularD.Units = Nothing
        Me.RCMuscularD.Value = CType(0, Short)
        Me.RCMuscularD.Visibility = True
        Me.RCMuscularD.vText = ""
        Me.RCMuscularD.vTextStatus = True
        '
        'RCTuberous
        '
        Me.RCTuberous.BackColor = System.Drawing.Color.Transparent
        Me.RCTuberous.Caption = "Tuberous sclerosis"
        Me.RCTuberous.Description = "Tuberous sclerosis"
        Me.RCTuberous.Extension = Nothing
        Me.RCTuberous.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCTuberous.HiddenExt = ""
        Me.RCTuberous.LabelStatus = Nothing
        Me.RCTuberous.Location = New System.Drawing.Point(6, 48)
        Me.RCTuberous.Name = "RCTuberous"
        Me.RCTuberous.Priority = CType(2, Short)
        Me.RCTuberous.QualifierType = Nothing
        Me.RCTuberous.QualifierValue = Nothing
        Me.RCTuberous.RCtermID = "00ofZ"
        Me.RCTuberous.RCtermIDE = "000000"
        Me.RCTuberous.ReadCode = "PK5.."
        Me.RCTuberous.SetToolTip = Nothing
        Me.RCTuberous.Size = New System.Drawing.Size(245, 20)
        Me.RCTuberous.StartDate = New Date(CType(0, Long))
        Me.RCTuberous.TabIndex = 3
        Me.RCTuberous.Units = Nothing
        Me.RCTuberous.Value = CType(0, Short)
        Me.RCTuberous.Visibility = True
        Me.RCTuberous.vText = ""
        Me.RCTuberous.vTextStatus = True
        '
        'RCPhenyl
        '
        Me.RCPhenyl.BackColor = System.Drawing.Color.Transparent
        Me.RCPhenyl.Caption = "Phenylketonuria"
        Me.RCPhenyl.Description = "Phenylketonuria"
        Me.RCPhenyl.Extension = Nothing
        Me.RCPhenyl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPhenyl.HiddenExt = ""
        Me.RCPhenyl.LabelStatus = Nothing
        Me.RCPhenyl.Location = New System.Drawing.Point(315, 22)
        Me.RCPhenyl.Name = "RCPhenyl"
        Me.RCPhenyl.Priority = CType(2, Short)
        Me.RCPhenyl.QualifierType = Nothing
        Me.RCPhenyl.QualifierValue = Nothing
        Me.RCPhenyl.RCtermID = "00kAb"
        Me.RCPhenyl.RCtermIDE = "000000"
        Me.RCPhenyl.ReadCode = "C301."
        Me.RCPhenyl.SetToolTip = Nothing
        Me.RCPhenyl.Size = New System.Drawing.Size(245, 20)
        Me.RCPhenyl.StartDate = New Date(CType(0, Long))
        Me.RCPhenyl.TabIndex = 2
        Me.RCPhenyl.Units = Nothing
        Me.RCPhenyl.Value = CType(0, Short)
        Me.RCPhenyl.Visibility = True
        Me.RCPhenyl.vText = ""
        Me.RCPhenyl.vTextStatus = True
        '
        'RCDowns
        '
        Me.RCDowns.BackColor = System.Drawing.Color.Transparent
        Me.RCDowns.Caption = "Down's syndrome - trisomy 21"
        Me.RCDowns.Description = "Down's syndrome - trisomy 21"
        Me.RCDowns.Extension = Nothing
        Me.RCDowns.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDowns.HiddenExt = ""
        Me.RCDowns.LabelStatus = Nothing
        Me.RCDowns.Location = New System.Drawing.Point(6, 22)
        Me.RCDowns.Name = "RCDowns"
        Me.RCDowns.Priority = CType(2, Short)
        Me.RCDowns.QualifierType = Nothing
        Me.RCDowns.QualifierValue = Nothing
        Me.RCDowns.RCtermID = "00ocU"
        Me.RCDowns.RCtermIDE = "000000"
        Me.RCDowns.ReadCode = "PJ0.."
        Me.RCDowns.SetToolTip = Nothing
        Me.RCDowns.Size = New System.Drawing.Size(245, 20)
        Me.RCDowns.StartDate = New Date(CType(0, Long))
        Me.RCDowns.TabIndex = 1
        Me.RCDowns.Units = Nothing
        Me.RCDowns.Value = CType(0, Short)
        Me.RCDowns.Visibility = True
        Me.RCDowns.vText = ""
        Me.RCDowns.vTextStatus = True
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.GroupBox9)
        Me.TabPage9.Controls.Add(Me.BtnBack)
        Me.TabPage9.Controls.Add(Me.GroupBox11)
        Me.TabPage9.Controls.Add(Me.GroupBox10)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(615, 580)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Common Diagnoses Cont."
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.RCLowWeight)
        Me.GroupBox9.Controls.Add(Me.RCCerebral)
        Me.GroupBox9.Controls.Add(Me.RCAsphyxia)
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox9.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(582, 79)
        Me.GroupBox9.TabIndex = 61
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Perinatal"
        '
        'RCLowWeight
        '
        Me.RCLowWeight.BackColor = System.Drawing.Color.Transparent
        Me.RCLowWeight.Caption = "Extremely low birth weight infant"
        Me.RCLowWeight.Description = "Extremely low birth weight infant"
        Me.RCLowWeight.Extension = Nothing
        Me.RCLowWeight.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCLowWeight.HiddenExt = ""
        Me.RCLowWeight.LabelStatus = Nothing
        Me.RCLowWeight.Location = New System.Drawing.Point(6, 48)
        Me.RCLowWeight.Name = "RCLowWeight"
        Me.RCLowWeight.Priority = CType(2, Short)
        Me.RCLowWeight.QualifierType = Nothing
        Me.RCLowWeight.QualifierValue = Nothing
        Me.RCLowWeight.RCtermID = "00ttO"
        Me.RCLowWeight.RCtermIDE = "000000"
        Me.RCLowWeight.ReadCode = "Q115."
        Me.RCLowWeight.SetToolTip = Nothing
        Me.RCLowWeight.Size = New System.Drawing.Size(245, 20)
        Me.RCLowWeight.StartDate = New Date(CType(0, Long))
        Me.RCLowWeight.TabIndex = 3
        Me.RCLowWeight.Units = Nothing
        Me.RCLowWeight.Value = CType(0, Short)
        Me.RCLowWeight.Visibility = True
        Me.RCLowWeight.vText = ""
        Me.RCLowWeight.vTextStatus = True
        '
        'RCCerebral
        '
        Me.RCCerebral.BackColor = System.Drawing.Color.Transparent
        Me.RCCerebral.Caption = "Birth cerebral haemorrhage"
        Me.RCCerebral.Description = "Birth cerebral haemorrhage unspec"
        Me.RCCerebral.Extension = Nothing
        Me.RCCerebral.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCCerebral.HiddenExt = ""
        Me.RCCerebral.LabelStatus = Nothing
        Me.RCCerebral.Location = New System.Drawing.Point(315, 22)
        Me.RCCerebral.Name = "RCCerebral"
        Me.RCCerebral.Priority = CType(2, Short)
        Me.RCCerebral.QualifierType = Nothing
        Me.RCCerebral.QualifierValue = Nothing
        Me.RCCerebral.RCtermID = "00omI"
        Me.RCCerebral.RCtermIDE = "000000"
        Me.RCCerebral.ReadCode = "Q2000"
        Me.RCCerebral.SetToolTip = Nothing
        Me.RCCerebral.Size = New System.Drawing.Size(245, 20)
        Me.RCCerebral.StartDate = New Date(CType(0, Long))
        Me.RCCerebral.TabIndex = 2
        Me.RCCerebral.Units = Nothing
        Me.RCCerebral.Value = CType(0, Short)
        Me.RCCerebral.Visibility = True
        Me.RCCerebral.vText = ""
        Me.RCCerebral.vTextStatus = True
        '
        'RCAsphyxia
        '
        Me.RCAsphyxia.BackColor = System.Drawing.Color.Transparent
        Me.RCAsphyxia.Caption = "Liveborn+birth asphyxia"
        Me.RCAsphyxia.Description = "Liveborn+birth asphyxia NOS"
        Me.RCAsphyxia.Extension = Nothing
        Me.RCAsphyxia.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCAsphyxia.HiddenExt = ""
        Me.RCAsphyxia.LabelStatus = Nothing
        Me.RCAsphyxia.Location = New System.Drawing.Point(6, 22)
        Me.RCAsphyxia.Name = "RCAsphyxia"
        Me.RCAsphyxia.Priority = CType(2, Short)
        Me.RCAsphyxia.QualifierType = Nothing
        Me.RCAsphyxia.QualifierValue = Nothing
        Me.RCAsphyxia.RCtermID = "00onl"
        Me.RCAsphyxia.RCtermIDE = "000000"
        Me.RCAsphyxia.ReadCode = "Q21z."
        Me.RCAsphyxia.SetToolTip = Nothing
        Me.RCAsphyxia.Size = New System.Drawing.Size(245, 20)
        Me.RCAsphyxia.StartDate = New Date(CType(0, Long))
        Me.RCAsphyxia.TabIndex = 1
        Me.RCAsphyxia.Units = Nothing
        Me.RCAsphyxia.Value = CType(0, Short)
        Me.RCAsphyxia.Visibility = True
        Me.RCAsphyxia.vText = ""
        Me.RCAsphyxia.vTextStatus = True
        '
        'BtnBack
        '
        Me.BtnBack.Location = New System.Drawing.Point(521, 314)
        Me.BtnBack.Name = "BtnBack"
        Me.BtnBack.Size = New System.Drawing.Size(75, 23)
        Me.BtnBack.TabIndex = 60
        Me.BtnBack.Text = "Back"
        Me.BtnBack.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.RCAutism)
        Me.GroupBox11.Controls.Add(Me.RCRetardation)
        Me.GroupBox11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox11.Location = New System.Drawing.Point(16, 243)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(582, 57)
        Me.GroupBox11.TabIndex = 59
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Miscellaneous"
        '
        'RCAutism
        '
        Me.RCAutism.BackColor = System.Drawing.Color.Transparent
        Me.RCAutism.Caption = "Autism"
        Me.RCAutism.Description = "Autism"
        Me.RCAutism.Extension = Nothing
        Me.RCAutism.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCAutism.HiddenExt = ""
        Me.RCAutism.LabelStatus = Nothing
        Me.RCAutism.Location = New System.Drawing.Point(386, 22)
        Me.RCAutism.Name = "RCAutism"
        Me.RCAutism.Priority = CType(2, Short)
        Me.RCAutism.QualifierType = Nothing
        Me.RCAutism.QualifierValue = Nothing
        Me.RCAutism.RCtermID = "12kSm"
        Me.RCAutism.RCtermIDE = "000000"
        Me.RCAutism.ReadCode = "E140."
        Me.RCAutism.SetToolTip = Nothing
        Me.RCAutism.Size = New System.Drawing.Size(174, 20)
        Me.RCAutism.StartDate = New Date(CType(0, Long))
        Me.RCAutism.TabIndex = 2
        Me.RCAutism.Units = Nothing
        Me.RCAutism.Value = CType(0, Short)
        Me.RCAutism.Visibility = True
        Me.RCAutism.vText = ""
        Me.RCAutism.vTextStatus = True
        '
        'RCRetardation
        '
        Me.RCRetardation.BackColor = System.Drawing.Color.Transparent
        Me.RCRetardation.Caption = "Mental retardation"
        Me.RCRetardation.Description = "Mental retardation"
        Me.RCRetardation.Extension = Nothing
        Me.RCRetardation.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCRetardation.HiddenExt = ""
        Me.RCRetardation.LabelStatus = Nothing
        Me.RCRetardation.Location = New System.Drawing.Point(6, 22)
        Me.RCRetardation.Name = "RCRetardation"
        Me.RCRetardation.Priority = CType(2, Short)
        Me.RCRetardation.QualifierType = Nothing
        Me.RCRetardation.QualifierValue = Nothing
        Me.RCRetardation.RCtermID = "00kbW"
        Me.RCRetardation.RCtermIDE = "000000"
        Me.RCRetardation.ReadCode = "E3z.."
        Me.RCRetardation.SetToolTip = Nothing
        Me.RCRetardation.Size = New System.Drawing.Size(174, 20)
        Me.RCRetardation.StartDate = New Date(CType(0, Long))
        Me.RCRetardation.TabIndex = 1
        Me.RCRetardation.Units = Nothing
        Me.RCRetardation.Value = CType(0, Short)
        Me.RCRetardation.Visibility = True
        Me.RCRetardation.vText = ""
        Me.RCRetardation.vTextStatus = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.RCIntracranial)
        Me.GroupBox10.Controls.Add(Me.RCLead)
        Me.GroupBox10.Controls.Add(Me.RCEncephalitis)
        Me.GroupBox10.Controls.Add(Me.RCPerinatal)
        Me.GroupBox10.Controls.Add(Me.RCBacterialMen)
        Me.GroupBox10.Controls.Add(Me.RCMeningitis)
        Me.GroupBox10.Controls.Add(Me.RCBatteredBaby)
        Me.GroupBox10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox10.Location = New System.Drawing.Point(16, 104)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(582, 129)
        Me.GroupBox10.TabIndex = 58
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Postnatal"
        '
        'RCIntracranial
        '
        Me.RCIntracranial.BackColor = System.Drawing.Color.Transparent
        Me.RCIntracranial.Caption = "Late effect intracranial injury"
        Me.RCIntracranial.Description = "Late effect intracranial injury NOS"
        Me.RCIntracranial.Extension = Nothing
        Me.RCIntracranial.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCIntracranial.HiddenExt = ""
        Me.RCIntracranial.LabelStatus = Nothing
        Me.RCIntracranial.Location = New System.Drawing.Point(6, 100)
        Me.RCIntracranial.Name = "RCIntracranial"
        Me.RCIntracranial.Priority = CType(2, Short)
        Me.RCIntracranial.QualifierType = Nothing
        Me.RCIntracranial.QualifierValue = Nothing
        Me.RCIntracranial.RCtermID = "00q3j"
        Me.RCIntracranial.RCtermIDE = "000000"
        Me.RCIntracranial.ReadCode = "SC20z"
        Me.RCIntracranial.SetToolTip = Nothing
        Me.RCIntracranial.Size = New System.Drawing.Size(246, 20)
        Me.RCIntracranial.StartDate = New Date(CType(0, Long))
        Me.RCIntracranial.TabIndex = 10
        Me.RCIntracranial.Units = Nothing
        Me.RCIntracranial.Value = CType(0, Short)
        Me.RCIntracranial.Visibility = True
        Me.RCIntracranial.vText = ""
        Me.RCIntracranial.vTextStatus = True
        '
        'RCLead
        '
        Me.RCLead.BackColor = System.Drawing.Color.Transparent
        Me.RCLead.Caption = "Lead compound poisoning"
        Me.RCLead.Description = "Lead compound poisoning"
        Me.RCLead.Extension = Nothing
        Me.RCLead.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCLead.HiddenExt = ""
        Me.RCLead.LabelStatus = Nothing
        Me.RCLead.Location = New System.Drawing.Point(314, 74)
        Me.RCLead.Name = "RCLead"
        Me.RCLead.Priority = CType(2, Short)
        Me.RCLead.QualifierType = Nothing
        Me.RCLead.QualifierValue = Nothing
        Me.RCLead.RCtermID = "00qX3"
        Me.RCLead.RCtermIDE = "000000"
        Me.RCLead.ReadCode = "SL122"
        Me.RCLead.SetToolTip = Nothing
        Me.RCLead.Size = New System.Drawing.Size(246, 20)
        Me.RCLead.StartDate = New Date(CType(0, Long))
        Me.RCLead.TabIndex = 9
        Me.RCLead.Units = Nothing
        Me.RCLead.Value = CType(0, Short)
        Me.RCLead.Visibility = True
        Me.RCLead.vText = ""
        Me.RCLead.vTextStatus = True
        '
        'RCEncephalitis
        '
        Me.RCEncephalitis.BackColor = System.Drawing.Color.Transparent
        Me.RCEncephalitis.Caption = "Encephalitis"
        Me.RCEncephalitis.Description = "Encephalitis NOS"
        Me.RCEncephalitis.Extension = Nothing
        Me.RCEncephalitis.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCEncephalitis.HiddenExt = ""
        Me.RCEncephalitis.LabelStatus = Nothing
        Me.RCEncephalitis.Location = New System.Drawing.Point(6, 74)
        Me.RCEncephalitis.Name = "RCEncephalitis"
        Me.RCEncephalitis.Priority = CType(2, Short)
        Me.RCEncephalitis.QualifierType = Nothing
        Me.RCEncephalitis.QualifierValue = Nothing
        Me.RCEncephalitis.RCtermID = "00kl9"
        Me.RCEncephalitis.RCtermIDE = "000000"
        Me.RCEncephalitis.ReadCode = "F03z."
        Me.RCEncephalitis.SetToolTip = Nothing
        Me.RCEncephalitis.Size = New System.Drawing.Size(246, 20)
        Me.RCEncephalitis.StartDate = New Date(CType(0, Long))
        Me.RCEncephalitis.TabIndex = 5
        Me.RCEncephalitis.Units = Nothing
        Me.RCEncephalitis.Value = CType(0, Short)
        Me.RCEncephalitis.Visibility = True
        Me.RCEncephalitis.vText = ""
        Me.RCEncephalitis.vTextStatus = True
        '
        'RCPerinatal
        '
        Me.RCPerinatal.BackColor = System.Drawing.Color.Transparent
        Me.RCPerinatal.Caption = "Perinatal intraventricular haemorrhage"
        Me.RCPerinatal.Description = "Perinatal intraventricular haemorrhage"
        Me.RCPerinatal.Extension = Nothing
        Me.RCPerinatal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPerinatal.HiddenExt = ""
        Me.RCPerinatal.LabelStatus = Nothing
        Me.RCPerinatal.Location = New System.Drawing.Point(314, 48)
        Me.RCPerinatal.Name = "RCPerinatal"
        Me.RCPerinatal.Priority = CType(2, Short)
        Me.RCPerinatal.QualifierType = Nothing
        Me.RCPerinatal.QualifierValue = Nothing
        Me.RCPerinatal.RCtermID = "00oq8"
        Me.RCPerinatal.RCtermIDE = "000000"
        Me.RCPerinatal.ReadCode = "Q411."
        Me.RCPerinatal.SetToolTip = Nothing
        Me.RCPerinatal.Size = New System.Drawing.Size(246, 20)
        Me.RCPerinatal.StartDate = New Date(CType(0, Long))
        Me.RCPerinatal.TabIndex = 4
        Me.RCPerinatal.Units = Nothing
        Me.RCPerinatal.Value = CType(0, Short)
        Me.RCPerinatal.Visibility = True
        Me.RCPerinatal.vText = ""
        Me.RCPerinatal.vTextStatus = True
        '
        'RCBacterialMen
        '
        Me.RCBacterialMen.BackColor = System.Drawing.Color.Transparent
        Me.RCBacterialMen.Caption = "Bacterial meningitis"
        Me.RCBacterialMen.Description = "Bacterial meningitis"
        Me.RCBacterialMen.Extension = Nothing
        Me.RCBacterialMen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBacterialMen.HiddenExt = ""
        Me.RCBacterialMen.LabelStatus = Nothing
        Me.RCBacterialMen.Location = New System.Drawing.Point(6, 48)
        Me.RCBacterialMen.Name = "RCBacterialMen"
        Me.RCBacterialMen.Priority = CType(2, Short)
        Me.RCBacterialMen.QualifierType = Nothing
        Me.RCBacterialMen.QualifierValue = Nothing
        Me.RCBacterialMen.RCtermID = "00kjJ"
        Me.RCBacterialMen.RCtermIDE = "000000"
        Me.RCBacterialMen.ReadCode = "F00.."
        Me.RCBacterialMen.SetToolTip = Nothing
        Me.RCBacterialMen.Size = New System.Drawing.Size(246, 20)
        Me.RCBacterialMen.StartDate = New Date(CType(0, Long))
        Me.RCBacterialMen.TabIndex = 3
        Me.RCBacterialMen.Units = Nothing
        Me.RCBacterialMen.Value = CType(0, Short)
        Me.RCBacterialMen.Visibility = True
        Me.RCBacterialMen.vText = ""
        Me.RCBacterialMen.vTextStatus = True
        '
        'RCMeningitis
        '
        Me.RCMeningitis.BackColor = System.Drawing.Color.Transparent
        Me.RCMeningitis.Caption = "Meningitis - other organisms"
        Me.RCMeningitis.Description = "Meningitis - other organisms"
        Me.RCMeningitis.Extension = Nothing
        Me.RCMeningitis.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCMeningitis.HiddenExt = ""
        Me.RCMeningitis.LabelStatus = Nothing
        Me.RCMeningitis.Location = New System.Drawing.Point(314, 22)
        Me.RCMeningitis.Name = "RCMeningitis"
        Me.RCMeningitis.Priority = CType(2, Short)
        Me.RCMeningitis.QualifierType = Nothing
        Me.RCMeningitis.QualifierValue = Nothing
        Me.RCMeningitis.RCtermID = "00kjl"
        Me.RCMeningitis.RCtermIDE = "000000"
        Me.RCMeningitis.ReadCode = "F01.."
        Me.RCMeningitis.SetToolTip = Nothing
        Me.RCMeningitis.Size = New System.Drawing.Size(246, 20)
        Me.RCMeningitis.StartDate = New Date(CType(0, Long))
        Me.RCMeningitis.TabIndex = 2
        Me.RCMeningitis.Units = Nothing
        Me.RCMeningitis.Value = CType(0, Short)
        Me.RCMeningitis.Visibility = True
        Me.RCMeningitis.vText = ""
        Me.RCMeningitis.vTextStatus = True
        '
        'RCBatteredBaby
        '
        Me.RCBatteredBaby.BackColor = System.Drawing.Color.Transparent
        Me.RCBatteredBaby.Caption = "Battered baby/child syndrome"
        Me.RCBatteredBaby.Description = "Battered baby/child syndrome NOS"
        Me.RCBatteredBaby.Extension = Nothing
        Me.RCBatteredBaby.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBatteredBaby.HiddenExt = ""
        Me.RCBatteredBaby.LabelStatus = Nothing
        Me.RCBatteredBaby.Location = New System.Drawing.Point(6, 22)
        Me.RCBatteredBaby.Name = "RCBatteredBaby"
        Me.RCBatteredBaby.Priority = CType(2, Short)
        Me.RCBatteredBaby.QualifierType = Nothing
        Me.RCBatteredBaby.QualifierValue = Nothing
        Me.RCBatteredBaby.RCtermID = "00qka"
        Me.RCBatteredBaby.RCtermIDE = "000000"
        Me.RCBatteredBaby.ReadCode = "SN553"
        Me.RCBatteredBaby.SetToolTip = Nothing
        Me.RCBatteredBaby.Size = New System.Drawing.Size(246, 20)
        Me.RCBatteredBaby.StartDate = New Date(CType(0, Long))
        Me.RCBatteredBaby.TabIndex = 1
        Me.RCBatteredBaby.Units = Nothing
        Me.RCBatteredBaby.Value = CType(0, Short)
        Me.RCBatteredBaby.Visibility = True
        Me.RCBatteredBaby.vText = ""
        Me.RCBatteredBaby.vTextStatus = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RCMicrocephalus)
        Me.GroupBox8.Controls.Add(Me.RCToxo)
        Me.GroupBox8.Controls.Add(Me.RCValporate)
        Me.GroupBox8.Controls.Add(Me.RCCytomegalo)
        Me.GroupBox8.Controls.Add(Me.RCFetalAlcohol)
        Me.GroupBox8.Controls.Add(Me.RCRubella)
        Me.GroupBox8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox8.Location = New System.Drawing.Point(16, 266)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(582, 105)
        Me.GroupBox8.TabIndex = 57
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Intrauterine"
        '
        'RCMicrocephalus
        '
        Me.RCMicrocephalus.BackColor = System.Drawing.Color.Transparent
        Me.RCMicrocephalus.Caption = "Microcephalus"
        Me.RCMicrocephalus.Description = "Microcephalus NOS"
        Me.RCMicrocephalus.Extension = Nothing
        Me.RCMicrocephalus.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCMicrocephalus.HiddenExt = ""
        Me.RCMicrocephalus.LabelStatus = Nothing
        Me.RCMicrocephalus.Location = New System.Drawing.Point(315, 74)
        Me.RCMicrocephalus.Name = "RCMicrocephalus"
        Me.RCMicrocephalus.Priority = CType(2, Short)
        Me.RCMicrocephalus.QualifierType = Nothing
        Me.RCMicrocephalus.QualifierValue = Nothing
        Me.RCMicrocephalus.RCtermID = "00o6J"
        Me.RCMicrocephalus.RCtermIDE = "000000"
        Me.RCMicrocephalus.ReadCode = "P21z."
        Me.RCMicrocephalus.SetToolTip = Nothing
        Me.RCMicrocephalus.Size = New System.Drawing.Size(245, 20)
        Me.RCMicrocephalus.StartDate = New Date(CType(0, Long))
        Me.RCMicrocephalus.TabIndex = 9
        Me.RCMicrocephalus.Units = Nothing
        Me.RCMicrocephalus.Value = CType(0, Short)
        Me.RCMicrocephalus.Visibility = True
        Me.RCMicrocephalus.vText = ""
        Me.RCMicrocephalus.vTextStatus = True
        '
        'RCToxo
        '
        Me.RCToxo.BackColor = System.Drawing.Color.Transparent
        Me.RCToxo.Caption = "Congenital toxoplasmosis"
        Me.RCToxo.Description = "Congenital toxoplasmosis"
        Me.RCToxo.Extension = Nothing
        Me.RCToxo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCToxo.HiddenExt = ""
        Me.RCToxo.LabelStatus = Nothing
        Me.RCToxo.Location = New System.Drawing.Point(6, 74)
        Me.RCToxo.Name = "RCToxo"
        Me.RCToxo.Priority = CType(2, Short)
        Me.RCToxo.QualifierType = Nothing
        Me.RCToxo.QualifierValue = Nothing
        Me.RCToxo.RCtermID = "00oow"
        Me.RCToxo.RCtermIDE = "000000"
        Me.RCToxo.ReadCode = "Q4023"
        Me.RCToxo.SetToolTip = Nothing
        Me.RCToxo.Size = New System.Drawing.Size(245, 20)
        Me.RCToxo.StartDate = New Date(CType(0, Long))
        Me.RCToxo.TabIndex = 5
        Me.RCToxo.Units = Nothing
        Me.RCToxo.Value = CType(0, Short)
        Me.RCToxo.Visibility = True
        Me.RCToxo.vText = ""
        Me.RCToxo.vTextStatus = True
        '
        'RCValporate
        '
        Me.RCValporate.BackColor = System.Drawing.Color.Transparent
        Me.RCValporate.Caption = "Fetal valproate syndrome"
        Me.RCValporate.Description = "Fetal valproate syndrome"
        Me.RCValporate.Extension = Nothing
        Me.RCValporate.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCValporate.HiddenExt = ""
        Me.RCValporate.LabelStatus = Nothing
        Me.RCValporate.Location = New System.Drawing.Point(315, 48)
        Me.RCValporate.Name = "RCValporate"
        Me.RCValporate.Priority = CType(2, Short)
        Me.RCValporate.QualifierType = Nothing
        Me.RCValporate.QualifierValue = Nothing
        Me.RCValporate.RCtermID = "00ttK"
        Me.RCValporate.RCtermIDE = "000000"
        Me.RCValporate.ReadCode = "PK84."
        Me.RCValporate.SetToolTip = Nothing
        Me.RCValporate.Size = New System.Drawing.Size(245, 20)
        Me.RCValporate.StartDate = New Date(CType(0, Long))
        Me.RCValporate.TabIndex = 4
        Me.RCValporate.Units = Nothing
        Me.RCValporate.Value = CType(0, Short)
        Me.RCValporate.Visibility = True
        Me.RCValporate.vText = ""
        Me.RCValporate.vTextStatus = True
        '
        'RCCytomegalo
        '
        Me.RCCytomegalo.BackColor = System.Drawing.Color.Transparent
        Me.RCCytomegalo.Caption = "Congenital cytomegalovirus infection"
        Me.RCCytomegalo.Description = "Congenital cytomegalovirus infection"
        Me.RCCytomegalo.Extension = Nothing
        Me.RCCytomegalo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCCytomegalo.HiddenExt = ""
        Me.RCCytomegalo.LabelStatus = Nothing
        Me.RCCytomegalo.Location = New System.Drawing.Point(6, 48)
        Me.RCCytomegalo.Name = "RCCytomegalo"
        Me.RCCytomegalo.Priority = CType(2, Short)
        Me.RCCytomegalo.QualifierType = Nothing
        Me.RCCytomegalo.QualifierValue = Nothing
        Me.RCCytomegalo.RCtermID = "00oor"
        Me.RCCytomegalo.RCtermIDE = "000000"
        Me.RCCytomegalo.ReadCode = "Q401."
        Me.RCCytomegalo.SetToolTip = Nothing
        Me.RCCytomegalo.Size = New System.Drawing.Size(245, 20)
        Me.RCCytomegalo.StartDate = New Date(CType(0, Long))
        Me.RCCytomegalo.TabIndex = 3
        Me.RCCytomegalo.Units = Nothing
        Me.RCCytomegalo.Value = CType(0, Short)
        Me.RCCytomegalo.Visibility = True
        Me.RCCytomegalo.vText = ""
        Me.RCCytomegalo.vTextStatus = True
        '
        'RCFetalAlcohol
        '
        Me.RCFetalAlcohol.BackColor = System.Drawing.Color.Transparent
        Me.RCFetalAlcohol.Caption = "Fetal alcohol syndrome"
        Me.RCFetalAlcohol.Description = "Fetal alcohol syndrome"
        Me.RCFetalAlcohol.Extension = Nothing
        Me.RCFetalAlcohol.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFetalAlcohol.HiddenExt = ""
        Me.RCFetalAlcohol.LabelStatus = Nothing
        Me.RCFetalAlcohol.Location = New System.Drawing.Point(315, 22)
        Me.RCFetalAlcohol.Name = "RCFetalAlcohol"
        Me.RCFetalAlcohol.Priority = CType(2, Short)
        Me.RCFetalAlcohol.QualifierType = Nothing
        Me.RCFetalAlcohol.QualifierValue = Nothing
        Me.RCFetalAlcohol.RCtermID = "00ofl"
        Me.RCFetalAlcohol.RCtermIDE = "000000"
        Me.RCFetalAlcohol.ReadCode = "PK80."
        Me.RCFetalAlcohol.SetToolTip = Nothing
        Me.RCFetalAlcohol.Size = New System.Drawing.Size(245, 20)
        Me.RCFetalAlcohol.StartDate = New Date(CType(0, Long))
        Me.RCFetalAlcohol.TabIndex = 2
        Me.RCFetalAlcohol.Units = Nothing
        Me.RCFetalAlcohol.Value = CType(0, Short)
        Me.RCFetalAlcohol.Visibility = True
        Me.RCFetalAlcohol.vText = ""
        Me.RCFetalAlcohol.vTextStatus = True
        '
        'RCRubella
        '
        Me.RCRubella.BackColor = System.Drawing.Color.Transparent
        Me.RCRubella.Caption = "Congenital rubella"
        Me.RCRubella.Description = "Congenital rubella"
        Me.RCRubella.Extension = Nothing
        Me.RCRubella.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCRubella.HiddenExt = ""
        Me.RCRubella.LabelStatus = Nothing
        Me.RCRubella.Location = New System.Drawing.Point(6, 22)
        Me.RCRubella.Name = "RCRubella"
        Me.RCRubella.Priority = CType(2, Short)
        Me.RCRubella.QualifierType = Nothing
        Me.RCRubella.QualifierValue = Nothing
        Me.RCRubella.RCtermID = "00ooq"
        Me.RCRubella.RCtermIDE = "000000"
        Me.RCRubella.ReadCode = "Q400."
        Me.RCRubella.SetToolTip = Nothing
        Me.RCRubella.Size = New System.Drawing.Size(245, 20)
        Me.RCRubella.StartDate = New Date(CType(0, Long))
        Me.RCRubella.TabIndex = 1
        Me.RCRubella.Units = Nothing
        Me.RCRubella.Value = CType(0, Short)
        Me.RCRubella.Visibility = True
        Me.RCRubella.vText = ""
        Me.RCRubella.vTextStatus = True
        '
        'BtnDiagnosis
        '
        Me.BtnDiagnosis.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnDiagnosis.Location = New System.Drawing.Point(434, 385)
        Me.BtnDiagnosis.Name = "BtnDiagnosis"
        Me.BtnDiagnosis.Size = New System.Drawing.Size(164, 23)
        Me.BtnDiagnosis.TabIndex = 3
        Me.BtnDiagnosis.Text = "Common Diagnoses Cont."
        Me.BtnDiagnosis.UseVisualStyleBackColor = True
        '
        'RCDiagnosis
        '
        Me.RCDiagnosis.BackColor = System.Drawing.Color.Transparent
        Me.RCDiagnosis.Caption = "Diagnosis"
        Me.RCDiagnosis.Description = Nothing
        Me.RCDiagnosis.Extension = Nothing
        Me.RCDiagnosis.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDiagnosis.HiddenExt = ""
        Me.RCDiagnosis.LabelStatus = Nothing
        Me.RCDiagnosis.Location = New System.Drawing.Point(3, 16)
        Me.RCDiagnosis.Name = "RCDiagnosis"
        Me.RCDiagnosis.Priority = CType(0, Short)
        Me.RCDiagnosis.QualifierType = Nothing
        Me.RCDiagnosis.QualifierValue = Nothing
        Me.RCDiagnosis.RCtermID = "000000"
        Me.RCDiagnosis.RCtermIDE = "000000"
        Me.RCDiagnosis.ReadCode = "9N4Z."
        Me.RCDiagnosis.SetToolTip = Nothing
        Me.RCDiagnosis.Size = New System.Drawing.Size(53, 20)
        Me.RCDiagnosis.StartDate = New Date(CType(0, Long))
        Me.RCDiagnosis.TabIndex = 59
        Me.RCDiagnosis.Units = Nothing
        Me.RCDiagnosis.Value = CType(0, Short)
        Me.RCDiagnosis.Visibility = True
        Me.RCDiagnosis.Visible = False
        Me.RCDiagnosis.vText = ""
        Me.RCDiagnosis.vTextStatus = True
        '
        'LblDiagnosis
        '
        Me.LblDiagnosis.AutoSize = True
        Me.LblDiagnosis.Location = New System.Drawing.Point(19, 16)
        Me.LblDiagnosis.MaximumSize = New System.Drawing.Size(580, 0)
        Me.LblDiagnosis.Name = "LblDiagnosis"
        Me.LblDiagnosis.Size = New System.Drawing.Size(572, 56)
        Me.LblDiagnosis.TabIndex = 60
        Me.LblDiagnosis.Text = resources.GetString("LblDiagnosis.Text")
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.GroupMammography)
        Me.TabPage10.Controls.Add(Me.GroupCervical)
        Me.TabPage10.Controls.Add(Me.GroupBox16)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(615, 580)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "Immunisations and Screening"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'GroupMammography
        '
        Me.GroupMammography.Controls.Add(Me.RcCMammography)
        Me.GroupMammography.Controls.Add(Me.LblMammography)
        Me.GroupMammography.Controls.Add(Me.RCMammography)
        Me.GroupMammography.Controls.Add(Me.Label3)
        Me.GroupMammography.Controls.Add(Me.RCMammDone)
        Me.GroupMammography.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupMammography.Location = New System.Drawing.Point(16, 244)
        Me.GroupMammography.Name = "GroupMammography"
        Me.GroupMammography.Size = New System.Drawing.Size(582, 107)
        Me.GroupMammography.TabIndex = 64
        Me.GroupMammography.TabStop = False
        Me.GroupMammography.Text = "Mammography"
        '
        'RcCMammography
        '
        Me.RcCMammography.BackColor = System.Drawing.Color.Transparent
        Me.RcCMammography.Caption = Nothing
        Me.RcCMammography.Description = Nothing
        Me.RcCMammography.Extension = Nothing
        Me.RcCMammography.HiddenExtension = Nothing
        Me.RcCMammography.LabelStatus = Nothing
        Me.RcCMammography.Location = New System.Drawing.Point(320, 68)
        Me.RcCMammography.Name = "RcCMammography"
        Me.RcCMammography.Priority = CType(0, Short)
        Me.RcCMammography.RCtermID = Nothing
        Me.RcCMammography.RCtermIDE = Nothing
        Me.RcCMammography.ReadCode = Nothing
        Me.RcCMammography.SetToolTip = Nothing
        Me.RcCMammography.Size = New System.Drawing.Size(240, 22)
        Me.RcCMammography.StartDate = New Date(CType(0, Long))
        Me.RcCMammography.TabIndex = 67
        Me.RcCMammography.Tag = "Reason"
        Me.RcCMammography.Value = CType(0, Short)
        '
        'LblMammography
        '
        Me.LblMammography.AutoSize = True
        Me.LblMammography.Location = New System.Drawing.Point(22, 24)
        Me.LblMammography.Name = "LblMammography"
        Me.LblMammography.Size = New System.Drawing.Size(176, 14)
        Me.LblMammography.TabIndex = 65
        Me.LblMammography.Text = "Please record one of the following:"
        '
        'RCMammography
        '
        Me.RCMammography.BackColor = System.Drawing.Color.Transparent
        Me.RCMammography.Caption = "Living arrangements"
        Me.RCMammography.Description = Nothing
        Me.RCMammography.Extension = Nothing
        Me.RCMammography.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCMammography.HiddenExt = ""
        Me.RCMammography.LabelStatus = Nothing
        Me.RCMammography.Location = New System.Drawing.Point(6, 22)
        Me.RCMammography.Name = "RCMammography"
        Me.RCMammography.Priority = CType(0, Short)
        Me.RCMammography.QualifierType = Nothing
        Me.RCMammography.QualifierValue = Nothing
        Me.RCMammography.RCtermID = "000000"
        Me.RCMammography.RCtermIDE = "000000"
        Me.RCMammography.ReadCode = "9N4Z."
        Me.RCMammography.SetToolTip = Nothing
        Me.RCMammography.Size = New System.Drawing.Size(45, 20)
        Me.RCMammography.StartDate = New Date(CType(0, Long))
        Me.RCMammography.TabIndex = 64
        Me.RCMammography.Units = Nothing
        Me.RCMammography.Value = CType(0, Short)
        Me.RCMammography.Visibility = True
        Me.RCMammography.Visible = False
        Me.RCMammography.vText = ""
        Me.RCMammography.vTextStatus = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(23, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(284, 14)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Please specify reason not up to date with mammography:"
        '
        'RCMammDone
        '
        Me.RCMammDone.BackColor = System.Drawing.Color.Transparent
        Me.RCMammDone.Caption = "Mammography screening"
        Me.RCMammDone.Description = "Mammography screening"
        Me.RCMammDone.Extension = Nothing
        Me.RCMammDone.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCMammDone.HiddenExt = ""
        Me.RCMammDone.LabelStatus = Nothing
        Me.RCMammDone.Location = New System.Drawing.Point(6, 48)
        Me.RCMammDone.Name = "RCMammDone"
        Me.RCMammDone.Priority = CType(2, Short)
        Me.RCMammDone.QualifierType = Nothing
        Me.RCMammDone.QualifierValue = Nothing
        Me.RCMammDone.RCtermID = "11egt"
        Me.RCMammDone.RCtermIDE = "000000"
        Me.RCMammDone.ReadCode = "6862."
        Me.RCMammDone.SetToolTip = Nothing
        Me.RCMammDone.Size = New System.Drawing.Size(245, 20)
        Me.RCMammDone.StartDate = New Date(CType(0, Long))
        Me.RCMammDone.TabIndex = 1
        Me.RCMammDone.Units = Nothing
        Me.RCMammDone.Value = CType(0, Short)
        Me.RCMammDone.Visibility = True
        Me.RCMammDone.vText = ""
        Me.RCMammDone.vTextStatus = True
        '
        'GroupCervical
        '
        Me.GroupCervical.Controls.Add(Me.RcCCervical)
        Me.GroupCervical.Controls.Add(Me.LblCervical)
        Me.GroupCervical.Controls.Add(Me.RCCervical)
        Me.GroupCervical.Controls.Add(Me.Label1)
        Me.GroupCervical.Controls.Add(Me.RCCervDone)
        Me.GroupCervical.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupCervical.Location = New System.Drawing.Point(16, 129)
        Me.GroupCervical.Name = "GroupCervical"
        Me.GroupCervical.Size = New System.Drawing.Size(582, 105)
        Me.GroupCervical.TabIndex = 63
        Me.GroupCervical.TabStop = False
        Me.GroupCervical.Text = "Cervical Screening"
        '
        'RcCCervical
        '
        Me.RcCCervical.BackColor = System.Drawing.Color.Transparent
        Me.RcCCervical.Caption = Nothing
        Me.RcCCervical.Description = Nothing
        Me.RcCCervical.Extension = Nothing
        Me.RcCCervical.HiddenExtension = Nothing
        Me.RcCCervical.LabelStatus = Nothing
        Me.RcCCervical.Location = New System.Drawing.Point(320, 71)
        Me.RcCCervical.Name = "RcCCervical"
        Me.RcCCervical.Priority = CType(0, Short)
        Me.RcCCervical.RCtermID = Nothing
        Me.RcCCervical.RCtermIDE = Nothing
        Me.RcCCervical.ReadCode = Nothing
        Me.RcCCervical.SetToolTip = Nothing
        Me.RcCCervical.Size = New System.Drawing.Size(240, 22)
        Me.RcCCervical.StartDate = New Date(CType(0, Long))
        Me.RcCCervical.TabIndex = 66
        Me.RcCCervical.Tag = "Reason"
        Me.RcCCervical.Value = CType(0, Short)
        '
        'LblCervical
        '
        Me.LblCervical.AutoSize = True
        Me.LblCervical.Location = New System.Drawing.Point(22, 25)
        Me.LblCervical.Name = "LblCervical"
        Me.LblCervical.Size = New System.Drawing.Size(176, 14)
        Me.LblCervical.TabIndex = 65
        Me.LblCervical.Text = "Please record one of the following:"
        '
        'RCCervical
        '
        Me.RCCervical.BackColor = System.Drawing.Color.Transparent
        Me.RCCervical.Caption = "Living arrangements"
        Me.RCCervical.Description = Nothing
        Me.RCCervical.Extension = Nothing
        Me.RCCervical.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCCervical.HiddenExt = ""
        Me.RCCervical.LabelStatus = Nothing
        Me.RCCervical.Location = New System.Drawing.Point(6, 23)
        Me.RCCervical.Name = "RCCervical"
        Me.RCCervical.Priority = CType(0, Short)
        Me.RCCervical.QualifierType = Nothing
        Me.RCCervical.QualifierValue = Nothing
        Me.RCCervical.RCtermID = "000000"
        Me.RCCervical.RCtermIDE = "000000"
        Me.RCCervical.ReadCode = "9N4Z."
        Me.RCCervical.SetToolTip = Nothing
        Me.RCCervical.Size = New System.Drawing.Size(45, 20)
        Me.RCCervical.StartDate = New Date(CType(0, Long))
        Me.RCCervical.TabIndex = 64
        Me.RCCervical.Units = Nothing
        Me.RCCervical.Value = CType(0, Short)
        Me.RCCervical.Visibility = True
        Me.RCCervical.Visible = False
        Me.RCCervical.vText = ""
        Me.RCCervical.vTextStatus = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 76)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(303, 14)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Please specify reason not up to date with cervical screening:"
        '
        'RCCervDone
        '
        Me.RCCervDone.BackColor = System.Drawing.Color.Transparent
        Me.RCCervDone.Caption = "Cervical screening up to date"
        Me.RCCervDone.Description = "Ca cervix screen up to date"
        Me.RCCervDone.Extension = Nothing
        Me.RCCervDone.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCCervDone.HiddenExt = ""
        Me.RCCervDone.LabelStatus = Nothing
        Me.RCCervDone.Location = New System.Drawing.Point(6, 48)
        Me.RCCervDone.Name = "RCCervDone"
        Me.RCCervDone.Priority = CType(2, Short)
        Me.RCCervDone.QualifierType = Nothing
        Me.RCCervDone.QualifierValue = Nothing
        Me.RCCervDone.RCtermID = "00egb"
        Me.RCCervDone.RCtermIDE = "000000"
        Me.RCCervDone.ReadCode = "6856."
        Me.RCCervDone.SetToolTip = Nothing
        Me.RCCervDone.Size = New System.Drawing.Size(245, 20)
        Me.RCCervDone.StartDate = New Date(CType(0, Long))
        Me.RCCervDone.TabIndex = 1
        Me.RCCervDone.Units = Nothing
        Me.RCCervDone.Value = CType(0, Short)
        Me.RCCervDone.Visibility = True
        Me.RCCervDone.vText = ""
        Me.RCCervDone.vTextStatus = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.LblImmunisations)
        Me.GroupBox16.Controls.Add(Me.RCImmunisations)
        Me.GroupBox16.Controls.Add(Me.RCImmNotDone)
        Me.GroupBox16.Controls.Add(Me.RCImmdone)
        Me.GroupBox16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox16.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(582, 104)
        Me.GroupBox16.TabIndex = 62
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Immunisations"
        '
        'LblImmunisations
        '
        Me.LblImmunisations.AutoSize = True
        Me.LblImmunisations.Location = New System.Drawing.Point(22, 25)
        Me.LblImmunisations.Name = "LblImmunisations"
        Me.LblImmunisations.Size = New System.Drawing.Size(176, 14)
        Me.LblImmunisations.TabIndex = 63
        Me.LblImmunisations.Text = "Please record one of the following:"
        '
        'RCImmunisations
        '
        Me.RCImmunisations.BackColor = System.Drawing.Color.Transparent
        Me.RCImmunisations.Caption = "Living arrangements"
        Me.RCImmunisations.Description = Nothing
        Me.RCImmunisations.Extension = Nothing
        Me.RCImmunisations.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCImmunisations.HiddenExt = ""
        Me.RCImmunisations.LabelStatus = Nothing
        Me.RCImmunisations.Location = New System.Drawing.Point(6, 23)
        Me.RCImmunisations.Name = "RCImmunisations"
        Me.RCImmunisations.Priority = CType(0, Short)
        Me.RCImmunisations.QualifierType = Nothing
        Me.RCImmunisations.QualifierValue = Nothing
        Me.RCImmunisations.RCtermID = "000000"
        Me.RCImmunisations.RCtermIDE = "000000"
        Me.RCImmunisations.ReadCode = "9N4Z."
        Me.RCImmunisations.SetToolTip = Nothing
        Me.RCImmunisations.Size = New System.Drawing.Size(45, 20)
        Me.RCImmunisations.StartDate = New Date(CType(0, Long))
        Me.RCImmunisations.TabIndex = 62
        Me.RCImmunisations.Units = Nothing
        Me.RCImmunisations.Value = CType(0, Short)
        Me.RCImmunisations.Visibility = True
        Me.RCImmunisations.Visible = False
        Me.RCImmunisations.vText = ""
        Me.RCImmunisations.vTextStatus = True
        '
        'RCImmNotDone
        '
        Me.RCImmNotDone.BackColor = System.Drawing.Color.Transparent
        Me.RCImmNotDone.Caption = "Not up to date with immunisations"
        Me.RCImmNotDone.Description = "Not up to date with immunisations"
        Me.RCImmNotDone.Extension = Nothing
        Me.RCImmNotDone.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCImmNotDone.HiddenExt = ""
        Me.RCImmNotDone.LabelStatus = Nothing
        Me.RCImmNotDone.Location = New System.Drawing.Point(6, 73)
        Me.RCImmNotDone.Name = "RCImmNotDone"
        Me.RCImmNotDone.Priority = CType(2, Short)
        Me.RCImmNotDone.QualifierType = Nothing
        Me.RCImmNotDone.QualifierValue = Nothing
        Me.RCImmNotDone.RCtermID = "00eiD"
        Me.RCImmNotDone.RCtermIDE = "000000"
        Me.RCImmNotDone.ReadCode = "68N2."
        Me.RCImmNotDone.SetToolTip = Nothing
        Me.RCImmNotDone.Size = New System.Drawing.Size(245, 20)
        Me.RCImmNotDone.StartDate = New Date(CType(0, Long))
        Me.RCImmNotDone.TabIndex = 3
        Me.RCImmNotDone.Units = Nothing
        Me.RCImmNotDone.Value = CType(0, Short)
        Me.RCImmNotDone.Visibility = True
        Me.RCImmNotDone.vText = ""
        Me.RCImmNotDone.vTextStatus = True
        '
        'RCImmdone
        '
        Me.RCImmdone.BackColor = System.Drawing.Color.Transparent
        Me.RCImmdone.Caption = "Up to date with immunisations"
        Me.RCImmdone.Description = "Up to date with immunisations"
        Me.RCImmdone.Extension = Nothing
        Me.RCImmdone.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCImmdone.HiddenExt = ""
        Me.RCImmdone.LabelStatus = Nothing
        Me.RCImmdone.Location = New System.Drawing.Point(6, 47)
        Me.RCImmdone.Name = "RCImmdone"
        Me.RCImmdone.Priority = CType(2, Short)
        Me.RCImmdone.QualifierType = Nothing
        Me.RCImmdone.QualifierValue = Nothing
        Me.RCImmdone.RCtermID = "00eiC"
        Me.RCImmdone.RCtermIDE = "000000"
        Me.RCImmdone.ReadCode = "68N1."
        Me.RCImmdone.SetToolTip = Nothing
        Me.RCImmdone.Size = New System.Drawing.Size(245, 20)
        Me.RCImmdone.StartDate = New Date(CType(0, Long))
        Me.RCImmdone.TabIndex = 1
        Me.RCImmdone.Units = Nothing
        Me.RCImmdone.Value = CType(0, Short)
        Me.RCImmdone.Visibility = True
        Me.RCImmdone.vText = ""
        Me.RCImmdone.vTextStatus = True
        '
        'FrmLearningDis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(831, 653)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "FrmLearningDis"
        Me.Text = "Form1"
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
        Me.TabPage3.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.HistGridX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        CType(Me.HistGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        CType(Me.Histgrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.GroupMammography.ResumeLayout(False)
        Me.GroupMammography.PerformLayout()
        Me.GroupCervical.ResumeLayout(False)
        Me.GroupCervical.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
