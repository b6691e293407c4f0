Partial Class FrmMinorInjury
    Inherits EscroDC.FrmBlank

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.HistGridX = New System.Windows.Forms.DataGridView()
        Me.image = New System.Windows.Forms.DataGridViewImageColumn()
        Me.two = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.three = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.four = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RCDisFinger = New EscroDC.RCvalue()
        Me.RCDisThumb = New EscroDC.RCvalue()
        Me.RCTraumaticFinger = New EscroDC.RCvalue()
        Me.RCDisDigit = New EscroDC.RCvalue()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RCFractureLower = New EscroDC.RCvalue()
        Me.RCFracture = New EscroDC.RCvalue()
        Me.RCFractureUpper = New EscroDC.RCvalue()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.RCMinorHead = New EscroDC.RCvalue()
        Me.RCHeadInjury = New EscroDC.RCvalue()
        Me.RCHeadAdvice = New EscroDC.RCvalue()
        Me.RCLacHead2 = New EscroDC.RCvalue()
        Me.RCConcussion = New EscroDC.RCvalue()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.RCSprainAnkle = New EscroDC.RCvalue()
        Me.RCSprainElbow = New EscroDC.RCvalue()
        Me.RCSprainFinger = New EscroDC.RCvalue()
        Me.RCSprainKnee = New EscroDC.RCvalue()
        Me.RCSprainLig = New EscroDC.RCvalue()
        Me.RCSprainFoot = New EscroDC.RCvalue()
        Me.RCWasp = New EscroDC.RCvalue()
        Me.RCInsect = New EscroDC.RCvalue()
        Me.RCNoseFracture = New EscroDC.RCvalue()
        Me.RCCrushing = New EscroDC.RCvalue()
        Me.RCEpistaxis = New EscroDC.RCvalue()
        Me.RCSprainHand = New EscroDC.RCvalue()
        Me.RCSprainThumb = New EscroDC.RCvalue()
        Me.RCSprainNeck = New EscroDC.RCvalue()
        Me.RCSprains = New EscroDC.RCvalue()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.RCOtherInjury = New EscroDC.RCvalue()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.RCFBConjunctiva = New EscroDC.RCvalue()
        Me.RCFBEye = New EscroDC.RCvalue()
        Me.RCFBCornea = New EscroDC.RCvalue()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.RCEyeInjury = New EscroDC.RCvalue()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.RCRemFBOrgan = New EscroDC.RCvalue()
        Me.RCRemFBEar = New EscroDC.RCvalue()
        Me.RCRemFBSkin = New EscroDC.RCvalue()
        Me.RCRemFBNose = New EscroDC.RCvalue()
        Me.RCFBTongue = New EscroDC.RCvalue()
        Me.RCFBOrifice = New EscroDC.RCvalue()
        Me.RCFBLarynx = New EscroDC.RCvalue()
        Me.RCFBEye2 = New EscroDC.RCvalue()
        Me.RCFBEar = New EscroDC.RCvalue()
        Me.RCOEEar = New EscroDC.RCvalue()
        Me.RCFBNose = New EscroDC.RCvalue()
        Me.RCOENose = New EscroDC.RCvalue()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.RCPartialBurn = New EscroDC.RCvalue()
        Me.RCDressBurn = New EscroDC.RCvalue()
        Me.RCBurn = New EscroDC.RCvalue()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.RCSutureHead = New EscroDC.RCvalue()
        Me.RCRemoveSuture = New EscroDC.RCvalue()
        Me.RCCleanSkin = New EscroDC.RCvalue()
        Me.RCSutureSkin = New EscroDC.RCvalue()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.RCReferXRay = New EscroDC.RCvalue()
        Me.RCReferOrtho = New EscroDC.RCvalue()
        Me.RCReferOpthalm = New EscroDC.RCvalue()
        Me.RCReferSurgeon = New EscroDC.RCvalue()
        Me.RCReferAE = New EscroDC.RCvalue()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RCCleaning = New EscroDC.RCvalue()
        Me.RCSkinClose = New EscroDC.RCvalue()
        Me.RCOpenLimb = New EscroDC.RCvalue()
        Me.RCOpenHead = New EscroDC.RCvalue()
        Me.RCLacOther = New EscroDC.RCvalue()
        Me.RCLacLeg = New EscroDC.RCvalue()
        Me.RCLacArm = New EscroDC.RCvalue()
        Me.RCvLacHead = New EscroDC.RCvalue()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RCEar = New EscroDC.RCvalue()
        Me.RCButtock = New EscroDC.RCvalue()
        Me.RCBack = New EscroDC.RCvalue()
        Me.RCSite = New EscroDC.RCvalue()
        Me.RCBreast = New EscroDC.RCvalue()
        Me.RCArm = New EscroDC.RCvalue()
        Me.RCLeg = New EscroDC.RCvalue()
        Me.RCChest = New EscroDC.RCvalue()
        Me.RCIntact = New EscroDC.RCvalue()
        Me.RCCheek = New EscroDC.RCvalue()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.RCMIFollowup = New EscroDC.RCvalue()
        Me.RCES = New EscroDC.RCvalue()
        Me.RCDefault = New EscroDC.RCvalue()
        Me.BtnHistory = New System.Windows.Forms.Button()
        Me.RCBandage = New EscroDC.RCvalue()
        Me.RCDressChange = New EscroDC.RCvalue()
        Me.RCDressBurnt = New EscroDC.RCvalue()
        Me.RCDressSkin = New EscroDC.RCvalue()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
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
        Me.GroupBox3.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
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
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Controls.Add(Me.TabPage13)
        Me.TabControl1.Controls.Add(Me.TabPage14)
        Me.TabControl1.Controls.Add(Me.TabPage15)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage15, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage14, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage13, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage12, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage11, 0)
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
        Me.TabPage1.Controls.Add(Me.BtnHistory)
        Me.TabPage1.Controls.Add(Me.HistGridX)
        Me.TabPage1.Controls.Add(Me.GroupBox16)
        Me.TabPage1.Controls.Add(Me.RCDefault)
        Me.TabPage1.Controls.SetChildIndex(Me.RCDefault, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.LblDefault, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.GroupBox16, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.HistGridX, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.BtnHistory, 0)
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Text = "Lacerations"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Text = "Bruises"
        Me.TabPage3.Controls.SetChildIndex(Me.GroupBox6, 0)
        Me.TabPage3.Controls.SetChildIndex(Me.GroupBox2, 0)
        '
        'CBoxClinician
        '
        Me.CBoxClinician.Size = New System.Drawing.Size(157, 22)
        '
        'GroupBox6
        '
        Me.GroupBox6.Visible = False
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
        Me.HistGridX.Size = New System.Drawing.Size(582, 74)
        Me.HistGridX.TabIndex = 67
        '
        'image
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle7.NullValue = "System.Drawing.Bitmap"
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.image.DefaultCellStyle = DataGridViewCellStyle7
        Me.image.FillWeight = 75.0!
        Me.image.HeaderText = ""
        Me.image.Image = Global.hi_minorinjury.My.Resources.Resources._14x14__2_
        Me.image.Name = "image"
        Me.image.ReadOnly = True
        Me.image.Width = 20
        '
        'two
        '
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.two.DefaultCellStyle = DataGridViewCellStyle8
        Me.two.HeaderText = "Data"
        Me.two.Name = "two"
        Me.two.ReadOnly = True
        Me.two.Width = 180
        '
        'three
        '
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.Format = "d"
        DataGridViewCellStyle9.NullValue = Nothing
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.three.DefaultCellStyle = DataGridViewCellStyle9
        Me.three.HeaderText = "Date"
        Me.three.Name = "three"
        Me.three.ReadOnly = True
        Me.three.Width = 70
        '
        'four
        '
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.four.DefaultCellStyle = DataGridViewCellStyle10
        Me.four.HeaderText = "Comments"
        Me.four.Name = "four"
        Me.four.ReadOnly = True
        Me.four.Width = 600
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(615, 580)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Dislocations"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RCDisFinger)
        Me.GroupBox3.Controls.Add(Me.RCDisThumb)
        Me.GroupBox3.Controls.Add(Me.RCTraumaticFinger)
        Me.GroupBox3.Controls.Add(Me.RCDisDigit)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(580, 146)
        Me.GroupBox3.TabIndex = 57
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "If the dislocation is only suspected, please record as an onward referral."
        '
        'RCDisFinger
        '
        Me.RCDisFinger.BackColor = System.Drawing.Color.Transparent
        Me.RCDisFinger.Caption = "Closed reduction of dislocation of finger"
        Me.RCDisFinger.Description = "Closed reduction of dislocation of finger"
        Me.RCDisFinger.Extension = Nothing
        Me.RCDisFinger.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDisFinger.HiddenExt = ""
        Me.RCDisFinger.LabelStatus = Nothing
        Me.RCDisFinger.Location = New System.Drawing.Point(7, 57)
        Me.RCDisFinger.Name = "RCDisFinger"
        Me.RCDisFinger.Priority = CType(2, Short)
        Me.RCDisFinger.RCtermID = "00h1k"
        Me.RCDisFinger.RCtermIDE = "000000"
        Me.RCDisFinger.ReadCode = "7K6G6"
        Me.RCDisFinger.SetToolTip = Nothing
        Me.RCDisFinger.Size = New System.Drawing.Size(288, 20)
        Me.RCDisFinger.StartDate = New Date(CType(0, Long))
        Me.RCDisFinger.TabIndex = 3
        Me.RCDisFinger.Value = CType(0, Short)
        Me.RCDisFinger.Visibility = True
        Me.RCDisFinger.vText = ""
        Me.RCDisFinger.vTextStatus = True
        '
        'RCDisThumb
        '
        Me.RCDisThumb.BackColor = System.Drawing.Color.Transparent
        Me.RCDisThumb.Caption = "Closed reduction of dislocation of thumb"
        Me.RCDisThumb.Description = "Closed reduction of dislocation of thumb"
        Me.RCDisThumb.Extension = Nothing
        Me.RCDisThumb.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDisThumb.HiddenExt = ""
        Me.RCDisThumb.LabelStatus = Nothing
        Me.RCDisThumb.Location = New System.Drawing.Point(7, 83)
        Me.RCDisThumb.Name = "RCDisThumb"
        Me.RCDisThumb.Priority = CType(2, Short)
        Me.RCDisThumb.RCtermID = "00h1l"
        Me.RCDisThumb.RCtermIDE = "000000"
        Me.RCDisThumb.ReadCode = "7K6G7"
        Me.RCDisThumb.SetToolTip = Nothing
        Me.RCDisThumb.Size = New System.Drawing.Size(288, 20)
        Me.RCDisThumb.StartDate = New Date(CType(0, Long))
        Me.RCDisThumb.TabIndex = 2
        Me.RCDisThumb.Value = CType(0, Short)
        Me.RCDisThumb.Visibility = True
        Me.RCDisThumb.vText = ""
        Me.RCDisThumb.vTextStatus = True
        '
        'RCTraumaticFinger
        '
        Me.RCTraumaticFinger.BackColor = System.Drawing.Color.Transparent
        Me.RCTraumaticFinger.Caption = "Open traumatic dislocation of finger"
        Me.RCTraumaticFinger.Description = "Open traumatic dislocation of finger NOS"
        Me.RCTraumaticFinger.Extension = Nothing
        Me.RCTraumaticFinger.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCTraumaticFinger.HiddenExt = ""
        Me.RCTraumaticFinger.LabelStatus = Nothing
        Me.RCTraumaticFinger.Location = New System.Drawing.Point(7, 109)
        Me.RCTraumaticFinger.Name = "RCTraumaticFinger"
        Me.RCTraumaticFinger.Priority = CType(2, Short)
        Me.RCTraumaticFinger.RCtermID = "00pVk"
        Me.RCTraumaticFinger.RCtermIDE = "000000"
        Me.RCTraumaticFinger.ReadCode = "S441z"
        Me.RCTraumaticFinger.SetToolTip = Nothing
        Me.RCTraumaticFinger.Size = New System.Drawing.Size(288, 20)
        Me.RCTraumaticFinger.StartDate = New Date(CType(0, Long))
        Me.RCTraumaticFinger.TabIndex = 1
        Me.RCTraumaticFinger.Value = CType(0, Short)
        Me.RCTraumaticFinger.Visibility = True
        Me.RCTraumaticFinger.vText = ""
        Me.RCTraumaticFinger.vTextStatus = True
        '
        'RCDisDigit
        '
        Me.RCDisDigit.BackColor = System.Drawing.Color.Transparent
        Me.RCDisDigit.Caption = "Closed traumatic subluxation digit, unspecified"
        Me.RCDisDigit.Description = "Closed traumatic subluxation digit, unspecified"
        Me.RCDisDigit.Extension = Nothing
        Me.RCDisDigit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDisDigit.HiddenExt = ""
        Me.RCDisDigit.LabelStatus = Nothing
        Me.RCDisDigit.Location = New System.Drawing.Point(6, 31)
        Me.RCDisDigit.Name = "RCDisDigit"
        Me.RCDisDigit.Priority = CType(2, Short)
        Me.RCDisDigit.RCtermID = "00pVm"
        Me.RCDisDigit.RCtermIDE = "000000"
        Me.RCDisDigit.ReadCode = "S4420"
        Me.RCDisDigit.SetToolTip = Nothing
        Me.RCDisDigit.Size = New System.Drawing.Size(288, 20)
        Me.RCDisDigit.StartDate = New Date(CType(0, Long))
        Me.RCDisDigit.TabIndex = 0
        Me.RCDisDigit.Value = CType(0, Short)
        Me.RCDisDigit.Visibility = True
        Me.RCDisDigit.vText = ""
        Me.RCDisDigit.vTextStatus = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox4)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(615, 580)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Fractures"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RCFractureLower)
        Me.GroupBox4.Controls.Add(Me.RCFracture)
        Me.GroupBox4.Controls.Add(Me.RCFractureUpper)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(580, 109)
        Me.GroupBox4.TabIndex = 57
        Me.GroupBox4.TabStop = False
        '
        'RCFractureLower
        '
        Me.RCFractureLower.BackColor = System.Drawing.Color.Transparent
        Me.RCFractureLower.Caption = "Fracture of lower limb"
        Me.RCFractureLower.Description = "Fracture of lower limb"
        Me.RCFractureLower.Extension = Nothing
        Me.RCFractureLower.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFractureLower.HiddenExt = ""
        Me.RCFractureLower.LabelStatus = Nothing
        Me.RCFractureLower.Location = New System.Drawing.Point(7, 47)
        Me.RCFractureLower.Name = "RCFractureLower"
        Me.RCFractureLower.Priority = CType(2, Short)
        Me.RCFractureLower.RCtermID = "00pPU"
        Me.RCFractureLower.RCtermIDE = "000000"
        Me.RCFractureLower.ReadCode = "S3..."
        Me.RCFractureLower.SetToolTip = Nothing
        Me.RCFractureLower.Size = New System.Drawing.Size(268, 20)
        Me.RCFractureLower.StartDate = New Date(CType(0, Long))
        Me.RCFractureLower.TabIndex = 2
        Me.RCFractureLower.Value = CType(0, Short)
        Me.RCFractureLower.Visibility = True
        Me.RCFractureLower.vText = ""
        Me.RCFractureLower.vTextStatus = True
        '
        'RCFracture
        '
        Me.RCFracture.BackColor = System.Drawing.Color.Transparent
        Me.RCFracture.Caption = "Fracture NOS"
        Me.RCFracture.Description = "Fracture NOS"
        Me.RCFracture.Extension = Nothing
        Me.RCFracture.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFracture.HiddenExt = ""
        Me.RCFracture.LabelStatus = Nothing
        Me.RCFracture.Location = New System.Drawing.Point(7, 73)
        Me.RCFracture.Name = "RCFracture"
        Me.RCFracture.Priority = CType(2, Short)
        Me.RCFracture.RCtermID = "11pTc"
        Me.RCFracture.RCtermIDE = "S3z-1"
        Me.RCFracture.ReadCode = "S3z..11"
        Me.RCFracture.SetToolTip = Nothing
        Me.RCFracture.Size = New System.Drawing.Size(268, 20)
        Me.RCFracture.StartDate = New Date(CType(0, Long))
        Me.RCFracture.TabIndex = 1
        Me.RCFracture.Value = CType(0, Short)
        Me.RCFracture.Visibility = True
        Me.RCFracture.vText = ""
        Me.RCFracture.vTextStatus = True
        '
        'RCFractureUpper
        '
        Me.RCFractureUpper.BackColor = System.Drawing.Color.Transparent
        Me.RCFractureUpper.Caption = "Fracture of upper limb"
        Me.RCFractureUpper.Description = "Fracture of upper limb"
        Me.RCFractureUpper.Extension = Nothing
        Me.RCFractureUpper.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFractureUpper.HiddenExt = ""
        Me.RCFractureUpper.LabelStatus = Nothing
        Me.RCFractureUpper.Location = New System.Drawing.Point(6, 21)
        Me.RCFractureUpper.Name = "RCFractureUpper"
        Me.RCFractureUpper.Priority = CType(2, Short)
        Me.RCFractureUpper.RCtermID = "00pJf"
        Me.RCFractureUpper.RCtermIDE = "000000"
        Me.RCFractureUpper.ReadCode = "S2..."
        Me.RCFractureUpper.SetToolTip = Nothing
        Me.RCFractureUpper.Size = New System.Drawing.Size(268, 20)
        Me.RCFractureUpper.StartDate = New Date(CType(0, Long))
        Me.RCFractureUpper.TabIndex = 0
        Me.RCFractureUpper.Value = CType(0, Short)
        Me.RCFractureUpper.Visibility = True
        Me.RCFractureUpper.vText = ""
        Me.RCFractureUpper.vTextStatus = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox5)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(615, 580)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Head Injury"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RCMinorHead)
        Me.GroupBox5.Controls.Add(Me.RCHeadInjury)
        Me.GroupBox5.Controls.Add(Me.RCHeadAdvice)
        Me.GroupBox5.Controls.Add(Me.RCLacHead2)
        Me.GroupBox5.Controls.Add(Me.RCConcussion)
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(580, 161)
        Me.GroupBox5.TabIndex = 57
        Me.GroupBox5.TabStop = False
        '
        'RCMinorHead
        '
        Me.RCMinorHead.BackColor = System.Drawing.Color.Transparent
        Me.RCMinorHead.Caption = "Minor head injury"
        Me.RCMinorHead.Description = "Minor head injury"
        Me.RCMinorHead.Extension = Nothing
        Me.RCMinorHead.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCMinorHead.HiddenExt = ""
        Me.RCMinorHead.LabelStatus = Nothing
        Me.RCMinorHead.Location = New System.Drawing.Point(7, 48)
        Me.RCMinorHead.Name = "RCMinorHead"
        Me.RCMinorHead.Priority = CType(2, Short)
        Me.RCMinorHead.RCtermID = "11pnx"
        Me.RCMinorHead.RCtermIDE = "S6401-1"
        Me.RCMinorHead.ReadCode = "S640111"
        Me.RCMinorHead.SetToolTip = Nothing
        Me.RCMinorHead.Size = New System.Drawing.Size(268, 20)
        Me.RCMinorHead.StartDate = New Date(CType(0, Long))
        Me.RCMinorHead.TabIndex = 4
        Me.RCMinorHead.Value = CType(0, Short)
        Me.RCMinorHead.Visibility = True
        Me.RCMinorHead.vText = ""
        Me.RCMinorHead.vTextStatus = True
        '
        'RCHeadInjury
        '
        Me.RCHeadInjury.BackColor = System.Drawing.Color.Transparent
        Me.RCHeadInjury.Caption = "Head injury"
        Me.RCHeadInjury.Description = "Head injury"
        Me.RCHeadInjury.Extension = Nothing
        Me.RCHeadInjury.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHeadInjury.HiddenExt = ""
        Me.RCHeadInjury.LabelStatus = Nothing
        Me.RCHeadInjury.Location = New System.Drawing.Point(7, 74)
        Me.RCHeadInjury.Name = "RCHeadInjury"
        Me.RCHeadInjury.Priority = CType(2, Short)
        Me.RCHeadInjury.RCtermID = "00poH"
        Me.RCHeadInjury.RCtermIDE = "000000"
        Me.RCHeadInjury.ReadCode = "S646."
        Me.RCHeadInjury.SetToolTip = Nothing
        Me.RCHeadInjury.Size = New System.Drawing.Size(268, 20)
        Me.RCHeadInjury.StartDate = New Date(CType(0, Long))
        Me.RCHeadInjury.TabIndex = 3
        Me.RCHeadInjury.Value = CType(0, Short)
        Me.RCHeadInjury.Visibility = True
        Me.RCHeadInjury.vText = ""
        Me.RCHeadInjury.vTextStatus = True
        '
        'RCHeadAdvice
        '
        Me.RCHeadAdvice.BackColor = System.Drawing.Color.Transparent
        Me.RCHeadAdvice.Caption = "Head injury advice given"
        Me.RCHeadAdvice.Description = "Head injury advice given"
        Me.RCHeadAdvice.Extension = Nothing
        Me.RCHeadAdvice.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHeadAdvice.HiddenExt = ""
        Me.RCHeadAdvice.LabelStatus = Nothing
        Me.RCHeadAdvice.Location = New System.Drawing.Point(7, 100)
        Me.RCHeadAdvice.Name = "RCHeadAdvice"
        Me.RCHeadAdvice.Priority = CType(2, Short)
        Me.RCHeadAdvice.RCtermID = "YaliO"
        Me.RCHeadAdvice.RCtermIDE = "000000"
        Me.RCHeadAdvice.ReadCode = "8CAP."
        Me.RCHeadAdvice.SetToolTip = Nothing
        Me.RCHeadAdvice.Size = New System.Drawing.Size(268, 20)
        Me.RCHeadAdvice.StartDate = New Date(CType(0, Long))
        Me.RCHeadAdvice.TabIndex = 2
        Me.RCHeadAdvice.Value = CType(0, Short)
        Me.RCHeadAdvice.Visibility = True
        Me.RCHeadAdvice.vText = ""
        Me.RCHeadAdvice.vTextStatus = True
        '
        'RCLacHead2
        '
        Me.RCLacHead2.BackColor = System.Drawing.Color.Transparent
        Me.RCLacHead2.Caption = "Laceration of head, neck and trunk"
        Me.RCLacHead2.Description = "Laceration of head, neck and trunk"
        Me.RCLacHead2.Extension = Nothing
        Me.RCLacHead2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCLacHead2.HiddenExt = ""
        Me.RCLacHead2.LabelStatus = Nothing
        Me.RCLacHead2.Location = New System.Drawing.Point(7, 126)
        Me.RCLacHead2.Name = "RCLacHead2"
        Me.RCLacHead2.Priority = CType(2, Short)
        Me.RCLacHead2.RCtermID = "11ps1"
        Me.RCLacHead2.RCtermIDE = "000000"
        Me.RCLacHead2.ReadCode = "S8...11"
        Me.RCLacHead2.SetToolTip = Nothing
        Me.RCLacHead2.Size = New System.Drawing.Size(268, 20)
        Me.RCLacHead2.StartDate = New Date(CType(0, Long))
        Me.RCLacHead2.TabIndex = 1
        Me.RCLacHead2.Value = CType(0, Short)
        Me.RCLacHead2.Visibility = True
        Me.RCLacHead2.vText = ""
        Me.RCLacHead2.vTextStatus = True
        '
        'RCConcussion
        '
        Me.RCConcussion.BackColor = System.Drawing.Color.Transparent
        Me.RCConcussion.Caption = "Concussion"
        Me.RCConcussion.Description = "Concussion"
        Me.RCConcussion.Extension = Nothing
        Me.RCConcussion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCConcussion.HiddenExt = ""
        Me.RCConcussion.LabelStatus = Nothing
        Me.RCConcussion.Location = New System.Drawing.Point(6, 22)
        Me.RCConcussion.Name = "RCConcussion"
        Me.RCConcussion.Priority = CType(2, Short)
        Me.RCConcussion.RCtermID = "00pl1"
        Me.RCConcussion.RCtermIDE = "000000"
        Me.RCConcussion.ReadCode = "S60.."
        Me.RCConcussion.SetToolTip = Nothing
        Me.RCConcussion.Size = New System.Drawing.Size(268, 20)
        Me.RCConcussion.StartDate = New Date(CType(0, Long))
        Me.RCConcussion.TabIndex = 0
        Me.RCConcussion.Value = CType(0, Short)
        Me.RCConcussion.Visibility = True
        Me.RCConcussion.vText = ""
        Me.RCConcussion.vTextStatus = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox7)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(615, 580)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Trauma Head, Limbs, Feet"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RCSprainAnkle)
        Me.GroupBox7.Controls.Add(Me.RCSprainElbow)
        Me.GroupBox7.Controls.Add(Me.RCSprainFinger)
        Me.GroupBox7.Controls.Add(Me.RCSprainKnee)
        Me.GroupBox7.Controls.Add(Me.RCSprainLig)
        Me.GroupBox7.Controls.Add(Me.RCSprainFoot)
        Me.GroupBox7.Controls.Add(Me.RCWasp)
        Me.GroupBox7.Controls.Add(Me.RCInsect)
        Me.GroupBox7.Controls.Add(Me.RCNoseFracture)
        Me.GroupBox7.Controls.Add(Me.RCCrushing)
        Me.GroupBox7.Controls.Add(Me.RCEpistaxis)
        Me.GroupBox7.Controls.Add(Me.RCSprainHand)
        Me.GroupBox7.Controls.Add(Me.RCSprainThumb)
        Me.GroupBox7.Controls.Add(Me.RCSprainNeck)
        Me.GroupBox7.Controls.Add(Me.RCSprains)
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox7.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(580, 238)
        Me.GroupBox7.TabIndex = 57
        Me.GroupBox7.TabStop = False
        '
        'RCSprainAnkle
        '
        Me.RCSprainAnkle.BackColor = System.Drawing.Color.Transparent
        Me.RCSprainAnkle.Caption = "Ankle sprain"
        Me.RCSprainAnkle.Description = "Ankle sprain"
        Me.RCSprainAnkle.Extension = Nothing
        Me.RCSprainAnkle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSprainAnkle.HiddenExt = ""
        Me.RCSprainAnkle.LabelStatus = Nothing
        Me.RCSprainAnkle.Location = New System.Drawing.Point(7, 48)
        Me.RCSprainAnkle.Name = "RCSprainAnkle"
        Me.RCSprainAnkle.Priority = CType(2, Short)
        Me.RCSprainAnkle.RCtermID = "00pgE"
        Me.RCSprainAnkle.RCtermIDE = "000000"
        Me.RCSprainAnkle.ReadCode = "S550."
        Me.RCSprainAnkle.SetToolTip = Nothing
        Me.RCSprainAnkle.Size = New System.Drawing.Size(213, 20)
        Me.RCSprainAnkle.StartDate = New Date(CType(0, Long))
        Me.RCSprainAnkle.TabIndex = 14
        Me.RCSprainAnkle.Value = CType(0, Short)
        Me.RCSprainAnkle.Visibility = True
        Me.RCSprainAnkle.vText = ""
        Me.RCSprainAnkle.vTextStatus = True
        '
        'RCSprainElbow
        '
        Me.RCSprainElbow.BackColor = System.Drawing.Color.Transparent
        Me.RCSprainElbow.Caption = "Elbow sprain"
        Me.RCSprainElbow.Description = "Elbow sprain NOS"
        Me.RCSprainElbow.Extension = Nothing
        Me.RCSprainElbow.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSprainElbow.HiddenExt = ""
        Me.RCSprainElbow.LabelStatus = Nothing
        Me.RCSprainElbow.Location = New System.Drawing.Point(7, 74)
        Me.RCSprainElbow.Name = "RCSprainElbow"
        Me.RCSprainElbow.Priority = CType(2, Short)
        Me.RCSprainElbow.RCtermID = "00pee"
        Me.RCSprainElbow.RCtermIDE = "000000"
        Me.RCSprainElbow.ReadCode = "S51y."
        Me.RCSprainElbow.SetToolTip = Nothing
        Me.RCSprainElbow.Size = New System.Drawing.Size(213, 20)
        Me.RCSprainElbow.StartDate = New Date(CType(0, Long))
        Me.RCSprainElbow.TabIndex = 13
        Me.RCSprainElbow.Value = CType(0, Short)
        Me.RCSprainElbow.Visibility = True
        Me.RCSprainElbow.vText = ""
        Me.RCSprainElbow.vTextStatus = True
        '
        'RCSprainFinger
        '
        Me.RCSprainFinger.BackColor = System.Drawing.Color.Transparent
        Me.RCSprainFinger.Caption = "Sprain finger"
        Me.RCSprainFinger.Description = "Sprain finger"
        Me.RCSprainFinger.Extension = Nothing
        Me.RCSprainFinger.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSprainFinger.HiddenExt = ""
        Me.RCSprainFinger.LabelStatus = Nothing
        Me.RCSprainFinger.Location = New System.Drawing.Point(7, 100)
        Me.RCSprainFinger.Name = "RCSprainFinger"
        Me.RCSprainFinger.Priority = CType(2, Short)
        Me.RCSprainFinger.RCtermID = "00pfK"
        Me.RCSprainFinger.RCtermIDE = "000000"
        Me.RCSprainFinger.ReadCode = "S523."
        Me.RCSprainFinger.SetToolTip = Nothing
        Me.RCSprainFinger.Size = New System.Drawing.Size(213, 20)
        Me.RCSprainFinger.StartDate = New Date(CType(0, Long))
        Me.RCSprainFinger.TabIndex = 12
        Me.RCSprainFinger.Value = CType(0, Short)
        Me.RCSprainFinger.Visibility = True
        Me.RCSprainFinger.vText = ""
        Me.RCSprainFinger.vTextStatus = True
        '
        'RCSprainKnee
        '
        Me.RCSprainKnee.BackColor = System.Drawing.Color.Transparent
        Me.RCSprainKnee.Caption = "Sprain of knee or leg"
        Me.RCSprainKnee.Description = "Sprain of knee or leg"
        Me.RCSprainKnee.Extension = Nothing
        Me.RCSprainKnee.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSprainKnee.HiddenExt = ""
        Me.RCSprainKnee.LabelStatus = Nothing
        Me.RCSprainKnee.Location = New System.Drawing.Point(6, 126)
        Me.RCSprainKnee.Name = "RCSprainKnee"
        Me.RCSprainKnee.Priority = CType(2, Short)
        Me.RCSprainKnee.RCtermID = "00pfw"
        Me.RCSprainKnee.RCtermIDE = "000000"
        Me.RCSprainKnee.ReadCode = "S54.."
        Me.RCSprainKnee.SetToolTip = Nothing
        Me.RCSprainKnee.Size = New System.Drawing.Size(213, 20)
        Me.RCSprainKnee.StartDate = New Date(CType(0, Long))
        Me.RCSprainKnee.TabIndex = 11
        Me.RCSprainKnee.Value = CType(0, Short)
        Me.RCSprainKnee.Visibility = True
        Me.RCSprainKnee.vText = ""
        Me.RCSprainKnee.vTextStatus = True
        '
        'RCSprainLig
        '
        Me.RCSprainLig.BackColor = System.Drawing.Color.Transparent
        Me.RCSprainLig.Caption = "Sprain wrist ligament"
        Me.RCSprainLig.Description = "Sprain wrist ligament"
        Me.RCSprainLig.Extension = Nothing
        Me.RCSprainLig.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSprainLig.HiddenExt = ""
        Me.RCSprainLig.LabelStatus = Nothing
        Me.RCSprainLig.Location = New System.Drawing.Point(334, 22)
        Me.RCSprainLig.Name = "RCSprainLig"
        Me.RCSprainLig.Priority = CType(2, Short)
        Me.RCSprainLig.RCtermID = "00peh"
        Me.RCSprainLig.RCtermIDE = "000000"
        Me.RCSprainLig.ReadCode = "S520."
        Me.RCSprainLig.SetToolTip = Nothing
        Me.RCSprainLig.Size = New System.Drawing.Size(213, 20)
        Me.RCSprainLig.StartDate = New Date(CType(0, Long))
        Me.RCSprainLig.TabIndex = 10
        Me.RCSprainLig.Value = CType(0, Short)
        Me.RCSprainLig.Visibility = True
        Me.RCSprainLig.vText = ""
        Me.RCSprainLig.vTextStatus = True
        '
        'RCSprainFoot
        '
        Me.RCSprainFoot.BackColor = System.Drawing.Color.Transparent
        Me.RCSprainFoot.Caption = "Foot sprain"
        Me.RCSprainFoot.Description = "Foot sprain"
        Me.RCSprainFoot.Extension = Nothing
        Me.RCSprainFoot.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSprainFoot.HiddenExt = ""
        Me.RCSprainFoot.LabelStatus = Nothing
        Me.RCSprainFoot.Location = New System.Drawing.Point(334, 48)
        Me.RCSprainFoot.Name = "RCSprainFoot"
        Me.RCSprainFoot.Priority = CType(2, Short)
        Me.RCSprainFoot.RCtermID = "00pgN"
        Me.RCSprainFoot.RCtermIDE = "000000"
        Me.RCSprainFoot.ReadCode = "S551."
        Me.RCSprainFoot.SetToolTip = Nothing
        Me.RCSprainFoot.Size = New System.Drawing.Size(213, 20)
        Me.RCSprainFoot.StartDate = New Date(CType(0, Long))
        Me.RCSprainFoot.TabIndex = 9
        Me.RCSprainFoot.Value = CType(0, Short)
        Me.RCSprainFoot.Visibility = True
        Me.RCSprainFoot.vText = ""
        Me.RCSprainFoot.vTextStatus = True
        '
        'RCWasp
        '
        Me.RCWasp.BackColor = System.Drawing.Color.Transparent
        Me.RCWasp.Caption = "Wasp sting without reaction"
        Me.RCWasp.Description = "Wasp sting without reaction"
        Me.RCWasp.Extension = Nothing
        Me.RCWasp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCWasp.HiddenExt = ""
        Me.RCWasp.LabelStatus = Nothing
        Me.RCWasp.Location = New System.Drawing.Point(334, 74)
        Me.RCWasp.Name = "RCWasp"
        Me.RCWasp.Priority = CType(2, Short)
        Me.RCWasp.RCtermID = "18q4V"
        Me.RCWasp.RCtermIDE = "000000"
        Me.RCWasp.ReadCode = "SD...16"
        Me.RCWasp.SetToolTip = Nothing
        Me.RCWasp.Size = New System.Drawing.Size(213, 20)
        Me.RCWasp.StartDate = New Date(CType(0, Long))
        Me.RCWasp.TabIndex = 8
        Me.RCWasp.Value = CType(0, Short)
        Me.RCWasp.Visibility = True
        Me.RCWasp.vText = ""
        Me.RCWasp.vTextStatus = True
        '
        'RCInsect
        '
        Me.RCInsect.BackColor = System.Drawing.Color.Transparent
        Me.RCInsect.Caption = "Insect bites - non venomous"
        Me.RCInsect.Description = "Insect bites - non venomous"
        Me.RCInsect.Extension = Nothing
        Me.RCInsect.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCInsect.HiddenExt = ""
        Me.RCInsect.LabelStatus = Nothing
        Me.RCInsect.Location = New System.Drawing.Point(334, 100)
        Me.RCInsect.Name = "RCInsect"
        Me.RCInsect.Priority = CType(2, Short)
        Me.RCInsect.RCtermID = "16q4V"
        Me.RCInsect.RCtermIDE = "SD-6"
        Me.RCInsect.ReadCode = "SD..."
        Me.RCInsect.SetToolTip = Nothing
        Me.RCInsect.Size = New System.Drawing.Size(213, 20)
        Me.RCInsect.StartDate = New Date(CType(0, Long))
        Me.RCInsect.TabIndex = 7
        Me.RCInsect.Value = CType(0, Short)
        Me.RCInsect.Visibility = True
        Me.RCInsect.vText = ""
        Me.RCInsect.vTextStatus = True
        '
        'RCNoseFracture
        '
        Me.RCNoseFracture.BackColor = System.Drawing.Color.Transparent
        Me.RCNoseFracture.Caption = "Closed fracture nose"
        Me.RCNoseFracture.Description = "Closed fracture nose"
        Me.RCNoseFracture.Extension = Nothing
        Me.RCNoseFracture.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCNoseFracture.HiddenExt = ""
        Me.RCNoseFracture.LabelStatus = Nothing
        Me.RCNoseFracture.Location = New System.Drawing.Point(334, 126)
        Me.RCNoseFracture.Name = "RCNoseFracture"
        Me.RCNoseFracture.Priority = CType(2, Short)
        Me.RCNoseFracture.RCtermID = "00pCD"
        Me.RCNoseFracture.RCtermIDE = "000000"
        Me.RCNoseFracture.ReadCode = "S020."
        Me.RCNoseFracture.SetToolTip = Nothing
        Me.RCNoseFracture.Size = New System.Drawing.Size(213, 20)
        Me.RCNoseFracture.StartDate = New Date(CType(0, Long))
        Me.RCNoseFracture.TabIndex = 6
        Me.RCNoseFracture.Value = CType(0, Short)
        Me.RCNoseFracture.Visibility = True
        Me.RCNoseFracture.vText = ""
        Me.RCNoseFracture.vTextStatus = True
        '
        'RCCrushing
        '
        Me.RCCrushing.BackColor = System.Drawing.Color.Transparent
        Me.RCCrushing.Caption = "Crushing injury"
        Me.RCCrushing.Description = "Crushing injury"
        Me.RCCrushing.Extension = Nothing
        Me.RCCrushing.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCCrushing.HiddenExt = ""
        Me.RCCrushing.LabelStatus = Nothing
        Me.RCCrushing.Location = New System.Drawing.Point(334, 178)
        Me.RCCrushing.Name = "RCCrushing"
        Me.RCCrushing.Priority = CType(2, Short)
        Me.RCCrushing.RCtermID = "00qEF"
        Me.RCCrushing.RCtermIDE = "000000"
        Me.RCCrushing.ReadCode = "SF..."
        Me.RCCrushing.SetToolTip = Nothing
        Me.RCCrushing.Size = New System.Drawing.Size(213, 20)
        Me.RCCrushing.StartDate = New Date(CType(0, Long))
        Me.RCCrushing.TabIndex = 5
        Me.RCCrushing.Value = CType(0, Short)
        Me.RCCrushing.Visibility = True
        Me.RCCrushing.vText = ""
        Me.RCCrushing.vTextStatus = True
        '
        'RCEpistaxis
        '
        Me.RCEpistaxis.BackColor = System.Drawing.Color.Transparent
        Me.RCEpistaxis.Caption = "Epistaxis (nose bleed)"
        Me.RCEpistaxis.Description = "[D]Epistaxis"
        Me.RCEpistaxis.Extension = Nothing
        Me.RCEpistaxis.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCEpistaxis.HiddenExt = ""
        Me.RCEpistaxis.LabelStatus = Nothing
        Me.RCEpistaxis.Location = New System.Drawing.Point(334, 152)
        Me.RCEpistaxis.Name = "RCEpistaxis"
        Me.RCEpistaxis.Priority = CType(2, Short)
        Me.RCEpistaxis.RCtermID = "00p0I"
        Me.RCEpistaxis.RCtermIDE = "000000"
        Me.RCEpistaxis.ReadCode = "R047."
        Me.RCEpistaxis.SetToolTip = Nothing
        Me.RCEpistaxis.Size = New System.Drawing.Size(213, 20)
        Me.RCEpistaxis.StartDate = New Date(CType(0, Long))
        Me.RCEpistaxis.TabIndex = 4
        Me.RCEpistaxis.Value = CType(0, Short)
        Me.RCEpistaxis.Visibility = True
        Me.RCEpistaxis.vText = ""
        Me.RCEpistaxis.vTextStatus = True
        '
        'RCSprainHand
        '
        Me.RCSprainHand.BackColor = System.Drawing.Color.Transparent
        Me.RCSprainHand.Caption = "Hand sprain"
        Me.RCSprainHand.Description = "Hand sprain"
        Me.RCSprainHand.Extension = Nothing
        Me.RCSprainHand.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSprainHand.HiddenExt = ""
        Me.RCSprainHand.LabelStatus = Nothing
        Me.RCSprainHand.Location = New System.Drawing.Point(7, 204)
        Me.RCSprainHand.Name = "RCSprainHand"
        Me.RCSprainHand.Priority = CType(2, Short)
        Me.RCSprainHand.RCtermID = "00pf5"
        Me.RCSprainHand.RCtermIDE = "000000"
        Me.RCSprainHand.ReadCode = "S521."
        Me.RCSprainHand.SetToolTip = Nothing
        Me.RCSprainHand.Size = New System.Drawing.Size(213, 20)
        Me.RCSprainHand.StartDate = New Date(CType(0, Long))
        Me.RCSprainHand.TabIndex = 3
        Me.RCSprainHand.Value = CType(0, Short)
        Me.RCSprainHand.Visibility = True
        Me.RCSprainHand.vText = ""
        Me.RCSprainHand.vTextStatus = True
        '
        'RCSprainThumb
        '
        Me.RCSprainThumb.BackColor = System.Drawing.Color.Transparent
        Me.RCSprainThumb.Caption = "Sprain thumb"
        Me.RCSprainThumb.Description = "Sprain thumb"
        Me.RCSprainThumb.Extension = Nothing
        Me.RCSprainThumb.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSprainThumb.HiddenExt = ""
        Me.RCSprainThumb.LabelStatus = Nothing
        Me.RCSprainThumb.Location = New System.Drawing.Point(7, 178)
        Me.RCSprainThumb.Name = "RCSprainThumb"
        Me.RCSprainThumb.Priority = CType(2, Short)
        Me.RCSprainThumb.RCtermID = "00pfC"
        Me.RCSprainThumb.RCtermIDE = "000000"
        Me.RCSprainThumb.ReadCode = "S522."
        Me.RCSprainThumb.SetToolTip = Nothing
        Me.RCSprainThumb.Size = New System.Drawing.Size(213, 20)
        Me.RCSprainThumb.StartDate = New Date(CType(0, Long))
        Me.RCSprainThumb.TabIndex = 2
        Me.RCSprainThumb.Value = CType(0, Short)
        Me.RCSprainThumb.Visibility = True
        Me.RCSprainThumb.vText = ""
        Me.RCSprainThumb.vTextStatus = True
        '
        'RCSprainNeck
        '
        Me.RCSprainNeck.BackColor = System.Drawing.Color.Transparent
        Me.RCSprainNeck.Caption = "Neck sprain"
        Me.RCSprainNeck.Description = "Neck sprain"
        Me.RCSprainNeck.Extension = Nothing
        Me.RCSprainNeck.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSprainNeck.HiddenExt = ""
        Me.RCSprainNeck.LabelStatus = Nothing
        Me.RCSprainNeck.Location = New System.Drawing.Point(7, 152)
        Me.RCSprainNeck.Name = "RCSprainNeck"
        Me.RCSprainNeck.Priority = CType(2, Short)
        Me.RCSprainNeck.RCtermID = "00pgi"
        Me.RCSprainNeck.RCtermIDE = "000000"
        Me.RCSprainNeck.ReadCode = "S570."
        Me.RCSprainNeck.SetToolTip = Nothing
        Me.RCSprainNeck.Size = New System.Drawing.Size(213, 20)
        Me.RCSprainNeck.StartDate = New Date(CType(0, Long))
        Me.RCSprainNeck.TabIndex = 1
        Me.RCSprainNeck.Value = CType(0, Short)
        Me.RCSprainNeck.Visibility = True
        Me.RCSprainNeck.vText = ""
        Me.RCSprainNeck.vTextStatus = True
        '
        'RCSprains
        '
        Me.RCSprains.BackColor = System.Drawing.Color.Transparent
        Me.RCSprains.Caption = "Sprains and strains"
        Me.RCSprains.Description = "Sprains and strains NOS"
        Me.RCSprains.Extension = Nothing
        Me.RCSprains.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSprains.HiddenExt = ""
        Me.RCSprains.LabelStatus = Nothing
        Me.RCSprains.Location = New System.Drawing.Point(6, 22)
        Me.RCSprains.Name = "RCSprains"
        Me.RCSprains.Priority = CType(2, Short)
        Me.RCSprains.RCtermID = "00pkz"
        Me.RCSprains.RCtermIDE = "000000"
        Me.RCSprains.ReadCode = "S5z.."
        Me.RCSprains.SetToolTip = Nothing
        Me.RCSprains.Size = New System.Drawing.Size(213, 20)
        Me.RCSprains.StartDate = New Date(CType(0, Long))
        Me.RCSprains.TabIndex = 0
        Me.RCSprains.Value = CType(0, Short)
        Me.RCSprains.Visibility = True
        Me.RCSprains.vText = ""
        Me.RCSprains.vTextStatus = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.GroupBox8)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(615, 580)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Non Simple Domestic First Aid"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RCOtherInjury)
        Me.GroupBox8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox8.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(580, 60)
        Me.GroupBox8.TabIndex = 58
        Me.GroupBox8.TabStop = False
        '
        'RCOtherInjury
        '
        Me.RCOtherInjury.BackColor = System.Drawing.Color.Transparent
        Me.RCOtherInjury.Caption = "Other injury"
        Me.RCOtherInjury.Description = "Other injury NOS"
        Me.RCOtherInjury.Extension = Nothing
        Me.RCOtherInjury.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCOtherInjury.HiddenExt = ""
        Me.RCOtherInjury.LabelStatus = Nothing
        Me.RCOtherInjury.Location = New System.Drawing.Point(6, 23)
        Me.RCOtherInjury.Name = "RCOtherInjury"
        Me.RCOtherInjury.Priority = CType(2, Short)
        Me.RCOtherInjury.RCtermID = "00qW3"
        Me.RCOtherInjury.RCtermIDE = "000000"
        Me.RCOtherInjury.ReadCode = "SK1z."
        Me.RCOtherInjury.SetToolTip = Nothing
        Me.RCOtherInjury.Size = New System.Drawing.Size(268, 20)
        Me.RCOtherInjury.StartDate = New Date(CType(0, Long))
        Me.RCOtherInjury.TabIndex = 0
        Me.RCOtherInjury.Value = CType(0, Short)
        Me.RCOtherInjury.Visibility = True
        Me.RCOtherInjury.vText = ""
        Me.RCOtherInjury.vTextStatus = True
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.GroupBox9)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(615, 580)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Non-penetrating Ocular F/B"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.RCFBConjunctiva)
        Me.GroupBox9.Controls.Add(Me.RCFBEye)
        Me.GroupBox9.Controls.Add(Me.RCFBCornea)
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox9.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(580, 113)
        Me.GroupBox9.TabIndex = 58
        Me.GroupBox9.TabStop = False
        '
        'RCFBConjunctiva
        '
        Me.RCFBConjunctiva.BackColor = System.Drawing.Color.Transparent
        Me.RCFBConjunctiva.Caption = "Removal of foreign body from conjunctiva"
        Me.RCFBConjunctiva.Description = "Removal of FB from conjunctiva"
        Me.RCFBConjunctiva.Extension = Nothing
        Me.RCFBConjunctiva.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFBConjunctiva.HiddenExt = ""
        Me.RCFBConjunctiva.LabelStatus = Nothing
        Me.RCFBConjunctiva.Location = New System.Drawing.Point(7, 48)
        Me.RCFBConjunctiva.Name = "RCFBConjunctiva"
        Me.RCFBConjunctiva.Priority = CType(2, Short)
        Me.RCFBConjunctiva.RCtermID = "00f23"
        Me.RCFBConjunctiva.RCtermIDE = "000000"
        Me.RCFBConjunctiva.ReadCode = "72432"
        Me.RCFBConjunctiva.SetToolTip = Nothing
        Me.RCFBConjunctiva.Size = New System.Drawing.Size(268, 20)
        Me.RCFBConjunctiva.StartDate = New Date(CType(0, Long))
        Me.RCFBConjunctiva.TabIndex = 2
        Me.RCFBConjunctiva.Value = CType(0, Short)
        Me.RCFBConjunctiva.Visibility = True
        Me.RCFBConjunctiva.vText = ""
        Me.RCFBConjunctiva.vTextStatus = True
        '
        'RCFBEye
        '
        Me.RCFBEye.BackColor = System.Drawing.Color.Transparent
        Me.RCFBEye.Caption = "Foreign body on external eye"
        Me.RCFBEye.Description = "FB on external eye NOS"
        Me.RCFBEye.Extension = Nothing
        Me.RCFBEye.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFBEye.HiddenExt = ""
        Me.RCFBEye.LabelStatus = Nothing
        Me.RCFBEye.Location = New System.Drawing.Point(7, 74)
        Me.RCFBEye.Name = "RCFBEye"
        Me.RCFBEye.Priority = CType(2, Short)
        Me.RCFBEye.RCtermID = "00qG8"
        Me.RCFBEye.RCtermIDE = "000000"
        Me.RCFBEye.ReadCode = "SG0z."
        Me.RCFBEye.SetToolTip = Nothing
        Me.RCFBEye.Size = New System.Drawing.Size(268, 20)
        Me.RCFBEye.StartDate = New Date(CType(0, Long))
        Me.RCFBEye.TabIndex = 1
        Me.RCFBEye.Value = CType(0, Short)
        Me.RCFBEye.Visibility = True
        Me.RCFBEye.vText = ""
        Me.RCFBEye.vTextStatus = True
        '
        'RCFBCornea
        '
        Me.RCFBCornea.BackColor = System.Drawing.Color.Transparent
        Me.RCFBCornea.Caption = "Removal of foreign body from cornea"
        Me.RCFBCornea.Description = "Removal FB from cornea NOS"
        Me.RCFBCornea.Extension = Nothing
        Me.RCFBCornea.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFBCornea.HiddenExt = ""
        Me.RCFBCornea.LabelStatus = Nothing
        Me.RCFBCornea.Location = New System.Drawing.Point(6, 22)
        Me.RCFBCornea.Name = "RCFBCornea"
        Me.RCFBCornea.Priority = CType(2, Short)
        Me.RCFBCornea.RCtermID = "00f2c"
        Me.RCFBCornea.RCtermIDE = "000000"
        Me.RCFBCornea.ReadCode = "7247z"
        Me.RCFBCornea.SetToolTip = Nothing
        Me.RCFBCornea.Size = New System.Drawing.Size(268, 20)
        Me.RCFBCornea.StartDate = New Date(CType(0, Long))
        Me.RCFBCornea.TabIndex = 0
        Me.RCFBCornea.Value = CType(0, Short)
        Me.RCFBCornea.Visibility = True
        Me.RCFBCornea.vText = ""
        Me.RCFBCornea.vTextStatus = True
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.GroupBox10)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(615, 580)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "Eye Injury"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.RCEyeInjury)
        Me.GroupBox10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox10.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(580, 61)
        Me.GroupBox10.TabIndex = 58
        Me.GroupBox10.TabStop = False
        '
        'RCEyeInjury
        '
        Me.RCEyeInjury.BackColor = System.Drawing.Color.Transparent
        Me.RCEyeInjury.Caption = "Superficial injury of eye and adnexa"
        Me.RCEyeInjury.Description = "Superficial injury of eye and adnexa"
        Me.RCEyeInjury.Extension = Nothing
        Me.RCEyeInjury.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCEyeInjury.HiddenExt = ""
        Me.RCEyeInjury.LabelStatus = Nothing
        Me.RCEyeInjury.Location = New System.Drawing.Point(6, 25)
        Me.RCEyeInjury.Name = "RCEyeInjury"
        Me.RCEyeInjury.Priority = CType(2, Short)
        Me.RCEyeInjury.RCtermID = "00qCH"
        Me.RCEyeInjury.RCtermIDE = "000000"
        Me.RCEyeInjury.ReadCode = "SD8.."
        Me.RCEyeInjury.SetToolTip = Nothing
        Me.RCEyeInjury.Size = New System.Drawing.Size(268, 20)
        Me.RCEyeInjury.StartDate = New Date(CType(0, Long))
        Me.RCEyeInjury.TabIndex = 0
        Me.RCEyeInjury.Value = CType(0, Short)
        Me.RCEyeInjury.Visibility = True
        Me.RCEyeInjury.vText = ""
        Me.RCEyeInjury.vTextStatus = True
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.GroupBox11)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(615, 580)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = "Foreign Bodies"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.RCRemFBOrgan)
        Me.GroupBox11.Controls.Add(Me.RCRemFBEar)
        Me.GroupBox11.Controls.Add(Me.RCRemFBSkin)
        Me.GroupBox11.Controls.Add(Me.RCRemFBNose)
        Me.GroupBox11.Controls.Add(Me.RCFBTongue)
        Me.GroupBox11.Controls.Add(Me.RCFBOrifice)
        Me.GroupBox11.Controls.Add(Me.RCFBLarynx)
        Me.GroupBox11.Controls.Add(Me.RCFBEye2)
        Me.GroupBox11.Controls.Add(Me.RCFBEar)
        Me.GroupBox11.Controls.Add(Me.RCOEEar)
        Me.GroupBox11.Controls.Add(Me.RCFBNose)
        Me.GroupBox11.Controls.Add(Me.RCOENose)
        Me.GroupBox11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox11.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(580, 346)
        Me.GroupBox11.TabIndex = 58
        Me.GroupBox11.TabStop = False
        '
        'RCRemFBOrgan
        '
        Me.RCRemFBOrgan.BackColor = System.Drawing.Color.Transparent
        Me.RCRemFBOrgan.Caption = "Removal of foreign body from organ "
        Me.RCRemFBOrgan.Description = "Removal FB from organ NOC NOS"
        Me.RCRemFBOrgan.Extension = Nothing
        Me.RCRemFBOrgan.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCRemFBOrgan.HiddenExt = ""
        Me.RCRemFBOrgan.LabelStatus = Nothing
        Me.RCRemFBOrgan.Location = New System.Drawing.Point(7, 258)
        Me.RCRemFBOrgan.Name = "RCRemFBOrgan"
        Me.RCRemFBOrgan.Priority = CType(2, Short)
        Me.RCRemFBOrgan.RCtermID = "00hGO"
        Me.RCRemFBOrgan.RCtermIDE = "000000"
        Me.RCRemFBOrgan.ReadCode = "7M0Lz"
        Me.RCRemFBOrgan.SetToolTip = Nothing
        Me.RCRemFBOrgan.Size = New System.Drawing.Size(329, 20)
        Me.RCRemFBOrgan.StartDate = New Date(CType(0, Long))
        Me.RCRemFBOrgan.TabIndex = 11
        Me.RCRemFBOrgan.Value = CType(0, Short)
        Me.RCRemFBOrgan.Visibility = True
        Me.RCRemFBOrgan.vText = ""
        Me.RCRemFBOrgan.vTextStatus = True
        '
        'RCRemFBEar
        '
        Me.RCRemFBEar.BackColor = System.Drawing.Color.Transparent
        Me.RCRemFBEar.Caption = "Removal of foreign body from external auditory canal"
        Me.RCRemFBEar.Description = "Remove FB from ext audit canal"
        Me.RCRemFBEar.Extension = Nothing
        Me.RCRemFBEar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCRemFBEar.HiddenExt = ""
        Me.RCRemFBEar.LabelStatus = Nothing
        Me.RCRemFBEar.Location = New System.Drawing.Point(7, 284)
        Me.RCRemFBEar.Name = "RCRemFBEar"
        Me.RCRemFBEar.Priority = CType(2, Short)
        Me.RCRemFBEar.RCtermID = "00f6e"
        Me.RCRemFBEar.RCtermIDE = "000000"
        Me.RCRemFBEar.ReadCode = "73065"
        Me.RCRemFBEar.SetToolTip = Nothing
        Me.RCRemFBEar.Size = New System.Drawing.Size(329, 20)
        Me.RCRemFBEar.StartDate = New Date(CType(0, Long))
        Me.RCRemFBEar.TabIndex = 10
        Me.RCRemFBEar.Value = CType(0, Short)
        Me.RCRemFBEar.Visibility = True
        Me.RCRemFBEar.vText = ""
        Me.RCRemFBEar.vTextStatus = True
        '
        'RCRemFBSkin
        '
        Me.RCRemFBSkin.BackColor = System.Drawing.Color.Transparent
        Me.RCRemFBSkin.Caption = "Removal of other foreign body from skin"
        Me.RCRemFBSkin.Description = "Removal other FB from skin"
        Me.RCRemFBSkin.Extension = Nothing
        Me.RCRemFBSkin.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCRemFBSkin.HiddenExt = ""
        Me.RCRemFBSkin.LabelStatus = Nothing
        Me.RCRemFBSkin.Location = New System.Drawing.Point(7, 310)
        Me.RCRemFBSkin.Name = "RCRemFBSkin"
        Me.RCRemFBSkin.Priority = CType(2, Short)
        Me.RCRemFBSkin.RCtermID = "12gU1"
        Me.RCRemFBSkin.RCtermIDE = "000000"
        Me.RCRemFBSkin.ReadCode = "7G24."
        Me.RCRemFBSkin.SetToolTip = Nothing
        Me.RCRemFBSkin.Size = New System.Drawing.Size(329, 20)
        Me.RCRemFBSkin.StartDate = New Date(CType(0, Long))
        Me.RCRemFBSkin.TabIndex = 9
        Me.RCRemFBSkin.Value = CType(0, Short)
        Me.RCRemFBSkin.Visibility = True
        Me.RCRemFBSkin.vText = ""
        Me.RCRemFBSkin.vTextStatus = True
        '
        'RCRemFBNose
        '
        Me.RCRemFBNose.BackColor = System.Drawing.Color.Transparent
        Me.RCRemFBNose.Caption = "Removal of foreign body  from cavity of nose"
        Me.RCRemFBNose.Description = "Removal FB from cavity of nose"
        Me.RCRemFBNose.Extension = Nothing
        Me.RCRemFBNose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCRemFBNose.HiddenExt = ""
        Me.RCRemFBNose.LabelStatus = Nothing
        Me.RCRemFBNose.Location = New System.Drawing.Point(7, 232)
        Me.RCRemFBNose.Name = "RCRemFBNose"
        Me.RCRemFBNose.Priority = CType(2, Short)
        Me.RCRemFBNose.RCtermID = "00f9z"
        Me.RCRemFBNose.RCtermIDE = "000000"
        Me.RCRemFBNose.ReadCode = "74064"
        Me.RCRemFBNose.SetToolTip = Nothing
        Me.RCRemFBNose.Size = New System.Drawing.Size(329, 20)
        Me.RCRemFBNose.StartDate = New Date(CType(0, Long))
        Me.RCRemFBNose.TabIndex = 8
        Me.RCRemFBNose.Value = CType(0, Short)
        Me.RCRemFBNose.Visibility = True
        Me.RCRemFBNose.vText = ""
        Me.RCRemFBNose.vTextStatus = True
        '
        'RCFBTongue
        '
        Me.RCFBTongue.BackColor = System.Drawing.Color.Transparent
        Me.RCFBTongue.Caption = "Removal of foreign body from tongue"
        Me.RCFBTongue.Description = "Removal of FB from tongue"
        Me.RCFBTongue.Extension = Nothing
        Me.RCFBTongue.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFBTongue.HiddenExt = ""
        Me.RCFBTongue.LabelStatus = Nothing
        Me.RCFBTongue.Location = New System.Drawing.Point(7, 206)
        Me.RCFBTongue.Name = "RCFBTongue"
        Me.RCFBTongue.Priority = CType(2, Short)
        Me.RCFBTongue.RCtermID = "00fJT"
        Me.RCFBTongue.RCtermIDE = "000000"
        Me.RCFBTongue.ReadCode = "75221"
        Me.RCFBTongue.SetToolTip = Nothing
        Me.RCFBTongue.Size = New System.Drawing.Size(329, 20)
        Me.RCFBTongue.StartDate = New Date(CType(0, Long))
        Me.RCFBTongue.TabIndex = 7
        Me.RCFBTongue.Value = CType(0, Short)
        Me.RCFBTongue.Visibility = True
        Me.RCFBTongue.vText = ""
        Me.RCFBTongue.vTextStatus = True
        '
        'RCFBOrifice
        '
        Me.RCFBOrifice.BackColor = System.Drawing.Color.Transparent
        Me.RCFBOrifice.Caption = "Foreign body in orifice "
        Me.RCFBOrifice.Description = "Foreign body in orifice NOS"
        Me.RCFBOrifice.Extension = Nothing
        Me.RCFBOrifice.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFBOrifice.HiddenExt = ""
        Me.RCFBOrifice.LabelStatus = Nothing
        Me.RCFBOrifice.Location = New System.Drawing.Point(7, 154)
        Me.RCFBOrifice.Name = "RCFBOrifice"
        Me.RCFBOrifice.Priority = CType(2, Short)
        Me.RCFBOrifice.RCtermID = "00qH1"
        Me.RCFBOrifice.RCtermIDE = "000000"
        Me.RCFBOrifice.ReadCode = "SGz.."
        Me.RCFBOrifice.SetToolTip = Nothing
        Me.RCFBOrifice.Size = New System.Drawing.Size(329, 20)
        Me.RCFBOrifice.StartDate = New Date(CType(0, Long))
        Me.RCFBOrifice.TabIndex = 6
        Me.RCFBOrifice.Value = CType(0, Short)
        Me.RCFBOrifice.Visibility = True
        Me.RCFBOrifice.vText = ""
        Me.RCFBOrifice.vTextStatus = True
        '
        'RCFBLarynx
        '
        Me.RCFBLarynx.BackColor = System.Drawing.Color.Transparent
        Me.RCFBLarynx.Caption = "Foreign body in pharynx/laynx "
        Me.RCFBLarynx.Description = "FB in pharynx/larynx NOS"
        Me.RCFBLarynx.Extension = Nothing
        Me.RCFBLarynx.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFBLarynx.HiddenExt = ""
        Me.RCFBLarynx.LabelStatus = Nothing
        Me.RCFBLarynx.Location = New System.Drawing.Point(7, 180)
        Me.RCFBLarynx.Name = "RCFBLarynx"
        Me.RCFBLarynx.Priority = CType(2, Short)
        Me.RCFBLarynx.RCtermID = "00qGN"
        Me.RCFBLarynx.RCtermIDE = "000000"
        Me.RCFBLarynx.ReadCode = "SG3z."
        Me.RCFBLarynx.SetToolTip = Nothing
        Me.RCFBLarynx.Size = New System.Drawing.Size(329, 20)
        Me.RCFBLarynx.StartDate = New Date(CType(0, Long))
        Me.RCFBLarynx.TabIndex = 5
        Me.RCFBLarynx.Value = CType(0, Short)
        Me.RCFBLarynx.Visibility = True
        Me.RCFBLarynx.vText = ""
        Me.RCFBLarynx.vTextStatus = True
        '
        'RCFBEye2
        '
        Me.RCFBEye2.BackColor = System.Drawing.Color.Transparent
        Me.RCFBEye2.Caption = "Foreign body on external eye "
        Me.RCFBEye2.Description = "FB on external eye NOS"
        Me.RCFBEye2.Extension = Nothing
        Me.RCFBEye2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFBEye2.HiddenExt = ""
        Me.RCFBEye2.LabelStatus = Nothing
        Me.RCFBEye2.Location = New System.Drawing.Point(7, 102)
        Me.RCFBEye2.Name = "RCFBEye2"
        Me.RCFBEye2.Priority = CType(2, Short)
        Me.RCFBEye2.RCtermID = "00qG8"
        Me.RCFBEye2.RCtermIDE = "000000"
        Me.RCFBEye2.ReadCode = "SG0z."
        Me.RCFBEye2.SetToolTip = Nothing
        Me.RCFBEye2.Size = New System.Drawing.Size(329, 20)
        Me.RCFBEye2.StartDate = New Date(CType(0, Long))
        Me.RCFBEye2.TabIndex = 4
        Me.RCFBEye2.Value = CType(0, Short)
        Me.RCFBEye2.Visibility = True
        Me.RCFBEye2.vText = ""
        Me.RCFBEye2.vTextStatus = True
        '
        'RCFBEar
        '
        Me.RCFBEar.BackColor = System.Drawing.Color.Transparent
        Me.RCFBEar.Caption = "Foreign body in ear "
        Me.RCFBEar.Description = "Foreign body in ear NOS"
        Me.RCFBEar.Extension = Nothing
        Me.RCFBEar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFBEar.HiddenExt = ""
        Me.RCFBEar.LabelStatus = Nothing
        Me.RCFBEar.Location = New System.Drawing.Point(7, 128)
        Me.RCFBEar.Name = "RCFBEar"
        Me.RCFBEar.Priority = CType(2, Short)
        Me.RCFBEar.RCtermID = "00qGC"
        Me.RCFBEar.RCtermIDE = "000000"
        Me.RCFBEar.ReadCode = "SG1z."
        Me.RCFBEar.SetToolTip = Nothing
        Me.RCFBEar.Size = New System.Drawing.Size(329, 20)
        Me.RCFBEar.StartDate = New Date(CType(0, Long))
        Me.RCFBEar.TabIndex = 3
        Me.RCFBEar.Value = CType(0, Short)
        Me.RCFBEar.Visibility = True
        Me.RCFBEar.vText = ""
        Me.RCFBEar.vTextStatus = True
        '
        'RCOEEar
        '
        Me.RCOEEar.BackColor = System.Drawing.Color.Transparent
        Me.RCOEEar.Caption = "O/E - foreign body in ear"
        Me.RCOEEar.Description = "O/E - foreign body in ear"
        Me.RCOEEar.Extension = Nothing
        Me.RCOEEar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCOEEar.HiddenExt = ""
        Me.RCOEEar.LabelStatus = Nothing
        Me.RCOEEar.Location = New System.Drawing.Point(7, 50)
        Me.RCOEEar.Name = "RCOEEar"
        Me.RCOEEar.Priority = CType(2, Short)
        Me.RCOEEar.RCtermID = "00d6K"
        Me.RCOEEar.RCtermIDE = "000000"
        Me.RCOEEar.ReadCode = "2D83."
        Me.RCOEEar.SetToolTip = Nothing
        Me.RCOEEar.Size = New System.Drawing.Size(329, 20)
        Me.RCOEEar.StartDate = New Date(CType(0, Long))
        Me.RCOEEar.TabIndex = 2
        Me.RCOEEar.Value = CType(0, Short)
        Me.RCOEEar.Visibility = True
        Me.RCOEEar.vText = ""
        Me.RCOEEar.vTextStatus = True
        '
        'RCFBNose
        '
        Me.RCFBNose.BackColor = System.Drawing.Color.Transparent
        Me.RCFBNose.Caption = "Foreign body in nose "
        Me.RCFBNose.Description = "Foreign body in nose NOS"
        Me.RCFBNose.Extension = Nothing
        Me.RCFBNose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFBNose.HiddenExt = ""
        Me.RCFBNose.LabelStatus = Nothing
        Me.RCFBNose.Location = New System.Drawing.Point(7, 76)
        Me.RCFBNose.Name = "RCFBNose"
        Me.RCFBNose.Priority = CType(2, Short)
        Me.RCFBNose.RCtermID = "00qGH"
        Me.RCFBNose.RCtermIDE = "000000"
        Me.RCFBNose.ReadCode = "SG2z."
        Me.RCFBNose.SetToolTip = Nothing
        Me.RCFBNose.Size = New System.Drawing.Size(329, 20)
        Me.RCFBNose.StartDate = New Date(CType(0, Long))
        Me.RCFBNose.TabIndex = 1
        Me.RCFBNose.Value = CType(0, Short)
        Me.RCFBNose.Visibility = True
        Me.RCFBNose.vText = ""
        Me.RCFBNose.vTextStatus = True
        '
        'RCOENose
        '
        Me.RCOENose.BackColor = System.Drawing.Color.Transparent
        Me.RCOENose.Caption = "O/E - foreign body in nose"
        Me.RCOENose.Description = "O/E - foreign body in nose"
        Me.RCOENose.Extension = Nothing
        Me.RCOENose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCOENose.HiddenExt = ""
        Me.RCOENose.LabelStatus = Nothing
        Me.RCOENose.Location = New System.Drawing.Point(6, 24)
        Me.RCOENose.Name = "RCOENose"
        Me.RCOENose.Priority = CType(2, Short)
        Me.RCOENose.RCtermID = "00d5m"
        Me.RCOENose.RCtermIDE = "000000"
        Me.RCOENose.ReadCode = "2D32."
        Me.RCOENose.SetToolTip = Nothing
        Me.RCOENose.Size = New System.Drawing.Size(329, 20)
        Me.RCOENose.StartDate = New Date(CType(0, Long))
        Me.RCOENose.TabIndex = 0
        Me.RCOENose.Value = CType(0, Short)
        Me.RCOENose.Visibility = True
        Me.RCOENose.vText = ""
        Me.RCOENose.vTextStatus = True
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.GroupBox12)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(615, 580)
        Me.TabPage12.TabIndex = 11
        Me.TabPage12.Text = "Burns"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.RCPartialBurn)
        Me.GroupBox12.Controls.Add(Me.RCDressBurn)
        Me.GroupBox12.Controls.Add(Me.RCBurn)
        Me.GroupBox12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox12.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(580, 111)
        Me.GroupBox12.TabIndex = 59
        Me.GroupBox12.TabStop = False
        '
        'RCPartialBurn
        '
        Me.RCPartialBurn.BackColor = System.Drawing.Color.Transparent
        Me.RCPartialBurn.Caption = "Partial thickness burn"
        Me.RCPartialBurn.Description = "Partial thickness burn NOS"
        Me.RCPartialBurn.Extension = Nothing
        Me.RCPartialBurn.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPartialBurn.HiddenExt = ""
        Me.RCPartialBurn.LabelStatus = Nothing
        Me.RCPartialBurn.Location = New System.Drawing.Point(7, 49)
        Me.RCPartialBurn.Name = "RCPartialBurn"
        Me.RCPartialBurn.Priority = CType(2, Short)
        Me.RCPartialBurn.RCtermID = "00qPt"
        Me.RCPartialBurn.RCtermIDE = "000000"
        Me.RCPartialBurn.ReadCode = "SH92."
        Me.RCPartialBurn.SetToolTip = Nothing
        Me.RCPartialBurn.Size = New System.Drawing.Size(268, 20)
        Me.RCPartialBurn.StartDate = New Date(CType(0, Long))
        Me.RCPartialBurn.TabIndex = 2
        Me.RCPartialBurn.Value = CType(0, Short)
        Me.RCPartialBurn.Visibility = True
        Me.RCPartialBurn.vText = ""
        Me.RCPartialBurn.vTextStatus = True
        '
        'RCDressBurn
        '
        Me.RCDressBurn.BackColor = System.Drawing.Color.Transparent
        Me.RCDressBurn.Caption = "Dressing of burn"
        Me.RCDressBurn.Description = "Dressing of burn"
        Me.RCDressBurn.Extension = Nothing
        Me.RCDressBurn.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDressBurn.HiddenExt = ""
        Me.RCDressBurn.LabelStatus = Nothing
        Me.RCDressBurn.Location = New System.Drawing.Point(7, 75)
        Me.RCDressBurn.Name = "RCDressBurn"
        Me.RCDressBurn.Priority = CType(2, Short)
        Me.RCDressBurn.RCtermID = "00how"
        Me.RCDressBurn.RCtermIDE = "000000"
        Me.RCDressBurn.ReadCode = "81H2."
        Me.RCDressBurn.SetToolTip = Nothing
        Me.RCDressBurn.Size = New System.Drawing.Size(268, 20)
        Me.RCDressBurn.StartDate = New Date(CType(0, Long))
        Me.RCDressBurn.TabIndex = 1
        Me.RCDressBurn.Value = CType(0, Short)
        Me.RCDressBurn.Visibility = True
        Me.RCDressBurn.vText = ""
        Me.RCDressBurn.vTextStatus = True
        '
        'RCBurn
        '
        Me.RCBurn.BackColor = System.Drawing.Color.Transparent
        Me.RCBurn.Caption = "Burn - unspecified"
        Me.RCBurn.Description = "Burn - unspecified"
        Me.RCBurn.Extension = Nothing
        Me.RCBurn.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBurn.HiddenExt = ""
        Me.RCBurn.LabelStatus = Nothing
        Me.RCBurn.Location = New System.Drawing.Point(6, 23)
        Me.RCBurn.Name = "RCBurn"
        Me.RCBurn.Priority = CType(2, Short)
        Me.RCBurn.RCtermID = "00qPq"
        Me.RCBurn.RCtermIDE = "000000"
        Me.RCBurn.ReadCode = "SH9.."
        Me.RCBurn.SetToolTip = Nothing
        Me.RCBurn.Size = New System.Drawing.Size(268, 20)
        Me.RCBurn.StartDate = New Date(CType(0, Long))
        Me.RCBurn.TabIndex = 0
        Me.RCBurn.Value = CType(0, Short)
        Me.RCBurn.Visibility = True
        Me.RCBurn.vText = ""
        Me.RCBurn.vTextStatus = True
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.GroupBox13)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(615, 580)
        Me.TabPage13.TabIndex = 12
        Me.TabPage13.Text = "Dressings"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.GroupBox14)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(615, 580)
        Me.TabPage14.TabIndex = 13
        Me.TabPage14.Text = "Suturing"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.RCSutureHead)
        Me.GroupBox14.Controls.Add(Me.RCRemoveSuture)
        Me.GroupBox14.Controls.Add(Me.RCCleanSkin)
        Me.GroupBox14.Controls.Add(Me.RCSutureSkin)
        Me.GroupBox14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox14.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(580, 141)
        Me.GroupBox14.TabIndex = 61
        Me.GroupBox14.TabStop = False
        '
        'RCSutureHead
        '
        Me.RCSutureHead.BackColor = System.Drawing.Color.Transparent
        Me.RCSutureHead.Caption = "Suture of skin of head or neck"
        Me.RCSutureHead.Description = "Suture skin head or neck NOS"
        Me.RCSutureHead.Extension = Nothing
        Me.RCSutureHead.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSutureHead.HiddenExt = ""
        Me.RCSutureHead.LabelStatus = Nothing
        Me.RCSutureHead.Location = New System.Drawing.Point(6, 50)
        Me.RCSutureHead.Name = "RCSutureHead"
        Me.RCSutureHead.Priority = CType(2, Short)
        Me.RCSutureHead.RCtermID = "00gTd"
        Me.RCSutureHead.RCtermIDE = "000000"
        Me.RCSutureHead.ReadCode = "7G20z"
        Me.RCSutureHead.SetToolTip = Nothing
        Me.RCSutureHead.Size = New System.Drawing.Size(268, 20)
        Me.RCSutureHead.StartDate = New Date(CType(0, Long))
        Me.RCSutureHead.TabIndex = 3
        Me.RCSutureHead.Value = CType(0, Short)
        Me.RCSutureHead.Visibility = True
        Me.RCSutureHead.vText = ""
        Me.RCSutureHead.vTextStatus = True
        '
        'RCRemoveSuture
        '
        Me.RCRemoveSuture.BackColor = System.Drawing.Color.Transparent
        Me.RCRemoveSuture.Caption = "Removal of suture of skin"
        Me.RCRemoveSuture.Description = "Removal of suture skin NEC"
        Me.RCRemoveSuture.Extension = Nothing
        Me.RCRemoveSuture.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCRemoveSuture.HiddenExt = ""
        Me.RCRemoveSuture.LabelStatus = Nothing
        Me.RCRemoveSuture.Location = New System.Drawing.Point(7, 76)
        Me.RCRemoveSuture.Name = "RCRemoveSuture"
        Me.RCRemoveSuture.Priority = CType(2, Short)
        Me.RCRemoveSuture.RCtermID = "00gTp"
        Me.RCRemoveSuture.RCtermIDE = "000000"
        Me.RCRemoveSuture.ReadCode = "7G223"
        Me.RCRemoveSuture.SetToolTip = Nothing
        Me.RCRemoveSuture.Size = New System.Drawing.Size(268, 20)
        Me.RCRemoveSuture.StartDate = New Date(CType(0, Long))
        Me.RCRemoveSuture.TabIndex = 2
        Me.RCRemoveSuture.Value = CType(0, Short)
        Me.RCRemoveSuture.Visibility = True
        Me.RCRemoveSuture.vText = ""
        Me.RCRemoveSuture.vTextStatus = True
        '
        'RCCleanSkin
        '
        Me.RCCleanSkin.BackColor = System.Drawing.Color.Transparent
        Me.RCCleanSkin.Caption = "Cleaning of skin wound"
        Me.RCCleanSkin.Description = "Cleaning of skin wound NEC"
        Me.RCCleanSkin.Extension = Nothing
        Me.RCCleanSkin.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCCleanSkin.HiddenExt = ""
        Me.RCCleanSkin.LabelStatus = Nothing
        Me.RCCleanSkin.Location = New System.Drawing.Point(7, 102)
        Me.RCCleanSkin.Name = "RCCleanSkin"
        Me.RCCleanSkin.Priority = CType(2, Short)
        Me.RCCleanSkin.RCtermID = "Yaf3u"
        Me.RCCleanSkin.RCtermIDE = "000000"
        Me.RCCleanSkin.ReadCode = "7G2D5"
        Me.RCCleanSkin.SetToolTip = Nothing
        Me.RCCleanSkin.Size = New System.Drawing.Size(268, 20)
        Me.RCCleanSkin.StartDate = New Date(CType(0, Long))
        Me.RCCleanSkin.TabIndex = 1
        Me.RCCleanSkin.Value = CType(0, Short)
        Me.RCCleanSkin.Visibility = True
        Me.RCCleanSkin.vText = ""
        Me.RCCleanSkin.vTextStatus = True
        '
        'RCSutureSkin
        '
        Me.RCSutureSkin.BackColor = System.Drawing.Color.Transparent
        Me.RCSutureSkin.Caption = "Suture of skin of other site"
        Me.RCSutureSkin.Description = "Suture skin of other site NOS"
        Me.RCSutureSkin.Extension = Nothing
        Me.RCSutureSkin.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSutureSkin.HiddenExt = ""
        Me.RCSutureSkin.LabelStatus = Nothing
        Me.RCSutureSkin.Location = New System.Drawing.Point(6, 24)
        Me.RCSutureSkin.Name = "RCSutureSkin"
        Me.RCSutureSkin.Priority = CType(2, Short)
        Me.RCSutureSkin.RCtermID = "00gTk"
        Me.RCSutureSkin.RCtermIDE = "000000"
        Me.RCSutureSkin.ReadCode = "7G21z"
        Me.RCSutureSkin.SetToolTip = Nothing
        Me.RCSutureSkin.Size = New System.Drawing.Size(268, 20)
        Me.RCSutureSkin.StartDate = New Date(CType(0, Long))
        Me.RCSutureSkin.TabIndex = 0
        Me.RCSutureSkin.Value = CType(0, Short)
        Me.RCSutureSkin.Visibility = True
        Me.RCSutureSkin.vText = ""
        Me.RCSutureSkin.vTextStatus = True
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.GroupBox15)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(615, 580)
        Me.TabPage15.TabIndex = 14
        Me.TabPage15.Text = "Onward Referral"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.RCReferXRay)
        Me.GroupBox15.Controls.Add(Me.RCReferOrtho)
        Me.GroupBox15.Controls.Add(Me.RCReferOpthalm)
        Me.GroupBox15.Controls.Add(Me.RCReferSurgeon)
        Me.GroupBox15.Controls.Add(Me.RCReferAE)
        Me.GroupBox15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox15.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(580, 166)
        Me.GroupBox15.TabIndex = 61
        Me.GroupBox15.TabStop = False
        '
        'RCReferXRay
        '
        Me.RCReferXRay.BackColor = System.Drawing.Color.Transparent
        Me.RCReferXRay.Caption = "Refer for x-ray"
        Me.RCReferXRay.Description = "Refer for x-ray"
        Me.RCReferXRay.Extension = Nothing
        Me.RCReferXRay.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCReferXRay.HiddenExt = ""
        Me.RCReferXRay.LabelStatus = Nothing
        Me.RCReferXRay.Location = New System.Drawing.Point(6, 51)
        Me.RCReferXRay.Name = "RCReferXRay"
        Me.RCReferXRay.Priority = CType(2, Short)
        Me.RCReferXRay.RCtermID = "00iAG"
        Me.RCReferXRay.RCtermIDE = "000000"
        Me.RCReferXRay.ReadCode = "8HQ1."
        Me.RCReferXRay.SetToolTip = Nothing
        Me.RCReferXRay.Size = New System.Drawing.Size(268, 20)
        Me.RCReferXRay.StartDate = New Date(CType(0, Long))
        Me.RCReferXRay.TabIndex = 4
        Me.RCReferXRay.Value = CType(0, Short)
        Me.RCReferXRay.Visibility = True
        Me.RCReferXRay.vText = ""
        Me.RCReferXRay.vTextStatus = True
        '
        'RCReferOrtho
        '
        Me.RCReferOrtho.BackColor = System.Drawing.Color.Transparent
        Me.RCReferOrtho.Caption = "Refer to orthopaedic"
        Me.RCReferOrtho.Description = "Orthopaedic referral"
        Me.RCReferOrtho.Extension = Nothing
        Me.RCReferOrtho.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCReferOrtho.HiddenExt = ""
        Me.RCReferOrtho.LabelStatus = Nothing
        Me.RCReferOrtho.Location = New System.Drawing.Point(7, 77)
        Me.RCReferOrtho.Name = "RCReferOrtho"
        Me.RCReferOrtho.Priority = CType(2, Short)
        Me.RCReferOrtho.RCtermID = "00i5r"
        Me.RCReferOrtho.RCtermIDE = "000000"
        Me.RCReferOrtho.ReadCode = "8H54."
        Me.RCReferOrtho.SetToolTip = Nothing
        Me.RCReferOrtho.Size = New System.Drawing.Size(268, 20)
        Me.RCReferOrtho.StartDate = New Date(CType(0, Long))
        Me.RCReferOrtho.TabIndex = 3
        Me.RCReferOrtho.Value = CType(0, Short)
        Me.RCReferOrtho.Visibility = True
        Me.RCReferOrtho.vText = ""
        Me.RCReferOrtho.vTextStatus = True
        '
        'RCReferOpthalm
        '
        Me.RCReferOpthalm.BackColor = System.Drawing.Color.Transparent
        Me.RCReferOpthalm.Caption = "Refer to ophthalmology"
        Me.RCReferOpthalm.Description = "Ophthalmological referral"
        Me.RCReferOpthalm.Extension = Nothing
        Me.RCReferOpthalm.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCReferOpthalm.HiddenExt = ""
        Me.RCReferOpthalm.LabelStatus = Nothing
        Me.RCReferOpthalm.Location = New System.Drawing.Point(7, 103)
        Me.RCReferOpthalm.Name = "RCReferOpthalm"
        Me.RCReferOpthalm.Priority = CType(2, Short)
        Me.RCReferOpthalm.RCtermID = "00i5p"
        Me.RCReferOpthalm.RCtermIDE = "000000"
        Me.RCReferOpthalm.ReadCode = "8H52."
        Me.RCReferOpthalm.SetToolTip = Nothing
        Me.RCReferOpthalm.Size = New System.Drawing.Size(268, 20)
        Me.RCReferOpthalm.StartDate = New Date(CType(0, Long))
        Me.RCReferOpthalm.TabIndex = 2
        Me.RCReferOpthalm.Value = CType(0, Short)
        Me.RCReferOpthalm.Visibility = True
        Me.RCReferOpthalm.vText = ""
        Me.RCReferOpthalm.vTextStatus = True
        '
        'RCReferSurgeon
        '
        Me.RCReferSurgeon.BackColor = System.Drawing.Color.Transparent
        Me.RCReferSurgeon.Caption = "Refer to surgeon"
        Me.RCReferSurgeon.Description = "Referral to surgeon"
        Me.RCReferSurgeon.Extension = Nothing
        Me.RCReferSurgeon.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCReferSurgeon.HiddenExt = ""
        Me.RCReferSurgeon.LabelStatus = Nothing
        Me.RCReferSurgeon.Location = New System.Drawing.Point(7, 129)
        Me.RCReferSurgeon.Name = "RCReferSurgeon"
        Me.RCReferSurgeon.Priority = CType(2, Short)
        Me.RCReferSurgeon.RCtermID = "00i5n"
        Me.RCReferSurgeon.RCtermIDE = "000000"
        Me.RCReferSurgeon.ReadCode = "8H5.."
        Me.RCReferSurgeon.SetToolTip = Nothing
        Me.RCReferSurgeon.Size = New System.Drawing.Size(268, 20)
        Me.RCReferSurgeon.StartDate = New Date(CType(0, Long))
        Me.RCReferSurgeon.TabIndex = 1
        Me.RCReferSurgeon.Value = CType(0, Short)
        Me.RCReferSurgeon.Visibility = True
        Me.RCReferSurgeon.vText = ""
        Me.RCReferSurgeon.vTextStatus = True
        '
        'RCReferAE
        '
        Me.RCReferAE.BackColor = System.Drawing.Color.Transparent
        Me.RCReferAE.Caption = "Refer to A and E department"
        Me.RCReferAE.Description = "Refer to A. & E. department"
        Me.RCReferAE.Extension = Nothing
        Me.RCReferAE.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCReferAE.HiddenExt = ""
        Me.RCReferAE.LabelStatus = Nothing
        Me.RCReferAE.Location = New System.Drawing.Point(6, 25)
        Me.RCReferAE.Name = "RCReferAE"
        Me.RCReferAE.Priority = CType(2, Short)
        Me.RCReferAE.RCtermID = "00i7a"
        Me.RCReferAE.RCtermIDE = "000000"
        Me.RCReferAE.ReadCode = "8HC1."
        Me.RCReferAE.SetToolTip = Nothing
        Me.RCReferAE.Size = New System.Drawing.Size(268, 20)
        Me.RCReferAE.StartDate = New Date(CType(0, Long))
        Me.RCReferAE.TabIndex = 0
        Me.RCReferAE.Value = CType(0, Short)
        Me.RCReferAE.Visibility = True
        Me.RCReferAE.vText = ""
        Me.RCReferAE.vTextStatus = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RCCleaning)
        Me.GroupBox1.Controls.Add(Me.RCSkinClose)
        Me.GroupBox1.Controls.Add(Me.RCOpenLimb)
        Me.GroupBox1.Controls.Add(Me.RCOpenHead)
        Me.GroupBox1.Controls.Add(Me.RCLacOther)
        Me.GroupBox1.Controls.Add(Me.RCLacLeg)
        Me.GroupBox1.Controls.Add(Me.RCLacArm)
        Me.GroupBox1.Controls.Add(Me.RCvLacHead)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(580, 238)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'RCCleaning
        '
        Me.RCCleaning.BackColor = System.Drawing.Color.Transparent
        Me.RCCleaning.Caption = "Cleaning of skin wound"
        Me.RCCleaning.Description = "Cleaning of skin wound NEC"
        Me.RCCleaning.Extension = Nothing
        Me.RCCleaning.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCCleaning.HiddenExt = ""
        Me.RCCleaning.LabelStatus = Nothing
        Me.RCCleaning.Location = New System.Drawing.Point(6, 205)
        Me.RCCleaning.Name = "RCCleaning"
        Me.RCCleaning.Priority = CType(2, Short)
        Me.RCCleaning.RCtermID = "Yaf3u"
        Me.RCCleaning.RCtermIDE = "000000"
        Me.RCCleaning.ReadCode = "7G2D5"
        Me.RCCleaning.SetToolTip = Nothing
        Me.RCCleaning.Size = New System.Drawing.Size(268, 20)
        Me.RCCleaning.StartDate = New Date(CType(0, Long))
        Me.RCCleaning.TabIndex = 7
        Me.RCCleaning.Value = CType(0, Short)
        Me.RCCleaning.Visibility = True
        Me.RCCleaning.vText = ""
        Me.RCCleaning.vTextStatus = True
        '
        'RCSkinClose
        '
        Me.RCSkinClose.BackColor = System.Drawing.Color.Transparent
        Me.RCSkinClose.Caption = "Adhesive skin closure"
        Me.RCSkinClose.Description = "Other wound dressing"
        Me.RCSkinClose.Extension = Nothing
        Me.RCSkinClose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSkinClose.HiddenExt = ""
        Me.RCSkinClose.LabelStatus = Nothing
        Me.RCSkinClose.Location = New System.Drawing.Point(6, 179)
        Me.RCSkinClose.Name = "RCSkinClose"
        Me.RCSkinClose.Priority = CType(2, Short)
        Me.RCSkinClose.RCtermID = "00hoy"
        Me.RCSkinClose.RCtermIDE = "000000"
        Me.RCSkinClose.ReadCode = "81Hy."
        Me.RCSkinClose.SetToolTip = Nothing
        Me.RCSkinClose.Size = New System.Drawing.Size(268, 20)
        Me.RCSkinClose.StartDate = New Date(CType(0, Long))
        Me.RCSkinClose.TabIndex = 6
        Me.RCSkinClose.Value = CType(0, Short)
        Me.RCSkinClose.Visibility = True
        Me.RCSkinClose.vText = ""
        Me.RCSkinClose.vTextStatus = True
        '
        'RCOpenLimb
        '
        Me.RCOpenLimb.BackColor = System.Drawing.Color.Transparent
        Me.RCOpenLimb.Caption = "Open wound of lower limb"
        Me.RCOpenLimb.Description = "Open wound of lower limb"
        Me.RCOpenLimb.Extension = Nothing
        Me.RCOpenLimb.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCOpenLimb.HiddenExt = ""
        Me.RCOpenLimb.LabelStatus = Nothing
        Me.RCOpenLimb.Location = New System.Drawing.Point(6, 153)
        Me.RCOpenLimb.Name = "RCOpenLimb"
        Me.RCOpenLimb.Priority = CType(2, Short)
        Me.RCOpenLimb.RCtermID = "00q0G"
        Me.RCOpenLimb.RCtermIDE = "000000"
        Me.RCOpenLimb.ReadCode = "SAz.."
        Me.RCOpenLimb.SetToolTip = Nothing
        Me.RCOpenLimb.Size = New System.Drawing.Size(268, 20)
        Me.RCOpenLimb.StartDate = New Date(CType(0, Long))
        Me.RCOpenLimb.TabIndex = 5
        Me.RCOpenLimb.Value = CType(0, Short)
        Me.RCOpenLimb.Visibility = True
        Me.RCOpenLimb.vText = ""
        Me.RCOpenLimb.vTextStatus = True
        '
        'RCOpenHead
        '
        Me.RCOpenHead.BackColor = System.Drawing.Color.Transparent
        Me.RCOpenHead.Caption = "Open wound of head, neck and trunk"
        Me.RCOpenHead.Description = "Open wound head/neck/trunk NOS"
        Me.RCOpenHead.Extension = Nothing
        Me.RCOpenHead.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCOpenHead.HiddenExt = ""
        Me.RCOpenHead.LabelStatus = Nothing
        Me.RCOpenHead.Location = New System.Drawing.Point(6, 127)
        Me.RCOpenHead.Name = "RCOpenHead"
        Me.RCOpenHead.Priority = CType(2, Short)
        Me.RCOpenHead.RCtermID = "00pvb"
        Me.RCOpenHead.RCtermIDE = "000000"
        Me.RCOpenHead.ReadCode = "S8z.."
        Me.RCOpenHead.SetToolTip = Nothing
        Me.RCOpenHead.Size = New System.Drawing.Size(268, 20)
        Me.RCOpenHead.StartDate = New Date(CType(0, Long))
        Me.RCOpenHead.TabIndex = 4
        Me.RCOpenHead.Value = CType(0, Short)
        Me.RCOpenHead.Visibility = True
        Me.RCOpenHead.vText = ""
        Me.RCOpenHead.vTextStatus = True
        '
        'RCLacOther
        '
        Me.RCLacOther.BackColor = System.Drawing.Color.Transparent
        Me.RCLacOther.Caption = "Laceration - not otherwise specified"
        Me.RCLacOther.Description = "Laceration NOS "
        Me.RCLacOther.Extension = Nothing
        Me.RCLacOther.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCLacOther.HiddenExt = ""
        Me.RCLacOther.LabelStatus = Nothing
        Me.RCLacOther.Location = New System.Drawing.Point(6, 101)
        Me.RCLacOther.Name = "RCLacOther"
        Me.RCLacOther.Priority = CType(2, Short)
        Me.RCLacOther.RCtermID = "11pvb"
        Me.RCLacOther.RCtermIDE = "S8z-1"
        Me.RCLacOther.ReadCode = "S8z..11"
        Me.RCLacOther.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RCLacOther.SetToolTip = Nothing
        Me.RCLacOther.Size = New System.Drawing.Size(268, 20)
        Me.RCLacOther.StartDate = New Date(CType(0, Long))
        Me.RCLacOther.TabIndex = 3
        Me.RCLacOther.Value = CType(0, Short)
        Me.RCLacOther.Visibility = True
        Me.RCLacOther.vText = ""
        Me.RCLacOther.vTextStatus = True
        '
        'RCLacLeg
        '
        Me.RCLacLeg.BackColor = System.Drawing.Color.Transparent
        Me.RCLacLeg.Caption = "Laceration of  leg"
        Me.RCLacLeg.Description = "Laceration of  leg"
        Me.RCLacLeg.Extension = Nothing
        Me.RCLacLeg.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCLacLeg.HiddenExt = ""
        Me.RCLacLeg.LabelStatus = Nothing
        Me.RCLacLeg.Location = New System.Drawing.Point(6, 75)
        Me.RCLacLeg.Name = "RCLacLeg"
        Me.RCLacLeg.Priority = CType(2, Short)
        Me.RCLacLeg.RCtermID = "12pyM"
        Me.RCLacLeg.RCtermIDE = "SA-2"
        Me.RCLacLeg.ReadCode = "SA...12"
        Me.RCLacLeg.SetToolTip = Nothing
        Me.RCLacLeg.Size = New System.Drawing.Size(268, 20)
        Me.RCLacLeg.StartDate = New Date(CType(0, Long))
        Me.RCLacLeg.TabIndex = 2
        Me.RCLacLeg.Value = CType(0, Short)
        Me.RCLacLeg.Visibility = True
        Me.RCLacLeg.vText = ""
        Me.RCLacLeg.vTextStatus = True
        '
        'RCLacArm
        '
        Me.RCLacArm.BackColor = System.Drawing.Color.Transparent
        Me.RCLacArm.Caption = "Laceration of arm"
        Me.RCLacArm.Description = "Laceration of arm"
        Me.RCLacArm.Extension = Nothing
        Me.RCLacArm.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCLacArm.HiddenExt = ""
        Me.RCLacArm.LabelStatus = Nothing
        Me.RCLacArm.Location = New System.Drawing.Point(6, 49)
        Me.RCLacArm.Name = "RCLacArm"
        Me.RCLacArm.Priority = CType(2, Short)
        Me.RCLacArm.RCtermID = "11pvc"
        Me.RCLacArm.RCtermIDE = "S9-1"
        Me.RCLacArm.ReadCode = "S9...11"
        Me.RCLacArm.SetToolTip = Nothing
        Me.RCLacArm.Size = New System.Drawing.Size(268, 20)
        Me.RCLacArm.StartDate = New Date(CType(0, Long))
        Me.RCLacArm.TabIndex = 1
        Me.RCLacArm.Value = CType(0, Short)
        Me.RCLacArm.Visibility = True
        Me.RCLacArm.vText = ""
        Me.RCLacArm.vTextStatus = True
        '
        'RCvLacHead
        '
        Me.RCvLacHead.BackColor = System.Drawing.Color.Transparent
        Me.RCvLacHead.Caption = "Laceration of head, neck and trunk"
        Me.RCvLacHead.Description = "Laceration of head, neck and trunk"
        Me.RCvLacHead.Extension = Nothing
        Me.RCvLacHead.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvLacHead.HiddenExt = ""
        Me.RCvLacHead.LabelStatus = Nothing
        Me.RCvLacHead.Location = New System.Drawing.Point(6, 23)
        Me.RCvLacHead.Name = "RCvLacHead"
        Me.RCvLacHead.Priority = CType(2, Short)
        Me.RCvLacHead.RCtermID = "11ps1"
        Me.RCvLacHead.RCtermIDE = "S8-1"
        Me.RCvLacHead.ReadCode = "S8...11"
        Me.RCvLacHead.SetToolTip = Nothing
        Me.RCvLacHead.Size = New System.Drawing.Size(268, 20)
        Me.RCvLacHead.StartDate = New Date(CType(0, Long))
        Me.RCvLacHead.TabIndex = 0
        Me.RCvLacHead.Value = CType(0, Short)
        Me.RCvLacHead.Visibility = True
        Me.RCvLacHead.vText = ""
        Me.RCvLacHead.vTextStatus = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RCEar)
        Me.GroupBox2.Controls.Add(Me.RCButtock)
        Me.GroupBox2.Controls.Add(Me.RCBack)
        Me.GroupBox2.Controls.Add(Me.RCSite)
        Me.GroupBox2.Controls.Add(Me.RCBreast)
        Me.GroupBox2.Controls.Add(Me.RCArm)
        Me.GroupBox2.Controls.Add(Me.RCLeg)
        Me.GroupBox2.Controls.Add(Me.RCChest)
        Me.GroupBox2.Controls.Add(Me.RCIntact)
        Me.GroupBox2.Controls.Add(Me.RCCheek)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(580, 290)
        Me.GroupBox2.TabIndex = 56
        Me.GroupBox2.TabStop = False
        '
        'RCEar
        '
        Me.RCEar.BackColor = System.Drawing.Color.Transparent
        Me.RCEar.Caption = "Ear"
        Me.RCEar.Description = "Contusion, ear"
        Me.RCEar.Extension = Nothing
        Me.RCEar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCEar.HiddenExt = ""
        Me.RCEar.LabelStatus = Nothing
        Me.RCEar.Location = New System.Drawing.Point(6, 48)
        Me.RCEar.Name = "RCEar"
        Me.RCEar.Priority = CType(2, Short)
        Me.RCEar.RCtermID = "00qCt"
        Me.RCEar.RCtermIDE = "000000"
        Me.RCEar.ReadCode = "SE05."
        Me.RCEar.SetToolTip = Nothing
        Me.RCEar.Size = New System.Drawing.Size(221, 20)
        Me.RCEar.StartDate = New Date(CType(0, Long))
        Me.RCEar.TabIndex = 9
        Me.RCEar.Value = CType(0, Short)
        Me.RCEar.Visibility = True
        Me.RCEar.vText = ""
        Me.RCEar.vTextStatus = True
        '
        'RCButtock
        '
        Me.RCButtock.BackColor = System.Drawing.Color.Transparent
        Me.RCButtock.Caption = "Buttock"
        Me.RCButtock.Description = "Contusion, buttock"
        Me.RCButtock.Extension = Nothing
        Me.RCButtock.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCButtock.HiddenExt = ""
        Me.RCButtock.LabelStatus = Nothing
        Me.RCButtock.Location = New System.Drawing.Point(6, 74)
        Me.RCButtock.Name = "RCButtock"
        Me.RCButtock.Priority = CType(2, Short)
        Me.RCButtock.RCtermID = "00qDF"
        Me.RCButtock.RCtermIDE = "000000"
        Me.RCButtock.ReadCode = "SE231"
        Me.RCButtock.SetToolTip = Nothing
        Me.RCButtock.Size = New System.Drawing.Size(221, 20)
        Me.RCButtock.StartDate = New Date(CType(0, Long))
        Me.RCButtock.TabIndex = 8
        Me.RCButtock.Value = CType(0, Short)
        Me.RCButtock.Visibility = True
        Me.RCButtock.vText = ""
        Me.RCButtock.vTextStatus = True
        '
        'RCBack
        '
        Me.RCBack.BackColor = System.Drawing.Color.Transparent
        Me.RCBack.Caption = "Back"
        Me.RCBack.Description = "Contusion, back NOS"
        Me.RCBack.Extension = Nothing
        Me.RCBack.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBack.HiddenExt = ""
        Me.RCBack.LabelStatus = Nothing
        Me.RCBack.Location = New System.Drawing.Point(7, 100)
        Me.RCBack.Name = "RCBack"
        Me.RCBack.Priority = CType(2, Short)
        Me.RCBack.RCtermID = "00qDI"
        Me.RCBack.RCtermIDE = "000000"
        Me.RCBack.ReadCode = "SE23z"
        Me.RCBack.SetToolTip = Nothing
        Me.RCBack.Size = New System.Drawing.Size(221, 20)
        Me.RCBack.StartDate = New Date(CType(0, Long))
        Me.RCBack.TabIndex = 7
        Me.RCBack.Value = CType(0, Short)
        Me.RCBack.Visibility = True
        Me.RCBack.vText = ""
        Me.RCBack.vTextStatus = True
        '
        'RCSite
        '
        Me.RCSite.BackColor = System.Drawing.Color.Transparent
        Me.RCSite.Caption = "Site NOS"
        Me.RCSite.Description = "Contusion, site NOS"
        Me.RCSite.Extension = Nothing
        Me.RCSite.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSite.HiddenExt = ""
        Me.RCSite.LabelStatus = Nothing
        Me.RCSite.Location = New System.Drawing.Point(7, 256)
        Me.RCSite.Name = "RCSite"
        Me.RCSite.Priority = CType(2, Short)
        Me.RCSite.RCtermID = "00qED"
        Me.RCSite.RCtermIDE = "000000"
        Me.RCSite.ReadCode = "SE4z."
        Me.RCSite.SetToolTip = Nothing
        Me.RCSite.Size = New System.Drawing.Size(221, 20)
        Me.RCSite.StartDate = New Date(CType(0, Long))
        Me.RCSite.TabIndex = 6
        Me.RCSite.Value = CType(0, Short)
        Me.RCSite.Visibility = True
        Me.RCSite.vText = ""
        Me.RCSite.vTextStatus = True
        '
        'RCBreast
        '
        Me.RCBreast.BackColor = System.Drawing.Color.Transparent
        Me.RCBreast.Caption = "Breast"
        Me.RCBreast.Description = "Contusion, breast"
        Me.RCBreast.Extension = Nothing
        Me.RCBreast.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBreast.HiddenExt = ""
        Me.RCBreast.LabelStatus = Nothing
        Me.RCBreast.Location = New System.Drawing.Point(6, 126)
        Me.RCBreast.Name = "RCBreast"
        Me.RCBreast.Priority = CType(2, Short)
        Me.RCBreast.RCtermID = "00qD6"
        Me.RCBreast.RCtermIDE = "000000"
        Me.RCBreast.ReadCode = "SE20."
        Me.RCBreast.SetToolTip = Nothing
        Me.RCBreast.Size = New System.Drawing.Size(221, 20)
        Me.RCBreast.StartDate = New Date(CType(0, Long))
        Me.RCBreast.TabIndex = 5
        Me.RCBreast.Value = CType(0, Short)
        Me.RCBreast.Visibility = True
        Me.RCBreast.vText = ""
        Me.RCBreast.vTextStatus = True
        '
        'RCArm
        '
        Me.RCArm.BackColor = System.Drawing.Color.Transparent
        Me.RCArm.Caption = "Arm"
        Me.RCArm.Description = "Arm bruise"
        Me.RCArm.Extension = Nothing
        Me.RCArm.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCArm.HiddenExt = ""
        Me.RCArm.LabelStatus = Nothing
        Me.RCArm.Location = New System.Drawing.Point(6, 152)
        Me.RCArm.Name = "RCArm"
        Me.RCArm.Priority = CType(2, Short)
        Me.RCArm.RCtermID = "11qDT"
        Me.RCArm.RCtermIDE = "SE3-1"
        Me.RCArm.ReadCode = "SE3..11"
        Me.RCArm.SetToolTip = Nothing
        Me.RCArm.Size = New System.Drawing.Size(221, 20)
        Me.RCArm.StartDate = New Date(CType(0, Long))
        Me.RCArm.TabIndex = 4
        Me.RCArm.Value = CType(0, Short)
        Me.RCArm.Visibility = True
        Me.RCArm.vText = ""
        Me.RCArm.vTextStatus = True
        '
        'RCLeg
        '
        Me.RCLeg.BackColor = System.Drawing.Color.Transparent
        Me.RCLeg.Caption = "Leg"
        Me.RCLeg.Description = "Leg bruise "
        Me.RCLeg.Extension = Nothing
        Me.RCLeg.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCLeg.HiddenExt = ""
        Me.RCLeg.LabelStatus = Nothing
        Me.RCLeg.Location = New System.Drawing.Point(7, 178)
        Me.RCLeg.Name = "RCLeg"
        Me.RCLeg.Priority = CType(2, Short)
        Me.RCLeg.RCtermID = "11qDw"
        Me.RCLeg.RCtermIDE = "SE4-1"
        Me.RCLeg.ReadCode = "SE4..11"
        Me.RCLeg.SetToolTip = Nothing
        Me.RCLeg.Size = New System.Drawing.Size(221, 20)
        Me.RCLeg.StartDate = New Date(CType(0, Long))
        Me.RCLeg.TabIndex = 3
        Me.RCLeg.Value = CType(0, Short)
        Me.RCLeg.Visibility = True
        Me.RCLeg.vText = ""
        Me.RCLeg.vTextStatus = True
        '
        'RCChest
        '
        Me.RCChest.BackColor = System.Drawing.Color.Transparent
        Me.RCChest.Caption = "Chest wall"
        Me.RCChest.Description = "Contusion, chest wall"
        Me.RCChest.Extension = Nothing
        Me.RCChest.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCChest.HiddenExt = ""
        Me.RCChest.LabelStatus = Nothing
        Me.RCChest.Location = New System.Drawing.Point(7, 204)
        Me.RCChest.Name = "RCChest"
        Me.RCChest.Priority = CType(2, Short)
        Me.RCChest.RCtermID = "00qD7"
        Me.RCChest.RCtermIDE = "000000"
        Me.RCChest.ReadCode = "SE21."
        Me.RCChest.SetToolTip = Nothing
        Me.RCChest.Size = New System.Drawing.Size(221, 20)
        Me.RCChest.StartDate = New Date(CType(0, Long))
        Me.RCChest.TabIndex = 2
        Me.RCChest.Value = CType(0, Short)
        Me.RCChest.Visibility = True
        Me.RCChest.vText = ""
        Me.RCChest.vTextStatus = True
        '
        'RCIntact
        '
        Me.RCIntact.BackColor = System.Drawing.Color.Transparent
        Me.RCIntact.Caption = "Bruise with intact skin"
        Me.RCIntact.Description = "Contusion (bruise)+intact skin"
        Me.RCIntact.Extension = Nothing
        Me.RCIntact.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCIntact.HiddenExt = ""
        Me.RCIntact.LabelStatus = Nothing
        Me.RCIntact.Location = New System.Drawing.Point(7, 230)
        Me.RCIntact.Name = "RCIntact"
        Me.RCIntact.Priority = CType(2, Short)
        Me.RCIntact.RCtermID = "00qCm"
        Me.RCIntact.RCtermIDE = "000000"
        Me.RCIntact.ReadCode = "SE..."
        Me.RCIntact.SetToolTip = Nothing
        Me.RCIntact.Size = New System.Drawing.Size(221, 20)
        Me.RCIntact.StartDate = New Date(CType(0, Long))
        Me.RCIntact.TabIndex = 1
        Me.RCIntact.Value = CType(0, Short)
        Me.RCIntact.Visibility = True
        Me.RCIntact.vText = ""
        Me.RCIntact.vTextStatus = True
        '
        'RCCheek
        '
        Me.RCCheek.BackColor = System.Drawing.Color.Transparent
        Me.RCCheek.Caption = "Cheek"
        Me.RCCheek.Description = "Contusion, cheek"
        Me.RCCheek.Extension = Nothing
        Me.RCCheek.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCCheek.HiddenExt = ""
        Me.RCCheek.LabelStatus = Nothing
        Me.RCCheek.Location = New System.Drawing.Point(6, 22)
        Me.RCCheek.Name = "RCCheek"
        Me.RCCheek.Priority = CType(2, Short)
        Me.RCCheek.RCtermID = "00qCp"
        Me.RCCheek.RCtermIDE = "000000"
        Me.RCCheek.ReadCode = "SE01."
        Me.RCCheek.SetToolTip = Nothing
        Me.RCCheek.Size = New System.Drawing.Size(221, 20)
        Me.RCCheek.StartDate = New Date(CType(0, Long))
        Me.RCCheek.TabIndex = 0
        Me.RCCheek.Value = CType(0, Short)
        Me.RCCheek.Visibility = True
        Me.RCCheek.vText = ""
        Me.RCCheek.vTextStatus = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.RCMIFollowup)
        Me.GroupBox16.Controls.Add(Me.RCES)
        Me.GroupBox16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox16.Location = New System.Drawing.Point(15, 116)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(582, 70)
        Me.GroupBox16.TabIndex = 68
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Please indicate if the current consultation is being carried out as an enhanced s" & _
            "ervice claim or a follow up."
        '
        'RCMIFollowup
        '
        Me.RCMIFollowup.BackColor = System.Drawing.Color.Transparent
        Me.RCMIFollowup.Caption = "Minor injury - follow-up consultation "
        Me.RCMIFollowup.Description = "Follow up consultation - minor injury"
        Me.RCMIFollowup.Extension = Nothing
        Me.RCMIFollowup.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCMIFollowup.HiddenExt = ""
        Me.RCMIFollowup.LabelStatus = Nothing
        Me.RCMIFollowup.Location = New System.Drawing.Point(293, 34)
        Me.RCMIFollowup.Name = "RCMIFollowup"
        Me.RCMIFollowup.Priority = CType(2, Short)
        Me.RCMIFollowup.RCtermID = "YapRT"
        Me.RCMIFollowup.RCtermIDE = "000000"
        Me.RCMIFollowup.ReadCode = "9Na3."
        Me.RCMIFollowup.SetToolTip = Nothing
        Me.RCMIFollowup.Size = New System.Drawing.Size(268, 20)
        Me.RCMIFollowup.StartDate = New Date(CType(0, Long))
        Me.RCMIFollowup.TabIndex = 3
        Me.RCMIFollowup.Value = CType(0, Short)
        Me.RCMIFollowup.Visibility = True
        Me.RCMIFollowup.vText = ""
        Me.RCMIFollowup.vTextStatus = True
        '
        'RCES
        '
        Me.RCES.BackColor = System.Drawing.Color.Transparent
        Me.RCES.Caption = "Minor injury - Enhanced service claim"
        Me.RCES.Description = "Minor injury - enh serv comple"
        Me.RCES.Extension = Nothing
        Me.RCES.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCES.HiddenExt = ""
        Me.RCES.LabelStatus = Nothing
        Me.RCES.Location = New System.Drawing.Point(6, 34)
        Me.RCES.Name = "RCES"
        Me.RCES.Priority = CType(2, Short)
        Me.RCES.RCtermID = "YanON"
        Me.RCES.RCtermIDE = "000000"
        Me.RCES.ReadCode = "9kB0."
        Me.RCES.SetToolTip = Nothing
        Me.RCES.Size = New System.Drawing.Size(268, 20)
        Me.RCES.StartDate = New Date(CType(0, Long))
        Me.RCES.TabIndex = 2
        Me.RCES.Value = CType(0, Short)
        Me.RCES.Visibility = True
        Me.RCES.vText = ""
        Me.RCES.vTextStatus = True
        '
        'RCDefault
        '
        Me.RCDefault.BackColor = System.Drawing.Color.Transparent
        Me.RCDefault.Caption = "Default"
        Me.RCDefault.Description = Nothing
        Me.RCDefault.Extension = Nothing
        Me.RCDefault.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDefault.HiddenExt = ""
        Me.RCDefault.LabelStatus = Nothing
        Me.RCDefault.Location = New System.Drawing.Point(137, 53)
        Me.RCDefault.Name = "RCDefault"
        Me.RCDefault.Priority = CType(0, Short)
        Me.RCDefault.RCtermID = "000000"
        Me.RCDefault.RCtermIDE = "000000"
        Me.RCDefault.ReadCode = "9N4Z."
        Me.RCDefault.SetToolTip = Nothing
        Me.RCDefault.Size = New System.Drawing.Size(8, 8)
        Me.RCDefault.StartDate = New Date(CType(0, Long))
        Me.RCDefault.TabIndex = 69
        Me.RCDefault.Value = CType(0, Short)
        Me.RCDefault.Visibility = True
        Me.RCDefault.Visible = False
        Me.RCDefault.vText = ""
        Me.RCDefault.vTextStatus = False
        '
        'BtnHistory
        '
        Me.BtnHistory.Location = New System.Drawing.Point(209, 205)
        Me.BtnHistory.Name = "BtnHistory"
        Me.BtnHistory.Size = New System.Drawing.Size(196, 23)
        Me.BtnHistory.TabIndex = 70
        Me.BtnHistory.Text = "View all minor injury historical data"
        Me.BtnHistory.UseVisualStyleBackColor = True
        '
        'RCBandage
        '
        Me.RCBandage.BackColor = System.Drawing.Color.Transparent
        Me.RCBandage.Caption = "Bandaging"
        Me.RCBandage.Description = "Bandaging"
        Me.RCBandage.Extension = Nothing
        Me.RCBandage.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBandage.HiddenExt = ""
        Me.RCBandage.LabelStatus = Nothing
        Me.RCBandage.Location = New System.Drawing.Point(6, 23)
        Me.RCBandage.Name = "RCBandage"
        Me.RCBandage.Priority = CType(2, Short)
        Me.RCBandage.RCtermID = "00hpd"
        Me.RCBandage.RCtermIDE = "000000"
        Me.RCBandage.ReadCode = "8311."
        Me.RCBandage.SetToolTip = Nothing
        Me.RCBandage.Size = New System.Drawing.Size(268, 20)
        Me.RCBandage.StartDate = New Date(CType(0, Long))
        Me.RCBandage.TabIndex = 0
        Me.RCBandage.Value = CType(0, Short)
        Me.RCBandage.Visibility = True
        Me.RCBandage.vText = ""
        Me.RCBandage.vTextStatus = True
        '
        'RCDressChange
        '
        Me.RCDressChange.BackColor = System.Drawing.Color.Transparent
        Me.RCDressChange.Caption = "Change of dressing"
        Me.RCDressChange.Description = "Change of dressing"
        Me.RCDressChange.Extension = Nothing
        Me.RCDressChange.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDressChange.HiddenExt = ""
        Me.RCDressChange.LabelStatus = Nothing
        Me.RCDressChange.Location = New System.Drawing.Point(7, 101)
        Me.RCDressChange.Name = "RCDressChange"
        Me.RCDressChange.Priority = CType(2, Short)
        Me.RCDressChange.RCtermID = "00tzO"
        Me.RCDressChange.RCtermIDE = "000000"
        Me.RCDressChange.ReadCode = "81H5."
        Me.RCDressChange.SetToolTip = Nothing
        Me.RCDressChange.Size = New System.Drawing.Size(268, 20)
        Me.RCDressChange.StartDate = New Date(CType(0, Long))
        Me.RCDressChange.TabIndex = 1
        Me.RCDressChange.Value = CType(0, Short)
        Me.RCDressChange.Visibility = True
        Me.RCDressChange.vText = ""
        Me.RCDressChange.vTextStatus = True
        '
        'RCDressBurnt
        '
        Me.RCDressBurnt.BackColor = System.Drawing.Color.Transparent
        Me.RCDressBurnt.Caption = "Dressing of burnt skin"
        Me.RCDressBurnt.Description = "Dressing of burnt skin NEC"
        Me.RCDressBurnt.Extension = Nothing
        Me.RCDressBurnt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDressBurnt.HiddenExt = ""
        Me.RCDressBurnt.LabelStatus = Nothing
        Me.RCDressBurnt.Location = New System.Drawing.Point(7, 75)
        Me.RCDressBurnt.Name = "RCDressBurnt"
        Me.RCDressBurnt.Priority = CType(2, Short)
        Me.RCDressBurnt.RCtermID = "00gVQ"
        Me.RCDressBurnt.RCtermIDE = "000000"
        Me.RCDressBurnt.ReadCode = "7G2E1"
        Me.RCDressBurnt.SetToolTip = Nothing
        Me.RCDressBurnt.Size = New System.Drawing.Size(268, 20)
        Me.RCDressBurnt.StartDate = New Date(CType(0, Long))
        Me.RCDressBurnt.TabIndex = 2
        Me.RCDressBurnt.Value = CType(0, Short)
        Me.RCDressBurnt.Visibility = True
        Me.RCDressBurnt.vText = ""
        Me.RCDressBurnt.vTextStatus = True
        '
        'RCDressSkin
        '
        Me.RCDressSkin.BackColor = System.Drawing.Color.Transparent
        Me.RCDressSkin.Caption = "Dressing of skin or wound"
        Me.RCDressSkin.Description = "Dressing of skin or wound"
        Me.RCDressSkin.Extension = Nothing
        Me.RCDressSkin.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDressSkin.HiddenExt = ""
        Me.RCDressSkin.LabelStatus = Nothing
        Me.RCDressSkin.Location = New System.Drawing.Point(7, 49)
        Me.RCDressSkin.Name = "RCDressSkin"
        Me.RCDressSkin.Priority = CType(2, Short)
        Me.RCDressSkin.RCtermID = "00gVO"
        Me.RCDressSkin.RCtermIDE = "000000"
        Me.RCDressSkin.ReadCode = "7G2E."
        Me.RCDressSkin.SetToolTip = Nothing
        Me.RCDressSkin.Size = New System.Drawing.Size(268, 20)
        Me.RCDressSkin.StartDate = New Date(CType(0, Long))
        Me.RCDressSkin.TabIndex = 3
        Me.RCDressSkin.Value = CType(0, Short)
        Me.RCDressSkin.Visibility = True
        Me.RCDressSkin.vText = ""
        Me.RCDressSkin.vTextStatus = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.RCDressSkin)
        Me.GroupBox13.Controls.Add(Me.RCDressBurnt)
        Me.GroupBox13.Controls.Add(Me.RCDressChange)
        Me.GroupBox13.Controls.Add(Me.RCBandage)
        Me.GroupBox13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox13.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(580, 138)
        Me.GroupBox13.TabIndex = 60
        Me.GroupBox13.TabStop = False
        '
        'FrmMinorInjury
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(831, 653)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "FrmMinorInjury"
        Me.Text = "Minor Injury"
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
        CType(Me.HistGridX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
