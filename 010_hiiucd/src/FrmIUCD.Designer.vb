<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmIUCD
    Inherits EscroDC.FrmBlank

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Histgrid = New System.Windows.Forms.DataGridView
        Me.StartDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Comments = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HistGridX = New System.Windows.Forms.DataGridView
        Me.image = New System.Windows.Forms.DataGridViewImageColumn
        Me.two = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.three = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.four = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LblIndication = New System.Windows.Forms.Label
        Me.RCIndication = New EscroDC.RCvalue
        Me.RCIUCDContra = New EscroDC.RCvalue
        Me.RCMenorrhagia = New EscroDC.RCvalue
        Me.RCPCContra = New EscroDC.RCvalue
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RCCounselling = New EscroDC.RCvalue
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.LblScreening = New System.Windows.Forms.Label
        Me.RCScreening = New EscroDC.RCvalue
        Me.RCNotIndicated = New EscroDC.RCvalue
        Me.RCDeclined = New EscroDC.RCvalue
        Me.RCTestDone = New EscroDC.RCvalue
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.RCNegative = New EscroDC.RCvalue
        Me.RCPositive = New EscroDC.RCvalue
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.RCNotPreg = New EscroDC.RCvalue
        Me.LblFitting = New System.Windows.Forms.Label
        Me.RCFitting = New EscroDC.RCvalue
        Me.Label3 = New System.Windows.Forms.Label
        Me.CmboOther = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TxtBatch = New System.Windows.Forms.TextBox
        Me.TxtType = New System.Windows.Forms.TextBox
        Me.RCES = New EscroDC.RCvalue
        Me.RCCondom = New EscroDC.RCvalue
        Me.RCReFitted = New EscroDC.RCvalue
        Me.RCFitted = New EscroDC.RCvalue
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.RCAnnualCheck = New EscroDC.RCvalue
        Me.RCWkCheck = New EscroDC.RCvalue
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.RcCProblems = New EscroDC.RcCombo
        Me.Label4 = New System.Windows.Forms.Label
        Me.RCProb = New EscroDC.RCvalue
        Me.RCNoProb = New EscroDC.RCvalue
        Me.RCDefaulted = New EscroDC.RCvalue
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.RcCRemoval = New EscroDC.RcCombo
        Me.Label5 = New System.Windows.Forms.Label
        Me.RCRemoval = New EscroDC.RCvalue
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
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.SuspendLayout()
        '
        'TreeView1
        '
        Me.TreeView1.LineColor = System.Drawing.Color.Black
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Histgrid)
        Me.TabPage1.Controls.Add(Me.HistGridX)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.SetChildIndex(Me.LblDefault, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.Label21, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.Label8, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.HistGridX, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.Histgrid, 0)
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox9)
        Me.TabPage3.Controls.Add(Me.GroupBox8)
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        Me.TabPage3.Text = "Checking and Removal"
        Me.TabPage3.Controls.SetChildIndex(Me.GroupBox6, 0)
        Me.TabPage3.Controls.SetChildIndex(Me.GroupBox7, 0)
        Me.TabPage3.Controls.SetChildIndex(Me.GroupBox8, 0)
        Me.TabPage3.Controls.SetChildIndex(Me.GroupBox9, 0)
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
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Histgrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.Histgrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Histgrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StartDate, Me.Description, Me.Comments})
        Me.Histgrid.Location = New System.Drawing.Point(16, 213)
        Me.Histgrid.Name = "Histgrid"
        Me.Histgrid.ReadOnly = True
        Me.Histgrid.RowTemplate.Height = 18
        Me.Histgrid.ShowEditingIcon = False
        Me.Histgrid.Size = New System.Drawing.Size(584, 254)
        Me.Histgrid.TabIndex = 82
        '
        'StartDate
        '
        DataGridViewCellStyle14.Format = "d"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.StartDate.DefaultCellStyle = DataGridViewCellStyle14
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
        Me.HistGridX.TabIndex = 79
        '
        'image
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle15.NullValue = "System.Drawing.Bitmap"
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.image.DefaultCellStyle = DataGridViewCellStyle15
        Me.image.FillWeight = 75.0!
        Me.image.HeaderText = ""
        Me.image.Image = Global.hi_iucd.My.Resources.Resources._14x14__2_
        Me.image.Name = "image"
        Me.image.ReadOnly = True
        Me.image.Width = 20
        '
        'two
        '
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.two.DefaultCellStyle = DataGridViewCellStyle16
        Me.two.HeaderText = "Data"
        Me.two.Name = "two"
        Me.two.ReadOnly = True
        Me.two.Width = 180
        '
        'three
        '
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.three.DefaultCellStyle = DataGridViewCellStyle17
        Me.three.HeaderText = "Date"
        Me.three.Name = "three"
        Me.three.ReadOnly = True
        Me.three.Width = 70
        '
        'four
        '
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.four.DefaultCellStyle = DataGridViewCellStyle18
        Me.four.HeaderText = "Comments"
        Me.four.Name = "four"
        Me.four.ReadOnly = True
        Me.four.Width = 600
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 196)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 14)
        Me.Label8.TabIndex = 81
        Me.Label8.Text = "All IUCD data:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(16, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(126, 14)
        Me.Label21.TabIndex = 80
        Me.Label21.Text = "Payment related data:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LblIndication)
        Me.GroupBox1.Controls.Add(Me.RCIndication)
        Me.GroupBox1.Controls.Add(Me.RCIUCDContra)
        Me.GroupBox1.Controls.Add(Me.RCMenorrhagia)
        Me.GroupBox1.Controls.Add(Me.RCPCContra)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(582, 68)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'LblIndication
        '
        Me.LblIndication.AutoSize = True
        Me.LblIndication.Location = New System.Drawing.Point(23, 14)
        Me.LblIndication.Name = "LblIndication"
        Me.LblIndication.Size = New System.Drawing.Size(78, 14)
        Me.LblIndication.TabIndex = 13
        Me.LblIndication.Text = "IUCD Indication"
        '
        'RCIndication
        '
        Me.RCIndication.BackColor = System.Drawing.Color.Transparent
        Me.RCIndication.Caption = "IUCD indication"
        Me.RCIndication.Description = Nothing
        Me.RCIndication.EpisodeType = Nothing
        Me.RCIndication.EpisodeTypeFlag = False
        Me.RCIndication.Extension = Nothing
        Me.RCIndication.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCIndication.HiddenExt = ""
        Me.RCIndication.LabelStatus = Nothing
        Me.RCIndication.Location = New System.Drawing.Point(6, 11)
        Me.RCIndication.Name = "RCIndication"
        Me.RCIndication.Priority = CType(0, Short)
        Me.RCIndication.QualifierType = Nothing
        Me.RCIndication.QualifierValue = Nothing
        Me.RCIndication.RCtermID = "000000"
        Me.RCIndication.RCtermIDE = "000000"
        Me.RCIndication.ReadCode = "9N4Z."
        Me.RCIndication.SetToolTip = Nothing
        Me.RCIndication.Size = New System.Drawing.Size(57, 20)
        Me.RCIndication.StartDate = New Date(CType(0, Long))
        Me.RCIndication.TabIndex = 12
        Me.RCIndication.Units = Nothing
        Me.RCIndication.Value = CType(0, Short)
        Me.RCIndication.Visibility = True
        Me.RCIndication.Visible = False
        Me.RCIndication.vText = ""
        Me.RCIndication.vTextStatus = True
        '
        'RCIUCDContra
        '
        Me.RCIUCDContra.BackColor = System.Drawing.Color.Transparent
        Me.RCIUCDContra.Caption = "IUCD contraception"
        Me.RCIUCDContra.Description = "IUCD contraception"
        Me.RCIUCDContra.EpisodeType = Nothing
        Me.RCIUCDContra.EpisodeTypeFlag = False
        Me.RCIUCDContra.Extension = Nothing
        Me.RCIUCDContra.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCIUCDContra.HiddenExt = ""
        Me.RCIUCDContra.LabelStatus = Nothing
        Me.RCIUCDContra.Location = New System.Drawing.Point(188, 38)
        Me.RCIUCDContra.Name = "RCIUCDContra"
        Me.RCIUCDContra.Priority = CType(2, Short)
        Me.RCIUCDContra.QualifierType = Nothing
        Me.RCIUCDContra.QualifierValue = Nothing
        Me.RCIUCDContra.RCtermID = "12eHt"
        Me.RCIUCDContra.RCtermIDE = "000000"
        Me.RCIUCDContra.ReadCode = "615.."
        Me.RCIUCDContra.SetToolTip = Nothing
        Me.RCIUCDContra.Size = New System.Drawing.Size(155, 20)
        Me.RCIUCDContra.StartDate = New Date(CType(0, Long))
        Me.RCIUCDContra.TabIndex = 2
        Me.RCIUCDContra.Units = Nothing
        Me.RCIUCDContra.Value = CType(0, Short)
        Me.RCIUCDContra.Visibility = True
        Me.RCIUCDContra.vText = ""
        Me.RCIUCDContra.vTextStatus = True
        '
        'RCMenorrhagia
        '
        Me.RCMenorrhagia.BackColor = System.Drawing.Color.Transparent
        Me.RCMenorrhagia.Caption = "Menorrhagia"
        Me.RCMenorrhagia.Description = "Menorrhagia"
        Me.RCMenorrhagia.EpisodeType = Nothing
        Me.RCMenorrhagia.EpisodeTypeFlag = False
        Me.RCMenorrhagia.Extension = Nothing
        Me.RCMenorrhagia.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCMenorrhagia.HiddenExt = ""
        Me.RCMenorrhagia.LabelStatus = Nothing
        Me.RCMenorrhagia.Location = New System.Drawing.Point(6, 38)
        Me.RCMenorrhagia.Name = "RCMenorrhagia"
        Me.RCMenorrhagia.Priority = CType(2, Short)
        Me.RCMenorrhagia.QualifierType = Nothing
        Me.RCMenorrhagia.QualifierValue = Nothing
        Me.RCMenorrhagia.RCtermID = "00mZf"
        Me.RCMenorrhagia.RCtermIDE = "000000"
        Me.RCMenorrhagia.ReadCode = "K5920"
        Me.RCMenorrhagia.SetToolTip = Nothing
        Me.RCMenorrhagia.Size = New System.Drawing.Size(150, 20)
        Me.RCMenorrhagia.StartDate = New Date(CType(0, Long))
        Me.RCMenorrhagia.TabIndex = 1
        Me.RCMenorrhagia.Units = Nothing
        Me.RCMenorrhagia.Value = CType(0, Short)
        Me.RCMenorrhagia.Visibility = True
        Me.RCMenorrhagia.vText = ""
        Me.RCMenorrhagia.vTextStatus = True
        '
        'RCPCContra
        '
        Me.RCPCContra.BackColor = System.Drawing.Color.Transparent
        Me.RCPCContra.Caption = "Post-coital contraception"
        Me.RCPCContra.Description = "Post-coital contraception"
        Me.RCPCContra.EpisodeType = Nothing
        Me.RCPCContra.EpisodeTypeFlag = False
        Me.RCPCContra.Extension = Nothing
        Me.RCPCContra.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPCContra.HiddenExt = ""
        Me.RCPCContra.LabelStatus = Nothing
        Me.RCPCContra.Location = New System.Drawing.Point(381, 38)
        Me.RCPCContra.Name = "RCPCContra"
        Me.RCPCContra.Priority = CType(2, Short)
        Me.RCPCContra.QualifierType = Nothing
        Me.RCPCContra.QualifierValue = Nothing
        Me.RCPCContra.RCtermID = "00eIV"
        Me.RCPCContra.RCtermIDE = "000000"
        Me.RCPCContra.ReadCode = "61A.."
        Me.RCPCContra.SetToolTip = Nothing
        Me.RCPCContra.Size = New System.Drawing.Size(179, 20)
        Me.RCPCContra.StartDate = New Date(CType(0, Long))
        Me.RCPCContra.TabIndex = 0
        Me.RCPCContra.Units = Nothing
        Me.RCPCContra.Value = CType(0, Short)
        Me.RCPCContra.Visibility = True
        Me.RCPCContra.vText = ""
        Me.RCPCContra.vTextStatus = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RCCounselling)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(16, 96)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(582, 56)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Counselling"
        '
        'RCCounselling
        '
        Me.RCCounselling.BackColor = System.Drawing.Color.Transparent
        Me.RCCounselling.Caption = "IUCD counselling"
        Me.RCCounselling.Description = "Advice about treatment given"
        Me.RCCounselling.EpisodeType = Nothing
        Me.RCCounselling.EpisodeTypeFlag = False
        Me.RCCounselling.Extension = Nothing
        Me.RCCounselling.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCCounselling.HiddenExt = ""
        Me.RCCounselling.LabelStatus = Nothing
        Me.RCCounselling.Location = New System.Drawing.Point(6, 24)
        Me.RCCounselling.Name = "RCCounselling"
        Me.RCCounselling.Priority = CType(2, Short)
        Me.RCCounselling.QualifierType = Nothing
        Me.RCCounselling.QualifierValue = Nothing
        Me.RCCounselling.RCtermID = "00eez"
        Me.RCCounselling.RCtermIDE = "000000"
        Me.RCCounselling.ReadCode = "677B."
        Me.RCCounselling.SetToolTip = Nothing
        Me.RCCounselling.Size = New System.Drawing.Size(150, 20)
        Me.RCCounselling.StartDate = New Date(CType(0, Long))
        Me.RCCounselling.TabIndex = 0
        Me.RCCounselling.Units = Nothing
        Me.RCCounselling.Value = CType(0, Short)
        Me.RCCounselling.Visibility = True
        Me.RCCounselling.vText = ""
        Me.RCCounselling.vTextStatus = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LblScreening)
        Me.GroupBox3.Controls.Add(Me.RCScreening)
        Me.GroupBox3.Controls.Add(Me.RCNotIndicated)
        Me.GroupBox3.Controls.Add(Me.RCDeclined)
        Me.GroupBox3.Controls.Add(Me.RCTestDone)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(16, 164)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(582, 73)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        '
        'LblScreening
        '
        Me.LblScreening.AutoSize = True
        Me.LblScreening.Location = New System.Drawing.Point(23, 14)
        Me.LblScreening.Name = "LblScreening"
        Me.LblScreening.Size = New System.Drawing.Size(108, 14)
        Me.LblScreening.TabIndex = 13
        Me.LblScreening.Text = "Chlamydia Screening"
        '
        'RCScreening
        '
        Me.RCScreening.BackColor = System.Drawing.Color.Transparent
        Me.RCScreening.Caption = "Chlamydia screening"
        Me.RCScreening.Description = Nothing
        Me.RCScreening.EpisodeType = Nothing
        Me.RCScreening.EpisodeTypeFlag = False
        Me.RCScreening.Extension = Nothing
        Me.RCScreening.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCScreening.HiddenExt = ""
        Me.RCScreening.LabelStatus = Nothing
        Me.RCScreening.Location = New System.Drawing.Point(6, 11)
        Me.RCScreening.Name = "RCScreening"
        Me.RCScreening.Priority = CType(0, Short)
        Me.RCScreening.QualifierType = Nothing
        Me.RCScreening.QualifierValue = Nothing
        Me.RCScreening.RCtermID = "000000"
        Me.RCScreening.RCtermIDE = "000000"
        Me.RCScreening.ReadCode = "9N4Z."
        Me.RCScreening.SetToolTip = Nothing
        Me.RCScreening.Size = New System.Drawing.Size(57, 20)
        Me.RCScreening.StartDate = New Date(CType(0, Long))
        Me.RCScreening.TabIndex = 12
        Me.RCScreening.Units = Nothing
        Me.RCScreening.Value = CType(0, Short)
        Me.RCScreening.Visibility = True
        Me.RCScreening.Visible = False
        Me.RCScreening.vText = ""
        Me.RCScreening.vTextStatus = True
        '
        'RCNotIndicated
        '
        Me.RCNotIndicated.BackColor = System.Drawing.Color.Transparent
        Me.RCNotIndicated.Caption = "Screening not indicated"
        Me.RCNotIndicated.Description = "Screening not indicated"
        Me.RCNotIndicated.EpisodeType = Nothing
        Me.RCNotIndicated.EpisodeTypeFlag = False
        Me.RCNotIndicated.Extension = Nothing
        Me.RCNotIndicated.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCNotIndicated.HiddenExt = ""
        Me.RCNotIndicated.LabelStatus = Nothing
        Me.RCNotIndicated.Location = New System.Drawing.Point(381, 39)
        Me.RCNotIndicated.Name = "RCNotIndicated"
        Me.RCNotIndicated.Priority = CType(2, Short)
        Me.RCNotIndicated.QualifierType = Nothing
        Me.RCNotIndicated.QualifierValue = Nothing
        Me.RCNotIndicated.RCtermID = "Yasgk"
        Me.RCNotIndicated.RCtermIDE = "000000"
        Me.RCNotIndicated.ReadCode = "8I6h."
        Me.RCNotIndicated.SetToolTip = Nothing
        Me.RCNotIndicated.Size = New System.Drawing.Size(179, 20)
        Me.RCNotIndicated.StartDate = New Date(CType(0, Long))
        Me.RCNotIndicated.TabIndex = 2
        Me.RCNotIndicated.Units = Nothing
        Me.RCNotIndicated.Value = CType(0, Short)
        Me.RCNotIndicated.Visibility = True
        Me.RCNotIndicated.vText = ""
        Me.RCNotIndicated.vTextStatus = True
        '
        'RCDeclined
        '
        Me.RCDeclined.BackColor = System.Drawing.Color.Transparent
        Me.RCDeclined.Caption = "Screening declined"
        Me.RCDeclined.Description = "Chlamydia screening declined"
        Me.RCDeclined.EpisodeType = Nothing
        Me.RCDeclined.EpisodeTypeFlag = False
        Me.RCDeclined.Extension = Nothing
        Me.RCDeclined.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDeclined.HiddenExt = ""
        Me.RCDeclined.LabelStatus = Nothing
        Me.RCDeclined.Location = New System.Drawing.Point(188, 39)
        Me.RCDeclined.Name = "RCDeclined"
        Me.RCDeclined.Priority = CType(2, Short)
        Me.RCDeclined.QualifierType = Nothing
        Me.RCDeclined.QualifierValue = Nothing
        Me.RCDeclined.RCtermID = "YamhZ"
        Me.RCDeclined.RCtermIDE = "000000"
        Me.RCDeclined.ReadCode = "8I3T."
        Me.RCDeclined.SetToolTip = Nothing
        Me.RCDeclined.Size = New System.Drawing.Size(161, 20)
        Me.RCDeclined.StartDate = New Date(CType(0, Long))
        Me.RCDeclined.TabIndex = 1
        Me.RCDeclined.Units = Nothing
        Me.RCDeclined.Value = CType(0, Short)
        Me.RCDeclined.Visibility = True
        Me.RCDeclined.vText = ""
        Me.RCDeclined.vTextStatus = True
        '
        'RCTestDone
        '
        Me.RCTestDone.BackColor = System.Drawing.Color.Transparent
        Me.RCTestDone.Caption = "Screening done"
        Me.RCTestDone.Description = "Chlamydia antigen test"
        Me.RCTestDone.EpisodeType = Nothing
        Me.RCTestDone.EpisodeTypeFlag = False
        Me.RCTestDone.Extension = Nothing
        Me.RCTestDone.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCTestDone.HiddenExt = ""
        Me.RCTestDone.LabelStatus = Nothing
        Me.RCTestDone.Location = New System.Drawing.Point(6, 39)
        Me.RCTestDone.Name = "RCTestDone"
        Me.RCTestDone.Priority = CType(2, Short)
        Me.RCTestDone.QualifierType = Nothing
        Me.RCTestDone.QualifierValue = Nothing
        Me.RCTestDone.RCtermID = "00tkv"
        Me.RCTestDone.RCtermIDE = "000000"
        Me.RCTestDone.ReadCode = "43U.."
        Me.RCTestDone.SetToolTip = Nothing
        Me.RCTestDone.Size = New System.Drawing.Size(150, 20)
        Me.RCTestDone.StartDate = New Date(CType(0, Long))
        Me.RCTestDone.TabIndex = 0
        Me.RCTestDone.Units = Nothing
        Me.RCTestDone.Value = CType(0, Short)
        Me.RCTestDone.Visibility = True
        Me.RCTestDone.vText = ""
        Me.RCTestDone.vTextStatus = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RCNegative)
        Me.GroupBox4.Controls.Add(Me.RCPositive)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(16, 249)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(582, 56)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Chlamydia Results"
        '
        'RCNegative
        '
        Me.RCNegative.BackColor = System.Drawing.Color.Transparent
        Me.RCNegative.Caption = "Chlamydia test negative"
        Me.RCNegative.Description = "Chlamydia test negative"
        Me.RCNegative.EpisodeType = Nothing
        Me.RCNegative.EpisodeTypeFlag = False
        Me.RCNegative.Extension = Nothing
        Me.RCNegative.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCNegative.HiddenExt = ""
        Me.RCNegative.LabelStatus = Nothing
        Me.RCNegative.Location = New System.Drawing.Point(374, 24)
        Me.RCNegative.Name = "RCNegative"
        Me.RCNegative.Priority = CType(2, Short)
        Me.RCNegative.QualifierType = Nothing
        Me.RCNegative.QualifierValue = Nothing
        Me.RCNegative.RCtermID = "YaoPQ"
        Me.RCNegative.RCtermIDE = "000000"
        Me.RCNegative.ReadCode = "43U6."
        Me.RCNegative.SetToolTip = Nothing
        Me.RCNegative.Size = New System.Drawing.Size(186, 20)
        Me.RCNegative.StartDate = New Date(CType(0, Long))
        Me.RCNegative.TabIndex = 1
        Me.RCNegative.Units = Nothing
        Me.RCNegative.Value = CType(0, Short)
        Me.RCNegative.Visibility = True
        Me.RCNegative.vText = ""
        Me.RCNegative.vTextStatus = True
        '
        'RCPositive
        '
        Me.RCPositive.BackColor = System.Drawing.Color.Transparent
        Me.RCPositive.Caption = "Chlamydia test positive"
        Me.RCPositive.Description = "Chlamydia test positive"
        Me.RCPositive.EpisodeType = Nothing
        Me.RCPositive.EpisodeTypeFlag = False
        Me.RCPositive.Extension = Nothing
        Me.RCPositive.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPositive.HiddenExt = ""
        Me.RCPositive.LabelStatus = Nothing
        Me.RCPositive.Location = New System.Drawing.Point(6, 24)
        Me.RCPositive.Name = "RCPositive"
        Me.RCPositive.Priority = CType(2, Short)
        Me.RCPositive.QualifierType = Nothing
        Me.RCPositive.QualifierValue = Nothing
        Me.RCPositive.RCtermID = "YaoPR"
        Me.RCPositive.RCtermIDE = "000000"
        Me.RCPositive.ReadCode = "43U8."
        Me.RCPositive.SetToolTip = Nothing
        Me.RCPositive.Size = New System.Drawing.Size(186, 20)
        Me.RCPositive.StartDate = New Date(CType(0, Long))
        Me.RCPositive.TabIndex = 0
        Me.RCPositive.Units = Nothing
        Me.RCPositive.Value = CType(0, Short)
        Me.RCPositive.Visibility = True
        Me.RCPositive.vText = ""
        Me.RCPositive.vTextStatus = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RCNotPreg)
        Me.GroupBox5.Controls.Add(Me.LblFitting)
        Me.GroupBox5.Controls.Add(Me.RCFitting)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.CmboOther)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.TxtBatch)
        Me.GroupBox5.Controls.Add(Me.TxtType)
        Me.GroupBox5.Controls.Add(Me.RCES)
        Me.GroupBox5.Controls.Add(Me.RCCondom)
        Me.GroupBox5.Controls.Add(Me.RCReFitted)
        Me.GroupBox5.Controls.Add(Me.RCFitted)
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(16, 317)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(582, 145)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        '
        'RCNotPreg
        '
        Me.RCNotPreg.BackColor = System.Drawing.Color.Transparent
        Me.RCNotPreg.Caption = "Not pregnant"
        Me.RCNotPreg.Description = "Not pregnant"
        Me.RCNotPreg.EpisodeType = Nothing
        Me.RCNotPreg.EpisodeTypeFlag = False
        Me.RCNotPreg.Extension = Nothing
        Me.RCNotPreg.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCNotPreg.HiddenExt = ""
        Me.RCNotPreg.LabelStatus = Nothing
        Me.RCNotPreg.Location = New System.Drawing.Point(6, 117)
        Me.RCNotPreg.Name = "RCNotPreg"
        Me.RCNotPreg.Priority = CType(2, Short)
        Me.RCNotPreg.QualifierType = Nothing
        Me.RCNotPreg.QualifierValue = Nothing
        Me.RCNotPreg.RCtermID = "YasaC"
        Me.RCNotPreg.RCtermIDE = "Y7EF2"
        Me.RCNotPreg.ReadCode = "27C.."
        Me.RCNotPreg.SetToolTip = Nothing
        Me.RCNotPreg.Size = New System.Drawing.Size(150, 20)
        Me.RCNotPreg.StartDate = New Date(CType(0, Long))
        Me.RCNotPreg.TabIndex = 12
        Me.RCNotPreg.Units = Nothing
        Me.RCNotPreg.Value = CType(0, Short)
        Me.RCNotPreg.Visibility = True
        Me.RCNotPreg.vText = ""
        Me.RCNotPreg.vTextStatus = True
        '
        'LblFitting
        '
        Me.LblFitting.AutoSize = True
        Me.LblFitting.Location = New System.Drawing.Point(23, 14)
        Me.LblFitting.Name = "LblFitting"
        Me.LblFitting.Size = New System.Drawing.Size(116, 14)
        Me.LblFitting.TabIndex = 11
        Me.LblFitting.Text = "IUCD Fitted or Re-fitted"
        '
        'RCFitting
        '
        Me.RCFitting.BackColor = System.Drawing.Color.Transparent
        Me.RCFitting.Caption = "IUCD fitting"
        Me.RCFitting.Description = Nothing
        Me.RCFitting.EpisodeType = Nothing
        Me.RCFitting.EpisodeTypeFlag = False
        Me.RCFitting.Extension = Nothing
        Me.RCFitting.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFitting.HiddenExt = ""
        Me.RCFitting.LabelStatus = Nothing
        Me.RCFitting.Location = New System.Drawing.Point(6, 11)
        Me.RCFitting.Name = "RCFitting"
        Me.RCFitting.Priority = CType(0, Short)
        Me.RCFitting.QualifierType = Nothing
        Me.RCFitting.QualifierValue = Nothing
        Me.RCFitting.RCtermID = "000000"
        Me.RCFitting.RCtermIDE = "000000"
        Me.RCFitting.ReadCode = "9N4Z."
        Me.RCFitting.SetToolTip = Nothing
        Me.RCFitting.Size = New System.Drawing.Size(57, 20)
        Me.RCFitting.StartDate = New Date(CType(0, Long))
        Me.RCFitting.TabIndex = 10
        Me.RCFitting.Units = Nothing
        Me.RCFitting.Value = CType(0, Short)
        Me.RCFitting.Visibility = True
        Me.RCFitting.Visible = False
        Me.RCFitting.vText = ""
        Me.RCFitting.vTextStatus = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(315, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(201, 14)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "If iftted by other provider, choose below"
        '
        'CmboOther
        '
        Me.CmboOther.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmboOther.FormattingEnabled = True
        Me.CmboOther.Items.AddRange(New Object() {"", "Family Planning", "Elrino", "Other Practice", "Outside Area"})
        Me.CmboOther.Location = New System.Drawing.Point(315, 60)
        Me.CmboOther.Name = "CmboOther"
        Me.CmboOther.Size = New System.Drawing.Size(201, 22)
        Me.CmboOther.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(243, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 14)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Batch"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(170, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 14)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Type"
        '
        'TxtBatch
        '
        Me.TxtBatch.Location = New System.Drawing.Point(243, 62)
        Me.TxtBatch.Name = "TxtBatch"
        Me.TxtBatch.Size = New System.Drawing.Size(66, 20)
        Me.TxtBatch.TabIndex = 5
        '
        'TxtType
        '
        Me.TxtType.Location = New System.Drawing.Point(171, 62)
        Me.TxtType.Name = "TxtType"
        Me.TxtType.Size = New System.Drawing.Size(66, 20)
        Me.TxtType.TabIndex = 4
        '
        'RCES
        '
        Me.RCES.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.RCES.BackColor = System.Drawing.Color.Transparent
        Me.RCES.Caption = "IUCD fitting - enhanced service claim"
        Me.RCES.Description = "IUCD fitting - enhanced service complete"
        Me.RCES.EpisodeType = Nothing
        Me.RCES.EpisodeTypeFlag = False
        Me.RCES.Extension = Nothing
        Me.RCES.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCES.HiddenExt = ""
        Me.RCES.LabelStatus = Nothing
        Me.RCES.Location = New System.Drawing.Point(6, 91)
        Me.RCES.Name = "RCES"
        Me.RCES.Priority = CType(2, Short)
        Me.RCES.QualifierType = Nothing
        Me.RCES.QualifierValue = Nothing
        Me.RCES.RCtermID = "YanOf"
        Me.RCES.RCtermIDE = "000000"
        Me.RCES.ReadCode = "9kA0."
        Me.RCES.SetToolTip = Nothing
        Me.RCES.Size = New System.Drawing.Size(236, 20)
        Me.RCES.StartDate = New Date(CType(0, Long))
        Me.RCES.TabIndex = 3
        Me.RCES.Units = Nothing
        Me.RCES.Value = CType(0, Short)
        Me.RCES.Visibility = True
        Me.RCES.vText = ""
        Me.RCES.vTextStatus = True
        '
        'RCCondom
        '
        Me.RCCondom.BackColor = System.Drawing.Color.Transparent
        Me.RCCondom.Caption = "Condom provision"
        Me.RCCondom.Description = "Penile sheath provision"
        Me.RCCondom.EpisodeType = Nothing
        Me.RCCondom.EpisodeTypeFlag = False
        Me.RCCondom.Extension = Nothing
        Me.RCCondom.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCCondom.HiddenExt = ""
        Me.RCCondom.LabelStatus = Nothing
        Me.RCCondom.Location = New System.Drawing.Point(173, 117)
        Me.RCCondom.Name = "RCCondom"
        Me.RCCondom.Priority = CType(2, Short)
        Me.RCCondom.QualifierType = Nothing
        Me.RCCondom.QualifierValue = Nothing
        Me.RCCondom.RCtermID = "00i0i"
        Me.RCCondom.RCtermIDE = "000000"
        Me.RCCondom.ReadCode = "8D75."
        Me.RCCondom.SetToolTip = Nothing
        Me.RCCondom.Size = New System.Drawing.Size(150, 20)
        Me.RCCondom.StartDate = New Date(CType(0, Long))
        Me.RCCondom.TabIndex = 2
        Me.RCCondom.Units = Nothing
        Me.RCCondom.Value = CType(0, Short)
        Me.RCCondom.Visibility = True
        Me.RCCondom.vText = ""
        Me.RCCondom.vTextStatus = True
        '
        'RCReFitted
        '
        Me.RCReFitted.BackColor = System.Drawing.Color.Transparent
        Me.RCReFitted.Caption = "IUCD re-fitted"
        Me.RCReFitted.Description = "IUCD re-fitted"
        Me.RCReFitted.EpisodeType = Nothing
        Me.RCReFitted.EpisodeTypeFlag = False
        Me.RCReFitted.Extension = Nothing
        Me.RCReFitted.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCReFitted.HiddenExt = ""
        Me.RCReFitted.LabelStatus = Nothing
        Me.RCReFitted.Location = New System.Drawing.Point(6, 65)
        Me.RCReFitted.Name = "RCReFitted"
        Me.RCReFitted.Priority = CType(2, Short)
        Me.RCReFitted.QualifierType = Nothing
        Me.RCReFitted.QualifierValue = Nothing
        Me.RCReFitted.RCtermID = "00eHw"
        Me.RCReFitted.RCtermIDE = "000000"
        Me.RCReFitted.ReadCode = "6153."
        Me.RCReFitted.SetToolTip = Nothing
        Me.RCReFitted.Size = New System.Drawing.Size(150, 20)
        Me.RCReFitted.StartDate = New Date(CType(0, Long))
        Me.RCReFitted.TabIndex = 1
        Me.RCReFitted.Units = Nothing
        Me.RCReFitted.Value = CType(0, Short)
        Me.RCReFitted.Visibility = True
        Me.RCReFitted.vText = ""
        Me.RCReFitted.vTextStatus = True
        '
        'RCFitted
        '
        Me.RCFitted.BackColor = System.Drawing.Color.Transparent
        Me.RCFitted.Caption = "IUCD fitted"
        Me.RCFitted.Description = "IUCD fitted"
        Me.RCFitted.EpisodeType = Nothing
        Me.RCFitted.EpisodeTypeFlag = False
        Me.RCFitted.Extension = Nothing
        Me.RCFitted.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFitted.HiddenExt = ""
        Me.RCFitted.LabelStatus = Nothing
        Me.RCFitted.Location = New System.Drawing.Point(6, 39)
        Me.RCFitted.Name = "RCFitted"
        Me.RCFitted.Priority = CType(2, Short)
        Me.RCFitted.QualifierType = Nothing
        Me.RCFitted.QualifierValue = Nothing
        Me.RCFitted.RCtermID = "00eHu"
        Me.RCFitted.RCtermIDE = "000000"
        Me.RCFitted.ReadCode = "6151."
        Me.RCFitted.SetToolTip = Nothing
        Me.RCFitted.Size = New System.Drawing.Size(150, 20)
        Me.RCFitted.StartDate = New Date(CType(0, Long))
        Me.RCFitted.TabIndex = 0
        Me.RCFitted.Units = Nothing
        Me.RCFitted.Value = CType(0, Short)
        Me.RCFitted.Visibility = True
        Me.RCFitted.vText = ""
        Me.RCFitted.vTextStatus = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RCAnnualCheck)
        Me.GroupBox7.Controls.Add(Me.RCWkCheck)
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox7.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(582, 56)
        Me.GroupBox7.TabIndex = 56
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Checks"
        '
        'RCAnnualCheck
        '
        Me.RCAnnualCheck.BackColor = System.Drawing.Color.Transparent
        Me.RCAnnualCheck.Caption = "IUCD annual check"
        Me.RCAnnualCheck.Description = "IUCD check"
        Me.RCAnnualCheck.EpisodeType = Nothing
        Me.RCAnnualCheck.EpisodeTypeFlag = False
        Me.RCAnnualCheck.Extension = Nothing
        Me.RCAnnualCheck.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCAnnualCheck.HiddenExt = ""
        Me.RCAnnualCheck.LabelStatus = Nothing
        Me.RCAnnualCheck.Location = New System.Drawing.Point(374, 24)
        Me.RCAnnualCheck.Name = "RCAnnualCheck"
        Me.RCAnnualCheck.Priority = CType(2, Short)
        Me.RCAnnualCheck.QualifierType = Nothing
        Me.RCAnnualCheck.QualifierValue = Nothing
        Me.RCAnnualCheck.RCtermID = "00eI8"
        Me.RCAnnualCheck.RCtermIDE = "000000"
        Me.RCAnnualCheck.ReadCode = "615F."
        Me.RCAnnualCheck.SetToolTip = Nothing
        Me.RCAnnualCheck.Size = New System.Drawing.Size(186, 20)
        Me.RCAnnualCheck.StartDate = New Date(CType(0, Long))
        Me.RCAnnualCheck.TabIndex = 1
        Me.RCAnnualCheck.Units = Nothing
        Me.RCAnnualCheck.Value = CType(0, Short)
        Me.RCAnnualCheck.Visibility = True
        Me.RCAnnualCheck.vText = ""
        Me.RCAnnualCheck.vTextStatus = True
        '
        'RCWkCheck
        '
        Me.RCWkCheck.BackColor = System.Drawing.Color.Transparent
        Me.RCWkCheck.Caption = "IUCD 6 week check"
        Me.RCWkCheck.Description = "IUCD 6 week check"
        Me.RCWkCheck.EpisodeType = Nothing
        Me.RCWkCheck.EpisodeTypeFlag = False
        Me.RCWkCheck.Extension = Nothing
        Me.RCWkCheck.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCWkCheck.HiddenExt = ""
        Me.RCWkCheck.LabelStatus = Nothing
        Me.RCWkCheck.Location = New System.Drawing.Point(6, 24)
        Me.RCWkCheck.Name = "RCWkCheck"
        Me.RCWkCheck.Priority = CType(2, Short)
        Me.RCWkCheck.QualifierType = Nothing
        Me.RCWkCheck.QualifierValue = Nothing
        Me.RCWkCheck.RCtermID = "Yao8E"
        Me.RCWkCheck.RCtermIDE = "000000"
        Me.RCWkCheck.ReadCode = "615L."
        Me.RCWkCheck.SetToolTip = Nothing
        Me.RCWkCheck.Size = New System.Drawing.Size(186, 20)
        Me.RCWkCheck.StartDate = New Date(CType(0, Long))
        Me.RCWkCheck.TabIndex = 0
        Me.RCWkCheck.Units = Nothing
        Me.RCWkCheck.Value = CType(0, Short)
        Me.RCWkCheck.Visibility = True
        Me.RCWkCheck.vText = ""
        Me.RCWkCheck.vTextStatus = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RcCProblems)
        Me.GroupBox8.Controls.Add(Me.Label4)
        Me.GroupBox8.Controls.Add(Me.RCProb)
        Me.GroupBox8.Controls.Add(Me.RCNoProb)
        Me.GroupBox8.Controls.Add(Me.RCDefaulted)
        Me.GroupBox8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox8.Location = New System.Drawing.Point(16, 84)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(582, 107)
        Me.GroupBox8.TabIndex = 57
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Outcome"
        '
        'RcCProblems
        '
        Me.RcCProblems.BackColor = System.Drawing.Color.Transparent
        Me.RcCProblems.Caption = Nothing
        Me.RcCProblems.Description = Nothing
        Me.RcCProblems.EpisodeType = Nothing
        Me.RcCProblems.EpisodeTypeFlag = False
        Me.RcCProblems.Extension = Nothing
        Me.RcCProblems.HiddenExtension = Nothing
        Me.RcCProblems.LabelStatus = Nothing
        Me.RcCProblems.Location = New System.Drawing.Point(301, 74)
        Me.RcCProblems.Name = "RcCProblems"
        Me.RcCProblems.Priority = CType(0, Short)
        Me.RcCProblems.RCtermID = Nothing
        Me.RcCProblems.RCtermIDE = Nothing
        Me.RcCProblems.ReadCode = Nothing
        Me.RcCProblems.SetToolTip = Nothing
        Me.RcCProblems.Size = New System.Drawing.Size(218, 22)
        Me.RcCProblems.StartDate = New Date(CType(0, Long))
        Me.RcCProblems.TabIndex = 7
        Me.RcCProblems.Tag = "Probs/complications"
        Me.RcCProblems.Value = CType(0, Short)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(198, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 14)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Probs/complications:"
        '
        'RCProb
        '
        Me.RCProb.BackColor = System.Drawing.Color.Transparent
        Me.RCProb.Caption = "Checked - problems"
        Me.RCProb.Description = "IUCD checked - problems"
        Me.RCProb.EpisodeType = Nothing
        Me.RCProb.EpisodeTypeFlag = False
        Me.RCProb.Extension = Nothing
        Me.RCProb.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCProb.HiddenExt = ""
        Me.RCProb.LabelStatus = Nothing
        Me.RCProb.Location = New System.Drawing.Point(6, 76)
        Me.RCProb.Name = "RCProb"
        Me.RCProb.Priority = CType(2, Short)
        Me.RCProb.QualifierType = Nothing
        Me.RCProb.QualifierValue = Nothing
        Me.RCProb.RCtermID = "00eHy"
        Me.RCProb.RCtermIDE = "000000"
        Me.RCProb.ReadCode = "6155."
        Me.RCProb.SetToolTip = Nothing
        Me.RCProb.Size = New System.Drawing.Size(186, 20)
        Me.RCProb.StartDate = New Date(CType(0, Long))
        Me.RCProb.TabIndex = 2
        Me.RCProb.Units = Nothing
        Me.RCProb.Value = CType(0, Short)
        Me.RCProb.Visibility = True
        Me.RCProb.vText = ""
        Me.RCProb.vTextStatus = True
        '
        'RCNoProb
        '
        Me.RCNoProb.BackColor = System.Drawing.Color.Transparent
        Me.RCNoProb.Caption = "Checked - no problems"
        Me.RCNoProb.Description = "IUCD checked - no problems"
        Me.RCNoProb.EpisodeType = Nothing
        Me.RCNoProb.EpisodeTypeFlag = False
        Me.RCNoProb.Extension = Nothing
        Me.RCNoProb.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCNoProb.HiddenExt = ""
        Me.RCNoProb.LabelStatus = Nothing
        Me.RCNoProb.Location = New System.Drawing.Point(6, 50)
        Me.RCNoProb.Name = "RCNoProb"
        Me.RCNoProb.Priority = CType(2, Short)
        Me.RCNoProb.QualifierType = Nothing
        Me.RCNoProb.QualifierValue = Nothing
        Me.RCNoProb.RCtermID = "00eHx"
        Me.RCNoProb.RCtermIDE = "000000"
        Me.RCNoProb.ReadCode = "6154."
        Me.RCNoProb.SetToolTip = Nothing
        Me.RCNoProb.Size = New System.Drawing.Size(186, 20)
        Me.RCNoProb.StartDate = New Date(CType(0, Long))
        Me.RCNoProb.TabIndex = 1
        Me.RCNoProb.Units = Nothing
        Me.RCNoProb.Value = CType(0, Short)
        Me.RCNoProb.Visibility = True
        Me.RCNoProb.vText = ""
        Me.RCNoProb.vTextStatus = True
        '
        'RCDefaulted
        '
        Me.RCDefaulted.BackColor = System.Drawing.Color.Transparent
        Me.RCDefaulted.Caption = "Defaulted from check"
        Me.RCDefaulted.Description = "IUCD - defaulted from check"
        Me.RCDefaulted.EpisodeType = Nothing
        Me.RCDefaulted.EpisodeTypeFlag = False
        Me.RCDefaulted.Extension = Nothing
        Me.RCDefaulted.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDefaulted.HiddenExt = ""
        Me.RCDefaulted.LabelStatus = Nothing
        Me.RCDefaulted.Location = New System.Drawing.Point(6, 24)
        Me.RCDefaulted.Name = "RCDefaulted"
        Me.RCDefaulted.Priority = CType(2, Short)
        Me.RCDefaulted.QualifierType = Nothing
        Me.RCDefaulted.QualifierValue = Nothing
        Me.RCDefaulted.RCtermID = "00eHz"
        Me.RCDefaulted.RCtermIDE = "000000"
        Me.RCDefaulted.ReadCode = "6156."
        Me.RCDefaulted.SetToolTip = Nothing
        Me.RCDefaulted.Size = New System.Drawing.Size(186, 20)
        Me.RCDefaulted.StartDate = New Date(CType(0, Long))
        Me.RCDefaulted.TabIndex = 0
        Me.RCDefaulted.Units = Nothing
        Me.RCDefaulted.Value = CType(0, Short)
        Me.RCDefaulted.Visibility = True
        Me.RCDefaulted.vText = ""
        Me.RCDefaulted.vTextStatus = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.RcCRemoval)
        Me.GroupBox9.Controls.Add(Me.Label5)
        Me.GroupBox9.Controls.Add(Me.RCRemoval)
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox9.Location = New System.Drawing.Point(16, 203)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(582, 56)
        Me.GroupBox9.TabIndex = 58
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Removal"
        '
        'RcCRemoval
        '
        Me.RcCRemoval.BackColor = System.Drawing.Color.Transparent
        Me.RcCRemoval.Caption = Nothing
        Me.RcCRemoval.Description = Nothing
        Me.RcCRemoval.EpisodeType = Nothing
        Me.RcCRemoval.EpisodeTypeFlag = False
        Me.RcCRemoval.Extension = Nothing
        Me.RcCRemoval.HiddenExtension = Nothing
        Me.RcCRemoval.LabelStatus = Nothing
        Me.RcCRemoval.Location = New System.Drawing.Point(301, 22)
        Me.RcCRemoval.Name = "RcCRemoval"
        Me.RcCRemoval.Priority = CType(0, Short)
        Me.RcCRemoval.RCtermID = Nothing
        Me.RcCRemoval.RCtermIDE = Nothing
        Me.RcCRemoval.ReadCode = Nothing
        Me.RcCRemoval.SetToolTip = Nothing
        Me.RcCRemoval.Size = New System.Drawing.Size(218, 22)
        Me.RcCRemoval.StartDate = New Date(CType(0, Long))
        Me.RcCRemoval.TabIndex = 8
        Me.RcCRemoval.Tag = "Reason for removal"
        Me.RcCRemoval.Value = CType(0, Short)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(198, 27)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(105, 14)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Reason for removal:"
        '
        'RCRemoval
        '
        Me.RCRemoval.BackColor = System.Drawing.Color.Transparent
        Me.RCRemoval.Caption = "IUCD removed"
        Me.RCRemoval.Description = "IUCD removed"
        Me.RCRemoval.EpisodeType = Nothing
        Me.RCRemoval.EpisodeTypeFlag = False
        Me.RCRemoval.Extension = Nothing
        Me.RCRemoval.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCRemoval.HiddenExt = ""
        Me.RCRemoval.LabelStatus = Nothing
        Me.RCRemoval.Location = New System.Drawing.Point(6, 24)
        Me.RCRemoval.Name = "RCRemoval"
        Me.RCRemoval.Priority = CType(2, Short)
        Me.RCRemoval.QualifierType = Nothing
        Me.RCRemoval.QualifierValue = Nothing
        Me.RCRemoval.RCtermID = "00eHv"
        Me.RCRemoval.RCtermIDE = "000000"
        Me.RCRemoval.ReadCode = "6152."
        Me.RCRemoval.SetToolTip = Nothing
        Me.RCRemoval.Size = New System.Drawing.Size(186, 20)
        Me.RCRemoval.StartDate = New Date(CType(0, Long))
        Me.RCRemoval.TabIndex = 0
        Me.RCRemoval.Units = Nothing
        Me.RCRemoval.Value = CType(0, Short)
        Me.RCRemoval.Visibility = True
        Me.RCRemoval.vText = ""
        Me.RCRemoval.vTextStatus = True
        '
        'FrmIUCD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(831, 653)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "FrmIUCD"
        Me.Text = "IUCD"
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
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Histgrid As System.Windows.Forms.DataGridView
    Friend WithEvents StartDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Comments As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HistGridX As System.Windows.Forms.DataGridView
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RCIUCDContra As EscroDC.RCvalue
    Friend WithEvents RCMenorrhagia As EscroDC.RCvalue
    Friend WithEvents RCPCContra As EscroDC.RCvalue
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents RCES As EscroDC.RCvalue
    Friend WithEvents RCCondom As EscroDC.RCvalue
    Friend WithEvents RCReFitted As EscroDC.RCvalue
    Friend WithEvents RCFitted As EscroDC.RCvalue
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RCNegative As EscroDC.RCvalue
    Friend WithEvents RCPositive As EscroDC.RCvalue
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RCNotIndicated As EscroDC.RCvalue
    Friend WithEvents RCDeclined As EscroDC.RCvalue
    Friend WithEvents RCTestDone As EscroDC.RCvalue
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RCCounselling As EscroDC.RCvalue
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CmboOther As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtBatch As System.Windows.Forms.TextBox
    Friend WithEvents TxtType As System.Windows.Forms.TextBox
    Friend WithEvents LblFitting As System.Windows.Forms.Label
    Friend WithEvents RCFitting As EscroDC.RCvalue
    Friend WithEvents LblScreening As System.Windows.Forms.Label
    Friend WithEvents RCScreening As EscroDC.RCvalue
    Friend WithEvents LblIndication As System.Windows.Forms.Label
    Friend WithEvents RCIndication As EscroDC.RCvalue
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents RCAnnualCheck As EscroDC.RCvalue
    Friend WithEvents RCWkCheck As EscroDC.RCvalue
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents RCRemoval As EscroDC.RCvalue
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RCProb As EscroDC.RCvalue
    Friend WithEvents RCNoProb As EscroDC.RCvalue
    Friend WithEvents RCDefaulted As EscroDC.RCvalue
    Friend WithEvents image As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents two As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents three As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents four As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RcCRemoval As EscroDC.RcCombo
    Friend WithEvents RcCProblems As EscroDC.RcCombo
    Friend WithEvents RCNotPreg As EscroDC.RCvalue

End Class
