Partial Class FrmNPT
    Inherits EscroDC.FrmBlank

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Histgrid = New System.Windows.Forms.DataGridView()
        Me.StartDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Comments = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.HistGridX = New System.Windows.Forms.DataGridView()
        Me.image = New System.Windows.Forms.DataGridViewImageColumn()
        Me.two = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.three = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.four = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtDuration = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CmboDrug = New System.Windows.Forms.ComboBox()
        Me.RCES = New EscroDC.RCvalue()
        Me.RCStarted = New EscroDC.RCvalue()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RCRespOther = New EscroDC.RCvalue()
        Me.RCOral = New EscroDC.RCvalue()
        Me.RCIdiopathic = New EscroDC.RCvalue()
        Me.RCHepatitis = New EscroDC.RCvalue()
        Me.RCHeart = New EscroDC.RCvalue()
        Me.RCKidney = New EscroDC.RCvalue()
        Me.RCAuto = New EscroDC.RCvalue()
        Me.RCLupus = New EscroDC.RCvalue()
        Me.RCMS = New EscroDC.RCvalue()
        Me.RCLymph = New EscroDC.RCvalue()
        Me.RCArthritis = New EscroDC.RCvalue()
        Me.RCCrohns = New EscroDC.RCvalue()
        Me.RCColitis = New EscroDC.RCvalue()
        Me.RCInflamm = New EscroDC.RCvalue()
        Me.RCSimilarDis = New EscroDC.RCvalue()
        Me.RCOtherPsoriasis = New EscroDC.RCvalue()
        Me.RCPsoriaticArth = New EscroDC.RCvalue()
        Me.RCParapsoriasis = New EscroDC.RCvalue()
        Me.LblDiagnosis = New System.Windows.Forms.Label()
        Me.RCDiagnosis = New EscroDC.RCvalue()
        Me.RCPsoriasis = New EscroDC.RCvalue()
        Me.RCEczema = New EscroDC.RCvalue()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RCESOff = New EscroDC.RCvalue()
        Me.RCStopped = New EscroDC.RCvalue()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RcCBlood = New EscroDC.RcCombo()
        Me.RcCProtein = New EscroDC.RcCombo()
        Me.BtnMonitoring = New System.Windows.Forms.Button()
        Me.DTPickerNextBloods = New System.Windows.Forms.DateTimePicker()
        Me.DTPickerApp = New System.Windows.Forms.DateTimePicker()
        Me.RCNextBloods = New EscroDC.RCvalue()
        Me.RCApp = New EscroDC.RCvalue()
        Me.RCSerum = New EscroDC.RCvalue()
        Me.RCBloods = New EscroDC.RCvalue()
        Me.ListBloods = New System.Windows.Forms.CheckedListBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.RcCRight = New EscroDC.RcCombo()
        Me.RcCLeft = New EscroDC.RcCombo()
        Me.LinkLblHydrox = New System.Windows.Forms.LinkLabel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.RCOpthalmRef = New EscroDC.RCvalue()
        Me.RCOptSeen = New EscroDC.RCvalue()
        Me.RCOptRef = New EscroDC.RCvalue()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RCvalue1 = New EscroDC.RCvalue()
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
        CType(Me.Histgrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistGridX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'TreeView1
        '
        Me.TreeView1.LineColor = System.Drawing.Color.Black
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.HistGridX)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.Histgrid)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.RCvalue1)
        Me.TabPage1.Controls.SetChildIndex(Me.RCvalue1, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.LblDefault, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.Label8, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.Histgrid, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.Label21, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.HistGridX, 0)
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Text = "Monitoring"
        Me.TabPage3.Controls.SetChildIndex(Me.GroupBox4, 0)
        Me.TabPage3.Controls.SetChildIndex(Me.GroupBox6, 0)
        Me.TabPage3.Controls.SetChildIndex(Me.GroupBox5, 0)
        '
        'CBoxClinician
        '
        Me.CBoxClinician.Size = New System.Drawing.Size(157, 22)
        '
        'CBoxConsult
        '
        Me.CBoxConsult.Size = New System.Drawing.Size(157, 22)
        '
        'Histgrid
        '
        Me.Histgrid.AllowUserToAddRows = False
        Me.Histgrid.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Histgrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Histgrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Histgrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StartDate, Me.Description, Me.Comments})
        Me.Histgrid.Location = New System.Drawing.Point(16, 215)
        Me.Histgrid.Name = "Histgrid"
        Me.Histgrid.ReadOnly = True
        Me.Histgrid.RowTemplate.Height = 18
        Me.Histgrid.ShowEditingIcon = False
        Me.Histgrid.Size = New System.Drawing.Size(584, 247)
        Me.Histgrid.TabIndex = 86
        '
        'StartDate
        '
        DataGridViewCellStyle2.Format = "d"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.StartDate.DefaultCellStyle = DataGridViewCellStyle2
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
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 198)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(74, 14)
        Me.Label8.TabIndex = 85
        Me.Label8.Text = "All NPT data:"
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
        Me.HistGridX.Location = New System.Drawing.Point(16, 31)
        Me.HistGridX.MultiSelect = False
        Me.HistGridX.Name = "HistGridX"
        Me.HistGridX.ReadOnly = True
        Me.HistGridX.RowHeadersVisible = False
        Me.HistGridX.RowTemplate.Height = 18
        Me.HistGridX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.HistGridX.Size = New System.Drawing.Size(582, 147)
        Me.HistGridX.TabIndex = 87
        '
        'image
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle3.NullValue = "System.Drawing.Bitmap"
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.image.DefaultCellStyle = DataGridViewCellStyle3
        Me.image.FillWeight = 75.0!
        Me.image.HeaderText = ""
        Me.image.Image = My.Resources.Resources._14x14__2_
        Me.image.Name = "image"
        Me.image.ReadOnly = True
        Me.image.Width = 20
        '
        'two
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.two.DefaultCellStyle = DataGridViewCellStyle4
        Me.two.HeaderText = "Data"
        Me.two.Name = "two"
        Me.two.ReadOnly = True
        Me.two.Width = 180
        '
        'three
        '
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.three.DefaultCellStyle = DataGridViewCellStyle5
        Me.three.HeaderText = "Date"
        Me.three.Name = "three"
        Me.three.ReadOnly = True
        Me.three.Width = 70
        '
        'four
        '
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.four.DefaultCellStyle = DataGridViewCellStyle6
        Me.four.HeaderText = "Comments"
        Me.four.Name = "four"
        Me.four.ReadOnly = True
        Me.four.Width = 600
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(16, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(126, 14)
        Me.Label21.TabIndex = 88
        Me.Label21.Text = "Payment related data:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TxtDuration)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.CmboDrug)
        Me.GroupBox1.Controls.Add(Me.RCES)
        Me.GroupBox1.Controls.Add(Me.RCStarted)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(582, 78)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Treatment Started"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(395, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 14)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Duration:"
        '
        'TxtDuration
        '
        Me.TxtDuration.Location = New System.Drawing.Point(395, 47)
        Me.TxtDuration.Name = "TxtDuration"
        Me.TxtDuration.Size = New System.Drawing.Size(84, 20)
        Me.TxtDuration.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(253, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 14)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Please select drug:"
        '
        'CmboDrug
        '
        Me.CmboDrug.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmboDrug.FormattingEnabled = True
        Me.CmboDrug.Items.AddRange(New Object() {"", "Auranofin", "Azathioprine", "Balsalazide", "Ciclosporin", "Darbepoetin alfa", "Hydroxychloroquine", "Interferon beta", "Leflunomide", "Mercaptopurine", "Methotrexate", "Mesalazine", "Myocrisin", "Penicillamine", "Sulfasalazine", "Other"})
        Me.CmboDrug.Location = New System.Drawing.Point(252, 45)
        Me.CmboDrug.Name = "CmboDrug"
        Me.CmboDrug.Size = New System.Drawing.Size(137, 22)
        Me.CmboDrug.TabIndex = 2
        '
        'RCES
        '
        Me.RCES.BackColor = System.Drawing.Color.Transparent
        Me.RCES.Caption = "NPT - enhanced service commenced"
        Me.RCES.Description = "Near-patient testing - enhanced serv admin"
        Me.RCES.EpisodeType = Nothing
        Me.RCES.EpisodeTypeFlag = False
        Me.RCES.Extension = Nothing
        Me.RCES.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCES.HiddenExt = ""
        Me.RCES.LabelStatus = Nothing
        Me.RCES.Location = New System.Drawing.Point(6, 18)
        Me.RCES.Name = "RCES"
        Me.RCES.Priority = CType(2, Short)
        Me.RCES.QualifierType = Nothing
        Me.RCES.QualifierValue = Nothing
        Me.RCES.RCtermID = "YanO4"
        Me.RCES.RCtermIDE = "000000"
        Me.RCES.ReadCode = "9kD.."
        Me.RCES.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RCES.SetToolTip = Nothing
        Me.RCES.Size = New System.Drawing.Size(237, 20)
        Me.RCES.StartDate = New Date(CType(0, Long))
        Me.RCES.TabIndex = 1
        Me.RCES.Units = Nothing
        Me.RCES.Value = CType(0, Short)
        Me.RCES.Visibility = True
        Me.RCES.vText = ""
        Me.RCES.vTextStatus = True
        '
        'RCStarted
        '
        Me.RCStarted.BackColor = System.Drawing.Color.Transparent
        Me.RCStarted.Caption = "High risk treatment started"
        Me.RCStarted.Description = "High risk treatment started"
        Me.RCStarted.EpisodeType = Nothing
        Me.RCStarted.EpisodeTypeFlag = False
        Me.RCStarted.Extension = Nothing
        Me.RCStarted.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCStarted.HiddenExt = ""
        Me.RCStarted.LabelStatus = Nothing
        Me.RCStarted.Location = New System.Drawing.Point(6, 47)
        Me.RCStarted.Name = "RCStarted"
        Me.RCStarted.Priority = CType(2, Short)
        Me.RCStarted.QualifierType = Nothing
        Me.RCStarted.QualifierValue = Nothing
        Me.RCStarted.RCtermID = "00edC"
        Me.RCStarted.RCtermIDE = "000000"
        Me.RCStarted.ReadCode = "66P5."
        Me.RCStarted.SetToolTip = Nothing
        Me.RCStarted.Size = New System.Drawing.Size(237, 20)
        Me.RCStarted.StartDate = New Date(CType(0, Long))
        Me.RCStarted.TabIndex = 0
        Me.RCStarted.Units = Nothing
        Me.RCStarted.Value = CType(0, Short)
        Me.RCStarted.Visibility = True
        Me.RCStarted.vText = ""
        Me.RCStarted.vTextStatus = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RCRespOther)
        Me.GroupBox2.Controls.Add(Me.RCOral)
        Me.GroupBox2.Controls.Add(Me.RCIdiopathic)
        Me.GroupBox2.Controls.Add(Me.RCHepatitis)
        Me.GroupBox2.Controls.Add(Me.RCHeart)
        Me.GroupBox2.Controls.Add(Me.RCKidney)
        Me.GroupBox2.Controls.Add(Me.RCAuto)
        Me.GroupBox2.Controls.Add(Me.RCLupus)
        Me.GroupBox2.Controls.Add(Me.RCMS)
        Me.GroupBox2.Controls.Add(Me.RCLymph)
        Me.GroupBox2.Controls.Add(Me.RCArthritis)
        Me.GroupBox2.Controls.Add(Me.RCCrohns)
        Me.GroupBox2.Controls.Add(Me.RCColitis)
        Me.GroupBox2.Controls.Add(Me.RCInflamm)
        Me.GroupBox2.Controls.Add(Me.RCSimilarDis)
        Me.GroupBox2.Controls.Add(Me.RCOtherPsoriasis)
        Me.GroupBox2.Controls.Add(Me.RCPsoriaticArth)
        Me.GroupBox2.Controls.Add(Me.RCParapsoriasis)
        Me.GroupBox2.Controls.Add(Me.LblDiagnosis)
        Me.GroupBox2.Controls.Add(Me.RCDiagnosis)
        Me.GroupBox2.Controls.Add(Me.RCPsoriasis)
        Me.GroupBox2.Controls.Add(Me.RCEczema)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(16, 104)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(582, 298)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'RCRespOther
        '
        Me.RCRespOther.BackColor = System.Drawing.Color.Transparent
        Me.RCRespOther.Caption = "Other respiratory system diseases"
        Me.RCRespOther.Description = "Other respiratory system diseases"
        Me.RCRespOther.EpisodeType = Nothing
        Me.RCRespOther.EpisodeTypeFlag = False
        Me.RCRespOther.Extension = Nothing
        Me.RCRespOther.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCRespOther.HiddenExt = ""
        Me.RCRespOther.LabelStatus = Nothing
        Me.RCRespOther.Location = New System.Drawing.Point(293, 268)
        Me.RCRespOther.Name = "RCRespOther"
        Me.RCRespOther.Priority = CType(2, Short)
        Me.RCRespOther.QualifierType = Nothing
        Me.RCRespOther.QualifierValue = Nothing
        Me.RCRespOther.RCtermID = "00lnd"
        Me.RCRespOther.RCtermIDE = "000000"
        Me.RCRespOther.ReadCode = "H5..."
        Me.RCRespOther.SetToolTip = Nothing
        Me.RCRespOther.Size = New System.Drawing.Size(267, 20)
        Me.RCRespOther.StartDate = New Date(CType(0, Long))
        Me.RCRespOther.TabIndex = 22
        Me.RCRespOther.Units = Nothing
        Me.RCRespOther.Value = CType(0, Short)
        Me.RCRespOther.Visibility = True
        Me.RCRespOther.vText = ""
        Me.RCRespOther.vTextStatus = True
        '
        'RCOral
        '
        Me.RCOral.BackColor = System.Drawing.Color.Transparent
        Me.RCOral.Caption = "Malig neoplasm of lip/oral cavity/pharynx "
        Me.RCOral.Description = "Malig neoplasm of lip/oral cavity/pharynx "
        Me.RCOral.EpisodeType = Nothing
        Me.RCOral.EpisodeTypeFlag = False
        Me.RCOral.Extension = Nothing
        Me.RCOral.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCOral.HiddenExt = ""
        Me.RCOral.LabelStatus = Nothing
        Me.RCOral.Location = New System.Drawing.Point(293, 216)
        Me.RCOral.Name = "RCOral"
        Me.RCOral.Priority = CType(2, Short)
        Me.RCOral.QualifierType = Nothing
        Me.RCOral.QualifierValue = Nothing
        Me.RCOral.RCtermID = "00j9t"
        Me.RCOral.RCtermIDE = "000000"
        Me.RCOral.ReadCode = "B0..."
        Me.RCOral.SetToolTip = Nothing
        Me.RCOral.Size = New System.Drawing.Size(267, 20)
        Me.RCOral.StartDate = New Date(CType(0, Long))
        Me.RCOral.TabIndex = 21
        Me.RCOral.Units = Nothing
        Me.RCOral.Value = CType(0, Short)
        Me.RCOral.Visibility = True
        Me.RCOral.vText = ""
        Me.RCOral.vTextStatus = True
        '
        'RCIdiopathic
        '
        Me.RCIdiopathic.BackColor = System.Drawing.Color.Transparent
        Me.RCIdiopathic.Caption = "Idiopath.fibrosing alveolitis"
        Me.RCIdiopathic.Description = "Idiopath.fibrosing alveolitis"
        Me.RCIdiopathic.EpisodeType = Nothing
        Me.RCIdiopathic.EpisodeTypeFlag = False
        Me.RCIdiopathic.Extension = Nothing
        Me.RCIdiopathic.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCIdiopathic.HiddenExt = ""
        Me.RCIdiopathic.LabelStatus = Nothing
        Me.RCIdiopathic.Location = New System.Drawing.Point(293, 190)
        Me.RCIdiopathic.Name = "RCIdiopathic"
        Me.RCIdiopathic.Priority = CType(2, Short)
        Me.RCIdiopathic.QualifierType = Nothing
        Me.RCIdiopathic.QualifierValue = Nothing
        Me.RCIdiopathic.RCtermID = "00lp0"
        Me.RCIdiopathic.RCtermIDE = "000000"
        Me.RCIdiopathic.ReadCode = "H563."
        Me.RCIdiopathic.SetToolTip = Nothing
        Me.RCIdiopathic.Size = New System.Drawing.Size(267, 20)
        Me.RCIdiopathic.StartDate = New Date(CType(0, Long))
        Me.RCIdiopathic.TabIndex = 20
        Me.RCIdiopathic.Units = Nothing
        Me.RCIdiopathic.Value = CType(0, Short)
        Me.RCIdiopathic.Visibility = True
        Me.RCIdiopathic.vText = ""
        Me.RCIdiopathic.vTextStatus = True
        '
        'RCHepatitis
        '
        Me.RCHepatitis.BackColor = System.Drawing.Color.Transparent
        Me.RCHepatitis.Caption = "Chronic active hepatitis"
        Me.RCHepatitis.Description = "Chronic active hepatitis"
        Me.RCHepatitis.EpisodeType = Nothing
        Me.RCHepatitis.EpisodeTypeFlag = False
        Me.RCHepatitis.Extension = Nothing
        Me.RCHepatitis.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHepatitis.HiddenExt = ""
        Me.RCHepatitis.LabelStatus = Nothing
        Me.RCHepatitis.Location = New System.Drawing.Point(293, 164)
        Me.RCHepatitis.Name = "RCHepatitis"
        Me.RCHepatitis.Priority = CType(2, Short)
        Me.RCHepatitis.QualifierType = Nothing
        Me.RCHepatitis.QualifierValue = Nothing
        Me.RCHepatitis.RCtermID = "00mCb"
        Me.RCHepatitis.RCtermIDE = "000000"
        Me.RCHepatitis.ReadCode = "J6141"
        Me.RCHepatitis.SetToolTip = Nothing
        Me.RCHepatitis.Size = New System.Drawing.Size(267, 20)
        Me.RCHepatitis.StartDate = New Date(CType(0, Long))
        Me.RCHepatitis.TabIndex = 19
        Me.RCHepatitis.Units = Nothing
        Me.RCHepatitis.Value = CType(0, Short)
        Me.RCHepatitis.Visibility = True
        Me.RCHepatitis.vText = ""
        Me.RCHepatitis.vTextStatus = True
        '
        'RCHeart
        '
        Me.RCHeart.BackColor = System.Drawing.Color.Transparent
        Me.RCHeart.Caption = "Transplanation of heart"
        Me.RCHeart.Description = "[V]Heart transplanted"
        Me.RCHeart.EpisodeType = Nothing
        Me.RCHeart.EpisodeTypeFlag = False
        Me.RCHeart.Extension = Nothing
        Me.RCHeart.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHeart.HiddenExt = ""
        Me.RCHeart.LabelStatus = Nothing
        Me.RCHeart.Location = New System.Drawing.Point(293, 138)
        Me.RCHeart.Name = "RCHeart"
        Me.RCHeart.Priority = CType(2, Short)
        Me.RCHeart.QualifierType = Nothing
        Me.RCHeart.QualifierValue = Nothing
        Me.RCHeart.RCtermID = "00tUl"
        Me.RCHeart.RCtermIDE = "000000"
        Me.RCHeart.ReadCode = "ZV421"
        Me.RCHeart.SetToolTip = Nothing
        Me.RCHeart.Size = New System.Drawing.Size(267, 20)
        Me.RCHeart.StartDate = New Date(CType(0, Long))
        Me.RCHeart.TabIndex = 18
        Me.RCHeart.Units = Nothing
        Me.RCHeart.Value = CType(0, Short)
        Me.RCHeart.Visibility = True
        Me.RCHeart.vText = ""
        Me.RCHeart.vTextStatus = True
        '
        'RCKidney
        '
        Me.RCKidney.BackColor = System.Drawing.Color.Transparent
        Me.RCKidney.Caption = "Transplantation of kidney"
        Me.RCKidney.Description = "Transplantation of kidney"
        Me.RCKidney.EpisodeType = Nothing
        Me.RCKidney.EpisodeTypeFlag = False
        Me.RCKidney.Extension = Nothing
        Me.RCKidney.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCKidney.HiddenExt = ""
        Me.RCKidney.LabelStatus = Nothing
        Me.RCKidney.Location = New System.Drawing.Point(293, 112)
        Me.RCKidney.Name = "RCKidney"
        Me.RCKidney.Priority = CType(2, Short)
        Me.RCKidney.QualifierType = Nothing
        Me.RCKidney.QualifierValue = Nothing
        Me.RCKidney.RCtermID = "00g0H"
        Me.RCKidney.RCtermIDE = "000000"
        Me.RCKidney.ReadCode = "7B00."
        Me.RCKidney.SetToolTip = Nothing
        Me.RCKidney.Size = New System.Drawing.Size(267, 20)
        Me.RCKidney.StartDate = New Date(CType(0, Long))
        Me.RCKidney.TabIndex = 17
        Me.RCKidney.Units = Nothing
        Me.RCKidney.Value = CType(0, Short)
        Me.RCKidney.Visibility = True
        Me.RCKidney.vText = ""
        Me.RCKidney.vTextStatus = True
        '
        'RCAuto
        '
        Me.RCAuto.BackColor = System.Drawing.Color.Transparent
        Me.RCAuto.Caption = "Autoimmune disease"
        Me.RCAuto.Description = "Autoimmune disease NOS"
        Me.RCAuto.EpisodeType = Nothing
        Me.RCAuto.EpisodeTypeFlag = False
        Me.RCAuto.Extension = Nothing
        Me.RCAuto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCAuto.HiddenExt = ""
        Me.RCAuto.LabelStatus = Nothing
        Me.RCAuto.Location = New System.Drawing.Point(293, 86)
        Me.RCAuto.Name = "RCAuto"
        Me.RCAuto.Priority = CType(2, Short)
        Me.RCAuto.QualifierType = Nothing
        Me.RCAuto.QualifierValue = Nothing
        Me.RCAuto.RCtermID = "00kGx"
        Me.RCAuto.RCtermIDE = "000000"
        Me.RCAuto.ReadCode = "C394."
        Me.RCAuto.SetToolTip = Nothing
        Me.RCAuto.Size = New System.Drawing.Size(267, 20)
        Me.RCAuto.StartDate = New Date(CType(0, Long))
        Me.RCAuto.TabIndex = 16
        Me.RCAuto.Units = Nothing
        Me.RCAuto.Value = CType(0, Short)
        Me.RCAuto.Visibility = True
        Me.RCAuto.vText = ""
        Me.RCAuto.vTextStatus = True
        '
        'RCLupus
        '
        Me.RCLupus.BackColor = System.Drawing.Color.Transparent
        Me.RCLupus.Caption = "Systemic lupus erythematos"
        Me.RCLupus.Description = "Systemic lupus erythematos.NOS"
        Me.RCLupus.EpisodeType = Nothing
        Me.RCLupus.EpisodeTypeFlag = False
        Me.RCLupus.Extension = Nothing
        Me.RCLupus.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCLupus.HiddenExt = ""
        Me.RCLupus.LabelStatus = Nothing
        Me.RCLupus.Location = New System.Drawing.Point(293, 60)
        Me.RCLupus.Name = "RCLupus"
        Me.RCLupus.Priority = CType(2, Short)
        Me.RCLupus.QualifierType = Nothing
        Me.RCLupus.QualifierValue = Nothing
        Me.RCLupus.RCtermID = "00nPE"
        Me.RCLupus.RCtermIDE = "000000"
        Me.RCLupus.ReadCode = "N000z"
        Me.RCLupus.SetToolTip = Nothing
        Me.RCLupus.Size = New System.Drawing.Size(267, 20)
        Me.RCLupus.StartDate = New Date(CType(0, Long))
        Me.RCLupus.TabIndex = 15
        Me.RCLupus.Units = Nothing
        Me.RCLupus.Value = CType(0, Short)
        Me.RCLupus.Visibility = True
        Me.RCLupus.vText = ""
        Me.RCLupus.vTextStatus = True
        '
        'RCMS
        '
        Me.RCMS.BackColor = System.Drawing.Color.Transparent
        Me.RCMS.Caption = "Multiple Sclerosis"
        Me.RCMS.Description = "Multiple Sclerosis"
        Me.RCMS.EpisodeType = Nothing
        Me.RCMS.EpisodeTypeFlag = False
        Me.RCMS.Extension = Nothing
        Me.RCMS.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCMS.HiddenExt = ""
        Me.RCMS.LabelStatus = Nothing
        Me.RCMS.Location = New System.Drawing.Point(293, 34)
        Me.RCMS.Name = "RCMS"
        Me.RCMS.Priority = CType(2, Short)
        Me.RCMS.QualifierType = Nothing
        Me.RCMS.QualifierValue = Nothing
        Me.RCMS.RCtermID = "00kox"
        Me.RCMS.RCtermIDE = "000000"
        Me.RCMS.ReadCode = "F20.."
        Me.RCMS.SetToolTip = Nothing
        Me.RCMS.Size = New System.Drawing.Size(267, 20)
        Me.RCMS.StartDate = New Date(CType(0, Long))
        Me.RCMS.TabIndex = 14
        Me.RCMS.Units = Nothing
        Me.RCMS.Value = CType(0, Short)
        Me.RCMS.Visibility = True
        Me.RCMS.vText = ""
        Me.RCMS.vTextStatus = True
        '
        'RCLymph
        '
        Me.RCLymph.BackColor = System.Drawing.Color.Transparent
        Me.RCLymph.Caption = "Malig neoplasm of lymph/haemopoietic tiss"
        Me.RCLymph.Description = "Lymph/haemopoietic malig. NOS"
        Me.RCLymph.EpisodeType = Nothing
        Me.RCLymph.EpisodeTypeFlag = False
        Me.RCLymph.Extension = Nothing
        Me.RCLymph.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCLymph.HiddenExt = ""
        Me.RCLymph.LabelStatus = Nothing
        Me.RCLymph.Location = New System.Drawing.Point(293, 242)
        Me.RCLymph.Name = "RCLymph"
        Me.RCLymph.Priority = CType(2, Short)
        Me.RCLymph.QualifierType = Nothing
        Me.RCLymph.QualifierValue = Nothing
        Me.RCLymph.RCtermID = "00jUp"
        Me.RCLymph.RCtermIDE = "000000"
        Me.RCLymph.ReadCode = "B6z.."
        Me.RCLymph.SetToolTip = Nothing
        Me.RCLymph.Size = New System.Drawing.Size(267, 20)
        Me.RCLymph.StartDate = New Date(CType(0, Long))
        Me.RCLymph.TabIndex = 13
        Me.RCLymph.Units = Nothing
        Me.RCLymph.Value = CType(0, Short)
        Me.RCLymph.Visibility = True
        Me.RCLymph.vText = ""
        Me.RCLymph.vTextStatus = True
        '
        'RCArthritis
        '
        Me.RCArthritis.BackColor = System.Drawing.Color.Transparent
        Me.RCArthritis.Caption = "Rheumatoid arthritis"
        Me.RCArthritis.Description = "Rheumatoid arthritis"
        Me.RCArthritis.EpisodeType = Nothing
        Me.RCArthritis.EpisodeTypeFlag = False
        Me.RCArthritis.Extension = Nothing
        Me.RCArthritis.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCArthritis.HiddenExt = ""
        Me.RCArthritis.LabelStatus = Nothing
        Me.RCArthritis.Location = New System.Drawing.Point(6, 216)
        Me.RCArthritis.Name = "RCArthritis"
        Me.RCArthritis.Priority = CType(2, Short)
        Me.RCArthritis.QualifierType = Nothing
        Me.RCArthritis.QualifierValue = Nothing
        Me.RCArthritis.RCtermID = "00nUR"
        Me.RCArthritis.RCtermIDE = "000000"
        Me.RCArthritis.ReadCode = "N040."
        Me.RCArthritis.SetToolTip = Nothing
        Me.RCArthritis.Size = New System.Drawing.Size(267, 20)
        Me.RCArthritis.StartDate = New Date(CType(0, Long))
        Me.RCArthritis.TabIndex = 12
        Me.RCArthritis.Units = Nothing
        Me.RCArthritis.Value = CType(0, Short)
        Me.RCArthritis.Visibility = True
        Me.RCArthritis.vText = ""
        Me.RCArthritis.vTextStatus = True
        '
        'RCCrohns
        '
        Me.RCCrohns.BackColor = System.Drawing.Color.Transparent
        Me.RCCrohns.Caption = "Regional enteritis - Crohn's"
        Me.RCCrohns.Description = "Regional enteritis - Crohn's"
        Me.RCCrohns.EpisodeType = Nothing
        Me.RCCrohns.EpisodeTypeFlag = False
        Me.RCCrohns.Extension = Nothing
        Me.RCCrohns.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCCrohns.HiddenExt = ""
        Me.RCCrohns.LabelStatus = Nothing
        Me.RCCrohns.Location = New System.Drawing.Point(6, 268)
        Me.RCCrohns.Name = "RCCrohns"
        Me.RCCrohns.Priority = CType(2, Short)
        Me.RCCrohns.QualifierType = Nothing
        Me.RCCrohns.QualifierValue = Nothing
        Me.RCCrohns.RCtermID = "00m6d"
        Me.RCCrohns.RCtermIDE = "000000"
        Me.RCCrohns.ReadCode = "J40.."
        Me.RCCrohns.SetToolTip = Nothing
        Me.RCCrohns.Size = New System.Drawing.Size(267, 20)
        Me.RCCrohns.StartDate = New Date(CType(0, Long))
        Me.RCCrohns.TabIndex = 11
        Me.RCCrohns.Units = Nothing
        Me.RCCrohns.Value = CType(0, Short)
        Me.RCCrohns.Visibility = True
        Me.RCCrohns.vText = ""
        Me.RCCrohns.vTextStatus = True
        '
        'RCColitis
        '
        Me.RCColitis.BackColor = System.Drawing.Color.Transparent
        Me.RCColitis.Caption = "Ulcerative colitis"
        Me.RCColitis.Description = "Ulcerative colitis"
        Me.RCColitis.EpisodeType = Nothing
        Me.RCColitis.EpisodeTypeFlag = False
        Me.RCColitis.Extension = Nothing
        Me.RCColitis.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCColitis.HiddenExt = ""
        Me.RCColitis.LabelStatus = Nothing
        Me.RCColitis.Location = New System.Drawing.Point(6, 242)
        Me.RCColitis.Name = "RCColitis"
        Me.RCColitis.Priority = CType(2, Short)
        Me.RCColitis.QualifierType = Nothing
        Me.RCColitis.QualifierValue = Nothing
        Me.RCColitis.RCtermID = "00m6u"
        Me.RCColitis.RCtermIDE = "000000"
        Me.RCColitis.ReadCode = "J4101"
        Me.RCColitis.SetToolTip = Nothing
        Me.RCColitis.Size = New System.Drawing.Size(267, 20)
        Me.RCColitis.StartDate = New Date(CType(0, Long))
        Me.RCColitis.TabIndex = 10
        Me.RCColitis.Units = Nothing
        Me.RCColitis.Value = CType(0, Short)
        Me.RCColitis.Visibility = True
        Me.RCColitis.vText = ""
        Me.RCColitis.vTextStatus = True
        '
        'RCInflamm
        '
        Me.RCInflamm.BackColor = System.Drawing.Color.Transparent
        Me.RCInflamm.Caption = "Inflamm.polyarthropathy"
        Me.RCInflamm.Description = "Inflamm.polyarthropathy NOS"
        Me.RCInflamm.EpisodeType = Nothing
        Me.RCInflamm.EpisodeTypeFlag = False
        Me.RCInflamm.Extension = Nothing
        Me.RCInflamm.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCInflamm.HiddenExt = ""
        Me.RCInflamm.LabelStatus = Nothing
        Me.RCInflamm.Location = New System.Drawing.Point(6, 190)
        Me.RCInflamm.Name = "RCInflamm"
        Me.RCInflamm.Priority = CType(2, Short)
        Me.RCInflamm.QualifierType = Nothing
        Me.RCInflamm.QualifierValue = Nothing
        Me.RCInflamm.RCtermID = "00nVL"
        Me.RCInflamm.RCtermIDE = "000000"
        Me.RCInflamm.ReadCode = "N04z."
        Me.RCInflamm.SetToolTip = Nothing
        Me.RCInflamm.Size = New System.Drawing.Size(267, 20)
        Me.RCInflamm.StartDate = New Date(CType(0, Long))
        Me.RCInflamm.TabIndex = 9
        Me.RCInflamm.Units = Nothing
        Me.RCInflamm.Value = CType(0, Short)
        Me.RCInflamm.Visibility = True
        Me.RCInflamm.vText = ""
        Me.RCInflamm.vTextStatus = True
        '
        'RCSimilarDis
        '
        Me.RCSimilarDis.BackColor = System.Drawing.Color.Transparent
        Me.RCSimilarDis.Caption = "Other psoriasis and similar disorders"
        Me.RCSimilarDis.Description = "Other psoriasis/similar disord"
        Me.RCSimilarDis.EpisodeType = Nothing
        Me.RCSimilarDis.EpisodeTypeFlag = False
        Me.RCSimilarDis.Extension = Nothing
        Me.RCSimilarDis.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSimilarDis.HiddenExt = ""
        Me.RCSimilarDis.LabelStatus = Nothing
        Me.RCSimilarDis.Location = New System.Drawing.Point(6, 164)
        Me.RCSimilarDis.Name = "RCSimilarDis"
        Me.RCSimilarDis.Priority = CType(2, Short)
        Me.RCSimilarDis.QualifierType = Nothing
        Me.RCSimilarDis.QualifierValue = Nothing
        Me.RCSimilarDis.RCtermID = "00nGv"
        Me.RCSimilarDis.RCtermIDE = "000000"
        Me.RCSimilarDis.ReadCode = "M16y."
        Me.RCSimilarDis.SetToolTip = Nothing
        Me.RCSimilarDis.Size = New System.Drawing.Size(267, 20)
        Me.RCSimilarDis.StartDate = New Date(CType(0, Long))
        Me.RCSimilarDis.TabIndex = 8
        Me.RCSimilarDis.Units = Nothing
        Me.RCSimilarDis.Value = CType(0, Short)
        Me.RCSimilarDis.Visibility = True
        Me.RCSimilarDis.vText = ""
        Me.RCSimilarDis.vTextStatus = True
        '
        'RCOtherPsoriasis
        '
        Me.RCOtherPsoriasis.BackColor = System.Drawing.Color.Transparent
        Me.RCOtherPsoriasis.Caption = "Other Psoriasis"
        Me.RCOtherPsoriasis.Description = "Other psoriasis"
        Me.RCOtherPsoriasis.EpisodeType = Nothing
        Me.RCOtherPsoriasis.EpisodeTypeFlag = False
        Me.RCOtherPsoriasis.Extension = Nothing
        Me.RCOtherPsoriasis.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCOtherPsoriasis.HiddenExt = ""
        Me.RCOtherPsoriasis.LabelStatus = Nothing
        Me.RCOtherPsoriasis.Location = New System.Drawing.Point(6, 138)
        Me.RCOtherPsoriasis.Name = "RCOtherPsoriasis"
        Me.RCOtherPsoriasis.Priority = CType(2, Short)
        Me.RCOtherPsoriasis.QualifierType = Nothing
        Me.RCOtherPsoriasis.QualifierValue = Nothing
        Me.RCOtherPsoriasis.RCtermID = "00nGG"
        Me.RCOtherPsoriasis.RCtermIDE = "000000"
        Me.RCOtherPsoriasis.ReadCode = "M161."
        Me.RCOtherPsoriasis.SetToolTip = Nothing
        Me.RCOtherPsoriasis.Size = New System.Drawing.Size(267, 20)
        Me.RCOtherPsoriasis.StartDate = New Date(CType(0, Long))
        Me.RCOtherPsoriasis.TabIndex = 7
        Me.RCOtherPsoriasis.Units = Nothing
        Me.RCOtherPsoriasis.Value = CType(0, Short)
        Me.RCOtherPsoriasis.Visibility = True
        Me.RCOtherPsoriasis.vText = ""
        Me.RCOtherPsoriasis.vTextStatus = True
        '
        'RCPsoriaticArth
        '
        Me.RCPsoriaticArth.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.RCPsoriaticArth.BackColor = System.Drawing.Color.Transparent
        Me.RCPsoriaticArth.Caption = "Psoriatic arthropathy"
        Me.RCPsoriaticArth.Description = "Psoriatic arthropathy"
        Me.RCPsoriaticArth.EpisodeType = Nothing
        Me.RCPsoriaticArth.EpisodeTypeFlag = False
        Me.RCPsoriaticArth.Extension = Nothing
        Me.RCPsoriaticArth.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPsoriaticArth.HiddenExt = ""
        Me.RCPsoriaticArth.LabelStatus = Nothing
        Me.RCPsoriaticArth.Location = New System.Drawing.Point(6, 112)
        Me.RCPsoriaticArth.Name = "RCPsoriaticArth"
        Me.RCPsoriaticArth.Priority = CType(2, Short)
        Me.RCPsoriaticArth.QualifierType = Nothing
        Me.RCPsoriaticArth.QualifierValue = Nothing
        Me.RCPsoriaticArth.RCtermID = "00nGB"
        Me.RCPsoriaticArth.RCtermIDE = "000000"
        Me.RCPsoriaticArth.ReadCode = "M160."
        Me.RCPsoriaticArth.SetToolTip = Nothing
        Me.RCPsoriaticArth.Size = New System.Drawing.Size(267, 20)
        Me.RCPsoriaticArth.StartDate = New Date(CType(0, Long))
        Me.RCPsoriaticArth.TabIndex = 6
        Me.RCPsoriaticArth.Units = Nothing
        Me.RCPsoriaticArth.Value = CType(0, Short)
        Me.RCPsoriaticArth.Visibility = True
        Me.RCPsoriaticArth.vText = ""
        Me.RCPsoriaticArth.vTextStatus = True
        '
        'RCParapsoriasis
        '
        Me.RCParapsoriasis.BackColor = System.Drawing.Color.Transparent
        Me.RCParapsoriasis.Caption = "Parapsoriasis"
        Me.RCParapsoriasis.Description = "Parapsoriasis"
        Me.RCParapsoriasis.EpisodeType = Nothing
        Me.RCParapsoriasis.EpisodeTypeFlag = False
        Me.RCParapsoriasis.Extension = Nothing
        Me.RCParapsoriasis.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCParapsoriasis.HiddenExt = ""
        Me.RCParapsoriasis.LabelStatus = Nothing
        Me.RCParapsoriasis.Location = New System.Drawing.Point(6, 86)
        Me.RCParapsoriasis.Name = "RCParapsoriasis"
        Me.RCParapsoriasis.Priority = CType(2, Short)
        Me.RCParapsoriasis.QualifierType = Nothing
        Me.RCParapsoriasis.QualifierValue = Nothing
        Me.RCParapsoriasis.RCtermID = "00nGa"
        Me.RCParapsoriasis.RCtermIDE = "000000"
        Me.RCParapsoriasis.ReadCode = "M162."
        Me.RCParapsoriasis.SetToolTip = Nothing
        Me.RCParapsoriasis.Size = New System.Drawing.Size(267, 20)
        Me.RCParapsoriasis.StartDate = New Date(CType(0, Long))
        Me.RCParapsoriasis.TabIndex = 5
        Me.RCParapsoriasis.Units = Nothing
        Me.RCParapsoriasis.Value = CType(0, Short)
        Me.RCParapsoriasis.Visibility = True
        Me.RCParapsoriasis.vText = ""
        Me.RCParapsoriasis.vTextStatus = True
        '
        'LblDiagnosis
        '
        Me.LblDiagnosis.AutoSize = True
        Me.LblDiagnosis.Location = New System.Drawing.Point(23, 14)
        Me.LblDiagnosis.Name = "LblDiagnosis"
        Me.LblDiagnosis.Size = New System.Drawing.Size(54, 14)
        Me.LblDiagnosis.TabIndex = 4
        Me.LblDiagnosis.Text = "Diagnosis"
        '
        'RCDiagnosis
        '
        Me.RCDiagnosis.BackColor = System.Drawing.Color.Transparent
        Me.RCDiagnosis.Caption = "Diagnosis"
        Me.RCDiagnosis.Description = Nothing
        Me.RCDiagnosis.EpisodeType = Nothing
        Me.RCDiagnosis.EpisodeTypeFlag = False
        Me.RCDiagnosis.Extension = Nothing
        Me.RCDiagnosis.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDiagnosis.HiddenExt = ""
        Me.RCDiagnosis.LabelStatus = Nothing
        Me.RCDiagnosis.Location = New System.Drawing.Point(6, 11)
        Me.RCDiagnosis.Name = "RCDiagnosis"
        Me.RCDiagnosis.Priority = CType(0, Short)
        Me.RCDiagnosis.QualifierType = Nothing
        Me.RCDiagnosis.QualifierValue = Nothing
        Me.RCDiagnosis.RCtermID = "000000"
        Me.RCDiagnosis.RCtermIDE = "000000"
        Me.RCDiagnosis.ReadCode = "9N4Z."
        Me.RCDiagnosis.SetToolTip = Nothing
        Me.RCDiagnosis.Size = New System.Drawing.Size(56, 20)
        Me.RCDiagnosis.StartDate = New Date(CType(0, Long))
        Me.RCDiagnosis.TabIndex = 2
        Me.RCDiagnosis.Units = Nothing
        Me.RCDiagnosis.Value = CType(0, Short)
        Me.RCDiagnosis.Visibility = True
        Me.RCDiagnosis.Visible = False
        Me.RCDiagnosis.vText = ""
        Me.RCDiagnosis.vTextStatus = True
        '
        'RCPsoriasis
        '
        Me.RCPsoriasis.BackColor = System.Drawing.Color.Transparent
        Me.RCPsoriasis.Caption = "Psoriasis"
        Me.RCPsoriasis.Description = "Psoriasis NOS"
        Me.RCPsoriasis.EpisodeType = Nothing
        Me.RCPsoriasis.EpisodeTypeFlag = False
        Me.RCPsoriasis.Extension = Nothing
        Me.RCPsoriasis.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPsoriasis.HiddenExt = ""
        Me.RCPsoriasis.LabelStatus = Nothing
        Me.RCPsoriasis.Location = New System.Drawing.Point(6, 60)
        Me.RCPsoriasis.Name = "RCPsoriasis"
        Me.RCPsoriasis.Priority = CType(2, Short)
        Me.RCPsoriasis.QualifierType = Nothing
        Me.RCPsoriasis.QualifierValue = Nothing
        Me.RCPsoriasis.RCtermID = "00nGZ"
        Me.RCPsoriasis.RCtermIDE = "000000"
        Me.RCPsoriasis.ReadCode = "M161z"
        Me.RCPsoriasis.SetToolTip = Nothing
        Me.RCPsoriasis.Size = New System.Drawing.Size(267, 20)
        Me.RCPsoriasis.StartDate = New Date(CType(0, Long))
        Me.RCPsoriasis.TabIndex = 1
        Me.RCPsoriasis.Units = Nothing
        Me.RCPsoriasis.Value = CType(0, Short)
        Me.RCPsoriasis.Visibility = True
        Me.RCPsoriasis.vText = ""
        Me.RCPsoriasis.vTextStatus = True
        '
        'RCEczema
        '
        Me.RCEczema.BackColor = System.Drawing.Color.Transparent
        Me.RCEczema.Caption = "Atopic dermatitis/eczema"
        Me.RCEczema.Description = "Atopic dermatitis/eczema"
        Me.RCEczema.EpisodeType = Nothing
        Me.RCEczema.EpisodeTypeFlag = False
        Me.RCEczema.Extension = Nothing
        Me.RCEczema.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCEczema.HiddenExt = ""
        Me.RCEczema.LabelStatus = Nothing
        Me.RCEczema.Location = New System.Drawing.Point(6, 34)
        Me.RCEczema.Name = "RCEczema"
        Me.RCEczema.Priority = CType(2, Short)
        Me.RCEczema.QualifierType = Nothing
        Me.RCEczema.QualifierValue = Nothing
        Me.RCEczema.RCtermID = "00nCr"
        Me.RCEczema.RCtermIDE = "000000"
        Me.RCEczema.ReadCode = "M111."
        Me.RCEczema.SetToolTip = Nothing
        Me.RCEczema.Size = New System.Drawing.Size(267, 20)
        Me.RCEczema.StartDate = New Date(CType(0, Long))
        Me.RCEczema.TabIndex = 0
        Me.RCEczema.Units = Nothing
        Me.RCEczema.Value = CType(0, Short)
        Me.RCEczema.Visibility = True
        Me.RCEczema.vText = ""
        Me.RCEczema.vTextStatus = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RCESOff)
        Me.GroupBox3.Controls.Add(Me.RCStopped)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(16, 412)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(582, 51)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Treatment Stopped"
        '
        'RCESOff
        '
        Me.RCESOff.BackColor = System.Drawing.Color.Transparent
        Me.RCESOff.Caption = "Near-patient testing - enhanced service completed"
        Me.RCESOff.Description = "Near-patient testing - enhanced serv compl"
        Me.RCESOff.EpisodeType = Nothing
        Me.RCESOff.EpisodeTypeFlag = False
        Me.RCESOff.Extension = Nothing
        Me.RCESOff.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCESOff.HiddenExt = ""
        Me.RCESOff.LabelStatus = Nothing
        Me.RCESOff.Location = New System.Drawing.Point(250, 21)
        Me.RCESOff.Name = "RCESOff"
        Me.RCESOff.Priority = CType(2, Short)
        Me.RCESOff.QualifierType = Nothing
        Me.RCESOff.QualifierValue = Nothing
        Me.RCESOff.RCtermID = "YanOR"
        Me.RCESOff.RCtermIDE = "000000"
        Me.RCESOff.ReadCode = "9kD0."
        Me.RCESOff.SetToolTip = Nothing
        Me.RCESOff.Size = New System.Drawing.Size(316, 20)
        Me.RCESOff.StartDate = New Date(CType(0, Long))
        Me.RCESOff.TabIndex = 1
        Me.RCESOff.Units = Nothing
        Me.RCESOff.Value = CType(0, Short)
        Me.RCESOff.Visibility = True
        Me.RCESOff.vText = ""
        Me.RCESOff.vTextStatus = True
        '
        'RCStopped
        '
        Me.RCStopped.BackColor = System.Drawing.Color.Transparent
        Me.RCStopped.Caption = "High risk treatment stopped"
        Me.RCStopped.Description = "High risk treatment stopped"
        Me.RCStopped.EpisodeType = Nothing
        Me.RCStopped.EpisodeTypeFlag = False
        Me.RCStopped.Extension = Nothing
        Me.RCStopped.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCStopped.HiddenExt = ""
        Me.RCStopped.LabelStatus = Nothing
        Me.RCStopped.Location = New System.Drawing.Point(6, 21)
        Me.RCStopped.Name = "RCStopped"
        Me.RCStopped.Priority = CType(2, Short)
        Me.RCStopped.QualifierType = Nothing
        Me.RCStopped.QualifierValue = Nothing
        Me.RCStopped.RCtermID = "00edD"
        Me.RCStopped.RCtermIDE = "000000"
        Me.RCStopped.ReadCode = "66P6."
        Me.RCStopped.SetToolTip = Nothing
        Me.RCStopped.Size = New System.Drawing.Size(193, 20)
        Me.RCStopped.StartDate = New Date(CType(0, Long))
        Me.RCStopped.TabIndex = 0
        Me.RCStopped.Units = Nothing
        Me.RCStopped.Value = CType(0, Short)
        Me.RCStopped.Visibility = True
        Me.RCStopped.vText = ""
        Me.RCStopped.vTextStatus = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RcCBlood)
        Me.GroupBox4.Controls.Add(Me.RcCProtein)
        Me.GroupBox4.Controls.Add(Me.BtnMonitoring)
        Me.GroupBox4.Controls.Add(Me.DTPickerNextBloods)
        Me.GroupBox4.Controls.Add(Me.DTPickerApp)
        Me.GroupBox4.Controls.Add(Me.RCNextBloods)
        Me.GroupBox4.Controls.Add(Me.RCApp)
        Me.GroupBox4.Controls.Add(Me.RCSerum)
        Me.GroupBox4.Controls.Add(Me.RCBloods)
        Me.GroupBox4.Controls.Add(Me.ListBloods)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(582, 165)
        Me.GroupBox4.TabIndex = 59
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Blood and Urine Testing"
        '
        'RcCBlood
        '
        Me.RcCBlood.BackColor = System.Drawing.Color.Transparent
        Me.RcCBlood.Caption = Nothing
        Me.RcCBlood.Description = Nothing
        Me.RcCBlood.EpisodeType = Nothing
        Me.RcCBlood.EpisodeTypeFlag = False
        Me.RcCBlood.Extension = Nothing
        Me.RcCBlood.HiddenExtension = Nothing
        Me.RcCBlood.LabelStatus = Nothing
        Me.RcCBlood.Location = New System.Drawing.Point(6, 130)
        Me.RcCBlood.Name = "RcCBlood"
        Me.RcCBlood.Priority = CType(0, Short)
        Me.RcCBlood.RCtermID = Nothing
        Me.RcCBlood.RCtermIDE = Nothing
        Me.RcCBlood.ReadCode = Nothing
        Me.RcCBlood.SetToolTip = Nothing
        Me.RcCBlood.Size = New System.Drawing.Size(199, 22)
        Me.RcCBlood.StartDate = New Date(CType(0, Long))
        Me.RcCBlood.TabIndex = 73
        Me.RcCBlood.Tag = "Urine blood test"
        Me.RcCBlood.Value = CType(0, Short)
        '
        'RcCProtein
        '
        Me.RcCProtein.BackColor = System.Drawing.Color.Transparent
        Me.RcCProtein.Caption = Nothing
        Me.RcCProtein.Description = Nothing
        Me.RcCProtein.EpisodeType = Nothing
        Me.RcCProtein.EpisodeTypeFlag = False
        Me.RcCProtein.Extension = Nothing
        Me.RcCProtein.HiddenExtension = Nothing
        Me.RcCProtein.LabelStatus = Nothing
        Me.RcCProtein.Location = New System.Drawing.Point(6, 88)
        Me.RcCProtein.Name = "RcCProtein"
        Me.RcCProtein.Priority = CType(0, Short)
        Me.RcCProtein.RCtermID = Nothing
        Me.RcCProtein.RCtermIDE = Nothing
        Me.RcCProtein.ReadCode = Nothing
        Me.RcCProtein.SetToolTip = Nothing
        Me.RcCProtein.Size = New System.Drawing.Size(199, 22)
        Me.RcCProtein.StartDate = New Date(CType(0, Long))
        Me.RcCProtein.TabIndex = 72
        Me.RcCProtein.Tag = "Urine protein test"
        Me.RcCProtein.Value = CType(0, Short)
        '
        'BtnMonitoring
        '
        Me.BtnMonitoring.Location = New System.Drawing.Point(443, 130)
        Me.BtnMonitoring.Name = "BtnMonitoring"
        Me.BtnMonitoring.Size = New System.Drawing.Size(130, 23)
        Me.BtnMonitoring.TabIndex = 71
        Me.BtnMonitoring.Text = "View Monitoring History"
        Me.BtnMonitoring.UseVisualStyleBackColor = True
        '
        'DTPickerNextBloods
        '
        Me.DTPickerNextBloods.Location = New System.Drawing.Point(445, 49)
        Me.DTPickerNextBloods.Name = "DTPickerNextBloods"
        Me.DTPickerNextBloods.Size = New System.Drawing.Size(128, 20)
        Me.DTPickerNextBloods.TabIndex = 70
        '
        'DTPickerApp
        '
        Me.DTPickerApp.Location = New System.Drawing.Point(445, 90)
        Me.DTPickerApp.Name = "DTPickerApp"
        Me.DTPickerApp.Size = New System.Drawing.Size(128, 20)
        Me.DTPickerApp.TabIndex = 69
        '
        'RCNextBloods
        '
        Me.RCNextBloods.BackColor = System.Drawing.Color.Transparent
        Me.RCNextBloods.Caption = "Next blood tests due"
        Me.RCNextBloods.Description = "Blood test due"
        Me.RCNextBloods.EpisodeType = Nothing
        Me.RCNextBloods.EpisodeTypeFlag = False
        Me.RCNextBloods.Extension = Nothing
        Me.RCNextBloods.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCNextBloods.HiddenExt = ""
        Me.RCNextBloods.LabelStatus = Nothing
        Me.RCNextBloods.Location = New System.Drawing.Point(281, 49)
        Me.RCNextBloods.Name = "RCNextBloods"
        Me.RCNextBloods.Priority = CType(2, Short)
        Me.RCNextBloods.QualifierType = Nothing
        Me.RCNextBloods.QualifierValue = Nothing
        Me.RCNextBloods.RCtermID = "00dRd"
        Me.RCNextBloods.RCtermIDE = "000000"
        Me.RCNextBloods.ReadCode = "41B1."
        Me.RCNextBloods.SetToolTip = Nothing
        Me.RCNextBloods.Size = New System.Drawing.Size(159, 20)
        Me.RCNextBloods.StartDate = New Date(CType(0, Long))
        Me.RCNextBloods.TabIndex = 68
        Me.RCNextBloods.Units = Nothing
        Me.RCNextBloods.Value = CType(0, Short)
        Me.RCNextBloods.Visibility = True
        Me.RCNextBloods.vText = ""
        Me.RCNextBloods.vTextStatus = True
        '
        'RCApp
        '
        Me.RCApp.BackColor = System.Drawing.Color.Transparent
        Me.RCApp.Caption = "Last out patient app"
        Me.RCApp.Description = "Out-patients last attended"
        Me.RCApp.EpisodeType = Nothing
        Me.RCApp.EpisodeTypeFlag = False
        Me.RCApp.Extension = Nothing
        Me.RCApp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCApp.HiddenExt = ""
        Me.RCApp.LabelStatus = Nothing
        Me.RCApp.Location = New System.Drawing.Point(281, 90)
        Me.RCApp.Name = "RCApp"
        Me.RCApp.Priority = CType(2, Short)
        Me.RCApp.QualifierType = Nothing
        Me.RCApp.QualifierValue = Nothing
        Me.RCApp.RCtermID = "00eXs"
        Me.RCApp.RCtermIDE = "000000"
        Me.RCApp.ReadCode = "6612."
        Me.RCApp.SetToolTip = Nothing
        Me.RCApp.Size = New System.Drawing.Size(159, 20)
        Me.RCApp.StartDate = New Date(CType(0, Long))
        Me.RCApp.TabIndex = 67
        Me.RCApp.Units = Nothing
        Me.RCApp.Value = CType(0, Short)
        Me.RCApp.Visibility = True
        Me.RCApp.vText = ""
        Me.RCApp.vTextStatus = True
        '
        'RCSerum
        '
        Me.RCSerum.BackColor = System.Drawing.Color.Transparent
        Me.RCSerum.Caption = "Serum procollagen"
        Me.RCSerum.Description = "Serum procoll typ III pept lev"
        Me.RCSerum.EpisodeType = Nothing
        Me.RCSerum.EpisodeTypeFlag = False
        Me.RCSerum.Extension = Nothing
        Me.RCSerum.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSerum.HiddenExt = ""
        Me.RCSerum.LabelStatus = Nothing
        Me.RCSerum.Location = New System.Drawing.Point(281, 23)
        Me.RCSerum.Name = "RCSerum"
        Me.RCSerum.Priority = CType(2, Short)
        Me.RCSerum.QualifierType = Nothing
        Me.RCSerum.QualifierValue = Nothing
        Me.RCSerum.RCtermID = "YalcY"
        Me.RCSerum.RCtermIDE = "000000"
        Me.RCSerum.ReadCode = "44MO."
        Me.RCSerum.SetToolTip = Nothing
        Me.RCSerum.Size = New System.Drawing.Size(159, 20)
        Me.RCSerum.StartDate = New Date(CType(0, Long))
        Me.RCSerum.TabIndex = 66
        Me.RCSerum.Units = Nothing
        Me.RCSerum.Value = CType(0, Short)
        Me.RCSerum.Visibility = True
        Me.RCSerum.vText = ""
        Me.RCSerum.vTextStatus = True
        '
        'RCBloods
        '
        Me.RCBloods.BackColor = System.Drawing.Color.Transparent
        Me.RCBloods.Caption = "Sample sent to lab"
        Me.RCBloods.Description = "Sample sent to lab. for test"
        Me.RCBloods.EpisodeType = Nothing
        Me.RCBloods.EpisodeTypeFlag = False
        Me.RCBloods.Extension = Nothing
        Me.RCBloods.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBloods.HiddenExt = ""
        Me.RCBloods.LabelStatus = Nothing
        Me.RCBloods.Location = New System.Drawing.Point(6, 23)
        Me.RCBloods.Name = "RCBloods"
        Me.RCBloods.Priority = CType(2, Short)
        Me.RCBloods.QualifierType = Nothing
        Me.RCBloods.QualifierValue = Nothing
        Me.RCBloods.RCtermID = "00dRO"
        Me.RCBloods.RCtermIDE = "000000"
        Me.RCBloods.ReadCode = "414.."
        Me.RCBloods.SetToolTip = Nothing
        Me.RCBloods.Size = New System.Drawing.Size(148, 20)
        Me.RCBloods.StartDate = New Date(CType(0, Long))
        Me.RCBloods.TabIndex = 65
        Me.RCBloods.Units = Nothing
        Me.RCBloods.Value = CType(0, Short)
        Me.RCBloods.Visibility = True
        Me.RCBloods.vText = ""
        Me.RCBloods.vTextStatus = True
        '
        'ListBloods
        '
        Me.ListBloods.CheckOnClick = True
        Me.ListBloods.FormattingEnabled = True
        Me.ListBloods.Items.AddRange(New Object() {"FBC", "U&E's", "LFT's", "CRP", "Plasma Viscosity"})
        Me.ListBloods.Location = New System.Drawing.Point(157, 24)
        Me.ListBloods.Name = "ListBloods"
        Me.ListBloods.Size = New System.Drawing.Size(118, 49)
        Me.ListBloods.TabIndex = 63
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(23, 114)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 14)
        Me.Label5.TabIndex = 62
        Me.Label5.Text = "Urine blood test:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(23, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 14)
        Me.Label4.TabIndex = 61
        Me.Label4.Text = "Urine protein test:"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RcCRight)
        Me.GroupBox5.Controls.Add(Me.RcCLeft)
        Me.GroupBox5.Controls.Add(Me.LinkLblHydrox)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.RCOpthalmRef)
        Me.GroupBox5.Controls.Add(Me.RCOptSeen)
        Me.GroupBox5.Controls.Add(Me.RCOptRef)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(16, 192)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(582, 157)
        Me.GroupBox5.TabIndex = 60
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Visual Acuity"
        '
        'RcCRight
        '
        Me.RcCRight.BackColor = System.Drawing.Color.Transparent
        Me.RcCRight.Caption = Nothing
        Me.RcCRight.Description = Nothing
        Me.RcCRight.EpisodeType = Nothing
        Me.RcCRight.EpisodeTypeFlag = False
        Me.RcCRight.Extension = Nothing
        Me.RcCRight.HiddenExtension = Nothing
        Me.RcCRight.LabelStatus = Nothing
        Me.RcCRight.Location = New System.Drawing.Point(6, 113)
        Me.RcCRight.Name = "RcCRight"
        Me.RcCRight.Priority = CType(0, Short)
        Me.RcCRight.RCtermID = Nothing
        Me.RcCRight.RCtermIDE = Nothing
        Me.RcCRight.ReadCode = Nothing
        Me.RcCRight.SetToolTip = Nothing
        Me.RcCRight.Size = New System.Drawing.Size(199, 22)
        Me.RcCRight.StartDate = New Date(CType(0, Long))
        Me.RcCRight.TabIndex = 72
        Me.RcCRight.Tag = "Visual acuity right"
        Me.RcCRight.Value = CType(0, Short)
        '
        'RcCLeft
        '
        Me.RcCLeft.BackColor = System.Drawing.Color.Transparent
        Me.RcCLeft.Caption = Nothing
        Me.RcCLeft.Description = Nothing
        Me.RcCLeft.EpisodeType = Nothing
        Me.RcCLeft.EpisodeTypeFlag = False
        Me.RcCLeft.Extension = Nothing
        Me.RcCLeft.HiddenExtension = Nothing
        Me.RcCLeft.LabelStatus = Nothing
        Me.RcCLeft.Location = New System.Drawing.Point(6, 71)
        Me.RcCLeft.Name = "RcCLeft"
        Me.RcCLeft.Priority = CType(0, Short)
        Me.RcCLeft.RCtermID = Nothing
        Me.RcCLeft.RCtermIDE = Nothing
        Me.RcCLeft.ReadCode = Nothing
        Me.RcCLeft.SetToolTip = Nothing
        Me.RcCLeft.Size = New System.Drawing.Size(199, 22)
        Me.RcCLeft.StartDate = New Date(CType(0, Long))
        Me.RcCLeft.TabIndex = 71
        Me.RcCLeft.Tag = "Visual acuity left"
        Me.RcCLeft.Value = CType(0, Short)
        '
        'LinkLblHydrox
        '
        Me.LinkLblHydrox.AutoSize = True
        Me.LinkLblHydrox.Location = New System.Drawing.Point(21, 25)
        Me.LinkLblHydrox.Name = "LinkLblHydrox"
        Me.LinkLblHydrox.Size = New System.Drawing.Size(301, 14)
        Me.LinkLblHydrox.TabIndex = 70
        Me.LinkLblHydrox.TabStop = True
        Me.LinkLblHydrox.Text = "More information about visual acuity and Hydroxychloroquine"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(282, 54)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 14)
        Me.Label9.TabIndex = 69
        Me.Label9.Text = "Referrals:"
        '
        'RCOpthalmRef
        '
        Me.RCOpthalmRef.BackColor = System.Drawing.Color.Transparent
        Me.RCOpthalmRef.Caption = "Ophthalmological referral"
        Me.RCOpthalmRef.Description = "Ophthalmological referral"
        Me.RCOpthalmRef.EpisodeType = Nothing
        Me.RCOpthalmRef.EpisodeTypeFlag = False
        Me.RCOpthalmRef.Extension = Nothing
        Me.RCOpthalmRef.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCOpthalmRef.HiddenExt = ""
        Me.RCOpthalmRef.LabelStatus = Nothing
        Me.RCOpthalmRef.Location = New System.Drawing.Point(266, 99)
        Me.RCOpthalmRef.Name = "RCOpthalmRef"
        Me.RCOpthalmRef.Priority = CType(2, Short)
        Me.RCOpthalmRef.QualifierType = Nothing
        Me.RCOpthalmRef.QualifierValue = Nothing
        Me.RCOpthalmRef.RCtermID = "00i5p"
        Me.RCOpthalmRef.RCtermIDE = "000000"
        Me.RCOpthalmRef.ReadCode = "8H52."
        Me.RCOpthalmRef.SetToolTip = Nothing
        Me.RCOpthalmRef.Size = New System.Drawing.Size(187, 20)
        Me.RCOpthalmRef.StartDate = New Date(CType(0, Long))
        Me.RCOpthalmRef.TabIndex = 68
        Me.RCOpthalmRef.Units = Nothing
        Me.RCOpthalmRef.Value = CType(0, Short)
        Me.RCOpthalmRef.Visibility = True
        Me.RCOpthalmRef.vText = ""
        Me.RCOpthalmRef.vTextStatus = True
        '
        'RCOptSeen
        '
        Me.RCOptSeen.BackColor = System.Drawing.Color.Transparent
        Me.RCOptSeen.Caption = "Seen by optometrist"
        Me.RCOptSeen.Description = "Seen by optometrist"
        Me.RCOptSeen.EpisodeType = Nothing
        Me.RCOptSeen.EpisodeTypeFlag = False
        Me.RCOptSeen.Extension = Nothing
        Me.RCOptSeen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCOptSeen.HiddenExt = ""
        Me.RCOptSeen.LabelStatus = Nothing
        Me.RCOptSeen.Location = New System.Drawing.Point(266, 125)
        Me.RCOptSeen.Name = "RCOptSeen"
        Me.RCOptSeen.Priority = CType(2, Short)
        Me.RCOptSeen.QualifierType = Nothing
        Me.RCOptSeen.QualifierValue = Nothing
        Me.RCOptSeen.RCtermID = "00tpk"
        Me.RCOptSeen.RCtermIDE = "000000"
        Me.RCOptSeen.ReadCode = "9N2V."
        Me.RCOptSeen.SetToolTip = Nothing
        Me.RCOptSeen.Size = New System.Drawing.Size(187, 20)
        Me.RCOptSeen.StartDate = New Date(CType(0, Long))
        Me.RCOptSeen.TabIndex = 67
        Me.RCOptSeen.Units = Nothing
        Me.RCOptSeen.Value = CType(0, Short)
        Me.RCOptSeen.Visibility = True
        Me.RCOptSeen.vText = ""
        Me.RCOptSeen.vTextStatus = True
        '
        'RCOptRef
        '
        Me.RCOptRef.BackColor = System.Drawing.Color.Transparent
        Me.RCOptRef.Caption = "Referral to optometrist"
        Me.RCOptRef.Description = "Further care referral NOS"
        Me.RCOptRef.EpisodeType = Nothing
        Me.RCOptRef.EpisodeTypeFlag = False
        Me.RCOptRef.Extension = Nothing
        Me.RCOptRef.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCOptRef.HiddenExt = "Optometrist"
        Me.RCOptRef.LabelStatus = Nothing
        Me.RCOptRef.Location = New System.Drawing.Point(266, 73)
        Me.RCOptRef.Name = "RCOptRef"
        Me.RCOptRef.Priority = CType(2, Short)
        Me.RCOptRef.QualifierType = Nothing
        Me.RCOptRef.QualifierValue = Nothing
        Me.RCOptRef.RCtermID = "00iBX"
        Me.RCOptRef.RCtermIDE = "000000"
        Me.RCOptRef.ReadCode = "8HZ.."
        Me.RCOptRef.SetToolTip = Nothing
        Me.RCOptRef.Size = New System.Drawing.Size(187, 20)
        Me.RCOptRef.StartDate = New Date(CType(0, Long))
        Me.RCOptRef.TabIndex = 66
        Me.RCOptRef.Units = Nothing
        Me.RCOptRef.Value = CType(0, Short)
        Me.RCOptRef.Visibility = True
        Me.RCOptRef.vText = ""
        Me.RCOptRef.vTextStatus = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(23, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 14)
        Me.Label6.TabIndex = 62
        Me.Label6.Text = "Visual acuity right:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(23, 54)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 14)
        Me.Label7.TabIndex = 61
        Me.Label7.Text = "Visual acuity left:"
        '
        'RCvalue1
        '
        Me.RCvalue1.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue1.Caption = "Presciptions"
        Me.RCvalue1.Description = Nothing
        Me.RCvalue1.EpisodeType = Nothing
        Me.RCvalue1.EpisodeTypeFlag = False
        Me.RCvalue1.Extension = Nothing
        Me.RCvalue1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue1.HiddenExt = ""
        Me.RCvalue1.LabelStatus = Nothing
        Me.RCvalue1.Location = New System.Drawing.Point(152, 70)
        Me.RCvalue1.Name = "RCvalue1"
        Me.RCvalue1.Priority = CType(0, Short)
        Me.RCvalue1.QualifierType = Nothing
        Me.RCvalue1.QualifierValue = Nothing
        Me.RCvalue1.RCtermID = "000000"
        Me.RCvalue1.RCtermIDE = "000000"
        Me.RCvalue1.ReadCode = "9N4Z."
        Me.RCvalue1.SetToolTip = Nothing
        Me.RCvalue1.Size = New System.Drawing.Size(55, 20)
        Me.RCvalue1.StartDate = New Date(CType(0, Long))
        Me.RCvalue1.TabIndex = 89
        Me.RCvalue1.Units = Nothing
        Me.RCvalue1.Value = CType(0, Short)
        Me.RCvalue1.Visibility = False
        Me.RCvalue1.Visible = False
        Me.RCvalue1.vText = ""
        Me.RCvalue1.vTextStatus = True
        '
        'FrmNPT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(831, 653)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "FrmNPT"
        Me.Text = "NPT"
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
        CType(Me.Histgrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistGridX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
