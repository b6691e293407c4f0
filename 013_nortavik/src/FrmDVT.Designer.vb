<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDVT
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.HistGridX = New System.Windows.Forms.DataGridView
        Me.image = New System.Windows.Forms.DataGridViewImageColumn
        Me.two = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.three = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.four = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RCWells = New TalrivikDC.RCvalue
        Me.RCDVT = New TalrivikDC.RCvalue
        Me.RCNormal = New TalrivikDC.RCvalue
        Me.RCAbnormal = New TalrivikDC.RCvalue
        Me.RCDDimer = New TalrivikDC.RCvalue
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnWells = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.BtnReferral = New System.Windows.Forms.Button
        Me.RCES = New TalrivikDC.RCvalue
        Me.RCSusDVT = New TalrivikDC.RCvalue
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.RCStockings = New TalrivikDC.RCvalue
        Me.RCContra = New TalrivikDC.RCvalue
        Me.RCHeparin = New TalrivikDC.RCvalue
        Me.RCESAnticoag = New TalrivikDC.RCvalue
        Me.RCWarfarin = New TalrivikDC.RCvalue
        Me.Label2 = New System.Windows.Forms.Label
        Me.Histgrid = New System.Windows.Forms.DataGridView
        Me.StartDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Comments = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label3 = New System.Windows.Forms.Label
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
        Me.GroupBox4.SuspendLayout()
        CType(Me.Histgrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TreeView1
        '
        Me.TreeView1.LineColor = System.Drawing.Color.Black
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Histgrid)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.HistGridX)
        Me.TabPage1.Controls.SetChildIndex(Me.LblDefault, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.HistGridX, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.Label2, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.Histgrid, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.Label3, 0)
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Text = "DVT Screening"
        '
        'CBoxClinician
        '
        Me.CBoxClinician.Size = New System.Drawing.Size(157, 22)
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
        Me.HistGridX.Location = New System.Drawing.Point(16, 33)
        Me.HistGridX.MultiSelect = False
        Me.HistGridX.Name = "HistGridX"
        Me.HistGridX.ReadOnly = True
        Me.HistGridX.RowHeadersVisible = False
        Me.HistGridX.RowTemplate.Height = 18
        Me.HistGridX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.HistGridX.Size = New System.Drawing.Size(582, 74)
        Me.HistGridX.TabIndex = 66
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
        Me.image.Image = Global.nortavik.My.Resources.Resources._14x14__2_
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
        'RCWells
        '
        Me.RCWells.BackColor = System.Drawing.Color.Transparent
        Me.RCWells.Caption = "Wells DVT clinical probability score"
        Me.RCWells.Description = "Wells DVT clinical probability score"
        Me.RCWells.EpisodeType = Nothing
        Me.RCWells.EpisodeTypeFlag = False
        Me.RCWells.Extension = Nothing
        Me.RCWells.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCWells.HiddenExt = ""
        Me.RCWells.LabelStatus = Nothing
        Me.RCWells.Location = New System.Drawing.Point(6, 54)
        Me.RCWells.Name = "RCWells"
        Me.RCWells.Priority = CType(2, Short)
        Me.RCWells.QualifierType = Nothing
        Me.RCWells.QualifierValue = Nothing
        Me.RCWells.RCtermID = "YaqDJ"
        Me.RCWells.RCtermIDE = "000000"
        Me.RCWells.ReadCode = "388z."
        Me.RCWells.SetToolTip = Nothing
        Me.RCWells.Size = New System.Drawing.Size(282, 20)
        Me.RCWells.StartDate = New Date(CType(0, Long))
        Me.RCWells.TabIndex = 0
        Me.RCWells.Units = "/9"
        Me.RCWells.Value = CType(0, Short)
        Me.RCWells.Visibility = True
        Me.RCWells.vText = ""
        Me.RCWells.vTextStatus = False
        '
        'RCDVT
        '
        Me.RCDVT.BackColor = System.Drawing.Color.Transparent
        Me.RCDVT.Caption = "Deep vein thrombosis of lower limb"
        Me.RCDVT.Description = "Deep vein thrombosis of lower limb"
        Me.RCDVT.EpisodeType = Nothing
        Me.RCDVT.EpisodeTypeFlag = False
        Me.RCDVT.Extension = Nothing
        Me.RCDVT.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDVT.HiddenExt = ""
        Me.RCDVT.LabelStatus = Nothing
        Me.RCDVT.Location = New System.Drawing.Point(7, 81)
        Me.RCDVT.Name = "RCDVT"
        Me.RCDVT.Priority = CType(2, Short)
        Me.RCDVT.QualifierType = Nothing
        Me.RCDVT.QualifierValue = Nothing
        Me.RCDVT.RCtermID = "Y20L6"
        Me.RCDVT.RCtermIDE = "000000"
        Me.RCDVT.ReadCode = "G801D"
        Me.RCDVT.SetToolTip = Nothing
        Me.RCDVT.Size = New System.Drawing.Size(232, 20)
        Me.RCDVT.StartDate = New Date(CType(0, Long))
        Me.RCDVT.TabIndex = 1
        Me.RCDVT.Units = Nothing
        Me.RCDVT.Value = CType(0, Short)
        Me.RCDVT.Visibility = True
        Me.RCDVT.vText = ""
        Me.RCDVT.vTextStatus = True
        '
        'RCNormal
        '
        Me.RCNormal.BackColor = System.Drawing.Color.Transparent
        Me.RCNormal.Caption = "Doppler studies normal"
        Me.RCNormal.Description = "Doppler studies normal"
        Me.RCNormal.EpisodeType = Nothing
        Me.RCNormal.EpisodeTypeFlag = False
        Me.RCNormal.Extension = Nothing
        Me.RCNormal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCNormal.HiddenExt = ""
        Me.RCNormal.LabelStatus = Nothing
        Me.RCNormal.Location = New System.Drawing.Point(7, 21)
        Me.RCNormal.Name = "RCNormal"
        Me.RCNormal.Priority = CType(2, Short)
        Me.RCNormal.QualifierType = Nothing
        Me.RCNormal.QualifierValue = Nothing
        Me.RCNormal.RCtermID = "00tle"
        Me.RCNormal.RCtermIDE = "000000"
        Me.RCNormal.ReadCode = "58580"
        Me.RCNormal.SetToolTip = Nothing
        Me.RCNormal.Size = New System.Drawing.Size(232, 20)
        Me.RCNormal.StartDate = New Date(CType(0, Long))
        Me.RCNormal.TabIndex = 4
        Me.RCNormal.Units = Nothing
        Me.RCNormal.Value = CType(0, Short)
        Me.RCNormal.Visibility = True
        Me.RCNormal.vText = ""
        Me.RCNormal.vTextStatus = True
        '
        'RCAbnormal
        '
        Me.RCAbnormal.BackColor = System.Drawing.Color.Transparent
        Me.RCAbnormal.Caption = "Doppler studies abnormal"
        Me.RCAbnormal.Description = "Doppler studies abnormal"
        Me.RCAbnormal.EpisodeType = Nothing
        Me.RCAbnormal.EpisodeTypeFlag = False
        Me.RCAbnormal.Extension = Nothing
        Me.RCAbnormal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCAbnormal.HiddenExt = ""
        Me.RCAbnormal.LabelStatus = Nothing
        Me.RCAbnormal.Location = New System.Drawing.Point(7, 47)
        Me.RCAbnormal.Name = "RCAbnormal"
        Me.RCAbnormal.Priority = CType(2, Short)
        Me.RCAbnormal.QualifierType = Nothing
        Me.RCAbnormal.QualifierValue = Nothing
        Me.RCAbnormal.RCtermID = "00tlf"
        Me.RCAbnormal.RCtermIDE = "000000"
        Me.RCAbnormal.ReadCode = "58581"
        Me.RCAbnormal.SetToolTip = Nothing
        Me.RCAbnormal.Size = New System.Drawing.Size(232, 20)
        Me.RCAbnormal.StartDate = New Date(CType(0, Long))
        Me.RCAbnormal.TabIndex = 5
        Me.RCAbnormal.Units = Nothing
        Me.RCAbnormal.Value = CType(0, Short)
        Me.RCAbnormal.Visibility = True
        Me.RCAbnormal.vText = ""
        Me.RCAbnormal.vTextStatus = True
        '
        'RCDDimer
        '
        Me.RCDDimer.BackColor = System.Drawing.Color.Transparent
        Me.RCDDimer.Caption = "D-Dimer level"
        Me.RCDDimer.Description = "D-Dimer level"
        Me.RCDDimer.EpisodeType = Nothing
        Me.RCDDimer.EpisodeTypeFlag = False
        Me.RCDDimer.Extension = Nothing
        Me.RCDDimer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDDimer.HiddenExt = ""
        Me.RCDDimer.LabelStatus = Nothing
        Me.RCDDimer.Location = New System.Drawing.Point(286, 21)
        Me.RCDDimer.Name = "RCDDimer"
        Me.RCDDimer.Priority = CType(2, Short)
        Me.RCDDimer.QualifierType = "N/A"
        Me.RCDDimer.QualifierValue = Nothing
        Me.RCDDimer.RCtermID = "Y7FIh"
        Me.RCDDimer.RCtermIDE = "000000"
        Me.RCDDimer.ReadCode = "42Qf."
        Me.RCDDimer.SetToolTip = Nothing
        Me.RCDDimer.Size = New System.Drawing.Size(157, 20)
        Me.RCDDimer.StartDate = New Date(CType(0, Long))
        Me.RCDDimer.TabIndex = 6
        Me.RCDDimer.Units = "ng/mL"
        Me.RCDDimer.Value = CType(0, Short)
        Me.RCDDimer.Visibility = True
        Me.RCDDimer.vText = ""
        Me.RCDDimer.vTextStatus = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.BtnWells)
        Me.GroupBox1.Controls.Add(Me.RCWells)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(582, 98)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label1.Location = New System.Drawing.Point(294, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(277, 42)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "If score greater or equal to 2: DVT is likely - needs USS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If clin" & _
            "ical impression is that DVT is possbile - needs USS"
        '
        'BtnWells
        '
        Me.BtnWells.Location = New System.Drawing.Point(24, 18)
        Me.BtnWells.Name = "BtnWells"
        Me.BtnWells.Size = New System.Drawing.Size(133, 27)
        Me.BtnWells.TabIndex = 1
        Me.BtnWells.Text = "Well's Criteria"
        Me.BtnWells.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.BtnReferral)
        Me.GroupBox2.Controls.Add(Me.RCES)
        Me.GroupBox2.Controls.Add(Me.RCSusDVT)
        Me.GroupBox2.Location = New System.Drawing.Point(17, 123)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(582, 76)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        '
        'BtnReferral
        '
        Me.BtnReferral.Location = New System.Drawing.Point(297, 38)
        Me.BtnReferral.Name = "BtnReferral"
        Me.BtnReferral.Size = New System.Drawing.Size(133, 27)
        Me.BtnReferral.TabIndex = 6
        Me.BtnReferral.Text = "Referral"
        Me.BtnReferral.UseVisualStyleBackColor = True
        '
        'RCES
        '
        Me.RCES.BackColor = System.Drawing.Color.Transparent
        Me.RCES.Caption = "DVT - enhanced services admin"
        Me.RCES.Description = "Deep vein thrombosis - enhanced services administration"
        Me.RCES.EpisodeType = Nothing
        Me.RCES.EpisodeTypeFlag = False
        Me.RCES.Extension = ""
        Me.RCES.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCES.HiddenExt = ""
        Me.RCES.LabelStatus = Nothing
        Me.RCES.Location = New System.Drawing.Point(6, 46)
        Me.RCES.Name = "RCES"
        Me.RCES.Priority = CType(2, Short)
        Me.RCES.QualifierType = ""
        Me.RCES.QualifierValue = Nothing
        Me.RCES.RCtermID = "Yasjj"
        Me.RCES.RCtermIDE = "000000"
        Me.RCES.ReadCode = "9kg.."
        Me.RCES.SetToolTip = Nothing
        Me.RCES.Size = New System.Drawing.Size(232, 20)
        Me.RCES.StartDate = New Date(CType(0, Long))
        Me.RCES.TabIndex = 5
        Me.RCES.Units = Nothing
        Me.RCES.Value = CType(0, Short)
        Me.RCES.Visibility = True
        Me.RCES.Visible = False
        Me.RCES.vText = ""
        Me.RCES.vTextStatus = True
        '
        'RCSusDVT
        '
        Me.RCSusDVT.BackColor = System.Drawing.Color.Transparent
        Me.RCSusDVT.Caption = "Suspected deep vein thrombosis"
        Me.RCSusDVT.Description = "Suspected deep vein thrombosis"
        Me.RCSusDVT.EpisodeType = Nothing
        Me.RCSusDVT.EpisodeTypeFlag = False
        Me.RCSusDVT.Extension = Nothing
        Me.RCSusDVT.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSusDVT.HiddenExt = ""
        Me.RCSusDVT.LabelStatus = Nothing
        Me.RCSusDVT.Location = New System.Drawing.Point(6, 20)
        Me.RCSusDVT.Name = "RCSusDVT"
        Me.RCSusDVT.Priority = CType(2, Short)
        Me.RCSusDVT.QualifierType = Nothing
        Me.RCSusDVT.QualifierValue = Nothing
        Me.RCSusDVT.RCtermID = "YaqgF"
        Me.RCSusDVT.RCtermIDE = "000000"
        Me.RCSusDVT.ReadCode = "1JH.."
        Me.RCSusDVT.SetToolTip = Nothing
        Me.RCSusDVT.Size = New System.Drawing.Size(232, 20)
        Me.RCSusDVT.StartDate = New Date(CType(0, Long))
        Me.RCSusDVT.TabIndex = 4
        Me.RCSusDVT.Units = Nothing
        Me.RCSusDVT.Value = CType(0, Short)
        Me.RCSusDVT.Visibility = True
        Me.RCSusDVT.vText = ""
        Me.RCSusDVT.vTextStatus = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RCDVT)
        Me.GroupBox3.Controls.Add(Me.RCNormal)
        Me.GroupBox3.Controls.Add(Me.RCAbnormal)
        Me.GroupBox3.Controls.Add(Me.RCDDimer)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(16, 209)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(582, 110)
        Me.GroupBox3.TabIndex = 12
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Results and Diagnosis"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RCStockings)
        Me.GroupBox4.Controls.Add(Me.RCContra)
        Me.GroupBox4.Controls.Add(Me.RCHeparin)
        Me.GroupBox4.Controls.Add(Me.RCESAnticoag)
        Me.GroupBox4.Controls.Add(Me.RCWarfarin)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(16, 329)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(582, 135)
        Me.GroupBox4.TabIndex = 13
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Treatment"
        '
        'RCStockings
        '
        Me.RCStockings.BackColor = System.Drawing.Color.Transparent
        Me.RCStockings.Caption = "Surgical/supportive stockings"
        Me.RCStockings.Description = "Surgical/supportive stockings"
        Me.RCStockings.EpisodeType = Nothing
        Me.RCStockings.EpisodeTypeFlag = False
        Me.RCStockings.Extension = Nothing
        Me.RCStockings.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCStockings.HiddenExt = ""
        Me.RCStockings.LabelStatus = Nothing
        Me.RCStockings.Location = New System.Drawing.Point(14, 108)
        Me.RCStockings.Name = "RCStockings"
        Me.RCStockings.Priority = CType(2, Short)
        Me.RCStockings.QualifierType = Nothing
        Me.RCStockings.QualifierValue = Nothing
        Me.RCStockings.RCtermID = "00hzJ"
        Me.RCStockings.RCtermIDE = "000000"
        Me.RCStockings.ReadCode = "8D43."
        Me.RCStockings.SetToolTip = Nothing
        Me.RCStockings.Size = New System.Drawing.Size(232, 20)
        Me.RCStockings.StartDate = New Date(CType(0, Long))
        Me.RCStockings.TabIndex = 17
        Me.RCStockings.Units = Nothing
        Me.RCStockings.Value = CType(0, Short)
        Me.RCStockings.Visibility = True
        Me.RCStockings.vText = ""
        Me.RCStockings.vTextStatus = True
        '
        'RCContra
        '
        Me.RCContra.BackColor = System.Drawing.Color.Transparent
        Me.RCContra.Caption = "Warfarin contraindicated"
        Me.RCContra.Description = "Warfarin contraindicated"
        Me.RCContra.EpisodeType = Nothing
        Me.RCContra.EpisodeTypeFlag = False
        Me.RCContra.Extension = Nothing
        Me.RCContra.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCContra.HiddenExt = ""
        Me.RCContra.LabelStatus = Nothing
        Me.RCContra.Location = New System.Drawing.Point(14, 50)
        Me.RCContra.Name = "RCContra"
        Me.RCContra.Priority = CType(2, Short)
        Me.RCContra.QualifierType = Nothing
        Me.RCContra.QualifierValue = Nothing
        Me.RCContra.RCtermID = "Yah45"
        Me.RCContra.RCtermIDE = "000000"
        Me.RCContra.ReadCode = "8I25."
        Me.RCContra.SetToolTip = Nothing
        Me.RCContra.Size = New System.Drawing.Size(232, 20)
        Me.RCContra.StartDate = New Date(CType(0, Long))
        Me.RCContra.TabIndex = 16
        Me.RCContra.Units = Nothing
        Me.RCContra.Value = CType(0, Short)
        Me.RCContra.Visibility = True
        Me.RCContra.vText = ""
        Me.RCContra.vTextStatus = True
        '
        'RCHeparin
        '
        Me.RCHeparin.BackColor = System.Drawing.Color.Transparent
        Me.RCHeparin.Caption = "Subcutaneous injection of heparin"
        Me.RCHeparin.Description = "Subcutaneous injection of heparin"
        Me.RCHeparin.EpisodeType = Nothing
        Me.RCHeparin.EpisodeTypeFlag = False
        Me.RCHeparin.Extension = Nothing
        Me.RCHeparin.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHeparin.HiddenExt = ""
        Me.RCHeparin.LabelStatus = Nothing
        Me.RCHeparin.Location = New System.Drawing.Point(14, 82)
        Me.RCHeparin.Name = "RCHeparin"
        Me.RCHeparin.Priority = CType(2, Short)
        Me.RCHeparin.QualifierType = Nothing
        Me.RCHeparin.QualifierValue = Nothing
        Me.RCHeparin.RCtermID = "00tw1"
        Me.RCHeparin.RCtermIDE = "000000"
        Me.RCHeparin.ReadCode = "7L19B"
        Me.RCHeparin.SetToolTip = Nothing
        Me.RCHeparin.Size = New System.Drawing.Size(232, 20)
        Me.RCHeparin.StartDate = New Date(CType(0, Long))
        Me.RCHeparin.TabIndex = 14
        Me.RCHeparin.Units = Nothing
        Me.RCHeparin.Value = CType(0, Short)
        Me.RCHeparin.Visibility = True
        Me.RCHeparin.vText = ""
        Me.RCHeparin.vTextStatus = True
        '
        'RCESAnticoag
        '
        Me.RCESAnticoag.BackColor = System.Drawing.Color.Transparent
        Me.RCESAnticoag.Caption = "Anti-coag monitoring - enh serv admin"
        Me.RCESAnticoag.Description = "Anti-coag monitoring - enhanced services admin"
        Me.RCESAnticoag.EpisodeType = Nothing
        Me.RCESAnticoag.EpisodeTypeFlag = False
        Me.RCESAnticoag.Extension = Nothing
        Me.RCESAnticoag.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCESAnticoag.HiddenExt = ""
        Me.RCESAnticoag.LabelStatus = Nothing
        Me.RCESAnticoag.Location = New System.Drawing.Point(286, 24)
        Me.RCESAnticoag.Name = "RCESAnticoag"
        Me.RCESAnticoag.Priority = CType(2, Short)
        Me.RCESAnticoag.QualifierType = Nothing
        Me.RCESAnticoag.QualifierValue = Nothing
        Me.RCESAnticoag.RCtermID = "YanNb"
        Me.RCESAnticoag.RCtermIDE = "000000"
        Me.RCESAnticoag.ReadCode = "9k2.."
        Me.RCESAnticoag.SetToolTip = Nothing
        Me.RCESAnticoag.Size = New System.Drawing.Size(244, 20)
        Me.RCESAnticoag.StartDate = New Date(CType(0, Long))
        Me.RCESAnticoag.TabIndex = 13
        Me.RCESAnticoag.Units = Nothing
        Me.RCESAnticoag.Value = CType(0, Short)
        Me.RCESAnticoag.Visibility = True
        Me.RCESAnticoag.vText = ""
        Me.RCESAnticoag.vTextStatus = True
        '
        'RCWarfarin
        '
        Me.RCWarfarin.BackColor = System.Drawing.Color.Transparent
        Me.RCWarfarin.Caption = "Warfarin therapy started"
        Me.RCWarfarin.Description = "Warfarin therapy started"
        Me.RCWarfarin.EpisodeType = Nothing
        Me.RCWarfarin.EpisodeTypeFlag = False
        Me.RCWarfarin.Extension = Nothing
        Me.RCWarfarin.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCWarfarin.HiddenExt = ""
        Me.RCWarfarin.LabelStatus = Nothing
        Me.RCWarfarin.Location = New System.Drawing.Point(14, 24)
        Me.RCWarfarin.Name = "RCWarfarin"
        Me.RCWarfarin.Priority = CType(2, Short)
        Me.RCWarfarin.QualifierType = Nothing
        Me.RCWarfarin.QualifierValue = Nothing
        Me.RCWarfarin.RCtermID = "00edL"
        Me.RCWarfarin.RCtermIDE = "000000"
        Me.RCWarfarin.ReadCode = "66Q6."
        Me.RCWarfarin.SetToolTip = Nothing
        Me.RCWarfarin.Size = New System.Drawing.Size(232, 20)
        Me.RCWarfarin.StartDate = New Date(CType(0, Long))
        Me.RCWarfarin.TabIndex = 12
        Me.RCWarfarin.Units = Nothing
        Me.RCWarfarin.Value = CType(0, Short)
        Me.RCWarfarin.Visibility = True
        Me.RCWarfarin.vText = ""
        Me.RCWarfarin.vTextStatus = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(19, 128)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 14)
        Me.Label2.TabIndex = 67
        Me.Label2.Text = "All DVT data:"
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
        Me.Histgrid.Location = New System.Drawing.Point(16, 145)
        Me.Histgrid.Name = "Histgrid"
        Me.Histgrid.ReadOnly = True
        Me.Histgrid.RowTemplate.Height = 18
        Me.Histgrid.ShowEditingIcon = False
        Me.Histgrid.Size = New System.Drawing.Size(582, 315)
        Me.Histgrid.TabIndex = 69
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
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(19, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(151, 14)
        Me.Label3.TabIndex = 70
        Me.Label3.Text = "Payment related DVT data:"
        '
        'FrmDVT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(831, 653)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "FrmDVT"
        Me.Text = "DVT"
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
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.Histgrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HistGridX As System.Windows.Forms.DataGridView
    Friend WithEvents image As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents two As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents three As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents four As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RCWells As TalrivikDC.RCvalue
    Friend WithEvents RCDVT As TalrivikDC.RCvalue
    Friend WithEvents RCDDimer As TalrivikDC.RCvalue
    Friend WithEvents RCAbnormal As TalrivikDC.RCvalue
    Friend WithEvents RCNormal As TalrivikDC.RCvalue
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnWells As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnReferral As System.Windows.Forms.Button
    Friend WithEvents RCES As TalrivikDC.RCvalue
    Friend WithEvents RCSusDVT As TalrivikDC.RCvalue
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RCContra As TalrivikDC.RCvalue
    Friend WithEvents RCHeparin As TalrivikDC.RCvalue
    Friend WithEvents RCESAnticoag As TalrivikDC.RCvalue
    Friend WithEvents RCWarfarin As TalrivikDC.RCvalue
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Histgrid As System.Windows.Forms.DataGridView
    Friend WithEvents StartDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Comments As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RCStockings As TalrivikDC.RCvalue
End Class
