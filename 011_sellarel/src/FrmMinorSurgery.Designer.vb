<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMinorSurgery
    Inherits EscroDC.FrmBlank

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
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
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RCConsent = New EscroDC.RCvalue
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
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LblProcedure = New System.Windows.Forms.Label
        Me.RCProcedure = New EscroDC.RCvalue
        Me.RCES = New EscroDC.RCvalue
        Me.RCInjection = New EscroDC.RCvalue
        Me.RCExcision = New EscroDC.RCvalue
        Me.RCIncision = New EscroDC.RCvalue
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.RCAbsent = New EscroDC.RCvalue
        Me.RCSlight = New EscroDC.RCvalue
        Me.RCFair = New EscroDC.RCvalue
        Me.RCExcellent = New EscroDC.RCvalue
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.RCInfection = New EscroDC.RCvalue
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.RCHaemInj = New EscroDC.RCvalue
        Me.RCVaricose = New EscroDC.RCvalue
        Me.RCOtherSite = New EscroDC.RCvalue
        Me.RCPlantar = New EscroDC.RCvalue
        Me.RCKnee = New EscroDC.RCvalue
        Me.RCTrigger = New EscroDC.RCvalue
        Me.RCCarpal = New EscroDC.RCvalue
        Me.RCLatEpicondyle = New EscroDC.RCvalue
        Me.RCMedEpicondyle = New EscroDC.RCvalue
        Me.RCShoulder = New EscroDC.RCvalue
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.RCAbnormal = New EscroDC.RCvalue
        Me.RCNormal = New EscroDC.RCvalue
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.RCHistology = New EscroDC.RCvalue
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RCDrainage = New EscroDC.RCvalue
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.RCMiscOp = New EscroDC.RCvalue
        Me.RCFBSkin = New EscroDC.RCvalue
        Me.RCHaemEx = New EscroDC.RCvalue
        Me.RCFBOrgan = New EscroDC.RCvalue
        Me.RCSkinEx = New EscroDC.RCvalue
        Me.RCShaveEx = New EscroDC.RCvalue
        Me.RCBiopsy = New EscroDC.RCvalue
        Me.RCSkinOp = New EscroDC.RCvalue
        Me.RCTotal = New EscroDC.RCvalue
        Me.RCTissueOp = New EscroDC.RCvalue
        Me.RCPartial = New EscroDC.RCvalue
        Me.RCDestruction = New EscroDC.RCvalue
        Me.RCChemical = New EscroDC.RCvalue
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.RCPostOp = New EscroDC.RCvalue
        Me.RCBadly = New EscroDC.RCvalue
        Me.RCWell = New EscroDC.RCvalue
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
        Me.GroupBox1.SuspendLayout()
        CType(Me.Histgrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistGridX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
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
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage5, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage4, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage3, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage1, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage2, 0)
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
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Text = "Incisions/Excisions"
        Me.TabPage3.Controls.SetChildIndex(Me.GroupBox6, 0)
        Me.TabPage3.Controls.SetChildIndex(Me.GroupBox3, 0)
        Me.TabPage3.Controls.SetChildIndex(Me.GroupBox4, 0)
        Me.TabPage3.Controls.SetChildIndex(Me.GroupBox5, 0)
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RCConsent)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(582, 54)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Consent"
        '
        'RCConsent
        '
        Me.RCConsent.BackColor = System.Drawing.Color.Transparent
        Me.RCConsent.Caption = "Consent given for minor surgery procedure"
        Me.RCConsent.Description = "Consent given for minor surgery procedure"
        Me.RCConsent.Extension = Nothing
        Me.RCConsent.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCConsent.HiddenExt = ""
        Me.RCConsent.LabelStatus = Nothing
        Me.RCConsent.Location = New System.Drawing.Point(6, 22)
        Me.RCConsent.Name = "RCConsent"
        Me.RCConsent.Priority = CType(2, Short)
        Me.RCConsent.RCtermID = "Yao0e"
        Me.RCConsent.RCtermIDE = "000000"
        Me.RCConsent.ReadCode = "8923."
        Me.RCConsent.SetToolTip = Nothing
        Me.RCConsent.Size = New System.Drawing.Size(273, 20)
        Me.RCConsent.StartDate = New Date(CType(0, Long))
        Me.RCConsent.TabIndex = 0
        Me.RCConsent.Value = CType(0, Short)
        Me.RCConsent.Visibility = True
        Me.RCConsent.vText = ""
        Me.RCConsent.vTextStatus = True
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
        Me.Histgrid.Location = New System.Drawing.Point(16, 175)
        Me.Histgrid.Name = "Histgrid"
        Me.Histgrid.ReadOnly = True
        Me.Histgrid.RowTemplate.Height = 18
        Me.Histgrid.ShowEditingIcon = False
        Me.Histgrid.Size = New System.Drawing.Size(584, 290)
        Me.Histgrid.TabIndex = 74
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
        Me.HistGridX.Location = New System.Drawing.Point(16, 32)
        Me.HistGridX.MultiSelect = False
        Me.HistGridX.Name = "HistGridX"
        Me.HistGridX.ReadOnly = True
        Me.HistGridX.RowHeadersVisible = False
        Me.HistGridX.RowTemplate.Height = 18
        Me.HistGridX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.HistGridX.Size = New System.Drawing.Size(582, 111)
        Me.HistGridX.TabIndex = 71
        '
        'image
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle10.NullValue = "System.Drawing.Bitmap"
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.image.DefaultCellStyle = DataGridViewCellStyle10
        Me.image.FillWeight = 75.0!
        Me.image.HeaderText = ""
        Me.image.Image = Global.sellarel.My.Resources.Resources._14x14__2_
        Me.image.Name = "image"
        Me.image.ReadOnly = True
        Me.image.Width = 20
        '
        'two
        '
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.two.DefaultCellStyle = DataGridViewCellStyle11
        Me.two.HeaderText = "Data"
        Me.two.Name = "two"
        Me.two.ReadOnly = True
        Me.two.Width = 180
        '
        'three
        '
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.three.DefaultCellStyle = DataGridViewCellStyle12
        Me.three.HeaderText = "Date"
        Me.three.Name = "three"
        Me.three.ReadOnly = True
        Me.three.Width = 70
        '
        'four
        '
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.four.DefaultCellStyle = DataGridViewCellStyle13
        Me.four.HeaderText = "Comments"
        Me.four.Name = "four"
        Me.four.ReadOnly = True
        Me.four.Width = 600
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 158)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(133, 14)
        Me.Label8.TabIndex = 73
        Me.Label8.Text = "All minor surgery data:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(16, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(126, 14)
        Me.Label21.TabIndex = 72
        Me.Label21.Text = "Payment related data:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LblProcedure)
        Me.GroupBox2.Controls.Add(Me.RCProcedure)
        Me.GroupBox2.Controls.Add(Me.RCES)
        Me.GroupBox2.Controls.Add(Me.RCInjection)
        Me.GroupBox2.Controls.Add(Me.RCExcision)
        Me.GroupBox2.Controls.Add(Me.RCIncision)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(16, 83)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(582, 128)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'LblProcedure
        '
        Me.LblProcedure.AutoSize = True
        Me.LblProcedure.Location = New System.Drawing.Point(22, 19)
        Me.LblProcedure.Name = "LblProcedure"
        Me.LblProcedure.Size = New System.Drawing.Size(97, 14)
        Me.LblProcedure.TabIndex = 5
        Me.LblProcedure.Text = "Type of Procedure"
        '
        'RCProcedure
        '
        Me.RCProcedure.BackColor = System.Drawing.Color.Transparent
        Me.RCProcedure.Caption = "Procedure"
        Me.RCProcedure.Description = Nothing
        Me.RCProcedure.Extension = Nothing
        Me.RCProcedure.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCProcedure.HiddenExt = ""
        Me.RCProcedure.LabelStatus = Nothing
        Me.RCProcedure.Location = New System.Drawing.Point(6, 16)
        Me.RCProcedure.Name = "RCProcedure"
        Me.RCProcedure.Priority = CType(0, Short)
        Me.RCProcedure.RCtermID = "000000"
        Me.RCProcedure.RCtermIDE = "000000"
        Me.RCProcedure.ReadCode = "9N4Z."
        Me.RCProcedure.SetToolTip = Nothing
        Me.RCProcedure.Size = New System.Drawing.Size(57, 20)
        Me.RCProcedure.StartDate = New Date(CType(0, Long))
        Me.RCProcedure.TabIndex = 4
        Me.RCProcedure.Value = CType(0, Short)
        Me.RCProcedure.Visibility = True
        Me.RCProcedure.Visible = False
        Me.RCProcedure.vText = ""
        Me.RCProcedure.vTextStatus = True
        '
        'RCES
        '
        Me.RCES.BackColor = System.Drawing.Color.Transparent
        Me.RCES.Caption = "Minor surgery - enhanced service claim"
        Me.RCES.Description = "Minor surgery - enhanced services admin"
        Me.RCES.Extension = Nothing
        Me.RCES.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCES.HiddenExt = ""
        Me.RCES.LabelStatus = Nothing
        Me.RCES.Location = New System.Drawing.Point(305, 97)
        Me.RCES.Name = "RCES"
        Me.RCES.Priority = CType(2, Short)
        Me.RCES.RCtermID = "YanO1"
        Me.RCES.RCtermIDE = "000000"
        Me.RCES.ReadCode = "9kC.."
        Me.RCES.SetToolTip = Nothing
        Me.RCES.Size = New System.Drawing.Size(255, 20)
        Me.RCES.StartDate = New Date(CType(0, Long))
        Me.RCES.TabIndex = 3
        Me.RCES.Value = CType(0, Short)
        Me.RCES.Visibility = True
        Me.RCES.vText = ""
        Me.RCES.vTextStatus = True
        '
        'RCInjection
        '
        Me.RCInjection.BackColor = System.Drawing.Color.Transparent
        Me.RCInjection.Caption = "Minor surgery done - injection"
        Me.RCInjection.Description = "Minor surgery done - injection"
        Me.RCInjection.Extension = Nothing
        Me.RCInjection.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCInjection.HiddenExt = ""
        Me.RCInjection.LabelStatus = Nothing
        Me.RCInjection.Location = New System.Drawing.Point(6, 97)
        Me.RCInjection.Name = "RCInjection"
        Me.RCInjection.Priority = CType(2, Short)
        Me.RCInjection.RCtermID = "00iJ3"
        Me.RCInjection.RCtermIDE = "000000"
        Me.RCInjection.ReadCode = "9877."
        Me.RCInjection.SetToolTip = Nothing
        Me.RCInjection.Size = New System.Drawing.Size(207, 20)
        Me.RCInjection.StartDate = New Date(CType(0, Long))
        Me.RCInjection.TabIndex = 2
        Me.RCInjection.Value = CType(0, Short)
        Me.RCInjection.Visibility = True
        Me.RCInjection.vText = ""
        Me.RCInjection.vTextStatus = True
        '
        'RCExcision
        '
        Me.RCExcision.BackColor = System.Drawing.Color.Transparent
        Me.RCExcision.Caption = "Minor surgery done - excision"
        Me.RCExcision.Description = "Minor surgery done - excision"
        Me.RCExcision.Extension = Nothing
        Me.RCExcision.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCExcision.HiddenExt = ""
        Me.RCExcision.LabelStatus = Nothing
        Me.RCExcision.Location = New System.Drawing.Point(6, 71)
        Me.RCExcision.Name = "RCExcision"
        Me.RCExcision.Priority = CType(2, Short)
        Me.RCExcision.RCtermID = "00iJ6"
        Me.RCExcision.RCtermIDE = "000000"
        Me.RCExcision.ReadCode = "987A."
        Me.RCExcision.SetToolTip = Nothing
        Me.RCExcision.Size = New System.Drawing.Size(207, 20)
        Me.RCExcision.StartDate = New Date(CType(0, Long))
        Me.RCExcision.TabIndex = 1
        Me.RCExcision.Value = CType(0, Short)
        Me.RCExcision.Visibility = True
        Me.RCExcision.vText = ""
        Me.RCExcision.vTextStatus = True
        '
        'RCIncision
        '
        Me.RCIncision.BackColor = System.Drawing.Color.Transparent
        Me.RCIncision.Caption = "Minor surgery done - incision"
        Me.RCIncision.Description = "Minor surgery done - incision"
        Me.RCIncision.Extension = Nothing
        Me.RCIncision.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCIncision.HiddenExt = ""
        Me.RCIncision.LabelStatus = Nothing
        Me.RCIncision.Location = New System.Drawing.Point(6, 45)
        Me.RCIncision.Name = "RCIncision"
        Me.RCIncision.Priority = CType(2, Short)
        Me.RCIncision.RCtermID = "00iJ5"
        Me.RCIncision.RCtermIDE = "000000"
        Me.RCIncision.ReadCode = "9879."
        Me.RCIncision.SetToolTip = Nothing
        Me.RCIncision.Size = New System.Drawing.Size(207, 20)
        Me.RCIncision.StartDate = New Date(CType(0, Long))
        Me.RCIncision.TabIndex = 0
        Me.RCIncision.Value = CType(0, Short)
        Me.RCIncision.Visibility = True
        Me.RCIncision.vText = ""
        Me.RCIncision.vTextStatus = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox9)
        Me.TabPage4.Controls.Add(Me.GroupBox8)
        Me.TabPage4.Controls.Add(Me.GroupBox7)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(615, 580)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Injections"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.RCAbsent)
        Me.GroupBox9.Controls.Add(Me.RCSlight)
        Me.GroupBox9.Controls.Add(Me.RCFair)
        Me.GroupBox9.Controls.Add(Me.RCExcellent)
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox9.Location = New System.Drawing.Point(16, 248)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(582, 54)
        Me.GroupBox9.TabIndex = 60
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Outcome"
        '
        'RCAbsent
        '
        Me.RCAbsent.BackColor = System.Drawing.Color.Transparent
        Me.RCAbsent.Caption = "Absent"
        Me.RCAbsent.Description = "Absent response to treatment"
        Me.RCAbsent.Extension = Nothing
        Me.RCAbsent.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCAbsent.HiddenExt = ""
        Me.RCAbsent.LabelStatus = Nothing
        Me.RCAbsent.Location = New System.Drawing.Point(447, 23)
        Me.RCAbsent.Name = "RCAbsent"
        Me.RCAbsent.Priority = CType(2, Short)
        Me.RCAbsent.RCtermID = "00hx3"
        Me.RCAbsent.RCtermIDE = "000000"
        Me.RCAbsent.ReadCode = "8BB3."
        Me.RCAbsent.SetToolTip = Nothing
        Me.RCAbsent.Size = New System.Drawing.Size(111, 20)
        Me.RCAbsent.StartDate = New Date(CType(0, Long))
        Me.RCAbsent.TabIndex = 3
        Me.RCAbsent.Value = CType(0, Short)
        Me.RCAbsent.Visibility = True
        Me.RCAbsent.vText = ""
        Me.RCAbsent.vTextStatus = True
        '
        'RCSlight
        '
        Me.RCSlight.BackColor = System.Drawing.Color.Transparent
        Me.RCSlight.Caption = "Slight"
        Me.RCSlight.Description = "Slight response to treatment"
        Me.RCSlight.Extension = Nothing
        Me.RCSlight.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSlight.HiddenExt = ""
        Me.RCSlight.LabelStatus = Nothing
        Me.RCSlight.Location = New System.Drawing.Point(300, 23)
        Me.RCSlight.Name = "RCSlight"
        Me.RCSlight.Priority = CType(2, Short)
        Me.RCSlight.RCtermID = "00hx2"
        Me.RCSlight.RCtermIDE = "000000"
        Me.RCSlight.ReadCode = "8BB2."
        Me.RCSlight.SetToolTip = Nothing
        Me.RCSlight.Size = New System.Drawing.Size(111, 20)
        Me.RCSlight.StartDate = New Date(CType(0, Long))
        Me.RCSlight.TabIndex = 2
        Me.RCSlight.Value = CType(0, Short)
        Me.RCSlight.Visibility = True
        Me.RCSlight.vText = ""
        Me.RCSlight.vTextStatus = True
        '
        'RCFair
        '
        Me.RCFair.BackColor = System.Drawing.Color.Transparent
        Me.RCFair.Caption = "Fair"
        Me.RCFair.Description = "Fair Response to treatment"
        Me.RCFair.Extension = Nothing
        Me.RCFair.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFair.HiddenExt = ""
        Me.RCFair.LabelStatus = Nothing
        Me.RCFair.Location = New System.Drawing.Point(153, 23)
        Me.RCFair.Name = "RCFair"
        Me.RCFair.Priority = CType(2, Short)
        Me.RCFair.RCtermID = "00hx1"
        Me.RCFair.RCtermIDE = "000000"
        Me.RCFair.ReadCode = "8BB1."
        Me.RCFair.SetToolTip = Nothing
        Me.RCFair.Size = New System.Drawing.Size(111, 20)
        Me.RCFair.StartDate = New Date(CType(0, Long))
        Me.RCFair.TabIndex = 1
        Me.RCFair.Value = CType(0, Short)
        Me.RCFair.Visibility = True
        Me.RCFair.vText = ""
        Me.RCFair.vTextStatus = True
        '
        'RCExcellent
        '
        Me.RCExcellent.BackColor = System.Drawing.Color.Transparent
        Me.RCExcellent.Caption = "Excellent"
        Me.RCExcellent.Description = "Excellent response to treatment"
        Me.RCExcellent.Extension = Nothing
        Me.RCExcellent.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCExcellent.HiddenExt = ""
        Me.RCExcellent.LabelStatus = Nothing
        Me.RCExcellent.Location = New System.Drawing.Point(6, 23)
        Me.RCExcellent.Name = "RCExcellent"
        Me.RCExcellent.Priority = CType(2, Short)
        Me.RCExcellent.RCtermID = "00hx0"
        Me.RCExcellent.RCtermIDE = "000000"
        Me.RCExcellent.ReadCode = "8BB0."
        Me.RCExcellent.SetToolTip = Nothing
        Me.RCExcellent.Size = New System.Drawing.Size(111, 20)
        Me.RCExcellent.StartDate = New Date(CType(0, Long))
        Me.RCExcellent.TabIndex = 0
        Me.RCExcellent.Value = CType(0, Short)
        Me.RCExcellent.Visibility = True
        Me.RCExcellent.vText = ""
        Me.RCExcellent.vTextStatus = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RCInfection)
        Me.GroupBox8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox8.Location = New System.Drawing.Point(16, 183)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(582, 54)
        Me.GroupBox8.TabIndex = 59
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Complication of Injection"
        '
        'RCInfection
        '
        Me.RCInfection.BackColor = System.Drawing.Color.Transparent
        Me.RCInfection.Caption = "Infection after injection"
        Me.RCInfection.Description = "Infection after injection"
        Me.RCInfection.Extension = Nothing
        Me.RCInfection.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCInfection.HiddenExt = ""
        Me.RCInfection.LabelStatus = Nothing
        Me.RCInfection.Location = New System.Drawing.Point(6, 23)
        Me.RCInfection.Name = "RCInfection"
        Me.RCInfection.Priority = CType(2, Short)
        Me.RCInfection.RCtermID = "00qpM"
        Me.RCInfection.RCtermIDE = "000000"
        Me.RCInfection.ReadCode = "SP331"
        Me.RCInfection.SetToolTip = Nothing
        Me.RCInfection.Size = New System.Drawing.Size(234, 20)
        Me.RCInfection.StartDate = New Date(CType(0, Long))
        Me.RCInfection.TabIndex = 0
        Me.RCInfection.Value = CType(0, Short)
        Me.RCInfection.Visibility = True
        Me.RCInfection.vText = ""
        Me.RCInfection.vTextStatus = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RCHaemInj)
        Me.GroupBox7.Controls.Add(Me.RCVaricose)
        Me.GroupBox7.Controls.Add(Me.RCOtherSite)
        Me.GroupBox7.Controls.Add(Me.RCPlantar)
        Me.GroupBox7.Controls.Add(Me.RCKnee)
        Me.GroupBox7.Controls.Add(Me.RCTrigger)
        Me.GroupBox7.Controls.Add(Me.RCCarpal)
        Me.GroupBox7.Controls.Add(Me.RCLatEpicondyle)
        Me.GroupBox7.Controls.Add(Me.RCMedEpicondyle)
        Me.GroupBox7.Controls.Add(Me.RCShoulder)
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox7.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(582, 156)
        Me.GroupBox7.TabIndex = 58
        Me.GroupBox7.TabStop = False
        '
        'RCHaemInj
        '
        Me.RCHaemInj.BackColor = System.Drawing.Color.Transparent
        Me.RCHaemInj.Caption = "Injection of haemorrhoid"
        Me.RCHaemInj.Description = "Injection of sclerosing subst haemorrh"
        Me.RCHaemInj.Extension = Nothing
        Me.RCHaemInj.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHaemInj.HiddenExt = ""
        Me.RCHaemInj.LabelStatus = Nothing
        Me.RCHaemInj.Location = New System.Drawing.Point(326, 125)
        Me.RCHaemInj.Name = "RCHaemInj"
        Me.RCHaemInj.Priority = CType(2, Short)
        Me.RCHaemInj.RCtermID = "00faS"
        Me.RCHaemInj.RCtermIDE = "000000"
        Me.RCHaemInj.ReadCode = "77352"
        Me.RCHaemInj.SetToolTip = Nothing
        Me.RCHaemInj.Size = New System.Drawing.Size(234, 20)
        Me.RCHaemInj.StartDate = New Date(CType(0, Long))
        Me.RCHaemInj.TabIndex = 12
        Me.RCHaemInj.Value = CType(0, Short)
        Me.RCHaemInj.Visibility = True
        Me.RCHaemInj.vText = ""
        Me.RCHaemInj.vTextStatus = True
        '
        'RCVaricose
        '
        Me.RCVaricose.BackColor = System.Drawing.Color.Transparent
        Me.RCVaricose.Caption = "Injection of varicose vein"
        Me.RCVaricose.Description = "Injection varicose vein of leg"
        Me.RCVaricose.Extension = Nothing
        Me.RCVaricose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCVaricose.HiddenExt = ""
        Me.RCVaricose.LabelStatus = Nothing
        Me.RCVaricose.Location = New System.Drawing.Point(326, 99)
        Me.RCVaricose.Name = "RCVaricose"
        Me.RCVaricose.Priority = CType(2, Short)
        Me.RCVaricose.RCtermID = "00fyu"
        Me.RCVaricose.RCtermIDE = "000000"
        Me.RCVaricose.ReadCode = "7A68."
        Me.RCVaricose.SetToolTip = Nothing
        Me.RCVaricose.Size = New System.Drawing.Size(234, 20)
        Me.RCVaricose.StartDate = New Date(CType(0, Long))
        Me.RCVaricose.TabIndex = 11
        Me.RCVaricose.Value = CType(0, Short)
        Me.RCVaricose.Visibility = True
        Me.RCVaricose.vText = ""
        Me.RCVaricose.vTextStatus = True
        '
        'RCOtherSite
        '
        Me.RCOtherSite.BackColor = System.Drawing.Color.Transparent
        Me.RCOtherSite.Caption = "Injection of other site"
        Me.RCOtherSite.Description = "Injection of steroid for local act NEC"
        Me.RCOtherSite.Extension = Nothing
        Me.RCOtherSite.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCOtherSite.HiddenExt = ""
        Me.RCOtherSite.LabelStatus = Nothing
        Me.RCOtherSite.Location = New System.Drawing.Point(326, 73)
        Me.RCOtherSite.Name = "RCOtherSite"
        Me.RCOtherSite.Priority = CType(2, Short)
        Me.RCOtherSite.RCtermID = "00hBx"
        Me.RCOtherSite.RCtermIDE = "000000"
        Me.RCOtherSite.ReadCode = "7L191"
        Me.RCOtherSite.SetToolTip = Nothing
        Me.RCOtherSite.Size = New System.Drawing.Size(234, 20)
        Me.RCOtherSite.StartDate = New Date(CType(0, Long))
        Me.RCOtherSite.TabIndex = 9
        Me.RCOtherSite.Value = CType(0, Short)
        Me.RCOtherSite.Visibility = True
        Me.RCOtherSite.vText = ""
        Me.RCOtherSite.vTextStatus = True
        '
        'RCPlantar
        '
        Me.RCPlantar.BackColor = System.Drawing.Color.Transparent
        Me.RCPlantar.Caption = "Injection of steroid into plantar fascia"
        Me.RCPlantar.Description = "Injection of steroid into plantar fascia"
        Me.RCPlantar.Extension = Nothing
        Me.RCPlantar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPlantar.HiddenExt = ""
        Me.RCPlantar.LabelStatus = Nothing
        Me.RCPlantar.Location = New System.Drawing.Point(326, 47)
        Me.RCPlantar.Name = "RCPlantar"
        Me.RCPlantar.Priority = CType(2, Short)
        Me.RCPlantar.RCtermID = "YanMa"
        Me.RCPlantar.RCtermIDE = "000000"
        Me.RCPlantar.ReadCode = "7L19C"
        Me.RCPlantar.SetToolTip = Nothing
        Me.RCPlantar.Size = New System.Drawing.Size(234, 20)
        Me.RCPlantar.StartDate = New Date(CType(0, Long))
        Me.RCPlantar.TabIndex = 8
        Me.RCPlantar.Value = CType(0, Short)
        Me.RCPlantar.Visibility = True
        Me.RCPlantar.vText = ""
        Me.RCPlantar.vTextStatus = True
        '
        'RCKnee
        '
        Me.RCKnee.BackColor = System.Drawing.Color.Transparent
        Me.RCKnee.Caption = "Injection of knee joint"
        Me.RCKnee.Description = "Injection of steroid into knee joint"
        Me.RCKnee.Extension = Nothing
        Me.RCKnee.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCKnee.HiddenExt = ""
        Me.RCKnee.LabelStatus = Nothing
        Me.RCKnee.Location = New System.Drawing.Point(326, 21)
        Me.RCKnee.Name = "RCKnee"
        Me.RCKnee.Priority = CType(2, Short)
        Me.RCKnee.RCtermID = "00h6P"
        Me.RCKnee.RCtermIDE = "000000"
        Me.RCKnee.ReadCode = "7K6Z7"
        Me.RCKnee.SetToolTip = Nothing
        Me.RCKnee.Size = New System.Drawing.Size(234, 20)
        Me.RCKnee.StartDate = New Date(CType(0, Long))
        Me.RCKnee.TabIndex = 7
        Me.RCKnee.Value = CType(0, Short)
        Me.RCKnee.Visibility = True
        Me.RCKnee.vText = ""
        Me.RCKnee.vTextStatus = True
        '
        'RCTrigger
        '
        Me.RCTrigger.BackColor = System.Drawing.Color.Transparent
        Me.RCTrigger.Caption = "Injection of trigger finger/thumb"
        Me.RCTrigger.Description = "Injection of trigger finger/thumb"
        Me.RCTrigger.Extension = Nothing
        Me.RCTrigger.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCTrigger.HiddenExt = ""
        Me.RCTrigger.LabelStatus = Nothing
        Me.RCTrigger.Location = New System.Drawing.Point(6, 125)
        Me.RCTrigger.Name = "RCTrigger"
        Me.RCTrigger.Priority = CType(2, Short)
        Me.RCTrigger.RCtermID = "11hrN"
        Me.RCTrigger.RCtermIDE = "85B3-1"
        Me.RCTrigger.ReadCode = "85B3.11"
        Me.RCTrigger.SetToolTip = Nothing
        Me.RCTrigger.Size = New System.Drawing.Size(234, 20)
        Me.RCTrigger.StartDate = New Date(CType(0, Long))
        Me.RCTrigger.TabIndex = 5
        Me.RCTrigger.Value = CType(0, Short)
        Me.RCTrigger.Visibility = True
        Me.RCTrigger.vText = ""
        Me.RCTrigger.vTextStatus = True
        '
        'RCCarpal
        '
        Me.RCCarpal.BackColor = System.Drawing.Color.Transparent
        Me.RCCarpal.Caption = "Injection of carpal tunnel"
        Me.RCCarpal.Description = "Injection of carpal tunnel"
        Me.RCCarpal.Extension = Nothing
        Me.RCCarpal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCCarpal.HiddenExt = ""
        Me.RCCarpal.LabelStatus = Nothing
        Me.RCCarpal.Location = New System.Drawing.Point(6, 99)
        Me.RCCarpal.Name = "RCCarpal"
        Me.RCCarpal.Priority = CType(2, Short)
        Me.RCCarpal.RCtermID = "00hrS"
        Me.RCCarpal.RCtermIDE = "000000"
        Me.RCCarpal.ReadCode = "85BE."
        Me.RCCarpal.SetToolTip = Nothing
        Me.RCCarpal.Size = New System.Drawing.Size(234, 20)
        Me.RCCarpal.StartDate = New Date(CType(0, Long))
        Me.RCCarpal.TabIndex = 4
        Me.RCCarpal.Value = CType(0, Short)
        Me.RCCarpal.Visibility = True
        Me.RCCarpal.vText = ""
        Me.RCCarpal.vTextStatus = True
        '
        'RCLatEpicondyle
        '
        Me.RCLatEpicondyle.BackColor = System.Drawing.Color.Transparent
        Me.RCLatEpicondyle.Caption = "Injection of lateral epicondyle"
        Me.RCLatEpicondyle.Description = "Steroid injec lat epicon tend of hum"
        Me.RCLatEpicondyle.Extension = Nothing
        Me.RCLatEpicondyle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCLatEpicondyle.HiddenExt = ""
        Me.RCLatEpicondyle.LabelStatus = Nothing
        Me.RCLatEpicondyle.Location = New System.Drawing.Point(6, 73)
        Me.RCLatEpicondyle.Name = "RCLatEpicondyle"
        Me.RCLatEpicondyle.Priority = CType(2, Short)
        Me.RCLatEpicondyle.RCtermID = "YanIg"
        Me.RCLatEpicondyle.RCtermIDE = "000000"
        Me.RCLatEpicondyle.ReadCode = "7H495"
        Me.RCLatEpicondyle.SetToolTip = Nothing
        Me.RCLatEpicondyle.Size = New System.Drawing.Size(234, 20)
        Me.RCLatEpicondyle.StartDate = New Date(CType(0, Long))
        Me.RCLatEpicondyle.TabIndex = 2
        Me.RCLatEpicondyle.Value = CType(0, Short)
        Me.RCLatEpicondyle.Visibility = True
        Me.RCLatEpicondyle.vText = ""
        Me.RCLatEpicondyle.vTextStatus = True
        '
        'RCMedEpicondyle
        '
        Me.RCMedEpicondyle.BackColor = System.Drawing.Color.Transparent
        Me.RCMedEpicondyle.Caption = "Injection of medial epicondyle"
        Me.RCMedEpicondyle.Description = "Steroid injec med epicon tend of hum"
        Me.RCMedEpicondyle.Extension = Nothing
        Me.RCMedEpicondyle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCMedEpicondyle.HiddenExt = ""
        Me.RCMedEpicondyle.LabelStatus = Nothing
        Me.RCMedEpicondyle.Location = New System.Drawing.Point(6, 47)
        Me.RCMedEpicondyle.Name = "RCMedEpicondyle"
        Me.RCMedEpicondyle.Priority = CType(2, Short)
        Me.RCMedEpicondyle.RCtermID = "YanJJ"
        Me.RCMedEpicondyle.RCtermIDE = "000000"
        Me.RCMedEpicondyle.ReadCode = "7H496"
        Me.RCMedEpicondyle.SetToolTip = Nothing
        Me.RCMedEpicondyle.Size = New System.Drawing.Size(234, 20)
        Me.RCMedEpicondyle.StartDate = New Date(CType(0, Long))
        Me.RCMedEpicondyle.TabIndex = 1
        Me.RCMedEpicondyle.Value = CType(0, Short)
        Me.RCMedEpicondyle.Visibility = True
        Me.RCMedEpicondyle.vText = ""
        Me.RCMedEpicondyle.vTextStatus = True
        '
        'RCShoulder
        '
        Me.RCShoulder.BackColor = System.Drawing.Color.Transparent
        Me.RCShoulder.Caption = "Injection of shoulder joint"
        Me.RCShoulder.Description = "Injection of steroid into shoulder joint"
        Me.RCShoulder.Extension = Nothing
        Me.RCShoulder.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCShoulder.HiddenExt = ""
        Me.RCShoulder.LabelStatus = Nothing
        Me.RCShoulder.Location = New System.Drawing.Point(6, 21)
        Me.RCShoulder.Name = "RCShoulder"
        Me.RCShoulder.Priority = CType(2, Short)
        Me.RCShoulder.RCtermID = "00h6N"
        Me.RCShoulder.RCtermIDE = "000000"
        Me.RCShoulder.ReadCode = "7K6Z5"
        Me.RCShoulder.SetToolTip = Nothing
        Me.RCShoulder.Size = New System.Drawing.Size(234, 20)
        Me.RCShoulder.StartDate = New Date(CType(0, Long))
        Me.RCShoulder.TabIndex = 0
        Me.RCShoulder.Value = CType(0, Short)
        Me.RCShoulder.Visibility = True
        Me.RCShoulder.vText = ""
        Me.RCShoulder.vTextStatus = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox11)
        Me.TabPage5.Controls.Add(Me.GroupBox10)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(615, 580)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Histology"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.RCAbnormal)
        Me.GroupBox11.Controls.Add(Me.RCNormal)
        Me.GroupBox11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox11.Location = New System.Drawing.Point(16, 82)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(582, 54)
        Me.GroupBox11.TabIndex = 61
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Histology Result"
        '
        'RCAbnormal
        '
        Me.RCAbnormal.BackColor = System.Drawing.Color.Transparent
        Me.RCAbnormal.Caption = "Histology abnormal"
        Me.RCAbnormal.Description = "Histology abnormal"
        Me.RCAbnormal.Extension = Nothing
        Me.RCAbnormal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCAbnormal.HiddenExt = ""
        Me.RCAbnormal.LabelStatus = Nothing
        Me.RCAbnormal.Location = New System.Drawing.Point(361, 23)
        Me.RCAbnormal.Name = "RCAbnormal"
        Me.RCAbnormal.Priority = CType(2, Short)
        Me.RCAbnormal.RCtermID = "00dzb"
        Me.RCAbnormal.RCtermIDE = "000000"
        Me.RCAbnormal.ReadCode = "4K14."
        Me.RCAbnormal.SetToolTip = Nothing
        Me.RCAbnormal.Size = New System.Drawing.Size(199, 20)
        Me.RCAbnormal.StartDate = New Date(CType(0, Long))
        Me.RCAbnormal.TabIndex = 1
        Me.RCAbnormal.Value = CType(0, Short)
        Me.RCAbnormal.Visibility = True
        Me.RCAbnormal.vText = ""
        Me.RCAbnormal.vTextStatus = True
        '
        'RCNormal
        '
        Me.RCNormal.BackColor = System.Drawing.Color.Transparent
        Me.RCNormal.Caption = "Histology normal"
        Me.RCNormal.Description = "Histology normal"
        Me.RCNormal.Extension = Nothing
        Me.RCNormal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCNormal.HiddenExt = ""
        Me.RCNormal.LabelStatus = Nothing
        Me.RCNormal.Location = New System.Drawing.Point(6, 23)
        Me.RCNormal.Name = "RCNormal"
        Me.RCNormal.Priority = CType(2, Short)
        Me.RCNormal.RCtermID = "00dza"
        Me.RCNormal.RCtermIDE = "000000"
        Me.RCNormal.ReadCode = "4K13."
        Me.RCNormal.SetToolTip = Nothing
        Me.RCNormal.Size = New System.Drawing.Size(199, 20)
        Me.RCNormal.StartDate = New Date(CType(0, Long))
        Me.RCNormal.TabIndex = 0
        Me.RCNormal.Value = CType(0, Short)
        Me.RCNormal.Visibility = True
        Me.RCNormal.vText = ""
        Me.RCNormal.vTextStatus = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.RCHistology)
        Me.GroupBox10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox10.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(582, 54)
        Me.GroupBox10.TabIndex = 60
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Histology Specimen"
        '
        'RCHistology
        '
        Me.RCHistology.BackColor = System.Drawing.Color.Transparent
        Me.RCHistology.Caption = "Specimen sent for histology"
        Me.RCHistology.Description = "Specimen sent for histology"
        Me.RCHistology.Extension = Nothing
        Me.RCHistology.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHistology.HiddenExt = ""
        Me.RCHistology.LabelStatus = Nothing
        Me.RCHistology.Location = New System.Drawing.Point(6, 23)
        Me.RCHistology.Name = "RCHistology"
        Me.RCHistology.Priority = CType(2, Short)
        Me.RCHistology.RCtermID = "00dzZ"
        Me.RCHistology.RCtermIDE = "000000"
        Me.RCHistology.ReadCode = "4K12."
        Me.RCHistology.SetToolTip = Nothing
        Me.RCHistology.Size = New System.Drawing.Size(199, 20)
        Me.RCHistology.StartDate = New Date(CType(0, Long))
        Me.RCHistology.TabIndex = 0
        Me.RCHistology.Value = CType(0, Short)
        Me.RCHistology.Visibility = True
        Me.RCHistology.vText = ""
        Me.RCHistology.vTextStatus = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RCDrainage)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(582, 54)
        Me.GroupBox3.TabIndex = 56
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Incisions"
        '
        'RCDrainage
        '
        Me.RCDrainage.BackColor = System.Drawing.Color.Transparent
        Me.RCDrainage.Caption = "Drainage of lesion of skin"
        Me.RCDrainage.Description = "Drainage of lesion of skin NEC"
        Me.RCDrainage.Extension = Nothing
        Me.RCDrainage.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDrainage.HiddenExt = ""
        Me.RCDrainage.LabelStatus = Nothing
        Me.RCDrainage.Location = New System.Drawing.Point(6, 23)
        Me.RCDrainage.Name = "RCDrainage"
        Me.RCDrainage.Priority = CType(2, Short)
        Me.RCDrainage.RCtermID = "00gUC"
        Me.RCDrainage.RCtermIDE = "000000"
        Me.RCDrainage.ReadCode = "7G251"
        Me.RCDrainage.SetToolTip = Nothing
        Me.RCDrainage.Size = New System.Drawing.Size(234, 20)
        Me.RCDrainage.StartDate = New Date(CType(0, Long))
        Me.RCDrainage.TabIndex = 0
        Me.RCDrainage.Value = CType(0, Short)
        Me.RCDrainage.Visibility = True
        Me.RCDrainage.vText = ""
        Me.RCDrainage.vTextStatus = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RCMiscOp)
        Me.GroupBox4.Controls.Add(Me.RCFBSkin)
        Me.GroupBox4.Controls.Add(Me.RCHaemEx)
        Me.GroupBox4.Controls.Add(Me.RCFBOrgan)
        Me.GroupBox4.Controls.Add(Me.RCSkinEx)
        Me.GroupBox4.Controls.Add(Me.RCShaveEx)
        Me.GroupBox4.Controls.Add(Me.RCBiopsy)
        Me.GroupBox4.Controls.Add(Me.RCSkinOp)
        Me.GroupBox4.Controls.Add(Me.RCTotal)
        Me.GroupBox4.Controls.Add(Me.RCTissueOp)
        Me.GroupBox4.Controls.Add(Me.RCPartial)
        Me.GroupBox4.Controls.Add(Me.RCDestruction)
        Me.GroupBox4.Controls.Add(Me.RCChemical)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(16, 81)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(582, 213)
        Me.GroupBox4.TabIndex = 57
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Excisions"
        '
        'RCMiscOp
        '
        Me.RCMiscOp.BackColor = System.Drawing.Color.Transparent
        Me.RCMiscOp.Caption = "Miscellaneous operation"
        Me.RCMiscOp.Description = "Miscellaneous operation NOS"
        Me.RCMiscOp.Extension = Nothing
        Me.RCMiscOp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCMiscOp.HiddenExt = ""
        Me.RCMiscOp.LabelStatus = Nothing
        Me.RCMiscOp.Location = New System.Drawing.Point(326, 129)
        Me.RCMiscOp.Name = "RCMiscOp"
        Me.RCMiscOp.Priority = CType(2, Short)
        Me.RCMiscOp.RCtermID = "00hE2"
        Me.RCMiscOp.RCtermIDE = "000000"
        Me.RCMiscOp.ReadCode = "7Lz.."
        Me.RCMiscOp.SetToolTip = Nothing
        Me.RCMiscOp.Size = New System.Drawing.Size(234, 20)
        Me.RCMiscOp.StartDate = New Date(CType(0, Long))
        Me.RCMiscOp.TabIndex = 12
        Me.RCMiscOp.Value = CType(0, Short)
        Me.RCMiscOp.Visibility = True
        Me.RCMiscOp.vText = ""
        Me.RCMiscOp.vTextStatus = True
        '
        'RCFBSkin
        '
        Me.RCFBSkin.BackColor = System.Drawing.Color.Transparent
        Me.RCFBSkin.Caption = "Removal FB from skin"
        Me.RCFBSkin.Description = "Removal FB from skin NEC"
        Me.RCFBSkin.Extension = Nothing
        Me.RCFBSkin.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFBSkin.HiddenExt = ""
        Me.RCFBSkin.LabelStatus = Nothing
        Me.RCFBSkin.Location = New System.Drawing.Point(326, 103)
        Me.RCFBSkin.Name = "RCFBSkin"
        Me.RCFBSkin.Priority = CType(2, Short)
        Me.RCFBSkin.RCtermID = "00gU7"
        Me.RCFBSkin.RCtermIDE = "000000"
        Me.RCFBSkin.ReadCode = "7G245"
        Me.RCFBSkin.SetToolTip = Nothing
        Me.RCFBSkin.Size = New System.Drawing.Size(234, 20)
        Me.RCFBSkin.StartDate = New Date(CType(0, Long))
        Me.RCFBSkin.TabIndex = 11
        Me.RCFBSkin.Value = CType(0, Short)
        Me.RCFBSkin.Visibility = True
        Me.RCFBSkin.vText = ""
        Me.RCFBSkin.vTextStatus = True
        '
        'RCHaemEx
        '
        Me.RCHaemEx.BackColor = System.Drawing.Color.Transparent
        Me.RCHaemEx.Caption = "Excision of haemorrhoid"
        Me.RCHaemEx.Description = "Excision of haemorrhoid"
        Me.RCHaemEx.Extension = Nothing
        Me.RCHaemEx.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHaemEx.HiddenExt = ""
        Me.RCHaemEx.LabelStatus = Nothing
        Me.RCHaemEx.Location = New System.Drawing.Point(326, 155)
        Me.RCHaemEx.Name = "RCHaemEx"
        Me.RCHaemEx.Priority = CType(2, Short)
        Me.RCHaemEx.RCtermID = "00faK"
        Me.RCHaemEx.RCtermIDE = "000000"
        Me.RCHaemEx.ReadCode = "7734."
        Me.RCHaemEx.SetToolTip = Nothing
        Me.RCHaemEx.Size = New System.Drawing.Size(234, 20)
        Me.RCHaemEx.StartDate = New Date(CType(0, Long))
        Me.RCHaemEx.TabIndex = 10
        Me.RCHaemEx.Value = CType(0, Short)
        Me.RCHaemEx.Visibility = True
        Me.RCHaemEx.vText = ""
        Me.RCHaemEx.vTextStatus = True
        '
        'RCFBOrgan
        '
        Me.RCFBOrgan.BackColor = System.Drawing.Color.Transparent
        Me.RCFBOrgan.Caption = "Surg removal FB from organ"
        Me.RCFBOrgan.Description = "Surg removal FB from organ NOC"
        Me.RCFBOrgan.Extension = Nothing
        Me.RCFBOrgan.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFBOrgan.HiddenExt = ""
        Me.RCFBOrgan.LabelStatus = Nothing
        Me.RCFBOrgan.Location = New System.Drawing.Point(326, 77)
        Me.RCFBOrgan.Name = "RCFBOrgan"
        Me.RCFBOrgan.Priority = CType(2, Short)
        Me.RCFBOrgan.RCtermID = "00hGK"
        Me.RCFBOrgan.RCtermIDE = "000000"
        Me.RCFBOrgan.ReadCode = "7M0L0"
        Me.RCFBOrgan.SetToolTip = Nothing
        Me.RCFBOrgan.Size = New System.Drawing.Size(234, 20)
        Me.RCFBOrgan.StartDate = New Date(CType(0, Long))
        Me.RCFBOrgan.TabIndex = 9
        Me.RCFBOrgan.Value = CType(0, Short)
        Me.RCFBOrgan.Visibility = True
        Me.RCFBOrgan.vText = ""
        Me.RCFBOrgan.vTextStatus = True
        '
        'RCSkinEx
        '
        Me.RCSkinEx.BackColor = System.Drawing.Color.Transparent
        Me.RCSkinEx.Caption = "Excision of skin lesion"
        Me.RCSkinEx.Description = "Excision of skin lesion NEC"
        Me.RCSkinEx.Extension = Nothing
        Me.RCSkinEx.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSkinEx.HiddenExt = ""
        Me.RCSkinEx.LabelStatus = Nothing
        Me.RCSkinEx.Location = New System.Drawing.Point(326, 51)
        Me.RCSkinEx.Name = "RCSkinEx"
        Me.RCSkinEx.Priority = CType(2, Short)
        Me.RCSkinEx.RCtermID = "00gPk"
        Me.RCSkinEx.RCtermIDE = "000000"
        Me.RCSkinEx.ReadCode = "7G05z"
        Me.RCSkinEx.SetToolTip = Nothing
        Me.RCSkinEx.Size = New System.Drawing.Size(234, 20)
        Me.RCSkinEx.StartDate = New Date(CType(0, Long))
        Me.RCSkinEx.TabIndex = 8
        Me.RCSkinEx.Value = CType(0, Short)
        Me.RCSkinEx.Visibility = True
        Me.RCSkinEx.vText = ""
        Me.RCSkinEx.vTextStatus = True
        '
        'RCShaveEx
        '
        Me.RCShaveEx.BackColor = System.Drawing.Color.Transparent
        Me.RCShaveEx.Caption = "Shave excis lesion skin head/neck"
        Me.RCShaveEx.Description = "Shave excis lesion skin head/neck"
        Me.RCShaveEx.Extension = Nothing
        Me.RCShaveEx.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCShaveEx.HiddenExt = ""
        Me.RCShaveEx.LabelStatus = Nothing
        Me.RCShaveEx.Location = New System.Drawing.Point(326, 25)
        Me.RCShaveEx.Name = "RCShaveEx"
        Me.RCShaveEx.Priority = CType(2, Short)
        Me.RCShaveEx.RCtermID = "00gPc"
        Me.RCShaveEx.RCtermIDE = "000000"
        Me.RCShaveEx.ReadCode = "7G052"
        Me.RCShaveEx.SetToolTip = Nothing
        Me.RCShaveEx.Size = New System.Drawing.Size(234, 20)
        Me.RCShaveEx.StartDate = New Date(CType(0, Long))
        Me.RCShaveEx.TabIndex = 7
        Me.RCShaveEx.Value = CType(0, Short)
        Me.RCShaveEx.Visibility = True
        Me.RCShaveEx.vText = ""
        Me.RCShaveEx.vTextStatus = True
        '
        'RCBiopsy
        '
        Me.RCBiopsy.BackColor = System.Drawing.Color.Transparent
        Me.RCBiopsy.Caption = "Biopsy of lesion of skin"
        Me.RCBiopsy.Description = "Biopsy of lesion of skin NEC"
        Me.RCBiopsy.Extension = Nothing
        Me.RCBiopsy.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBiopsy.HiddenExt = ""
        Me.RCBiopsy.LabelStatus = Nothing
        Me.RCBiopsy.Location = New System.Drawing.Point(6, 181)
        Me.RCBiopsy.Name = "RCBiopsy"
        Me.RCBiopsy.Priority = CType(2, Short)
        Me.RCBiopsy.RCtermID = "00gQS"
        Me.RCBiopsy.RCtermIDE = "000000"
        Me.RCBiopsy.ReadCode = "7G0C1"
        Me.RCBiopsy.SetToolTip = Nothing
        Me.RCBiopsy.Size = New System.Drawing.Size(234, 20)
        Me.RCBiopsy.StartDate = New Date(CType(0, Long))
        Me.RCBiopsy.TabIndex = 6
        Me.RCBiopsy.Value = CType(0, Short)
        Me.RCBiopsy.Visibility = True
        Me.RCBiopsy.vText = ""
        Me.RCBiopsy.vTextStatus = True
        '
        'RCSkinOp
        '
        Me.RCSkinOp.BackColor = System.Drawing.Color.Transparent
        Me.RCSkinOp.Caption = "Skin operation"
        Me.RCSkinOp.Description = "Skin operations NOS"
        Me.RCSkinOp.Extension = Nothing
        Me.RCSkinOp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSkinOp.HiddenExt = ""
        Me.RCSkinOp.LabelStatus = Nothing
        Me.RCSkinOp.Location = New System.Drawing.Point(6, 129)
        Me.RCSkinOp.Name = "RCSkinOp"
        Me.RCSkinOp.Priority = CType(2, Short)
        Me.RCSkinOp.RCtermID = "00gWa"
        Me.RCSkinOp.RCtermIDE = "000000"
        Me.RCSkinOp.ReadCode = "7Gz.."
        Me.RCSkinOp.SetToolTip = Nothing
        Me.RCSkinOp.Size = New System.Drawing.Size(234, 20)
        Me.RCSkinOp.StartDate = New Date(CType(0, Long))
        Me.RCSkinOp.TabIndex = 5
        Me.RCSkinOp.Value = CType(0, Short)
        Me.RCSkinOp.Visibility = True
        Me.RCSkinOp.vText = ""
        Me.RCSkinOp.vTextStatus = True
        '
        'RCTotal
        '
        Me.RCTotal.BackColor = System.Drawing.Color.Transparent
        Me.RCTotal.Caption = "Total excision of nail"
        Me.RCTotal.Description = "Total excision of nail"
        Me.RCTotal.Extension = Nothing
        Me.RCTotal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCTotal.HiddenExt = ""
        Me.RCTotal.LabelStatus = Nothing
        Me.RCTotal.Location = New System.Drawing.Point(6, 103)
        Me.RCTotal.Name = "RCTotal"
        Me.RCTotal.Priority = CType(2, Short)
        Me.RCTotal.RCtermID = "00gWR"
        Me.RCTotal.RCtermIDE = "000000"
        Me.RCTotal.ReadCode = "7G324"
        Me.RCTotal.SetToolTip = Nothing
        Me.RCTotal.Size = New System.Drawing.Size(234, 20)
        Me.RCTotal.StartDate = New Date(CType(0, Long))
        Me.RCTotal.TabIndex = 4
        Me.RCTotal.Value = CType(0, Short)
        Me.RCTotal.Visibility = True
        Me.RCTotal.vText = ""
        Me.RCTotal.vTextStatus = True
        '
        'RCTissueOp
        '
        Me.RCTissueOp.BackColor = System.Drawing.Color.Transparent
        Me.RCTissueOp.Caption = "Soft tissue operation"
        Me.RCTissueOp.Description = "Soft tissue operation NOS"
        Me.RCTissueOp.Extension = Nothing
        Me.RCTissueOp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCTissueOp.HiddenExt = ""
        Me.RCTissueOp.LabelStatus = Nothing
        Me.RCTissueOp.Location = New System.Drawing.Point(6, 155)
        Me.RCTissueOp.Name = "RCTissueOp"
        Me.RCTissueOp.Priority = CType(2, Short)
        Me.RCTissueOp.RCtermID = "00ghC"
        Me.RCTissueOp.RCtermIDE = "000000"
        Me.RCTissueOp.ReadCode = "7Hz.."
        Me.RCTissueOp.SetToolTip = Nothing
        Me.RCTissueOp.Size = New System.Drawing.Size(234, 20)
        Me.RCTissueOp.StartDate = New Date(CType(0, Long))
        Me.RCTissueOp.TabIndex = 3
        Me.RCTissueOp.Value = CType(0, Short)
        Me.RCTissueOp.Visibility = True
        Me.RCTissueOp.vText = ""
        Me.RCTissueOp.vTextStatus = True
        '
        'RCPartial
        '
        Me.RCPartial.BackColor = System.Drawing.Color.Transparent
        Me.RCPartial.Caption = "Partial excision of nail"
        Me.RCPartial.Description = "Partial excision of nail NEC"
        Me.RCPartial.Extension = Nothing
        Me.RCPartial.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPartial.HiddenExt = ""
        Me.RCPartial.LabelStatus = Nothing
        Me.RCPartial.Location = New System.Drawing.Point(6, 77)
        Me.RCPartial.Name = "RCPartial"
        Me.RCPartial.Priority = CType(2, Short)
        Me.RCPartial.RCtermID = "00gWS"
        Me.RCPartial.RCtermIDE = "000000"
        Me.RCPartial.ReadCode = "7G325"
        Me.RCPartial.SetToolTip = Nothing
        Me.RCPartial.Size = New System.Drawing.Size(234, 20)
        Me.RCPartial.StartDate = New Date(CType(0, Long))
        Me.RCPartial.TabIndex = 2
        Me.RCPartial.Value = CType(0, Short)
        Me.RCPartial.Visibility = True
        Me.RCPartial.vText = ""
        Me.RCPartial.vTextStatus = True
        '
        'RCDestruction
        '
        Me.RCDestruction.BackColor = System.Drawing.Color.Transparent
        Me.RCDestruction.Caption = "Destruction of nail bed"
        Me.RCDestruction.Description = "Destruction of nail bed NEC"
        Me.RCDestruction.Extension = Nothing
        Me.RCDestruction.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDestruction.HiddenExt = ""
        Me.RCDestruction.LabelStatus = Nothing
        Me.RCDestruction.Location = New System.Drawing.Point(6, 51)
        Me.RCDestruction.Name = "RCDestruction"
        Me.RCDestruction.Priority = CType(2, Short)
        Me.RCDestruction.RCtermID = "00gWC"
        Me.RCDestruction.RCtermIDE = "000000"
        Me.RCDestruction.ReadCode = "7G302"
        Me.RCDestruction.SetToolTip = Nothing
        Me.RCDestruction.Size = New System.Drawing.Size(234, 20)
        Me.RCDestruction.StartDate = New Date(CType(0, Long))
        Me.RCDestruction.TabIndex = 1
        Me.RCDestruction.Value = CType(0, Short)
        Me.RCDestruction.Visibility = True
        Me.RCDestruction.vText = ""
        Me.RCDestruction.vTextStatus = True
        '
        'RCChemical
        '
        Me.RCChemical.BackColor = System.Drawing.Color.Transparent
        Me.RCChemical.Caption = "Chemical destruction of nail bed"
        Me.RCChemical.Description = "Chemical destruction of nail bed"
        Me.RCChemical.Extension = Nothing
        Me.RCChemical.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCChemical.HiddenExt = ""
        Me.RCChemical.LabelStatus = Nothing
        Me.RCChemical.Location = New System.Drawing.Point(6, 25)
        Me.RCChemical.Name = "RCChemical"
        Me.RCChemical.Priority = CType(2, Short)
        Me.RCChemical.RCtermID = "00gWB"
        Me.RCChemical.RCtermIDE = "000000"
        Me.RCChemical.ReadCode = "7G301"
        Me.RCChemical.SetToolTip = Nothing
        Me.RCChemical.Size = New System.Drawing.Size(234, 20)
        Me.RCChemical.StartDate = New Date(CType(0, Long))
        Me.RCChemical.TabIndex = 0
        Me.RCChemical.Value = CType(0, Short)
        Me.RCChemical.Visibility = True
        Me.RCChemical.vText = ""
        Me.RCChemical.vTextStatus = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RCPostOp)
        Me.GroupBox5.Controls.Add(Me.RCBadly)
        Me.GroupBox5.Controls.Add(Me.RCWell)
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(16, 305)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(582, 54)
        Me.GroupBox5.TabIndex = 58
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Outcome"
        '
        'RCPostOp
        '
        Me.RCPostOp.BackColor = System.Drawing.Color.Transparent
        Me.RCPostOp.Caption = "Postoperative infection "
        Me.RCPostOp.Description = "Postoperative infection  NOS"
        Me.RCPostOp.Extension = Nothing
        Me.RCPostOp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPostOp.HiddenExt = ""
        Me.RCPostOp.LabelStatus = Nothing
        Me.RCPostOp.Location = New System.Drawing.Point(386, 23)
        Me.RCPostOp.Name = "RCPostOp"
        Me.RCPostOp.Priority = CType(2, Short)
        Me.RCPostOp.RCtermID = "00qox"
        Me.RCPostOp.RCtermIDE = "000000"
        Me.RCPostOp.ReadCode = "SP25z"
        Me.RCPostOp.SetToolTip = Nothing
        Me.RCPostOp.Size = New System.Drawing.Size(174, 20)
        Me.RCPostOp.StartDate = New Date(CType(0, Long))
        Me.RCPostOp.TabIndex = 2
        Me.RCPostOp.Value = CType(0, Short)
        Me.RCPostOp.Visibility = True
        Me.RCPostOp.vText = ""
        Me.RCPostOp.vTextStatus = True
        '
        'RCBadly
        '
        Me.RCBadly.BackColor = System.Drawing.Color.Transparent
        Me.RCBadly.Caption = "Wound healing badly"
        Me.RCBadly.Description = "Wound healing badly"
        Me.RCBadly.Extension = Nothing
        Me.RCBadly.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBadly.HiddenExt = ""
        Me.RCBadly.LabelStatus = Nothing
        Me.RCBadly.Location = New System.Drawing.Point(196, 23)
        Me.RCBadly.Name = "RCBadly"
        Me.RCBadly.Priority = CType(2, Short)
        Me.RCBadly.RCtermID = "00clT"
        Me.RCBadly.RCtermIDE = "000000"
        Me.RCBadly.ReadCode = "22L3."
        Me.RCBadly.SetToolTip = Nothing
        Me.RCBadly.Size = New System.Drawing.Size(174, 20)
        Me.RCBadly.StartDate = New Date(CType(0, Long))
        Me.RCBadly.TabIndex = 1
        Me.RCBadly.Value = CType(0, Short)
        Me.RCBadly.Visibility = True
        Me.RCBadly.vText = ""
        Me.RCBadly.vTextStatus = True
        '
        'RCWell
        '
        Me.RCWell.BackColor = System.Drawing.Color.Transparent
        Me.RCWell.Caption = "Wound healing well"
        Me.RCWell.Description = "Wound healing well"
        Me.RCWell.Extension = Nothing
        Me.RCWell.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCWell.HiddenExt = ""
        Me.RCWell.LabelStatus = Nothing
        Me.RCWell.Location = New System.Drawing.Point(6, 23)
        Me.RCWell.Name = "RCWell"
        Me.RCWell.Priority = CType(2, Short)
        Me.RCWell.RCtermID = "00clS"
        Me.RCWell.RCtermIDE = "000000"
        Me.RCWell.ReadCode = "22L2."
        Me.RCWell.SetToolTip = Nothing
        Me.RCWell.Size = New System.Drawing.Size(174, 20)
        Me.RCWell.StartDate = New Date(CType(0, Long))
        Me.RCWell.TabIndex = 0
        Me.RCWell.Value = CType(0, Short)
        Me.RCWell.Visibility = True
        Me.RCWell.vText = ""
        Me.RCWell.vTextStatus = True
        '
        'FrmMinorSurgery
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(831, 653)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "FrmMinorSurgery"
        Me.Text = "Minor Surgery"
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
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.Histgrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistGridX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RCConsent As EscroDC.RCvalue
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
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LblProcedure As System.Windows.Forms.Label
    Friend WithEvents RCProcedure As EscroDC.RCvalue
    Friend WithEvents RCES As EscroDC.RCvalue
    Friend WithEvents RCInjection As EscroDC.RCvalue
    Friend WithEvents RCExcision As EscroDC.RCvalue
    Friend WithEvents RCIncision As EscroDC.RCvalue
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RCBiopsy As EscroDC.RCvalue
    Friend WithEvents RCSkinOp As EscroDC.RCvalue
    Friend WithEvents RCTotal As EscroDC.RCvalue
    Friend WithEvents RCTissueOp As EscroDC.RCvalue
    Friend WithEvents RCPartial As EscroDC.RCvalue
    Friend WithEvents RCDestruction As EscroDC.RCvalue
    Friend WithEvents RCChemical As EscroDC.RCvalue
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RCDrainage As EscroDC.RCvalue
    Friend WithEvents RCMiscOp As EscroDC.RCvalue
    Friend WithEvents RCFBSkin As EscroDC.RCvalue
    Friend WithEvents RCHaemEx As EscroDC.RCvalue
    Friend WithEvents RCFBOrgan As EscroDC.RCvalue
    Friend WithEvents RCSkinEx As EscroDC.RCvalue
    Friend WithEvents RCShaveEx As EscroDC.RCvalue
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents RCWell As EscroDC.RCvalue
    Friend WithEvents RCPostOp As EscroDC.RCvalue
    Friend WithEvents RCBadly As EscroDC.RCvalue
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents RCSlight As EscroDC.RCvalue
    Friend WithEvents RCFair As EscroDC.RCvalue
    Friend WithEvents RCExcellent As EscroDC.RCvalue
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents RCInfection As EscroDC.RCvalue
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents RCHaemInj As EscroDC.RCvalue
    Friend WithEvents RCVaricose As EscroDC.RCvalue
    Friend WithEvents RCOtherSite As EscroDC.RCvalue
    Friend WithEvents RCPlantar As EscroDC.RCvalue
    Friend WithEvents RCKnee As EscroDC.RCvalue
    Friend WithEvents RCTrigger As EscroDC.RCvalue
    Friend WithEvents RCCarpal As EscroDC.RCvalue
    Friend WithEvents RCLatEpicondyle As EscroDC.RCvalue
    Friend WithEvents RCMedEpicondyle As EscroDC.RCvalue
    Friend WithEvents RCShoulder As EscroDC.RCvalue
    Friend WithEvents RCAbsent As EscroDC.RCvalue
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents RCNormal As EscroDC.RCvalue
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents RCHistology As EscroDC.RCvalue
    Friend WithEvents RCAbnormal As EscroDC.RCvalue

End Class
