Partial Class FrmPolypharmacy
    Inherits EscroDC.FrmBlank

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPolypharmacy))
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.HistGridX = New System.Windows.Forms.DataGridView()
        Me.image = New System.Windows.Forms.DataGridViewImageColumn()
        Me.two = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.three = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.four = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RCStudy = New EscroDC.RCvalue()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LblDrugCount = New System.Windows.Forms.Label()
        Me.BtnDrugs = New System.Windows.Forms.Button()
        Me.RCReview = New EscroDC.RCvalue()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RCFollowup = New EscroDC.RCvalue()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CmboRegisterReason = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RCvOffES = New EscroDC.RCvalue()
        Me.RCOnES = New EscroDC.RCvalue()
        Me.DrugGrid = New System.Windows.Forms.DataGridView()
        Me.Drug = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Stopped = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Changed = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Conutinued = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Reason = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.BtnBack = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RcCAngio = New EscroDC.RcCombo()
        Me.RcCACE = New EscroDC.RcCombo()
        Me.RcCBBlockers = New EscroDC.RcCombo()
        Me.RcCDipyr = New EscroDC.RcCombo()
        Me.RcCClopid = New EscroDC.RcCombo()
        Me.RcCAspirin = New EscroDC.RcCombo()
        Me.RcCAnticoag = New EscroDC.RcCombo()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.RCDied = New EscroDC.RCvalue()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.RCResolved = New EscroDC.RCvalue()
        Me.RCACPAReview = New EscroDC.RCvalue()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LblCareHome = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.LblID = New System.Windows.Forms.Label()
        Me.BntAdastra = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TxtOther = New System.Windows.Forms.TextBox()
        Me.RCOther = New EscroDC.RCvalue()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.RCNoResus = New EscroDC.RCvalue()
        Me.RCResus = New EscroDC.RCvalue()
        Me.RCSPARRA = New EscroDC.RCvalue()
        Me.RCAlert = New EscroDC.RCvalue()
        Me.RCID = New EscroDC.RCvalue()
        Me.HistGridA = New System.Windows.Forms.DataGridView()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Comments = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StartDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Histgrid = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.RCEnhancedAssessment = New EscroDC.RCvalue()
        Me.RCPCPlan = New EscroDC.RCvalue()
        Me.RCPCReg = New EscroDC.RCvalue()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.RCAssessment = New EscroDC.RCvalue()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.RCGMedReview = New EscroDC.RCvalue()
        Me.RCCareHome = New EscroDC.RCvalue()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.HistGridO = New System.Windows.Forms.DataGridView()
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DrugGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.HistGridA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.Histgrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.HistGridO, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage6, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage5, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage4, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage2, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage3, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage1, 0)
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.HistGridO)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.HistGridA)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.HistGridX)
        Me.TabPage1.Controls.SetChildIndex(Me.LblDefault, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.HistGridX, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.Label18, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.HistGridA, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.Label19, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.HistGridO, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.Label20, 0)
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Text = "Polypharmacy"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.DrugGrid)
        Me.TabPage3.Text = "Prescriptions"
        Me.TabPage3.Controls.SetChildIndex(Me.GroupBox6, 0)
        Me.TabPage3.Controls.SetChildIndex(Me.DrugGrid, 0)
        Me.TabPage3.Controls.SetChildIndex(Me.Label4, 0)
        Me.TabPage3.Controls.SetChildIndex(Me.GroupBox4, 0)
        '
        'CBoxClinician
        '
        Me.CBoxClinician.Size = New System.Drawing.Size(157, 22)
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(21, 184)
        '
        'LblDefault
        '
        Me.LblDefault.Location = New System.Drawing.Point(227, 228)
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
        Me.HistGridX.Location = New System.Drawing.Point(16, 389)
        Me.HistGridX.MultiSelect = False
        Me.HistGridX.Name = "HistGridX"
        Me.HistGridX.ReadOnly = True
        Me.HistGridX.RowHeadersVisible = False
        Me.HistGridX.RowTemplate.Height = 18
        Me.HistGridX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.HistGridX.Size = New System.Drawing.Size(582, 92)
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
        Me.image.Image = CType(resources.GetObject("image.Image"), System.Drawing.Image)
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
        DataGridViewCellStyle3.Format = "d"
        DataGridViewCellStyle3.NullValue = Nothing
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RCStudy)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.LblDrugCount)
        Me.GroupBox1.Controls.Add(Me.BtnDrugs)
        Me.GroupBox1.Controls.Add(Me.RCReview)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(16, 165)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(582, 151)
        Me.GroupBox1.TabIndex = 60
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Polypharmacy Review"
        '
        'RCStudy
        '
        Me.RCStudy.BackColor = System.Drawing.Color.Transparent
        Me.RCStudy.Caption = "Patient consent to participate in local study"
        Me.RCStudy.Description = "Patient in local study NOS"
        Me.RCStudy.EpisodeType = Nothing
        Me.RCStudy.EpisodeTypeFlag = False
        Me.RCStudy.Extension = Nothing
        Me.RCStudy.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCStudy.HiddenExt = ""
        Me.RCStudy.LabelStatus = Nothing
        Me.RCStudy.Location = New System.Drawing.Point(6, 119)
        Me.RCStudy.Name = "RCStudy"
        Me.RCStudy.Priority = CType(2, Short)
        Me.RCStudy.QualifierType = Nothing
        Me.RCStudy.QualifierValue = Nothing
        Me.RCStudy.RCtermID = "00idg"
        Me.RCStudy.RCtermIDE = "000000"
        Me.RCStudy.ReadCode = "9Q2Z."
        Me.RCStudy.SetToolTip = Nothing
        Me.RCStudy.Size = New System.Drawing.Size(274, 20)
        Me.RCStudy.StartDate = New Date(CType(0, Long))
        Me.RCStudy.TabIndex = 7
        Me.RCStudy.Units = Nothing
        Me.RCStudy.Value = CType(0, Short)
        Me.RCStudy.Visibility = True
        Me.RCStudy.vText = ""
        Me.RCStudy.vTextStatus = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(21, 27)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(353, 14)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Priority should be given to those patients on more than 10 medications - "
        '
        'LblDrugCount
        '
        Me.LblDrugCount.AutoSize = True
        Me.LblDrugCount.Location = New System.Drawing.Point(371, 27)
        Me.LblDrugCount.Name = "LblDrugCount"
        Me.LblDrugCount.Size = New System.Drawing.Size(11, 14)
        Me.LblDrugCount.TabIndex = 3
        Me.LblDrugCount.Text = "*"
        '
        'BtnDrugs
        '
        Me.BtnDrugs.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BtnDrugs.Location = New System.Drawing.Point(21, 53)
        Me.BtnDrugs.Name = "BtnDrugs"
        Me.BtnDrugs.Size = New System.Drawing.Size(171, 23)
        Me.BtnDrugs.TabIndex = 1
        Me.BtnDrugs.Text = "Review repeat prescription list >"
        Me.BtnDrugs.UseVisualStyleBackColor = True
        '
        'RCReview
        '
        Me.RCReview.BackColor = System.Drawing.Color.Transparent
        Me.RCReview.Caption = "Polypharmacy review"
        Me.RCReview.Description = "Rep.presc. monitoring NOS"
        Me.RCReview.EpisodeType = Nothing
        Me.RCReview.EpisodeTypeFlag = False
        Me.RCReview.Extension = Nothing
        Me.RCReview.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCReview.HiddenExt = ""
        Me.RCReview.LabelStatus = Nothing
        Me.RCReview.Location = New System.Drawing.Point(6, 93)
        Me.RCReview.Name = "RCReview"
        Me.RCReview.Priority = CType(2, Short)
        Me.RCReview.QualifierType = Nothing
        Me.RCReview.QualifierValue = Nothing
        Me.RCReview.RCtermID = "00edO"
        Me.RCReview.RCtermIDE = "000000"
        Me.RCReview.ReadCode = "66RZ."
        Me.RCReview.SetToolTip = Nothing
        Me.RCReview.Size = New System.Drawing.Size(186, 20)
        Me.RCReview.StartDate = New Date(CType(0, Long))
        Me.RCReview.TabIndex = 0
        Me.RCReview.Units = Nothing
        Me.RCReview.Value = CType(0, Short)
        Me.RCReview.Visibility = True
        Me.RCReview.vText = ""
        Me.RCReview.vTextStatus = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.RCFollowup)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(16, 326)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(582, 78)
        Me.GroupBox2.TabIndex = 61
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Follow-up"
        Me.GroupBox2.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(21, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(433, 14)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "If the polypharmacy review resulted in the need for a follow-up, please record thi" & _
            "s here."
        '
        'RCFollowup
        '
        Me.RCFollowup.BackColor = System.Drawing.Color.Transparent
        Me.RCFollowup.Caption = "Repeat prescription - follow-up assessment"
        Me.RCFollowup.Description = "Rep.presc.-follow-up assessment"
        Me.RCFollowup.EpisodeType = Nothing
        Me.RCFollowup.EpisodeTypeFlag = False
        Me.RCFollowup.Extension = Nothing
        Me.RCFollowup.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFollowup.HiddenExt = ""
        Me.RCFollowup.LabelStatus = Nothing
        Me.RCFollowup.Location = New System.Drawing.Point(6, 47)
        Me.RCFollowup.Name = "RCFollowup"
        Me.RCFollowup.Priority = CType(2, Short)
        Me.RCFollowup.QualifierType = Nothing
        Me.RCFollowup.QualifierValue = Nothing
        Me.RCFollowup.RCtermID = "00edP"
        Me.RCFollowup.RCtermIDE = "000000"
        Me.RCFollowup.ReadCode = "66R2."
        Me.RCFollowup.SetToolTip = Nothing
        Me.RCFollowup.Size = New System.Drawing.Size(274, 20)
        Me.RCFollowup.StartDate = New Date(CType(0, Long))
        Me.RCFollowup.TabIndex = 0
        Me.RCFollowup.Units = Nothing
        Me.RCFollowup.Value = CType(0, Short)
        Me.RCFollowup.Visibility = True
        Me.RCFollowup.vText = ""
        Me.RCFollowup.vTextStatus = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.CmboRegisterReason)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.RCvOffES)
        Me.GroupBox3.Controls.Add(Me.RCOnES)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(582, 138)
        Me.GroupBox3.TabIndex = 91
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Add or Exclude from Polypharmacy Register"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(23, 52)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(222, 14)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Reason for adding to Polypharmacy register:"
        '
        'CmboRegisterReason
        '
        Me.CmboRegisterReason.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmboRegisterReason.FormattingEnabled = True
        Me.CmboRegisterReason.Items.AddRange(New Object() {"", "Patient on > 10 prescribed items and needs number of medicines reviewed", "Patient has suffered a side effect of medication", "Patient has an indication of shortened life expectancy", "Guidelines indicate need for 'Polypharmacy Review', e.g. falls, anticipatory car" & _
                        "e, care home"})
        Me.CmboRegisterReason.Location = New System.Drawing.Point(24, 69)
        Me.CmboRegisterReason.Name = "CmboRegisterReason"
        Me.CmboRegisterReason.Size = New System.Drawing.Size(459, 22)
        Me.CmboRegisterReason.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label7.Location = New System.Drawing.Point(194, 109)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(148, 14)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "- Exclude from polypharmacy"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label6.Location = New System.Drawing.Point(142, 26)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 14)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "- Add to register"
        '
        'RCvOffES
        '
        Me.RCvOffES.BackColor = System.Drawing.Color.Transparent
        Me.RCvOffES.Caption = "Drug review not required"
        Me.RCvOffES.Description = "Drug monitoring not required"
        Me.RCvOffES.EpisodeType = Nothing
        Me.RCvOffES.EpisodeTypeFlag = False
        Me.RCvOffES.Extension = Nothing
        Me.RCvOffES.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvOffES.HiddenExt = ""
        Me.RCvOffES.LabelStatus = Nothing
        Me.RCvOffES.Location = New System.Drawing.Point(6, 106)
        Me.RCvOffES.Name = "RCvOffES"
        Me.RCvOffES.Priority = CType(2, Short)
        Me.RCvOffES.QualifierType = Nothing
        Me.RCvOffES.QualifierValue = Nothing
        Me.RCvOffES.RCtermID = "YamJX"
        Me.RCvOffES.RCtermIDE = "000000"
        Me.RCvOffES.ReadCode = "8BId."
        Me.RCvOffES.SetToolTip = Nothing
        Me.RCvOffES.Size = New System.Drawing.Size(186, 20)
        Me.RCvOffES.StartDate = New Date(CType(0, Long))
        Me.RCvOffES.TabIndex = 1
        Me.RCvOffES.Units = Nothing
        Me.RCvOffES.Value = CType(0, Short)
        Me.RCvOffES.Visibility = True
        Me.RCvOffES.vText = ""
        Me.RCvOffES.vTextStatus = True
        '
        'RCOnES
        '
        Me.RCOnES.BackColor = System.Drawing.Color.Transparent
        Me.RCOnES.Caption = "Polypharmacy"
        Me.RCOnES.Description = "Polypharmacy"
        Me.RCOnES.EpisodeType = Nothing
        Me.RCOnES.EpisodeTypeFlag = False
        Me.RCOnES.Extension = Nothing
        Me.RCOnES.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCOnES.HiddenExt = ""
        Me.RCOnES.LabelStatus = Nothing
        Me.RCOnES.Location = New System.Drawing.Point(6, 23)
        Me.RCOnES.Name = "RCOnES"
        Me.RCOnES.Priority = CType(2, Short)
        Me.RCOnES.QualifierType = Nothing
        Me.RCOnES.QualifierValue = Nothing
        Me.RCOnES.RCtermID = "11hvB"
        Me.RCOnES.RCtermIDE = "8B36-1"
        Me.RCOnES.ReadCode = "8B36.11"
        Me.RCOnES.SetToolTip = Nothing
        Me.RCOnES.Size = New System.Drawing.Size(132, 20)
        Me.RCOnES.StartDate = New Date(CType(0, Long))
        Me.RCOnES.TabIndex = 0
        Me.RCOnES.Units = Nothing
        Me.RCOnES.Value = CType(0, Short)
        Me.RCOnES.Visibility = True
        Me.RCOnES.vText = ""
        Me.RCOnES.vTextStatus = True
        '
        'DrugGrid
        '
        Me.DrugGrid.AllowUserToAddRows = False
        Me.DrugGrid.AllowUserToDeleteRows = False
        Me.DrugGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DrugGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Drug, Me.Stopped, Me.Changed, Me.Conutinued, Me.Reason})
        Me.DrugGrid.Location = New System.Drawing.Point(-1, 36)
        Me.DrugGrid.Name = "DrugGrid"
        Me.DrugGrid.RowHeadersVisible = False
        Me.DrugGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DrugGrid.Size = New System.Drawing.Size(617, 300)
        Me.DrugGrid.TabIndex = 60
        '
        'Drug
        '
        Me.Drug.HeaderText = "Drug Name and Issue Date"
        Me.Drug.Name = "Drug"
        Me.Drug.ReadOnly = True
        Me.Drug.Width = 202
        '
        'Stopped
        '
        Me.Stopped.HeaderText = "Stopped"
        Me.Stopped.Name = "Stopped"
        Me.Stopped.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Stopped.Width = 48
        '
        'Changed
        '
        Me.Changed.HeaderText = "Modified"
        Me.Changed.Name = "Changed"
        Me.Changed.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Changed.Width = 48
        '
        'Conutinued
        '
        Me.Conutinued.HeaderText = "Continued"
        Me.Conutinued.Name = "Conutinued"
        Me.Conutinued.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Conutinued.Width = 56
        '
        'Reason
        '
        Me.Reason.HeaderText = "Reason for stopping/modifying prescription"
        Me.Reason.Items.AddRange(New Object() {"", "No valid indication", "No confirmed diagnosis", "Adverse drug reaction", "High risk of drug interaction", "Poorly tolerated in frail", "Time to expected benefit less than life expectancy"})
        Me.Reason.Name = "Reason"
        Me.Reason.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Reason.Width = 243
        '
        'BtnBack
        '
        Me.BtnBack.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BtnBack.Location = New System.Drawing.Point(524, 105)
        Me.BtnBack.Name = "BtnBack"
        Me.BtnBack.Size = New System.Drawing.Size(51, 23)
        Me.BtnBack.TabIndex = 61
        Me.BtnBack.Text = "Back >"
        Me.BtnBack.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(-1, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(617, 28)
        Me.Label4.TabIndex = 62
        Me.Label4.Text = resources.GetString("Label4.Text")
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RcCAngio)
        Me.GroupBox4.Controls.Add(Me.RcCACE)
        Me.GroupBox4.Controls.Add(Me.RcCBBlockers)
        Me.GroupBox4.Controls.Add(Me.RcCDipyr)
        Me.GroupBox4.Controls.Add(Me.RcCClopid)
        Me.GroupBox4.Controls.Add(Me.RcCAspirin)
        Me.GroupBox4.Controls.Add(Me.RcCAnticoag)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.BtnBack)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(16, 342)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(582, 132)
        Me.GroupBox4.TabIndex = 63
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Associated QOF Exception Codes"
        '
        'RcCAngio
        '
        Me.RcCAngio.BackColor = System.Drawing.Color.Transparent
        Me.RcCAngio.Caption = Nothing
        Me.RcCAngio.Description = Nothing
        Me.RcCAngio.EpisodeType = Nothing
        Me.RcCAngio.EpisodeTypeFlag = False
        Me.RcCAngio.Extension = Nothing
        Me.RcCAngio.HiddenExtension = Nothing
        Me.RcCAngio.LabelStatus = Nothing
        Me.RcCAngio.Location = New System.Drawing.Point(372, 75)
        Me.RcCAngio.Name = "RcCAngio"
        Me.RcCAngio.Priority = CType(0, Short)
        Me.RcCAngio.RCtermID = Nothing
        Me.RcCAngio.RCtermIDE = Nothing
        Me.RcCAngio.ReadCode = Nothing
        Me.RcCAngio.SetToolTip = Nothing
        Me.RcCAngio.Size = New System.Drawing.Size(203, 22)
        Me.RcCAngio.StartDate = New Date(CType(0, Long))
        Me.RcCAngio.TabIndex = 82
        Me.RcCAngio.Tag = "Angio ll antag"
        Me.RcCAngio.Value = CType(0, Short)
        '
        'RcCACE
        '
        Me.RcCACE.BackColor = System.Drawing.Color.Transparent
        Me.RcCACE.Caption = Nothing
        Me.RcCACE.Description = Nothing
        Me.RcCACE.EpisodeType = Nothing
        Me.RcCACE.EpisodeTypeFlag = False
        Me.RcCACE.Extension = Nothing
        Me.RcCACE.HiddenExtension = Nothing
        Me.RcCACE.LabelStatus = Nothing
        Me.RcCACE.Location = New System.Drawing.Point(372, 47)
        Me.RcCACE.Name = "RcCACE"
        Me.RcCACE.Priority = CType(0, Short)
        Me.RcCACE.RCtermID = Nothing
        Me.RcCACE.RCtermIDE = Nothing
        Me.RcCACE.ReadCode = Nothing
        Me.RcCACE.SetToolTip = Nothing
        Me.RcCACE.Size = New System.Drawing.Size(203, 22)
        Me.RcCACE.StartDate = New Date(CType(0, Long))
        Me.RcCACE.TabIndex = 81
        Me.RcCACE.Tag = "ACE inhibitors"
        Me.RcCACE.Value = CType(0, Short)
        '
        'RcCBBlockers
        '
        Me.RcCBBlockers.BackColor = System.Drawing.Color.Transparent
        Me.RcCBBlockers.Caption = Nothing
        Me.RcCBBlockers.Description = Nothing
        Me.RcCBBlockers.EpisodeType = Nothing
        Me.RcCBBlockers.EpisodeTypeFlag = False
        Me.RcCBBlockers.Extension = Nothing
        Me.RcCBBlockers.HiddenExtension = Nothing
        Me.RcCBBlockers.LabelStatus = Nothing
        Me.RcCBBlockers.Location = New System.Drawing.Point(372, 19)
        Me.RcCBBlockers.Name = "RcCBBlockers"
        Me.RcCBBlockers.Priority = CType(0, Short)
        Me.RcCBBlockers.RCtermID = Nothing
        Me.RcCBBlockers.RCtermIDE = Nothing
        Me.RcCBBlockers.ReadCode = Nothing
        Me.RcCBBlockers.SetToolTip = Nothing
        Me.RcCBBlockers.Size = New System.Drawing.Size(203, 22)
        Me.RcCBBlockers.StartDate = New Date(CType(0, Long))
        Me.RcCBBlockers.TabIndex = 80
        Me.RcCBBlockers.Tag = "Beta blockers"
        Me.RcCBBlockers.Value = CType(0, Short)
        '
        'RcCDipyr
        '
        Me.RcCDipyr.BackColor = System.Drawing.Color.Transparent
        Me.RcCDipyr.Caption = Nothing
        Me.RcCDipyr.Description = Nothing
        Me.RcCDipyr.EpisodeType = Nothing
        Me.RcCDipyr.EpisodeTypeFlag = False
        Me.RcCDipyr.Extension = Nothing
        Me.RcCDipyr.HiddenExtension = Nothing
        Me.RcCDipyr.LabelStatus = Nothing
        Me.RcCDipyr.Location = New System.Drawing.Point(79, 103)
        Me.RcCDipyr.Name = "RcCDipyr"
        Me.RcCDipyr.Priority = CType(0, Short)
        Me.RcCDipyr.RCtermID = Nothing
        Me.RcCDipyr.RCtermIDE = Nothing
        Me.RcCDipyr.ReadCode = Nothing
        Me.RcCDipyr.SetToolTip = Nothing
        Me.RcCDipyr.Size = New System.Drawing.Size(214, 22)
        Me.RcCDipyr.StartDate = New Date(CType(0, Long))
        Me.RcCDipyr.TabIndex = 79
        Me.RcCDipyr.Tag = "Dipyridamole"
        Me.RcCDipyr.Value = CType(0, Short)
        '
        'RcCClopid
        '
        Me.RcCClopid.BackColor = System.Drawing.Color.Transparent
        Me.RcCClopid.Caption = Nothing
        Me.RcCClopid.Description = Nothing
        Me.RcCClopid.EpisodeType = Nothing
        Me.RcCClopid.EpisodeTypeFlag = False
        Me.RcCClopid.Extension = Nothing
        Me.RcCClopid.HiddenExtension = Nothing
        Me.RcCClopid.LabelStatus = Nothing
        Me.RcCClopid.Location = New System.Drawing.Point(79, 75)
        Me.RcCClopid.Name = "RcCClopid"
        Me.RcCClopid.Priority = CType(0, Short)
        Me.RcCClopid.RCtermID = Nothing
        Me.RcCClopid.RCtermIDE = Nothing
        Me.RcCClopid.ReadCode = Nothing
        Me.RcCClopid.SetToolTip = Nothing
        Me.RcCClopid.Size = New System.Drawing.Size(214, 22)
        Me.RcCClopid.StartDate = New Date(CType(0, Long))
        Me.RcCClopid.TabIndex = 78
        Me.RcCClopid.Tag = "Clopidogrel"
        Me.RcCClopid.Value = CType(0, Short)
        '
        'RcCAspirin
        '
        Me.RcCAspirin.BackColor = System.Drawing.Color.Transparent
        Me.RcCAspirin.Caption = Nothing
        Me.RcCAspirin.Description = Nothing
        Me.RcCAspirin.EpisodeType = Nothing
        Me.RcCAspirin.EpisodeTypeFlag = False
        Me.RcCAspirin.Extension = Nothing
        Me.RcCAspirin.HiddenExtension = Nothing
        Me.RcCAspirin.LabelStatus = Nothing
        Me.RcCAspirin.Location = New System.Drawing.Point(79, 47)
        Me.RcCAspirin.Name = "RcCAspirin"
        Me.RcCAspirin.Priority = CType(0, Short)
        Me.RcCAspirin.RCtermID = Nothing
        Me.RcCAspirin.RCtermIDE = Nothing
        Me.RcCAspirin.ReadCode = Nothing
        Me.RcCAspirin.SetToolTip = Nothing
        Me.RcCAspirin.Size = New System.Drawing.Size(214, 22)
        Me.RcCAspirin.StartDate = New Date(CType(0, Long))
        Me.RcCAspirin.TabIndex = 77
        Me.RcCAspirin.Tag = "Aspirin"
        Me.RcCAspirin.Value = CType(0, Short)
        '
        'RcCAnticoag
        '
        Me.RcCAnticoag.BackColor = System.Drawing.Color.Transparent
        Me.RcCAnticoag.Caption = Nothing
        Me.RcCAnticoag.Description = Nothing
        Me.RcCAnticoag.EpisodeType = Nothing
        Me.RcCAnticoag.EpisodeTypeFlag = False
        Me.RcCAnticoag.Extension = Nothing
        Me.RcCAnticoag.HiddenExtension = Nothing
        Me.RcCAnticoag.LabelStatus = Nothing
        Me.RcCAnticoag.Location = New System.Drawing.Point(79, 19)
        Me.RcCAnticoag.Name = "RcCAnticoag"
        Me.RcCAnticoag.Priority = CType(0, Short)
        Me.RcCAnticoag.RCtermID = Nothing
        Me.RcCAnticoag.RCtermIDE = Nothing
        Me.RcCAnticoag.ReadCode = Nothing
        Me.RcCAnticoag.SetToolTip = Nothing
        Me.RcCAnticoag.Size = New System.Drawing.Size(214, 22)
        Me.RcCAnticoag.StartDate = New Date(CType(0, Long))
        Me.RcCAnticoag.TabIndex = 76
        Me.RcCAnticoag.Tag = "Anticoag/Warfarin"
        Me.RcCAnticoag.Value = CType(0, Short)
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(14, 105)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(71, 14)
        Me.Label16.TabIndex = 75
        Me.Label16.Text = "Dipyridamole:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(303, 77)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(75, 14)
        Me.Label15.TabIndex = 73
        Me.Label15.Text = "Angio II antag:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(301, 49)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(77, 14)
        Me.Label14.TabIndex = 71
        Me.Label14.Text = "ACE Inhibitors:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(302, 21)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(76, 14)
        Me.Label13.TabIndex = 69
        Me.Label13.Text = "Beta blockers:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(22, 77)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(63, 14)
        Me.Label12.TabIndex = 67
        Me.Label12.Text = "Clopidogrel:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(41, 49)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 14)
        Me.Label10.TabIndex = 65
        Me.Label10.Text = "Aspirin:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(5, 21)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 14)
        Me.Label9.TabIndex = 63
        Me.Label9.Text = "Anticoag/Warf:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(18, 372)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(239, 14)
        Me.Label18.TabIndex = 91
        Me.Label18.Text = "Polypharmacy payment/best practice data:"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox5)
        Me.TabPage4.Controls.Add(Me.GroupBox7)
        Me.TabPage4.Controls.Add(Me.GroupBox8)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(615, 580)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Anticipatory Care"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RCDied)
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(16, 354)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(582, 48)
        Me.GroupBox5.TabIndex = 85
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "If the patient dies they will be removed from your Anticipatory Care Register."
        '
        'RCDied
        '
        Me.RCDied.BackColor = System.Drawing.Color.Transparent
        Me.RCDied.Caption = "Patient died"
        Me.RCDied.Description = "Died"
        Me.RCDied.EpisodeType = Nothing
        Me.RCDied.EpisodeTypeFlag = False
        Me.RCDied.Extension = ""
        Me.RCDied.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDied.HiddenExt = ""
        Me.RCDied.LabelStatus = Nothing
        Me.RCDied.Location = New System.Drawing.Point(8, 21)
        Me.RCDied.Name = "RCDied"
        Me.RCDied.Priority = CType(2, Short)
        Me.RCDied.QualifierType = Nothing
        Me.RCDied.QualifierValue = Nothing
        Me.RCDied.RCtermID = "13clC"
        Me.RCDied.RCtermIDE = "22J-3"
        Me.RCDied.ReadCode = "22J..13"
        Me.RCDied.SetToolTip = Nothing
        Me.RCDied.Size = New System.Drawing.Size(162, 20)
        Me.RCDied.StartDate = New Date(CType(0, Long))
        Me.RCDied.TabIndex = 88
        Me.RCDied.Units = Nothing
        Me.RCDied.Value = CType(0, Short)
        Me.RCDied.Visibility = True
        Me.RCDied.vText = ""
        Me.RCDied.vTextStatus = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label33)
        Me.GroupBox7.Controls.Add(Me.RCResolved)
        Me.GroupBox7.Controls.Add(Me.RCACPAReview)
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox7.Location = New System.Drawing.Point(16, 293)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(582, 51)
        Me.GroupBox7.TabIndex = 84
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Review - also record and notify the Hub if resuscitation status has changed at ti" & _
            "me of review."
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label33.Location = New System.Drawing.Point(173, 25)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(160, 14)
        Me.Label33.TabIndex = 95
        Me.Label33.Text = "- will not generate E.S. payment"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'RCResolved
        '
        Me.RCResolved.BackColor = System.Drawing.Color.Transparent
        Me.RCResolved.Caption = "Significant event resolved"
        Me.RCResolved.Description = "Significant event resolved"
        Me.RCResolved.EpisodeType = Nothing
        Me.RCResolved.EpisodeTypeFlag = False
        Me.RCResolved.Extension = ""
        Me.RCResolved.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCResolved.HiddenExt = ""
        Me.RCResolved.LabelStatus = Nothing
        Me.RCResolved.Location = New System.Drawing.Point(357, 22)
        Me.RCResolved.Name = "RCResolved"
        Me.RCResolved.Priority = CType(2, Short)
        Me.RCResolved.QualifierType = Nothing
        Me.RCResolved.QualifierValue = Nothing
        Me.RCResolved.RCtermID = "YalyL"
        Me.RCResolved.RCtermIDE = "000000"
        Me.RCResolved.ReadCode = "9g2.."
        Me.RCResolved.SetToolTip = Nothing
        Me.RCResolved.Size = New System.Drawing.Size(212, 20)
        Me.RCResolved.StartDate = New Date(CType(0, Long))
        Me.RCResolved.TabIndex = 89
        Me.RCResolved.Units = Nothing
        Me.RCResolved.Value = CType(0, Short)
        Me.RCResolved.Visibility = True
        Me.RCResolved.vText = ""
        Me.RCResolved.vTextStatus = True
        '
        'RCACPAReview
        '
        Me.RCACPAReview.BackColor = System.Drawing.Color.Transparent
        Me.RCACPAReview.Caption = "Review of care plan"
        Me.RCACPAReview.Description = "Review of care plan"
        Me.RCACPAReview.EpisodeType = Nothing
        Me.RCACPAReview.EpisodeTypeFlag = False
        Me.RCACPAReview.Extension = ""
        Me.RCACPAReview.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCACPAReview.HiddenExt = "Anticipatory care"
        Me.RCACPAReview.LabelStatus = Nothing
        Me.RCACPAReview.Location = New System.Drawing.Point(8, 22)
        Me.RCACPAReview.Name = "RCACPAReview"
        Me.RCACPAReview.Priority = CType(2, Short)
        Me.RCACPAReview.QualifierType = Nothing
        Me.RCACPAReview.QualifierValue = Nothing
        Me.RCACPAReview.RCtermID = "YanLz"
        Me.RCACPAReview.RCtermIDE = "000000"
        Me.RCACPAReview.ReadCode = "8CMG."
        Me.RCACPAReview.SetToolTip = Nothing
        Me.RCACPAReview.Size = New System.Drawing.Size(162, 20)
        Me.RCACPAReview.StartDate = New Date(CType(0, Long))
        Me.RCACPAReview.TabIndex = 88
        Me.RCACPAReview.Units = Nothing
        Me.RCACPAReview.Value = CType(0, Short)
        Me.RCACPAReview.Visibility = True
        Me.RCACPAReview.vText = ""
        Me.RCACPAReview.vTextStatus = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label3)
        Me.GroupBox8.Controls.Add(Me.LblCareHome)
        Me.GroupBox8.Controls.Add(Me.Label21)
        Me.GroupBox8.Controls.Add(Me.LblID)
        Me.GroupBox8.Controls.Add(Me.BntAdastra)
        Me.GroupBox8.Controls.Add(Me.Label25)
        Me.GroupBox8.Controls.Add(Me.TxtOther)
        Me.GroupBox8.Controls.Add(Me.RCOther)
        Me.GroupBox8.Controls.Add(Me.Label26)
        Me.GroupBox8.Controls.Add(Me.RCNoResus)
        Me.GroupBox8.Controls.Add(Me.RCResus)
        Me.GroupBox8.Controls.Add(Me.RCSPARRA)
        Me.GroupBox8.Controls.Add(Me.RCAlert)
        Me.GroupBox8.Controls.Add(Me.RCID)
        Me.GroupBox8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox8.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(582, 268)
        Me.GroupBox8.TabIndex = 83
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Anticipatory Care Patient Alert"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label3.Location = New System.Drawing.Point(211, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(342, 14)
        Me.Label3.TabIndex = 94
        Me.Label3.Text = "- Anticipatory care plan should be recorded annually for E.S. payment"
        '
        'LblCareHome
        '
        Me.LblCareHome.AutoSize = True
        Me.LblCareHome.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LblCareHome.Location = New System.Drawing.Point(168, 92)
        Me.LblCareHome.Name = "LblCareHome"
        Me.LblCareHome.Size = New System.Drawing.Size(256, 14)
        Me.LblCareHome.TabIndex = 93
        Me.LblCareHome.Text = "* Patient has been identified as living in a care home"
        Me.LblCareHome.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label21.Location = New System.Drawing.Point(177, 208)
        Me.Label21.MaximumSize = New System.Drawing.Size(210, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(210, 42)
        Me.Label21.TabIndex = 92
        Me.Label21.Text = "NOTE: If the patient is not for resuscitation a DNAR form should be completed and" & _
            " the Hub notified."
        '
        'LblID
        '
        Me.LblID.AutoSize = True
        Me.LblID.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblID.Location = New System.Drawing.Point(23, 92)
        Me.LblID.Name = "LblID"
        Me.LblID.Size = New System.Drawing.Size(140, 14)
        Me.LblID.TabIndex = 85
        Me.LblID.Text = "Method of identification:"
        '
        'BntAdastra
        '
        Me.BntAdastra.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BntAdastra.Location = New System.Drawing.Point(21, 24)
        Me.BntAdastra.Name = "BntAdastra"
        Me.BntAdastra.Size = New System.Drawing.Size(139, 23)
        Me.BntAdastra.TabIndex = 91
        Me.BntAdastra.Text = "Adastra Web Site >"
        Me.BntAdastra.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(173, 146)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(47, 14)
        Me.Label25.TabIndex = 89
        Me.Label25.Text = "Specify:"
        '
        'TxtOther
        '
        Me.TxtOther.Location = New System.Drawing.Point(222, 143)
        Me.TxtOther.Name = "TxtOther"
        Me.TxtOther.Size = New System.Drawing.Size(122, 20)
        Me.TxtOther.TabIndex = 88
        '
        'RCOther
        '
        Me.RCOther.BackColor = System.Drawing.Color.Transparent
        Me.RCOther.Caption = "Other"
        Me.RCOther.Description = "Case management risk assessment score"
        Me.RCOther.EpisodeType = Nothing
        Me.RCOther.EpisodeTypeFlag = False
        Me.RCOther.Extension = Nothing
        Me.RCOther.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCOther.HiddenExt = ""
        Me.RCOther.LabelStatus = Nothing
        Me.RCOther.Location = New System.Drawing.Point(8, 143)
        Me.RCOther.Name = "RCOther"
        Me.RCOther.Priority = CType(2, Short)
        Me.RCOther.QualifierType = Nothing
        Me.RCOther.QualifierValue = Nothing
        Me.RCOther.RCtermID = "Yaodg"
        Me.RCOther.RCtermIDE = "000000"
        Me.RCOther.ReadCode = "388i."
        Me.RCOther.SetToolTip = Nothing
        Me.RCOther.Size = New System.Drawing.Size(162, 20)
        Me.RCOther.StartDate = New Date(CType(0, Long))
        Me.RCOther.TabIndex = 87
        Me.RCOther.Units = Nothing
        Me.RCOther.Value = CType(0, Short)
        Me.RCOther.Visibility = True
        Me.RCOther.vText = ""
        Me.RCOther.vTextStatus = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(23, 181)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(123, 14)
        Me.Label26.TabIndex = 86
        Me.Label26.Text = "Resuscitation status:"
        '
        'RCNoResus
        '
        Me.RCNoResus.BackColor = System.Drawing.Color.Transparent
        Me.RCNoResus.Caption = "Not for resuscitation"
        Me.RCNoResus.Description = "Not for resuscitation"
        Me.RCNoResus.EpisodeType = Nothing
        Me.RCNoResus.EpisodeTypeFlag = False
        Me.RCNoResus.Extension = Nothing
        Me.RCNoResus.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCNoResus.HiddenExt = ""
        Me.RCNoResus.LabelStatus = Nothing
        Me.RCNoResus.Location = New System.Drawing.Point(8, 232)
        Me.RCNoResus.Name = "RCNoResus"
        Me.RCNoResus.Priority = CType(2, Short)
        Me.RCNoResus.QualifierType = Nothing
        Me.RCNoResus.QualifierValue = Nothing
        Me.RCNoResus.RCtermID = "YaYa3"
        Me.RCNoResus.RCtermIDE = "000000"
        Me.RCNoResus.ReadCode = "1R1.."
        Me.RCNoResus.SetToolTip = Nothing
        Me.RCNoResus.Size = New System.Drawing.Size(162, 20)
        Me.RCNoResus.StartDate = New Date(CType(0, Long))
        Me.RCNoResus.TabIndex = 84
        Me.RCNoResus.Units = Nothing
        Me.RCNoResus.Value = CType(0, Short)
        Me.RCNoResus.Visibility = True
        Me.RCNoResus.vText = ""
        Me.RCNoResus.vTextStatus = True
        '
        'RCResus
        '
        Me.RCResus.BackColor = System.Drawing.Color.Transparent
        Me.RCResus.Caption = "For resuscitation"
        Me.RCResus.Description = "For resuscitation"
        Me.RCResus.EpisodeType = Nothing
        Me.RCResus.EpisodeTypeFlag = False
        Me.RCResus.Extension = Nothing
        Me.RCResus.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCResus.HiddenExt = ""
        Me.RCResus.LabelStatus = Nothing
        Me.RCResus.Location = New System.Drawing.Point(8, 206)
        Me.RCResus.Name = "RCResus"
        Me.RCResus.Priority = CType(2, Short)
        Me.RCResus.QualifierType = Nothing
        Me.RCResus.QualifierValue = Nothing
        Me.RCResus.RCtermID = "YaYa2"
        Me.RCResus.RCtermIDE = "000000"
        Me.RCResus.ReadCode = "1R0.."
        Me.RCResus.SetToolTip = Nothing
        Me.RCResus.Size = New System.Drawing.Size(162, 20)
        Me.RCResus.StartDate = New Date(CType(0, Long))
        Me.RCResus.TabIndex = 83
        Me.RCResus.Units = Nothing
        Me.RCResus.Value = CType(0, Short)
        Me.RCResus.Visibility = True
        Me.RCResus.vText = ""
        Me.RCResus.vTextStatus = True
        '
        'RCSPARRA
        '
        Me.RCSPARRA.BackColor = System.Drawing.Color.Transparent
        Me.RCSPARRA.Caption = "SPARRA"
        Me.RCSPARRA.Description = "Case management risk assessment score"
        Me.RCSPARRA.EpisodeType = Nothing
        Me.RCSPARRA.EpisodeTypeFlag = False
        Me.RCSPARRA.Extension = ""
        Me.RCSPARRA.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSPARRA.HiddenExt = "SPARRA"
        Me.RCSPARRA.LabelStatus = Nothing
        Me.RCSPARRA.Location = New System.Drawing.Point(8, 117)
        Me.RCSPARRA.Name = "RCSPARRA"
        Me.RCSPARRA.Priority = CType(2, Short)
        Me.RCSPARRA.QualifierType = Nothing
        Me.RCSPARRA.QualifierValue = Nothing
        Me.RCSPARRA.RCtermID = "Yaodg"
        Me.RCSPARRA.RCtermIDE = "000000"
        Me.RCSPARRA.ReadCode = "388i."
        Me.RCSPARRA.SetToolTip = Nothing
        Me.RCSPARRA.Size = New System.Drawing.Size(162, 20)
        Me.RCSPARRA.StartDate = New Date(CType(0, Long))
        Me.RCSPARRA.TabIndex = 81
        Me.RCSPARRA.Units = Nothing
        Me.RCSPARRA.Value = CType(0, Short)
        Me.RCSPARRA.Visibility = True
        Me.RCSPARRA.vText = ""
        Me.RCSPARRA.vTextStatus = True
        '
        'RCAlert
        '
        Me.RCAlert.BackColor = System.Drawing.Color.Transparent
        Me.RCAlert.Caption = "Has anticipatory care plan"
        Me.RCAlert.Description = "Has anticipatory care plan"
        Me.RCAlert.EpisodeType = Nothing
        Me.RCAlert.EpisodeTypeFlag = False
        Me.RCAlert.Extension = ""
        Me.RCAlert.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCAlert.HiddenExt = ""
        Me.RCAlert.LabelStatus = Nothing
        Me.RCAlert.Location = New System.Drawing.Point(6, 60)
        Me.RCAlert.Name = "RCAlert"
        Me.RCAlert.Priority = CType(2, Short)
        Me.RCAlert.QualifierType = Nothing
        Me.RCAlert.QualifierValue = Nothing
        Me.RCAlert.RCtermID = "YalBB"
        Me.RCAlert.RCtermIDE = "000000"
        Me.RCAlert.ReadCode = "8CMM."
        Me.RCAlert.SetToolTip = Nothing
        Me.RCAlert.Size = New System.Drawing.Size(202, 20)
        Me.RCAlert.StartDate = New Date(CType(0, Long))
        Me.RCAlert.TabIndex = 79
        Me.RCAlert.Units = Nothing
        Me.RCAlert.Value = CType(0, Short)
        Me.RCAlert.Visibility = True
        Me.RCAlert.vText = ""
        Me.RCAlert.vTextStatus = True
        '
        'RCID
        '
        Me.RCID.BackColor = System.Drawing.Color.Transparent
        Me.RCID.Caption = "Method of identfication"
        Me.RCID.Description = Nothing
        Me.RCID.EpisodeType = Nothing
        Me.RCID.EpisodeTypeFlag = False
        Me.RCID.Extension = Nothing
        Me.RCID.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCID.HiddenExt = ""
        Me.RCID.LabelStatus = Nothing
        Me.RCID.Location = New System.Drawing.Point(6, 89)
        Me.RCID.Name = "RCID"
        Me.RCID.Priority = CType(0, Short)
        Me.RCID.QualifierType = Nothing
        Me.RCID.QualifierValue = Nothing
        Me.RCID.RCtermID = "000000"
        Me.RCID.RCtermIDE = "000000"
        Me.RCID.ReadCode = "9N4Z."
        Me.RCID.SetToolTip = Nothing
        Me.RCID.Size = New System.Drawing.Size(58, 20)
        Me.RCID.StartDate = New Date(CType(0, Long))
        Me.RCID.TabIndex = 90
        Me.RCID.Units = Nothing
        Me.RCID.Value = CType(0, Short)
        Me.RCID.Visibility = True
        Me.RCID.vText = ""
        Me.RCID.vTextStatus = True
        '
        'HistGridA
        '
        Me.HistGridA.AllowUserToAddRows = False
        Me.HistGridA.AllowUserToDeleteRows = False
        Me.HistGridA.AllowUserToResizeRows = False
        Me.HistGridA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HistGridA.ColumnHeadersVisible = False
        Me.HistGridA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewImageColumn1, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.HistGridA.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.HistGridA.Location = New System.Drawing.Point(16, 218)
        Me.HistGridA.MultiSelect = False
        Me.HistGridA.Name = "HistGridA"
        Me.HistGridA.ReadOnly = True
        Me.HistGridA.RowHeadersVisible = False
        Me.HistGridA.RowTemplate.Height = 18
        Me.HistGridA.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.HistGridA.Size = New System.Drawing.Size(582, 146)
        Me.HistGridA.TabIndex = 92
        '
        'DataGridViewImageColumn1
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle5.NullValue = "System.Drawing.Bitmap"
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.DataGridViewImageColumn1.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewImageColumn1.FillWeight = 75.0!
        Me.DataGridViewImageColumn1.HeaderText = ""
        Me.DataGridViewImageColumn1.Image = My.Resources.Resources._14x14__2_
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        Me.DataGridViewImageColumn1.Width = 20
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn1.HeaderText = "Data"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 180
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.Format = "d"
        DataGridViewCellStyle7.NullValue = Nothing
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn2.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 70
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn3.HeaderText = "Comments"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 600
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(18, 201)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(465, 14)
        Me.Label19.TabIndex = 93
        Me.Label19.Text = "Anticipatory Care payment/best practice data:      * All data should be entered v" & _
            "ia KIS"
        '
        'Comments
        '
        Me.Comments.HeaderText = "Comments"
        Me.Comments.Name = "Comments"
        Me.Comments.ReadOnly = True
        Me.Comments.Width = 600
        '
        'Description
        '
        Me.Description.HeaderText = "Description"
        Me.Description.Name = "Description"
        Me.Description.ReadOnly = True
        Me.Description.Width = 275
        '
        'StartDate
        '
        DataGridViewCellStyle9.Format = "d"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.StartDate.DefaultCellStyle = DataGridViewCellStyle9
        Me.StartDate.HeaderText = "Date"
        Me.StartDate.Name = "StartDate"
        Me.StartDate.ReadOnly = True
        Me.StartDate.Width = 75
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(18, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 14)
        Me.Label1.TabIndex = 94
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Comments"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 600
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 275
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle10.Format = "d"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn4.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 75
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(18, 235)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(0, 14)
        Me.Label27.TabIndex = 96
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Histgrid)
        Me.TabPage5.Controls.Add(Me.Label28)
        Me.TabPage5.Controls.Add(Me.Label27)
        Me.TabPage5.Controls.Add(Me.Label1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(615, 580)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "History"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Histgrid
        '
        Me.Histgrid.AllowUserToAddRows = False
        Me.Histgrid.AllowUserToDeleteRows = False
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Histgrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.Histgrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Histgrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.Histgrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.Histgrid.Location = New System.Drawing.Point(16, 30)
        Me.Histgrid.MultiSelect = False
        Me.Histgrid.Name = "Histgrid"
        Me.Histgrid.ReadOnly = True
        Me.Histgrid.RowTemplate.Height = 18
        Me.Histgrid.ShowEditingIcon = False
        Me.Histgrid.Size = New System.Drawing.Size(584, 436)
        Me.Histgrid.TabIndex = 101
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle12.Format = "d"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn7.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 75
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 275
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Comments"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 600
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(18, 13)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(50, 14)
        Me.Label28.TabIndex = 99
        Me.Label28.Text = "All data:"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox9)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(615, 580)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Older Patients in Care Homes"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label34)
        Me.GroupBox9.Controls.Add(Me.RCEnhancedAssessment)
        Me.GroupBox9.Controls.Add(Me.RCPCPlan)
        Me.GroupBox9.Controls.Add(Me.RCPCReg)
        Me.GroupBox9.Controls.Add(Me.Label32)
        Me.GroupBox9.Controls.Add(Me.Label31)
        Me.GroupBox9.Controls.Add(Me.Label29)
        Me.GroupBox9.Controls.Add(Me.RCAssessment)
        Me.GroupBox9.Controls.Add(Me.Label30)
        Me.GroupBox9.Controls.Add(Me.RCGMedReview)
        Me.GroupBox9.Controls.Add(Me.RCCareHome)
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox9.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(582, 224)
        Me.GroupBox9.TabIndex = 98
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Assessment of frail adults in care homes"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label34.Location = New System.Drawing.Point(392, 144)
        Me.Label34.MaximumSize = New System.Drawing.Size(550, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(183, 14)
        Me.Label34.TabIndex = 105
        Me.Label34.Text = "- will generate an additional payment"
        '
        'RCEnhancedAssessment
        '
        Me.RCEnhancedAssessment.BackColor = System.Drawing.Color.Transparent
        Me.RCEnhancedAssessment.Caption = "Enhanced assessment"
        Me.RCEnhancedAssessment.Description = "Frail elderly assessment"
        Me.RCEnhancedAssessment.EpisodeType = Nothing
        Me.RCEnhancedAssessment.EpisodeTypeFlag = False
        Me.RCEnhancedAssessment.Extension = Nothing
        Me.RCEnhancedAssessment.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCEnhancedAssessment.HiddenExt = "(Enhanced assessment)"
        Me.RCEnhancedAssessment.LabelStatus = Nothing
        Me.RCEnhancedAssessment.Location = New System.Drawing.Point(203, 141)
        Me.RCEnhancedAssessment.Name = "RCEnhancedAssessment"
        Me.RCEnhancedAssessment.Priority = CType(2, Short)
        Me.RCEnhancedAssessment.QualifierType = Nothing
        Me.RCEnhancedAssessment.QualifierValue = Nothing
        Me.RCEnhancedAssessment.RCtermID = "Yakix"
        Me.RCEnhancedAssessment.RCtermIDE = "000000"
        Me.RCEnhancedAssessment.ReadCode = "ZQ3T."
        Me.RCEnhancedAssessment.SetToolTip = Nothing
        Me.RCEnhancedAssessment.Size = New System.Drawing.Size(186, 20)
        Me.RCEnhancedAssessment.StartDate = New Date(CType(0, Long))
        Me.RCEnhancedAssessment.TabIndex = 104
        Me.RCEnhancedAssessment.Units = Nothing
        Me.RCEnhancedAssessment.Value = CType(0, Short)
        Me.RCEnhancedAssessment.Visibility = True
        Me.RCEnhancedAssessment.vText = ""
        Me.RCEnhancedAssessment.vTextStatus = True
        '
        'RCPCPlan
        '
        Me.RCPCPlan.BackColor = System.Drawing.Color.Transparent
        Me.RCPCPlan.Caption = "Notification to primary care OOHS of palliative care plan in place"
        Me.RCPCPlan.Description = "Notification to primary care OOHS of palliative care plan in place"
        Me.RCPCPlan.EpisodeType = Nothing
        Me.RCPCPlan.EpisodeTypeFlag = False
        Me.RCPCPlan.Extension = Nothing
        Me.RCPCPlan.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPCPlan.HiddenExt = ""
        Me.RCPCPlan.LabelStatus = Nothing
        Me.RCPCPlan.Location = New System.Drawing.Point(203, 195)
        Me.RCPCPlan.Name = "RCPCPlan"
        Me.RCPCPlan.Priority = CType(2, Short)
        Me.RCPCPlan.QualifierType = Nothing
        Me.RCPCPlan.QualifierValue = Nothing
        Me.RCPCPlan.RCtermID = "Yakix"
        Me.RCPCPlan.RCtermIDE = "000000"
        Me.RCPCPlan.ReadCode = "9e02."
        Me.RCPCPlan.SetToolTip = Nothing
        Me.RCPCPlan.Size = New System.Drawing.Size(367, 20)
        Me.RCPCPlan.StartDate = New Date(CType(0, Long))
        Me.RCPCPlan.TabIndex = 103
        Me.RCPCPlan.Units = Nothing
        Me.RCPCPlan.Value = CType(0, Short)
        Me.RCPCPlan.Visibility = True
        Me.RCPCPlan.vText = ""
        Me.RCPCPlan.vTextStatus = True
        '
        'RCPCReg
        '
        Me.RCPCReg.BackColor = System.Drawing.Color.Transparent
        Me.RCPCReg.Caption = "Palliative care - enhanced services administration"
        Me.RCPCReg.Description = "Palliative care - enhanced services administration"
        Me.RCPCReg.EpisodeType = Nothing
        Me.RCPCReg.EpisodeTypeFlag = False
        Me.RCPCReg.Extension = Nothing
        Me.RCPCReg.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPCReg.HiddenExt = ""
        Me.RCPCReg.LabelStatus = Nothing
        Me.RCPCReg.Location = New System.Drawing.Point(7, 195)
        Me.RCPCReg.Name = "RCPCReg"
        Me.RCPCReg.Priority = CType(2, Short)
        Me.RCPCReg.QualifierType = Nothing
        Me.RCPCReg.QualifierValue = Nothing
        Me.RCPCReg.RCtermID = "Yakix"
        Me.RCPCReg.RCtermIDE = "000000"
        Me.RCPCReg.ReadCode = "9ke.."
        Me.RCPCReg.SetToolTip = Nothing
        Me.RCPCReg.Size = New System.Drawing.Size(186, 20)
        Me.RCPCReg.StartDate = New Date(CType(0, Long))
        Me.RCPCReg.TabIndex = 102
        Me.RCPCReg.Units = Nothing
        Me.RCPCReg.Value = CType(0, Short)
        Me.RCPCReg.Visibility = True
        Me.RCPCReg.vText = ""
        Me.RCPCReg.vTextStatus = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label32.Location = New System.Drawing.Point(23, 172)
        Me.Label32.MaximumSize = New System.Drawing.Size(550, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(461, 14)
        Me.Label32.TabIndex = 101
        Me.Label32.Text = "If a Palliative care plan is considered more appropriate than an ACPA, record the" & _
            " details below."
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label31.Location = New System.Drawing.Point(199, 78)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(380, 14)
        Me.Label31.TabIndex = 100
        Me.Label31.Text = "When saving this data Vision will prompt you to select the reviewing clinician."
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label29.Location = New System.Drawing.Point(22, 105)
        Me.Label29.MaximumSize = New System.Drawing.Size(550, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(549, 28)
        Me.Label29.TabIndex = 99
        Me.Label29.Text = "Recording a frail elderly assessment denotes that you have considered if an ACPA " & _
            "and/or Polypharmacy Review are required, and if necessary you should proceed app" & _
            "ropriately."
        '
        'RCAssessment
        '
        Me.RCAssessment.BackColor = System.Drawing.Color.Transparent
        Me.RCAssessment.Caption = "Frail elderly assessment"
        Me.RCAssessment.Description = "Frail elderly assessment"
        Me.RCAssessment.EpisodeType = Nothing
        Me.RCAssessment.EpisodeTypeFlag = False
        Me.RCAssessment.Extension = Nothing
        Me.RCAssessment.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCAssessment.HiddenExt = ""
        Me.RCAssessment.LabelStatus = Nothing
        Me.RCAssessment.Location = New System.Drawing.Point(7, 141)
        Me.RCAssessment.Name = "RCAssessment"
        Me.RCAssessment.Priority = CType(2, Short)
        Me.RCAssessment.QualifierType = Nothing
        Me.RCAssessment.QualifierValue = Nothing
        Me.RCAssessment.RCtermID = "Yakix"
        Me.RCAssessment.RCtermIDE = "000000"
        Me.RCAssessment.ReadCode = "69D9."
        Me.RCAssessment.SetToolTip = Nothing
        Me.RCAssessment.Size = New System.Drawing.Size(186, 20)
        Me.RCAssessment.StartDate = New Date(CType(0, Long))
        Me.RCAssessment.TabIndex = 98
        Me.RCAssessment.Units = Nothing
        Me.RCAssessment.Value = CType(0, Short)
        Me.RCAssessment.Visibility = True
        Me.RCAssessment.vText = ""
        Me.RCAssessment.vTextStatus = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label30.Location = New System.Drawing.Point(22, 52)
        Me.Label30.MaximumSize = New System.Drawing.Size(550, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(469, 14)
        Me.Label30.TabIndex = 97
        Me.Label30.Text = "A general medication review is required, although is not intended as a full polyp" & _
            "harmacy review."
        '
        'RCGMedReview
        '
        Me.RCGMedReview.BackColor = System.Drawing.Color.Transparent
        Me.RCGMedReview.Caption = "Medication review done"
        Me.RCGMedReview.Description = "Medication review done"
        Me.RCGMedReview.EpisodeType = Nothing
        Me.RCGMedReview.EpisodeTypeFlag = False
        Me.RCGMedReview.Extension = Nothing
        Me.RCGMedReview.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCGMedReview.HiddenExt = ""
        Me.RCGMedReview.LabelStatus = Nothing
        Me.RCGMedReview.Location = New System.Drawing.Point(7, 75)
        Me.RCGMedReview.Name = "RCGMedReview"
        Me.RCGMedReview.Priority = CType(2, Short)
        Me.RCGMedReview.QualifierType = Nothing
        Me.RCGMedReview.QualifierValue = Nothing
        Me.RCGMedReview.RCtermID = "Yag9Z"
        Me.RCGMedReview.RCtermIDE = "000000"
        Me.RCGMedReview.ReadCode = "8B3V."
        Me.RCGMedReview.SetToolTip = Nothing
        Me.RCGMedReview.Size = New System.Drawing.Size(186, 20)
        Me.RCGMedReview.StartDate = New Date(CType(0, Long))
        Me.RCGMedReview.TabIndex = 96
        Me.RCGMedReview.Units = Nothing
        Me.RCGMedReview.Value = CType(0, Short)
        Me.RCGMedReview.Visibility = True
        Me.RCGMedReview.vText = ""
        Me.RCGMedReview.vTextStatus = True
        '
        'RCCareHome
        '
        Me.RCCareHome.BackColor = System.Drawing.Color.Transparent
        Me.RCCareHome.Caption = "Lives in care home"
        Me.RCCareHome.Description = "Lives in care home"
        Me.RCCareHome.EpisodeType = Nothing
        Me.RCCareHome.EpisodeTypeFlag = False
        Me.RCCareHome.Extension = Nothing
        Me.RCCareHome.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCCareHome.HiddenExt = ""
        Me.RCCareHome.LabelStatus = Nothing
        Me.RCCareHome.Location = New System.Drawing.Point(7, 23)
        Me.RCCareHome.Name = "RCCareHome"
        Me.RCCareHome.Priority = CType(2, Short)
        Me.RCCareHome.QualifierType = Nothing
        Me.RCCareHome.QualifierValue = Nothing
        Me.RCCareHome.RCtermID = "YapOf"
        Me.RCCareHome.RCtermIDE = "000000"
        Me.RCCareHome.ReadCode = "13FX."
        Me.RCCareHome.SetToolTip = Nothing
        Me.RCCareHome.Size = New System.Drawing.Size(186, 20)
        Me.RCCareHome.StartDate = New Date(CType(0, Long))
        Me.RCCareHome.TabIndex = 95
        Me.RCCareHome.Units = Nothing
        Me.RCCareHome.Value = CType(0, Short)
        Me.RCCareHome.Visibility = True
        Me.RCCareHome.vText = ""
        Me.RCCareHome.vTextStatus = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(18, 13)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(198, 14)
        Me.Label20.TabIndex = 95
        Me.Label20.Text = "Older Patients in Care Homes data:"
        '
        'HistGridO
        '
        Me.HistGridO.AllowUserToAddRows = False
        Me.HistGridO.AllowUserToDeleteRows = False
        Me.HistGridO.AllowUserToResizeRows = False
        Me.HistGridO.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HistGridO.ColumnHeadersVisible = False
        Me.HistGridO.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewImageColumn2, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15})
        Me.HistGridO.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.HistGridO.Location = New System.Drawing.Point(16, 30)
        Me.HistGridO.MultiSelect = False
        Me.HistGridO.Name = "HistGridO"
        Me.HistGridO.ReadOnly = True
        Me.HistGridO.RowHeadersVisible = False
        Me.HistGridO.RowTemplate.Height = 18
        Me.HistGridO.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.HistGridO.Size = New System.Drawing.Size(582, 159)
        Me.HistGridO.TabIndex = 94
        '
        'DataGridViewImageColumn2
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle13.NullValue = "System.Drawing.Bitmap"
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.DataGridViewImageColumn2.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewImageColumn2.FillWeight = 75.0!
        Me.DataGridViewImageColumn2.HeaderText = ""
        Me.DataGridViewImageColumn2.Image = CType(resources.GetObject("DataGridViewImageColumn2.Image"), System.Drawing.Image)
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.ReadOnly = True
        Me.DataGridViewImageColumn2.Width = 20
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn13.HeaderText = "Data"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 180
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.Format = "d"
        DataGridViewCellStyle15.NullValue = Nothing
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn14.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 70
        '
        'DataGridViewTextBoxColumn15
        '
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn15.HeaderText = "Comments"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 600
        '
        'FrmPolypharmacy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(831, 653)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "FrmPolypharmacy"
        Me.Text = "ACPA/Polypharmacy/Care Home"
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
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.DrugGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.HistGridA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.Histgrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.HistGridO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
