<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmImplanon
    Inherits TalrivikDC.FrmBlank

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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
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
        Me.RCConsent = New TalrivikDC.RCvalue
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RCNotPreg = New TalrivikDC.RCvalue
        Me.Label1 = New System.Windows.Forms.Label
        Me.RcCRemoval = New TalrivikDC.RcCombo
        Me.RCES = New TalrivikDC.RCvalue
        Me.RCRemoval = New TalrivikDC.RCvalue
        Me.RCInsertion = New TalrivikDC.RCvalue
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.RCCheck = New TalrivikDC.RCvalue
        Me.RcCProbs = New TalrivikDC.RcCombo
        DirectCast(Me.Combo1, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Combo2, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Frame1, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Picture5, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Picture6, System.ComponentModel.ISupportInitialize).BeginInit()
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
        DirectCast(Me.Histgrid, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.HistGridX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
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
        Me.TabPage2.Controls.Add(Me.RcCProbs)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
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
        Me.Histgrid.Location = New System.Drawing.Point(16, 174)
        Me.Histgrid.Name = "Histgrid"
        Me.Histgrid.ReadOnly = True
        Me.Histgrid.RowTemplate.Height = 18
        Me.Histgrid.ShowEditingIcon = False
        Me.Histgrid.Size = New System.Drawing.Size(584, 290)
        Me.Histgrid.TabIndex = 78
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
        Me.HistGridX.Size = New System.Drawing.Size(582, 111)
        Me.HistGridX.TabIndex = 75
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
        Me.image.Image = Global.hi_implanon.My.Resources.Resources._14x14__2_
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
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 157)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 14)
        Me.Label8.TabIndex = 77
        Me.Label8.Text = "All implanon data:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(16, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(126, 14)
        Me.Label21.TabIndex = 76
        Me.Label21.Text = "Payment related data:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RCConsent)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(580, 52)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Consent"
        '
        'RCConsent
        '
        Me.RCConsent.BackColor = System.Drawing.Color.Transparent
        Me.RCConsent.Caption = "Informed consent for procedure"
        Me.RCConsent.Description = "Informed consent for procedure"
        Me.RCConsent.EpisodeType = Nothing
        Me.RCConsent.EpisodeTypeFlag = False
        Me.RCConsent.Extension = Nothing
        Me.RCConsent.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCConsent.HiddenExt = ""
        Me.RCConsent.LabelStatus = Nothing
        Me.RCConsent.Location = New System.Drawing.Point(6, 22)
        Me.RCConsent.Name = "RCConsent"
        Me.RCConsent.Priority = CType(2, Short)
        Me.RCConsent.QualifierType = Nothing
        Me.RCConsent.QualifierValue = Nothing
        Me.RCConsent.RCtermID = "00htt"
        Me.RCConsent.RCtermIDE = "000000"
        Me.RCConsent.ReadCode = "892.."
        Me.RCConsent.SetToolTip = Nothing
        Me.RCConsent.Size = New System.Drawing.Size(224, 20)
        Me.RCConsent.StartDate = New Date(CType(0, Long))
        Me.RCConsent.TabIndex = 0
        Me.RCConsent.Units = Nothing
        Me.RCConsent.Value = CType(0, Short)
        Me.RCConsent.Visibility = True
        Me.RCConsent.vText = ""
        Me.RCConsent.vTextStatus = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RCNotPreg)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.RcCRemoval)
        Me.GroupBox2.Controls.Add(Me.RCES)
        Me.GroupBox2.Controls.Add(Me.RCRemoval)
        Me.GroupBox2.Controls.Add(Me.RCInsertion)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(17, 78)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(580, 130)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Insertions and Removals"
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
        Me.RCNotPreg.Location = New System.Drawing.Point(427, 48)
        Me.RCNotPreg.Name = "RCNotPreg"
        Me.RCNotPreg.Priority = CType(2, Short)
        Me.RCNotPreg.QualifierType = Nothing
        Me.RCNotPreg.QualifierValue = Nothing
        Me.RCNotPreg.RCtermID = "YasaC"
        Me.RCNotPreg.RCtermIDE = "Y7EF2"
        Me.RCNotPreg.ReadCode = "27C.."
        Me.RCNotPreg.SetToolTip = Nothing
        Me.RCNotPreg.Size = New System.Drawing.Size(132, 20)
        Me.RCNotPreg.StartDate = New Date(CType(0, Long))
        Me.RCNotPreg.TabIndex = 8
        Me.RCNotPreg.Units = Nothing
        Me.RCNotPreg.Value = CType(0, Short)
        Me.RCNotPreg.Visibility = True
        Me.RCNotPreg.vText = ""
        Me.RCNotPreg.vTextStatus = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(24, 76)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 14)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Reason for removal:"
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
        Me.RcCRemoval.Location = New System.Drawing.Point(8, 93)
        Me.RcCRemoval.Name = "RcCRemoval"
        Me.RcCRemoval.Priority = CType(0, Short)
        Me.RcCRemoval.RCtermID = Nothing
        Me.RcCRemoval.RCtermIDE = Nothing
        Me.RcCRemoval.ReadCode = Nothing
        Me.RcCRemoval.SetToolTip = Nothing
        Me.RcCRemoval.Size = New System.Drawing.Size(222, 22)
        Me.RcCRemoval.StartDate = New Date(CType(0, Long))
        Me.RcCRemoval.TabIndex = 7
        Me.RcCRemoval.Tag = "Reason for removal"
        Me.RcCRemoval.Value = CType(0, Short)
        '
        'RCES
        '
        Me.RCES.BackColor = System.Drawing.Color.Transparent
        Me.RCES.Caption = "Minor surgery - enhanced service claim"
        Me.RCES.Description = "Minor surgery – enhanced service admin"
        Me.RCES.EpisodeType = Nothing
        Me.RCES.EpisodeTypeFlag = False
        Me.RCES.Extension = Nothing
        Me.RCES.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCES.HiddenExt = ""
        Me.RCES.LabelStatus = Nothing
        Me.RCES.Location = New System.Drawing.Point(299, 22)
        Me.RCES.Name = "RCES"
        Me.RCES.Priority = CType(2, Short)
        Me.RCES.QualifierType = Nothing
        Me.RCES.QualifierValue = Nothing
        Me.RCES.RCtermID = "YanO1"
        Me.RCES.RCtermIDE = "000000"
        Me.RCES.ReadCode = "9kC.."
        Me.RCES.SetToolTip = Nothing
        Me.RCES.Size = New System.Drawing.Size(260, 20)
        Me.RCES.StartDate = New Date(CType(0, Long))
        Me.RCES.TabIndex = 2
        Me.RCES.Units = Nothing
        Me.RCES.Value = CType(0, Short)
        Me.RCES.Visibility = True
        Me.RCES.vText = ""
        Me.RCES.vTextStatus = True
        '
        'RCRemoval
        '
        Me.RCRemoval.BackColor = System.Drawing.Color.Transparent
        Me.RCRemoval.Caption = "Removal of subcut contraceptive"
        Me.RCRemoval.Description = "Removal of subcutaneous contraceptive"
        Me.RCRemoval.EpisodeType = Nothing
        Me.RCRemoval.EpisodeTypeFlag = False
        Me.RCRemoval.Extension = Nothing
        Me.RCRemoval.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCRemoval.HiddenExt = ""
        Me.RCRemoval.LabelStatus = Nothing
        Me.RCRemoval.Location = New System.Drawing.Point(7, 48)
        Me.RCRemoval.Name = "RCRemoval"
        Me.RCRemoval.Priority = CType(2, Short)
        Me.RCRemoval.QualifierType = Nothing
        Me.RCRemoval.QualifierValue = Nothing
        Me.RCRemoval.RCtermID = "YasaC"
        Me.RCRemoval.RCtermIDE = "000000"
        Me.RCRemoval.ReadCode = "7G2H7"
        Me.RCRemoval.SetToolTip = Nothing
        Me.RCRemoval.Size = New System.Drawing.Size(223, 20)
        Me.RCRemoval.StartDate = New Date(CType(0, Long))
        Me.RCRemoval.TabIndex = 1
        Me.RCRemoval.Units = Nothing
        Me.RCRemoval.Value = CType(0, Short)
        Me.RCRemoval.Visibility = True
        Me.RCRemoval.vText = ""
        Me.RCRemoval.vTextStatus = True
        '
        'RCInsertion
        '
        Me.RCInsertion.BackColor = System.Drawing.Color.Transparent
        Me.RCInsertion.Caption = "Insertion of subcut contraceptive"
        Me.RCInsertion.Description = "Insertion of subcutaneous contraceptive"
        Me.RCInsertion.EpisodeType = Nothing
        Me.RCInsertion.EpisodeTypeFlag = False
        Me.RCInsertion.Extension = Nothing
        Me.RCInsertion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCInsertion.HiddenExt = ""
        Me.RCInsertion.LabelStatus = Nothing
        Me.RCInsertion.Location = New System.Drawing.Point(6, 22)
        Me.RCInsertion.Name = "RCInsertion"
        Me.RCInsertion.Priority = CType(2, Short)
        Me.RCInsertion.QualifierType = Nothing
        Me.RCInsertion.QualifierValue = Nothing
        Me.RCInsertion.RCtermID = "Yasa6"
        Me.RCInsertion.RCtermIDE = "000000"
        Me.RCInsertion.ReadCode = "61KA."
        Me.RCInsertion.SetToolTip = Nothing
        Me.RCInsertion.Size = New System.Drawing.Size(224, 20)
        Me.RCInsertion.StartDate = New Date(CType(0, Long))
        Me.RCInsertion.TabIndex = 0
        Me.RCInsertion.Units = Nothing
        Me.RCInsertion.Value = CType(0, Short)
        Me.RCInsertion.Visibility = True
        Me.RCInsertion.vText = ""
        Me.RCInsertion.vTextStatus = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.RCCheck)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(17, 219)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(580, 54)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Check"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(237, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 14)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Probs/complications:"
        '
        'RCCheck
        '
        Me.RCCheck.BackColor = System.Drawing.Color.Transparent
        Me.RCCheck.Caption = "Check of subcut contraceptive"
        Me.RCCheck.Description = "Check of subcutaneous contraceptive"
        Me.RCCheck.EpisodeType = Nothing
        Me.RCCheck.EpisodeTypeFlag = False
        Me.RCCheck.Extension = Nothing
        Me.RCCheck.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCCheck.HiddenExt = ""
        Me.RCCheck.LabelStatus = Nothing
        Me.RCCheck.Location = New System.Drawing.Point(6, 22)
        Me.RCCheck.Name = "RCCheck"
        Me.RCCheck.Priority = CType(2, Short)
        Me.RCCheck.QualifierType = Nothing
        Me.RCCheck.QualifierValue = Nothing
        Me.RCCheck.RCtermID = "00eJ8"
        Me.RCCheck.RCtermIDE = "000000"
        Me.RCCheck.ReadCode = "61KB."
        Me.RCCheck.SetToolTip = Nothing
        Me.RCCheck.Size = New System.Drawing.Size(223, 20)
        Me.RCCheck.StartDate = New Date(CType(0, Long))
        Me.RCCheck.TabIndex = 0
        Me.RCCheck.Units = Nothing
        Me.RCCheck.Value = CType(0, Short)
        Me.RCCheck.Visibility = True
        Me.RCCheck.vText = ""
        Me.RCCheck.vTextStatus = True
        '
        'RcCProbs
        '
        Me.RcCProbs.BackColor = System.Drawing.Color.Transparent
        Me.RcCProbs.Caption = Nothing
        Me.RcCProbs.Description = Nothing
        Me.RcCProbs.EpisodeType = Nothing
        Me.RcCProbs.EpisodeTypeFlag = False
        Me.RcCProbs.Extension = Nothing
        Me.RcCProbs.HiddenExtension = Nothing
        Me.RcCProbs.LabelStatus = Nothing
        Me.RcCProbs.Location = New System.Drawing.Point(354, 237)
        Me.RcCProbs.Name = "RcCProbs"
        Me.RcCProbs.Priority = CType(0, Short)
        Me.RcCProbs.RCtermID = Nothing
        Me.RcCProbs.RCtermIDE = Nothing
        Me.RcCProbs.ReadCode = Nothing
        Me.RcCProbs.SetToolTip = Nothing
        Me.RcCProbs.Size = New System.Drawing.Size(222, 22)
        Me.RcCProbs.StartDate = New Date(CType(0, Long))
        Me.RcCProbs.TabIndex = 8
        Me.RcCProbs.Tag = "Probs/complications"
        Me.RcCProbs.Value = CType(0, Short)
        '
        'FrmImplanon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(831, 653)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "FrmImplanon"
        Me.Text = "Subcutaneous Contraception"
        DirectCast(Me.Combo1, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Combo2, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Frame1, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Picture5, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Picture6, System.ComponentModel.ISupportInitialize).EndInit()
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
        DirectCast(Me.Histgrid, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.HistGridX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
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
    Friend WithEvents image As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents two As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents three As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents four As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RCES As TalrivikDC.RCvalue
    Friend WithEvents RCRemoval As TalrivikDC.RCvalue
    Friend WithEvents RCInsertion As TalrivikDC.RCvalue
    Friend WithEvents RCConsent As TalrivikDC.RCvalue
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RCCheck As TalrivikDC.RCvalue
    Friend WithEvents RcCProbs As TalrivikDC.RcCombo
    Friend WithEvents RcCRemoval As TalrivikDC.RcCombo
    Friend WithEvents RCNotPreg As TalrivikDC.RCvalue
End Class
