<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AlcUsers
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AlcUsers))
        Me.HistGridX = New System.Windows.Forms.DataGridView()
        Me.image = New System.Windows.Forms.DataGridViewImageColumn()
        Me.two = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.three = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.four = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubmitFrame1 = New EscroDC.SubmitFrame()
        Me.RCOffES = New EscroDC.RCvalue()
        Me.LblTrigger = New System.Windows.Forms.LinkLabel()
        Me.RCOnES = New EscroDC.RCvalue()
        Me.SubmitFrame2 = New EscroDC.SubmitFrame()
        Me.LblDiagnosis = New System.Windows.Forms.Label()
        Me.RCvalue8 = New EscroDC.RCvalue()
        Me.RCvalue7 = New EscroDC.RCvalue()
        Me.RCvalue6 = New EscroDC.RCvalue()
        Me.RCvalue5 = New EscroDC.RCvalue()
        Me.RCvalue4 = New EscroDC.RCvalue()
        Me.RCvalue3 = New EscroDC.RCvalue()
        Me.RCDiagnosis = New EscroDC.RCvalue()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Image2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.SubmitFrame3 = New EscroDC.SubmitFrame()
        Me.LblDetox = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LblManagement = New System.Windows.Forms.LinkLabel()
        Me.RCvalue13 = New EscroDC.RCvalue()
        Me.RCvalue12 = New EscroDC.RCvalue()
        Me.RCvalue11 = New EscroDC.RCvalue()
        Me.RCvalue10 = New EscroDC.RCvalue()
        Me.RCPlan = New EscroDC.RCvalue()
        Me.RCDetox = New EscroDC.RCvalue()
        Me.SubmitFrame5 = New EscroDC.SubmitFrame()
        Me.RCvalue16 = New EscroDC.RCvalue()
        Me.RCvalue15 = New EscroDC.RCvalue()
        Me.RCvalue14 = New EscroDC.RCvalue()
        Me.RCvalue9 = New EscroDC.RCvalue()
        Me.RCvalue2 = New EscroDC.RCvalue()
        Me.RCvalue1 = New EscroDC.RCvalue()
        Me.Histgrid = New System.Windows.Forms.DataGridView()
        Me.StartDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Comments = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LblEpisodes = New System.Windows.Forms.Label()
        Me.RCUnits = New EscroDC.RCvalue()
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
        Me.SubmitFrame1.SuspendLayout()
        Me.SubmitFrame2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.SubmitFrame3.SuspendLayout()
        Me.SubmitFrame5.SuspendLayout()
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
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage3, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage4, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage2, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage1, 0)
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.LblEpisodes)
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.HistGridX)
        Me.TabPage1.UseVisualStyleBackColor = True
        Me.TabPage1.Controls.SetChildIndex(Me.LblDefault, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.HistGridX, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.Label1, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.DataGridView1, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.LblEpisodes, 0)
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.SubmitFrame2)
        Me.TabPage2.Controls.Add(Me.SubmitFrame1)
        Me.TabPage2.Text = "Commencing E.S."
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Histgrid)
        Me.TabPage3.Text = "History"
        Me.TabPage3.UseVisualStyleBackColor = True
        Me.TabPage3.Controls.SetChildIndex(Me.GroupBox6, 0)
        Me.TabPage3.Controls.SetChildIndex(Me.Histgrid, 0)
        '
        'CBoxClinician
        '
        Me.CBoxClinician.Size = New System.Drawing.Size(157, 22)
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(16, 358)
        Me.GroupBox6.Size = New System.Drawing.Size(580, 102)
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
        Me.HistGridX.Location = New System.Drawing.Point(16, 61)
        Me.HistGridX.MultiSelect = False
        Me.HistGridX.Name = "HistGridX"
        Me.HistGridX.ReadOnly = True
        Me.HistGridX.RowHeadersVisible = False
        Me.HistGridX.RowTemplate.Height = 18
        Me.HistGridX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.HistGridX.Size = New System.Drawing.Size(582, 128)
        Me.HistGridX.TabIndex = 66
        '
        'image
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle4.NullValue = "System.Drawing.Bitmap"
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.image.DefaultCellStyle = DataGridViewCellStyle4
        Me.image.FillWeight = 75.0!
        Me.image.HeaderText = ""
        Me.image.Image = Global.hi_AlcUsers.My.Resources.Resources._14x14__2_
        Me.image.Name = "image"
        Me.image.ReadOnly = True
        Me.image.Width = 20
        '
        'two
        '
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.two.DefaultCellStyle = DataGridViewCellStyle5
        Me.two.HeaderText = "Data"
        Me.two.Name = "two"
        Me.two.ReadOnly = True
        Me.two.Width = 180
        '
        'three
        '
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.three.DefaultCellStyle = DataGridViewCellStyle6
        Me.three.HeaderText = "Date"
        Me.three.Name = "three"
        Me.three.ReadOnly = True
        Me.three.Width = 70
        '
        'four
        '
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.four.DefaultCellStyle = DataGridViewCellStyle7
        Me.four.HeaderText = "Comments"
        Me.four.Name = "four"
        Me.four.ReadOnly = True
        Me.four.Width = 600
        '
        'SubmitFrame1
        '
        Me.SubmitFrame1.Controls.Add(Me.RCOffES)
        Me.SubmitFrame1.Controls.Add(Me.LblTrigger)
        Me.SubmitFrame1.Controls.Add(Me.RCOnES)
        Me.SubmitFrame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame1.Location = New System.Drawing.Point(16, 16)
        Me.SubmitFrame1.Name = "SubmitFrame1"
        Me.SubmitFrame1.Size = New System.Drawing.Size(580, 88)
        Me.SubmitFrame1.TabIndex = 0
        Me.SubmitFrame1.TabStop = False
        Me.SubmitFrame1.Text = "Enhanced Service Claims"
        '
        'RCOffES
        '
        Me.RCOffES.BackColor = System.Drawing.Color.Transparent
        Me.RCOffES.Caption = "Alcohol misuse - enhanced service completed"
        Me.RCOffES.Description = "Alcohol misuse – enhanced service completed"
        Me.RCOffES.EpisodeType = Nothing
        Me.RCOffES.EpisodeTypeFlag = False
        Me.RCOffES.Extension = Nothing
        Me.RCOffES.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCOffES.HiddenExt = ""
        Me.RCOffES.LabelStatus = Nothing
        Me.RCOffES.Location = New System.Drawing.Point(6, 56)
        Me.RCOffES.Name = "RCOffES"
        Me.RCOffES.Priority = CType(2, Short)
        Me.RCOffES.QualifierType = Nothing
        Me.RCOffES.QualifierValue = Nothing
        Me.RCOffES.RCtermID = "YanOX"
        Me.RCOffES.RCtermIDE = "000000"
        Me.RCOffES.ReadCode = "9k12."
        Me.RCOffES.SetToolTip = Nothing
        Me.RCOffES.Size = New System.Drawing.Size(292, 21)
        Me.RCOffES.StartDate = New Date(CType(0, Long))
        Me.RCOffES.TabIndex = 4
        Me.RCOffES.Units = Nothing
        Me.RCOffES.Value = CType(0, Short)
        Me.RCOffES.Visibility = True
        Me.RCOffES.vText = ""
        Me.RCOffES.vTextStatus = True
        '
        'LblTrigger
        '
        Me.LblTrigger.AutoSize = True
        Me.LblTrigger.Location = New System.Drawing.Point(313, 33)
        Me.LblTrigger.Name = "LblTrigger"
        Me.LblTrigger.Size = New System.Drawing.Size(236, 14)
        Me.LblTrigger.TabIndex = 3
        Me.LblTrigger.TabStop = True
        Me.LblTrigger.Text = "Click here for more information on E.S. claims...."
        '
        'RCOnES
        '
        Me.RCOnES.BackColor = System.Drawing.Color.Transparent
        Me.RCOnES.Caption = "Alcohol misuse - enhanced service commenced"
        Me.RCOnES.Description = "Alcohol misuse – enhanced service admin"
        Me.RCOnES.EpisodeType = Nothing
        Me.RCOnES.EpisodeTypeFlag = False
        Me.RCOnES.Extension = Nothing
        Me.RCOnES.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCOnES.HiddenExt = ""
        Me.RCOnES.LabelStatus = Nothing
        Me.RCOnES.Location = New System.Drawing.Point(6, 29)
        Me.RCOnES.Name = "RCOnES"
        Me.RCOnES.Priority = CType(2, Short)
        Me.RCOnES.QualifierType = Nothing
        Me.RCOnES.QualifierValue = Nothing
        Me.RCOnES.RCtermID = "YanNQ"
        Me.RCOnES.RCtermIDE = "000000"
        Me.RCOnES.ReadCode = "9k1.."
        Me.RCOnES.SetToolTip = Nothing
        Me.RCOnES.Size = New System.Drawing.Size(292, 21)
        Me.RCOnES.StartDate = New Date(CType(0, Long))
        Me.RCOnES.TabIndex = 0
        Me.RCOnES.Units = Nothing
        Me.RCOnES.Value = CType(0, Short)
        Me.RCOnES.Visibility = True
        Me.RCOnES.vText = ""
        Me.RCOnES.vTextStatus = True
        '
        'SubmitFrame2
        '
        Me.SubmitFrame2.Controls.Add(Me.LblDiagnosis)
        Me.SubmitFrame2.Controls.Add(Me.RCvalue8)
        Me.SubmitFrame2.Controls.Add(Me.RCvalue7)
        Me.SubmitFrame2.Controls.Add(Me.RCvalue6)
        Me.SubmitFrame2.Controls.Add(Me.RCvalue5)
        Me.SubmitFrame2.Controls.Add(Me.RCvalue4)
        Me.SubmitFrame2.Controls.Add(Me.RCvalue3)
        Me.SubmitFrame2.Controls.Add(Me.RCDiagnosis)
        Me.SubmitFrame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame2.Location = New System.Drawing.Point(16, 116)
        Me.SubmitFrame2.Name = "SubmitFrame2"
        Me.SubmitFrame2.Size = New System.Drawing.Size(580, 121)
        Me.SubmitFrame2.TabIndex = 1
        Me.SubmitFrame2.TabStop = False
        '
        'LblDiagnosis
        '
        Me.LblDiagnosis.AutoSize = True
        Me.LblDiagnosis.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDiagnosis.ForeColor = System.Drawing.Color.Black
        Me.LblDiagnosis.Location = New System.Drawing.Point(23, 15)
        Me.LblDiagnosis.Name = "LblDiagnosis"
        Me.LblDiagnosis.Size = New System.Drawing.Size(54, 14)
        Me.LblDiagnosis.TabIndex = 9
        Me.LblDiagnosis.Text = "Diagnosis"
        '
        'RCvalue8
        '
        Me.RCvalue8.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue8.Caption = "Alcohol withdrawl delirium"
        Me.RCvalue8.Description = "Alcohol withdrawl delirium"
        Me.RCvalue8.EpisodeType = Nothing
        Me.RCvalue8.EpisodeTypeFlag = False
        Me.RCvalue8.Extension = Nothing
        Me.RCvalue8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue8.HiddenExt = ""
        Me.RCvalue8.LabelStatus = Nothing
        Me.RCvalue8.Location = New System.Drawing.Point(336, 90)
        Me.RCvalue8.Name = "RCvalue8"
        Me.RCvalue8.Priority = CType(2, Short)
        Me.RCvalue8.QualifierType = Nothing
        Me.RCvalue8.QualifierValue = Nothing
        Me.RCvalue8.RCtermID = "00kP8"
        Me.RCvalue8.RCtermIDE = "000000"
        Me.RCvalue8.ReadCode = "E010."
        Me.RCvalue8.SetToolTip = Nothing
        Me.RCvalue8.Size = New System.Drawing.Size(221, 21)
        Me.RCvalue8.StartDate = New Date(CType(0, Long))
        Me.RCvalue8.TabIndex = 7
        Me.RCvalue8.Units = Nothing
        Me.RCvalue8.Value = CType(0, Short)
        Me.RCvalue8.Visibility = True
        Me.RCvalue8.vText = ""
        Me.RCvalue8.vTextStatus = True
        '
        'RCvalue7
        '
        Me.RCvalue7.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue7.Caption = "Korsakov's alcoholic psychosis"
        Me.RCvalue7.Description = "Korsakov's alcoholic psychosis"
        Me.RCvalue7.EpisodeType = Nothing
        Me.RCvalue7.EpisodeTypeFlag = False
        Me.RCvalue7.Extension = Nothing
        Me.RCvalue7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue7.HiddenExt = ""
        Me.RCvalue7.LabelStatus = Nothing
        Me.RCvalue7.Location = New System.Drawing.Point(6, 90)
        Me.RCvalue7.Name = "RCvalue7"
        Me.RCvalue7.Priority = CType(2, Short)
        Me.RCvalue7.QualifierType = Nothing
        Me.RCvalue7.QualifierValue = Nothing
        Me.RCvalue7.RCtermID = "00kPA"
        Me.RCvalue7.RCtermIDE = "000000"
        Me.RCvalue7.ReadCode = "E0110"
        Me.RCvalue7.SetToolTip = Nothing
        Me.RCvalue7.Size = New System.Drawing.Size(221, 21)
        Me.RCvalue7.StartDate = New Date(CType(0, Long))
        Me.RCvalue7.TabIndex = 6
        Me.RCvalue7.Units = Nothing
        Me.RCvalue7.Value = CType(0, Short)
        Me.RCvalue7.Visibility = True
        Me.RCvalue7.vText = ""
        Me.RCvalue7.vTextStatus = True
        '
        'RCvalue6
        '
        Me.RCvalue6.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue6.Caption = "Alcohol withdrawl syndrome"
        Me.RCvalue6.Description = "Alcohol withdrawl syndrome"
        Me.RCvalue6.EpisodeType = Nothing
        Me.RCvalue6.EpisodeTypeFlag = False
        Me.RCvalue6.Extension = Nothing
        Me.RCvalue6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue6.HiddenExt = ""
        Me.RCvalue6.LabelStatus = Nothing
        Me.RCvalue6.Location = New System.Drawing.Point(336, 63)
        Me.RCvalue6.Name = "RCvalue6"
        Me.RCvalue6.Priority = CType(2, Short)
        Me.RCvalue6.QualifierType = Nothing
        Me.RCvalue6.QualifierValue = Nothing
        Me.RCvalue6.RCtermID = "00kPK"
        Me.RCvalue6.RCtermIDE = "000000"
        Me.RCvalue6.ReadCode = "E01y0"
        Me.RCvalue6.SetToolTip = Nothing
        Me.RCvalue6.Size = New System.Drawing.Size(221, 21)
        Me.RCvalue6.StartDate = New Date(CType(0, Long))
        Me.RCvalue6.TabIndex = 5
        Me.RCvalue6.Units = Nothing
        Me.RCvalue6.Value = CType(0, Short)
        Me.RCvalue6.Visibility = True
        Me.RCvalue6.vText = ""
        Me.RCvalue6.vTextStatus = True
        '
        'RCvalue5
        '
        Me.RCvalue5.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue5.Caption = "Other alcoholic psychosis"
        Me.RCvalue5.Description = "Other alcoholic psychosis"
        Me.RCvalue5.EpisodeType = Nothing
        Me.RCvalue5.EpisodeTypeFlag = False
        Me.RCvalue5.Extension = Nothing
        Me.RCvalue5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue5.HiddenExt = ""
        Me.RCvalue5.LabelStatus = Nothing
        Me.RCvalue5.Location = New System.Drawing.Point(336, 36)
        Me.RCvalue5.Name = "RCvalue5"
        Me.RCvalue5.Priority = CType(2, Short)
        Me.RCvalue5.QualifierType = Nothing
        Me.RCvalue5.QualifierValue = Nothing
        Me.RCvalue5.RCtermID = "00kPJ"
        Me.RCvalue5.RCtermIDE = "000000"
        Me.RCvalue5.ReadCode = "E01y."
        Me.RCvalue5.SetToolTip = Nothing
        Me.RCvalue5.Size = New System.Drawing.Size(221, 21)
        Me.RCvalue5.StartDate = New Date(CType(0, Long))
        Me.RCvalue5.TabIndex = 4
        Me.RCvalue5.Units = Nothing
        Me.RCvalue5.Value = CType(0, Short)
        Me.RCvalue5.Visibility = True
        Me.RCvalue5.vText = ""
        Me.RCvalue5.vTextStatus = True
        '
        'RCvalue4
        '
        Me.RCvalue4.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue4.Caption = "Alcohol dependence"
        Me.RCvalue4.Description = "Alcohol dependence"
        Me.RCvalue4.EpisodeType = Nothing
        Me.RCvalue4.EpisodeTypeFlag = False
        Me.RCvalue4.Extension = Nothing
        Me.RCvalue4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue4.HiddenExt = ""
        Me.RCvalue4.LabelStatus = Nothing
        Me.RCvalue4.Location = New System.Drawing.Point(6, 63)
        Me.RCvalue4.Name = "RCvalue4"
        Me.RCvalue4.Priority = CType(2, Short)
        Me.RCvalue4.QualifierType = Nothing
        Me.RCvalue4.QualifierValue = Nothing
        Me.RCvalue4.RCtermID = "00kVA"
        Me.RCvalue4.RCtermIDE = "000000"
        Me.RCvalue4.ReadCode = "E23.."
        Me.RCvalue4.SetToolTip = Nothing
        Me.RCvalue4.Size = New System.Drawing.Size(221, 21)
        Me.RCvalue4.StartDate = New Date(CType(0, Long))
        Me.RCvalue4.TabIndex = 3
        Me.RCvalue4.Units = Nothing
        Me.RCvalue4.Value = CType(0, Short)
        Me.RCvalue4.Visibility = True
        Me.RCvalue4.vText = ""
        Me.RCvalue4.vTextStatus = True
        '
        'RCvalue3
        '
        Me.RCvalue3.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue3.Caption = "Alcohol abuse unspecified"
        Me.RCvalue3.Description = "Alcohol abuse unspecified"
        Me.RCvalue3.EpisodeType = Nothing
        Me.RCvalue3.EpisodeTypeFlag = False
        Me.RCvalue3.Extension = Nothing
        Me.RCvalue3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue3.HiddenExt = ""
        Me.RCvalue3.LabelStatus = Nothing
        Me.RCvalue3.Location = New System.Drawing.Point(6, 36)
        Me.RCvalue3.Name = "RCvalue3"
        Me.RCvalue3.Priority = CType(2, Short)
        Me.RCvalue3.QualifierType = Nothing
        Me.RCvalue3.QualifierValue = Nothing
        Me.RCvalue3.RCtermID = "00kWR"
        Me.RCvalue3.RCtermIDE = "000000"
        Me.RCvalue3.ReadCode = "E2500"
        Me.RCvalue3.SetToolTip = Nothing
        Me.RCvalue3.Size = New System.Drawing.Size(221, 21)
        Me.RCvalue3.StartDate = New Date(CType(0, Long))
        Me.RCvalue3.TabIndex = 2
        Me.RCvalue3.Units = Nothing
        Me.RCvalue3.Value = CType(0, Short)
        Me.RCvalue3.Visibility = True
        Me.RCvalue3.vText = ""
        Me.RCvalue3.vTextStatus = True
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
        Me.RCDiagnosis.Location = New System.Drawing.Point(6, 12)
        Me.RCDiagnosis.Name = "RCDiagnosis"
        Me.RCDiagnosis.Priority = CType(0, Short)
        Me.RCDiagnosis.QualifierType = Nothing
        Me.RCDiagnosis.QualifierValue = Nothing
        Me.RCDiagnosis.RCtermID = "000000"
        Me.RCDiagnosis.RCtermIDE = "000000"
        Me.RCDiagnosis.ReadCode = "9N4Z."
        Me.RCDiagnosis.SetToolTip = Nothing
        Me.RCDiagnosis.Size = New System.Drawing.Size(91, 20)
        Me.RCDiagnosis.StartDate = New Date(CType(0, Long))
        Me.RCDiagnosis.TabIndex = 8
        Me.RCDiagnosis.Units = Nothing
        Me.RCDiagnosis.Value = CType(0, Short)
        Me.RCDiagnosis.Visibility = True
        Me.RCDiagnosis.Visible = False
        Me.RCDiagnosis.vText = ""
        Me.RCDiagnosis.vTextStatus = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 203)
        Me.Label1.MaximumSize = New System.Drawing.Size(580, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(572, 28)
        Me.Label1.TabIndex = 67
        Me.Label1.Text = "Three management plans are required during a 12 month period within an episode of " &
    "care. The last 10 plans since commencing E.S. and after 01.04.09 will be shown b" &
    "elow."
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.ColumnHeadersVisible = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Image2, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView1.Location = New System.Drawing.Point(16, 235)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.Height = 18
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(582, 236)
        Me.DataGridView1.TabIndex = 68
        '
        'Image2
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle3.NullValue = CType(resources.GetObject("DataGridViewCellStyle3.NullValue"), Object)
        Me.Image2.DefaultCellStyle = DataGridViewCellStyle3
        Me.Image2.HeaderText = ""
        Me.Image2.Image = Global.hi_AlcUsers.My.Resources.Resources._14x14__2_
        Me.Image2.Name = "Image2"
        Me.Image2.ReadOnly = True
        Me.Image2.Width = 20
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn2.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 70
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn3.HeaderText = "Comments"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 700
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.SubmitFrame3)
        Me.TabPage4.Controls.Add(Me.SubmitFrame5)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(615, 580)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Management"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'SubmitFrame3
        '
        Me.SubmitFrame3.Controls.Add(Me.RCUnits)
        Me.SubmitFrame3.Controls.Add(Me.LblDetox)
        Me.SubmitFrame3.Controls.Add(Me.Label4)
        Me.SubmitFrame3.Controls.Add(Me.Label3)
        Me.SubmitFrame3.Controls.Add(Me.LblManagement)
        Me.SubmitFrame3.Controls.Add(Me.RCvalue13)
        Me.SubmitFrame3.Controls.Add(Me.RCvalue12)
        Me.SubmitFrame3.Controls.Add(Me.RCvalue11)
        Me.SubmitFrame3.Controls.Add(Me.RCvalue10)
        Me.SubmitFrame3.Controls.Add(Me.RCPlan)
        Me.SubmitFrame3.Controls.Add(Me.RCDetox)
        Me.SubmitFrame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame3.Location = New System.Drawing.Point(16, 16)
        Me.SubmitFrame3.Name = "SubmitFrame3"
        Me.SubmitFrame3.Size = New System.Drawing.Size(580, 220)
        Me.SubmitFrame3.TabIndex = 61
        Me.SubmitFrame3.TabStop = False
        Me.SubmitFrame3.Text = "Management and Follow-up"
        '
        'LblDetox
        '
        Me.LblDetox.AutoSize = True
        Me.LblDetox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDetox.ForeColor = System.Drawing.Color.Black
        Me.LblDetox.Location = New System.Drawing.Point(23, 88)
        Me.LblDetox.Name = "LblDetox"
        Me.LblDetox.Size = New System.Drawing.Size(73, 14)
        Me.LblDetox.TabIndex = 11
        Me.LblDetox.Text = "Detox Details:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label4.Location = New System.Drawing.Point(232, 166)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(264, 14)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "- recording this will denote shared care detoxification"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label3.Location = New System.Drawing.Point(232, 139)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(219, 14)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "- recording this will denote GP detoxification"
        '
        'LblManagement
        '
        Me.LblManagement.AutoSize = True
        Me.LblManagement.Location = New System.Drawing.Point(236, 32)
        Me.LblManagement.Name = "LblManagement"
        Me.LblManagement.Size = New System.Drawing.Size(311, 14)
        Me.LblManagement.TabIndex = 12
        Me.LblManagement.TabStop = True
        Me.LblManagement.Text = "Click here for more information on management requirements...."
        '
        'RCvalue13
        '
        Me.RCvalue13.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue13.Caption = "Admitted to alcohol detoxification"
        Me.RCvalue13.Description = "Admitted to alcohol detoxification centre"
        Me.RCvalue13.EpisodeType = Nothing
        Me.RCvalue13.EpisodeTypeFlag = False
        Me.RCvalue13.Extension = Nothing
        Me.RCvalue13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue13.HiddenExt = ""
        Me.RCvalue13.LabelStatus = Nothing
        Me.RCvalue13.Location = New System.Drawing.Point(6, 190)
        Me.RCvalue13.Name = "RCvalue13"
        Me.RCvalue13.Priority = CType(2, Short)
        Me.RCvalue13.QualifierType = Nothing
        Me.RCvalue13.QualifierValue = Nothing
        Me.RCvalue13.RCtermID = "00i4z"
        Me.RCvalue13.RCtermIDE = "000000"
        Me.RCvalue13.ReadCode = "8H35."
        Me.RCvalue13.SetToolTip = Nothing
        Me.RCvalue13.Size = New System.Drawing.Size(221, 21)
        Me.RCvalue13.StartDate = New Date(CType(0, Long))
        Me.RCvalue13.TabIndex = 7
        Me.RCvalue13.Units = Nothing
        Me.RCvalue13.Value = CType(0, Short)
        Me.RCvalue13.Visibility = True
        Me.RCvalue13.vText = ""
        Me.RCvalue13.vTextStatus = True
        '
        'RCvalue12
        '
        Me.RCvalue12.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue12.Caption = "Community detoxification"
        Me.RCvalue12.Description = "Community detoxification registered"
        Me.RCvalue12.EpisodeType = Nothing
        Me.RCvalue12.EpisodeTypeFlag = False
        Me.RCvalue12.Extension = ""
        Me.RCvalue12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue12.HiddenExt = "Shared care detox"
        Me.RCvalue12.LabelStatus = Nothing
        Me.RCvalue12.Location = New System.Drawing.Point(6, 163)
        Me.RCvalue12.Name = "RCvalue12"
        Me.RCvalue12.Priority = CType(2, Short)
        Me.RCvalue12.QualifierType = Nothing
        Me.RCvalue12.QualifierValue = Nothing
        Me.RCvalue12.RCtermID = "YanOG"
        Me.RCvalue12.RCtermIDE = "000000"
        Me.RCvalue12.ReadCode = "9k10."
        Me.RCvalue12.SetToolTip = Nothing
        Me.RCvalue12.Size = New System.Drawing.Size(221, 21)
        Me.RCvalue12.StartDate = New Date(CType(0, Long))
        Me.RCvalue12.TabIndex = 6
        Me.RCvalue12.Units = Nothing
        Me.RCvalue12.Value = CType(0, Short)
        Me.RCvalue12.Visibility = True
        Me.RCvalue12.vText = ""
        Me.RCvalue12.vTextStatus = True
        '
        'RCvalue11
        '
        Me.RCvalue11.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue11.Caption = "Alcohol detoxification"
        Me.RCvalue11.Description = "Alcohol detoxification"
        Me.RCvalue11.EpisodeType = Nothing
        Me.RCvalue11.EpisodeTypeFlag = False
        Me.RCvalue11.Extension = ""
        Me.RCvalue11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue11.HiddenExt = "GP detox"
        Me.RCvalue11.LabelStatus = Nothing
        Me.RCvalue11.Location = New System.Drawing.Point(6, 136)
        Me.RCvalue11.Name = "RCvalue11"
        Me.RCvalue11.Priority = CType(2, Short)
        Me.RCvalue11.QualifierType = Nothing
        Me.RCvalue11.QualifierValue = Nothing
        Me.RCvalue11.RCtermID = "00hwo"
        Me.RCvalue11.RCtermIDE = "000000"
        Me.RCvalue11.ReadCode = "8BA8."
        Me.RCvalue11.SetToolTip = Nothing
        Me.RCvalue11.Size = New System.Drawing.Size(221, 21)
        Me.RCvalue11.StartDate = New Date(CType(0, Long))
        Me.RCvalue11.TabIndex = 5
        Me.RCvalue11.Units = Nothing
        Me.RCvalue11.Value = CType(0, Short)
        Me.RCvalue11.Visibility = True
        Me.RCvalue11.vText = ""
        Me.RCvalue11.vTextStatus = True
        '
        'RCvalue10
        '
        Me.RCvalue10.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue10.Caption = "In-house counselling"
        Me.RCvalue10.Description = "In-house counselling"
        Me.RCvalue10.EpisodeType = Nothing
        Me.RCvalue10.EpisodeTypeFlag = False
        Me.RCvalue10.Extension = Nothing
        Me.RCvalue10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue10.HiddenExt = ""
        Me.RCvalue10.LabelStatus = Nothing
        Me.RCvalue10.Location = New System.Drawing.Point(6, 109)
        Me.RCvalue10.Name = "RCvalue10"
        Me.RCvalue10.Priority = CType(2, Short)
        Me.RCvalue10.QualifierType = Nothing
        Me.RCvalue10.QualifierValue = Nothing
        Me.RCvalue10.RCtermID = "00iX2"
        Me.RCvalue10.RCtermIDE = "000000"
        Me.RCvalue10.ReadCode = "9NJ1."
        Me.RCvalue10.SetToolTip = Nothing
        Me.RCvalue10.Size = New System.Drawing.Size(221, 21)
        Me.RCvalue10.StartDate = New Date(CType(0, Long))
        Me.RCvalue10.TabIndex = 4
        Me.RCvalue10.Units = Nothing
        Me.RCvalue10.Value = CType(0, Short)
        Me.RCvalue10.Visibility = True
        Me.RCvalue10.vText = ""
        Me.RCvalue10.vTextStatus = True
        '
        'RCPlan
        '
        Me.RCPlan.BackColor = System.Drawing.Color.Transparent
        Me.RCPlan.Caption = "Clinical management plan agreed"
        Me.RCPlan.Description = "Clinical management plan agreed"
        Me.RCPlan.EpisodeType = Nothing
        Me.RCPlan.EpisodeTypeFlag = False
        Me.RCPlan.Extension = Nothing
        Me.RCPlan.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPlan.HiddenExt = ""
        Me.RCPlan.LabelStatus = Nothing
        Me.RCPlan.Location = New System.Drawing.Point(6, 29)
        Me.RCPlan.Name = "RCPlan"
        Me.RCPlan.Priority = CType(2, Short)
        Me.RCPlan.QualifierType = Nothing
        Me.RCPlan.QualifierValue = Nothing
        Me.RCPlan.RCtermID = "YamlR"
        Me.RCPlan.RCtermIDE = "000000"
        Me.RCPlan.ReadCode = "661M."
        Me.RCPlan.SetToolTip = Nothing
        Me.RCPlan.Size = New System.Drawing.Size(221, 21)
        Me.RCPlan.StartDate = New Date(CType(0, Long))
        Me.RCPlan.TabIndex = 3
        Me.RCPlan.Units = Nothing
        Me.RCPlan.Value = CType(0, Short)
        Me.RCPlan.Visibility = True
        Me.RCPlan.vText = ""
        Me.RCPlan.vTextStatus = True
        '
        'RCDetox
        '
        Me.RCDetox.BackColor = System.Drawing.Color.Transparent
        Me.RCDetox.Caption = "Counselling and/or Detox"
        Me.RCDetox.Description = Nothing
        Me.RCDetox.EpisodeType = Nothing
        Me.RCDetox.EpisodeTypeFlag = False
        Me.RCDetox.Extension = Nothing
        Me.RCDetox.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDetox.HiddenExt = ""
        Me.RCDetox.LabelStatus = Nothing
        Me.RCDetox.Location = New System.Drawing.Point(6, 85)
        Me.RCDetox.Name = "RCDetox"
        Me.RCDetox.Priority = CType(0, Short)
        Me.RCDetox.QualifierType = Nothing
        Me.RCDetox.QualifierValue = Nothing
        Me.RCDetox.RCtermID = "000000"
        Me.RCDetox.RCtermIDE = "000000"
        Me.RCDetox.ReadCode = "9N4Z."
        Me.RCDetox.SetToolTip = Nothing
        Me.RCDetox.Size = New System.Drawing.Size(74, 20)
        Me.RCDetox.StartDate = New Date(CType(0, Long))
        Me.RCDetox.TabIndex = 10
        Me.RCDetox.Units = Nothing
        Me.RCDetox.Value = CType(0, Short)
        Me.RCDetox.Visibility = False
        Me.RCDetox.Visible = False
        Me.RCDetox.vText = ""
        Me.RCDetox.vTextStatus = True
        '
        'SubmitFrame5
        '
        Me.SubmitFrame5.Controls.Add(Me.RCvalue16)
        Me.SubmitFrame5.Controls.Add(Me.RCvalue15)
        Me.SubmitFrame5.Controls.Add(Me.RCvalue14)
        Me.SubmitFrame5.Controls.Add(Me.RCvalue9)
        Me.SubmitFrame5.Controls.Add(Me.RCvalue2)
        Me.SubmitFrame5.Controls.Add(Me.RCvalue1)
        Me.SubmitFrame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame5.Location = New System.Drawing.Point(16, 250)
        Me.SubmitFrame5.Name = "SubmitFrame5"
        Me.SubmitFrame5.Size = New System.Drawing.Size(580, 108)
        Me.SubmitFrame5.TabIndex = 60
        Me.SubmitFrame5.TabStop = False
        Me.SubmitFrame5.Text = "Referrals"
        '
        'RCvalue16
        '
        Me.RCvalue16.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue16.Caption = "Beechwood House"
        Me.RCvalue16.Description = "Referral"
        Me.RCvalue16.EpisodeType = Nothing
        Me.RCvalue16.EpisodeTypeFlag = False
        Me.RCvalue16.Extension = ""
        Me.RCvalue16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue16.HiddenExt = "Refer to Beechwood House"
        Me.RCvalue16.LabelStatus = Nothing
        Me.RCvalue16.Location = New System.Drawing.Point(261, 77)
        Me.RCvalue16.Name = "RCvalue16"
        Me.RCvalue16.Priority = CType(2, Short)
        Me.RCvalue16.QualifierType = Nothing
        Me.RCvalue16.QualifierValue = Nothing
        Me.RCvalue16.RCtermID = "YaQka"
        Me.RCvalue16.RCtermIDE = "000000"
        Me.RCvalue16.ReadCode = "9c0B."
        Me.RCvalue16.SetToolTip = Nothing
        Me.RCvalue16.Size = New System.Drawing.Size(221, 21)
        Me.RCvalue16.StartDate = New Date(CType(0, Long))
        Me.RCvalue16.TabIndex = 10
        Me.RCvalue16.Units = Nothing
        Me.RCvalue16.Value = CType(0, Short)
        Me.RCvalue16.Visibility = True
        Me.RCvalue16.vText = ""
        Me.RCvalue16.vTextStatus = True
        '
        'RCvalue15
        '
        Me.RCvalue15.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue15.Caption = "Osprey House"
        Me.RCvalue15.Description = "Referral"
        Me.RCvalue15.EpisodeType = Nothing
        Me.RCvalue15.EpisodeTypeFlag = False
        Me.RCvalue15.Extension = ""
        Me.RCvalue15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue15.HiddenExt = "Referred to Osprey House"
        Me.RCvalue15.LabelStatus = Nothing
        Me.RCvalue15.Location = New System.Drawing.Point(261, 50)
        Me.RCvalue15.Name = "RCvalue15"
        Me.RCvalue15.Priority = CType(2, Short)
        Me.RCvalue15.QualifierType = Nothing
        Me.RCvalue15.QualifierValue = Nothing
        Me.RCvalue15.RCtermID = "YaQka"
        Me.RCvalue15.RCtermIDE = "000000"
        Me.RCvalue15.ReadCode = "9c0B."
        Me.RCvalue15.SetToolTip = Nothing
        Me.RCvalue15.Size = New System.Drawing.Size(221, 21)
        Me.RCvalue15.StartDate = New Date(CType(0, Long))
        Me.RCvalue15.TabIndex = 9
        Me.RCvalue15.Units = Nothing
        Me.RCvalue15.Value = CType(0, Short)
        Me.RCvalue15.Visibility = True
        Me.RCvalue15.vText = ""
        Me.RCvalue15.vTextStatus = True
        '
        'RCvalue14
        '
        Me.RCvalue14.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue14.Caption = "Refer to community alcohol team"
        Me.RCvalue14.Description = "Refer to community alcohol team"
        Me.RCvalue14.EpisodeType = Nothing
        Me.RCvalue14.EpisodeTypeFlag = False
        Me.RCvalue14.Extension = Nothing
        Me.RCvalue14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue14.HiddenExt = ""
        Me.RCvalue14.LabelStatus = Nothing
        Me.RCvalue14.Location = New System.Drawing.Point(261, 23)
        Me.RCvalue14.Name = "RCvalue14"
        Me.RCvalue14.Priority = CType(2, Short)
        Me.RCvalue14.QualifierType = Nothing
        Me.RCvalue14.QualifierValue = Nothing
        Me.RCvalue14.RCtermID = "Yakqf"
        Me.RCvalue14.RCtermIDE = "000000"
        Me.RCvalue14.ReadCode = "8H7p."
        Me.RCvalue14.SetToolTip = Nothing
        Me.RCvalue14.Size = New System.Drawing.Size(221, 21)
        Me.RCvalue14.StartDate = New Date(CType(0, Long))
        Me.RCvalue14.TabIndex = 8
        Me.RCvalue14.Units = Nothing
        Me.RCvalue14.Value = CType(0, Short)
        Me.RCvalue14.Visibility = True
        Me.RCvalue14.vText = ""
        Me.RCvalue14.vTextStatus = True
        '
        'RCvalue9
        '
        Me.RCvalue9.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue9.Caption = "Local alcohol counselling service"
        Me.RCvalue9.Description = "Counselling by other agency"
        Me.RCvalue9.EpisodeType = Nothing
        Me.RCvalue9.EpisodeTypeFlag = False
        Me.RCvalue9.Extension = ""
        Me.RCvalue9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue9.HiddenExt = "Referral"
        Me.RCvalue9.LabelStatus = Nothing
        Me.RCvalue9.Location = New System.Drawing.Point(7, 77)
        Me.RCvalue9.Name = "RCvalue9"
        Me.RCvalue9.Priority = CType(2, Short)
        Me.RCvalue9.QualifierType = Nothing
        Me.RCvalue9.QualifierValue = Nothing
        Me.RCvalue9.RCtermID = "00eeH"
        Me.RCvalue9.RCtermIDE = "000000"
        Me.RCvalue9.ReadCode = "6715."
        Me.RCvalue9.SetToolTip = Nothing
        Me.RCvalue9.Size = New System.Drawing.Size(221, 21)
        Me.RCvalue9.StartDate = New Date(CType(0, Long))
        Me.RCvalue9.TabIndex = 7
        Me.RCvalue9.Units = Nothing
        Me.RCvalue9.Value = CType(0, Short)
        Me.RCvalue9.Visibility = True
        Me.RCvalue9.vText = ""
        Me.RCvalue9.vTextStatus = True
        '
        'RCvalue2
        '
        Me.RCvalue2.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue2.Caption = "Self-help group support"
        Me.RCvalue2.Description = "Self-help group support"
        Me.RCvalue2.EpisodeType = Nothing
        Me.RCvalue2.EpisodeTypeFlag = False
        Me.RCvalue2.Extension = ""
        Me.RCvalue2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue2.HiddenExt = "Referral"
        Me.RCvalue2.LabelStatus = Nothing
        Me.RCvalue2.Location = New System.Drawing.Point(6, 50)
        Me.RCvalue2.Name = "RCvalue2"
        Me.RCvalue2.Priority = CType(2, Short)
        Me.RCvalue2.QualifierType = Nothing
        Me.RCvalue2.QualifierValue = Nothing
        Me.RCvalue2.RCtermID = "00cNt"
        Me.RCvalue2.RCtermIDE = "000000"
        Me.RCvalue2.ReadCode = "13Y.."
        Me.RCvalue2.SetToolTip = Nothing
        Me.RCvalue2.Size = New System.Drawing.Size(221, 21)
        Me.RCvalue2.StartDate = New Date(CType(0, Long))
        Me.RCvalue2.TabIndex = 6
        Me.RCvalue2.Units = Nothing
        Me.RCvalue2.Value = CType(0, Short)
        Me.RCvalue2.Visibility = True
        Me.RCvalue2.vText = ""
        Me.RCvalue2.vTextStatus = True
        '
        'RCvalue1
        '
        Me.RCvalue1.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue1.Caption = "Alcoholics anonymous"
        Me.RCvalue1.Description = "Alcoholics anonymous"
        Me.RCvalue1.EpisodeType = Nothing
        Me.RCvalue1.EpisodeTypeFlag = False
        Me.RCvalue1.Extension = ""
        Me.RCvalue1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue1.HiddenExt = "Referral"
        Me.RCvalue1.LabelStatus = Nothing
        Me.RCvalue1.Location = New System.Drawing.Point(7, 23)
        Me.RCvalue1.Name = "RCvalue1"
        Me.RCvalue1.Priority = CType(2, Short)
        Me.RCvalue1.QualifierType = Nothing
        Me.RCvalue1.QualifierValue = Nothing
        Me.RCvalue1.RCtermID = "00cO1"
        Me.RCvalue1.RCtermIDE = "000000"
        Me.RCvalue1.ReadCode = "13Y8."
        Me.RCvalue1.SetToolTip = Nothing
        Me.RCvalue1.Size = New System.Drawing.Size(221, 21)
        Me.RCvalue1.StartDate = New Date(CType(0, Long))
        Me.RCvalue1.TabIndex = 5
        Me.RCvalue1.Units = Nothing
        Me.RCvalue1.Value = CType(0, Short)
        Me.RCvalue1.Visibility = True
        Me.RCvalue1.vText = ""
        Me.RCvalue1.vTextStatus = True
        '
        'Histgrid
        '
        Me.Histgrid.AllowUserToAddRows = False
        Me.Histgrid.AllowUserToDeleteRows = False
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Histgrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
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
        'LblEpisodes
        '
        Me.LblEpisodes.AutoSize = True
        Me.LblEpisodes.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEpisodes.Location = New System.Drawing.Point(16, 16)
        Me.LblEpisodes.MaximumSize = New System.Drawing.Size(580, 0)
        Me.LblEpisodes.Name = "LblEpisodes"
        Me.LblEpisodes.Size = New System.Drawing.Size(570, 42)
        Me.LblEpisodes.TabIndex = 69
        Me.LblEpisodes.Text = resources.GetString("LblEpisodes.Text")
        '
        'RCUnits
        '
        Me.RCUnits.BackColor = System.Drawing.Color.Transparent
        Me.RCUnits.Caption = "Alcohol consumption (per week)"
        Me.RCUnits.Description = "Alcohol consumption"
        Me.RCUnits.EpisodeType = Nothing
        Me.RCUnits.EpisodeTypeFlag = False
        Me.RCUnits.Extension = Nothing
        Me.RCUnits.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCUnits.HiddenExt = ""
        Me.RCUnits.LabelStatus = Nothing
        Me.RCUnits.Location = New System.Drawing.Point(6, 56)
        Me.RCUnits.Name = "RCUnits"
        Me.RCUnits.Priority = CType(2, Short)
        Me.RCUnits.QualifierType = Nothing
        Me.RCUnits.QualifierValue = Nothing
        Me.RCUnits.RCtermID = "00cF9"
        Me.RCUnits.RCtermIDE = "000000"
        Me.RCUnits.ReadCode = "136.."
        Me.RCUnits.SetToolTip = Nothing
        Me.RCUnits.Size = New System.Drawing.Size(269, 20)
        Me.RCUnits.StartDate = New Date(CType(0, Long))
        Me.RCUnits.TabIndex = 46
        Me.RCUnits.Units = "U/week"
        Me.RCUnits.Value = CType(0, Short)
        Me.RCUnits.Visibility = True
        Me.RCUnits.vText = ""
        Me.RCUnits.vTextStatus = False
        '
        'AlcUsers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(831, 653)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "AlcUsers"
        Me.Text = "Alcohol Users"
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
        Me.SubmitFrame1.ResumeLayout(False)
        Me.SubmitFrame1.PerformLayout()
        Me.SubmitFrame2.ResumeLayout(False)
        Me.SubmitFrame2.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.SubmitFrame3.ResumeLayout(False)
        Me.SubmitFrame3.PerformLayout()
        Me.SubmitFrame5.ResumeLayout(False)
        CType(Me.Histgrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HistGridX As System.Windows.Forms.DataGridView
    Friend WithEvents SubmitFrame1 As EscroDC.SubmitFrame
    Friend WithEvents RCOnES As EscroDC.RCvalue
    Friend WithEvents SubmitFrame2 As EscroDC.SubmitFrame
    Friend WithEvents RCvalue8 As EscroDC.RCvalue
    Friend WithEvents RCvalue7 As EscroDC.RCvalue
    Friend WithEvents RCvalue6 As EscroDC.RCvalue
    Friend WithEvents RCvalue5 As EscroDC.RCvalue
    Friend WithEvents RCvalue4 As EscroDC.RCvalue
    Friend WithEvents RCvalue3 As EscroDC.RCvalue
    Friend WithEvents LblTrigger As System.Windows.Forms.LinkLabel
    Friend WithEvents LblDiagnosis As System.Windows.Forms.Label
    Friend WithEvents RCDiagnosis As EscroDC.RCvalue
    Friend WithEvents image As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents two As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents three As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents four As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Image2 As DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents SubmitFrame5 As EscroDC.SubmitFrame
    Friend WithEvents RCvalue16 As EscroDC.RCvalue
    Friend WithEvents RCvalue15 As EscroDC.RCvalue
    Friend WithEvents RCvalue14 As EscroDC.RCvalue
    Friend WithEvents RCvalue9 As EscroDC.RCvalue
    Friend WithEvents RCvalue2 As EscroDC.RCvalue
    Friend WithEvents RCvalue1 As EscroDC.RCvalue
    Friend WithEvents Histgrid As DataGridView
    Friend WithEvents LblEpisodes As Label
    Friend WithEvents SubmitFrame3 As EscroDC.SubmitFrame
    Friend WithEvents LblDetox As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents LblManagement As LinkLabel
    Friend WithEvents RCvalue13 As EscroDC.RCvalue
    Friend WithEvents RCvalue12 As EscroDC.RCvalue
    Friend WithEvents RCvalue11 As EscroDC.RCvalue
    Friend WithEvents RCvalue10 As EscroDC.RCvalue
    Friend WithEvents RCPlan As EscroDC.RCvalue
    Friend WithEvents RCDetox As EscroDC.RCvalue
    Friend WithEvents StartDate As DataGridViewTextBoxColumn
    Friend WithEvents Description As DataGridViewTextBoxColumn
    Friend WithEvents Comments As DataGridViewTextBoxColumn
    Friend WithEvents RCOffES As EscroDC.RCvalue
    Friend WithEvents RCUnits As EscroDC.RCvalue
End Class
