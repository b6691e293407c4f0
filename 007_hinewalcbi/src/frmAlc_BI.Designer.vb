<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAlc_BI
    Inherits TalrivikDC.FrmBlank

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.SubmitFrame1 = New TalrivikDC.SubmitFrame
        Me.BtnSign74 = New System.Windows.Forms.Button
        Me.RCSign = New TalrivikDC.RCvalue
        Me.SubmitFrame2 = New TalrivikDC.SubmitFrame
        Me.BtnAlcConsumption = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.RCOtherAg = New TalrivikDC.RCvalue
        Me.Label6 = New System.Windows.Forms.Label
        Me.RCScreenDec = New TalrivikDC.RCvalue
        Me.LblScreening = New System.Windows.Forms.Label
        Me.RCScreening = New TalrivikDC.RCvalue
        Me.RCFast = New TalrivikDC.RCvalue
        Me.SubmitFrame3 = New TalrivikDC.SubmitFrame
        Me.LblBI = New System.Windows.Forms.Label
        Me.RCBICompleted = New TalrivikDC.RCvalue
        Me.RCBIDeclined = New TalrivikDC.RCvalue
        Me.RCBIOther = New TalrivikDC.RCvalue
        Me.RCBI = New TalrivikDC.RCvalue
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.BtnResult = New System.Windows.Forms.Button
        Me.LblResult = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.RadioButton18 = New System.Windows.Forms.RadioButton
        Me.RadioButton17 = New System.Windows.Forms.RadioButton
        Me.RadioButton16 = New System.Windows.Forms.RadioButton
        Me.LblQ4 = New System.Windows.Forms.Label
        Me.RadioButton15 = New System.Windows.Forms.RadioButton
        Me.RadioButton14 = New System.Windows.Forms.RadioButton
        Me.RadioButton13 = New System.Windows.Forms.RadioButton
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.LblQ3 = New System.Windows.Forms.Label
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.LblQ2 = New System.Windows.Forms.Label
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.LblQ1 = New System.Windows.Forms.Label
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
        Me.TabPage3.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SubmitFrame1.SuspendLayout()
        Me.SubmitFrame2.SuspendLayout()
        Me.SubmitFrame3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Histgrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TreeView1
        '
        Me.TreeView1.LineColor = System.Drawing.Color.Black
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.SubmitFrame3)
        Me.TabPage1.Controls.Add(Me.SubmitFrame2)
        Me.TabPage1.Controls.Add(Me.SubmitFrame1)
        Me.TabPage1.Text = "Screening and BI"
        Me.TabPage1.Controls.SetChildIndex(Me.LblDefault, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.SubmitFrame1, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.SubmitFrame2, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.SubmitFrame3, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.GroupBox1, 0)
        '
        'TabPage2
        '
        Me.TabPage2.Text = "Spare"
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
        'LblDefault
        '
        Me.LblDefault.Location = New System.Drawing.Point(183, 37)
        '
        'CBoxConsult
        '
        Me.CBoxConsult.Size = New System.Drawing.Size(157, 22)
        '
        'SubmitFrame1
        '
        Me.SubmitFrame1.Controls.Add(Me.BtnSign74)
        Me.SubmitFrame1.Controls.Add(Me.RCSign)
        Me.SubmitFrame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame1.Location = New System.Drawing.Point(16, 11)
        Me.SubmitFrame1.Name = "SubmitFrame1"
        Me.SubmitFrame1.Size = New System.Drawing.Size(582, 52)
        Me.SubmitFrame1.TabIndex = 64
        Me.SubmitFrame1.TabStop = False
        Me.SubmitFrame1.Text = "Eligibility and inclusion for this enhanced service"
        '
        'BtnSign74
        '
        Me.BtnSign74.Location = New System.Drawing.Point(324, 20)
        Me.BtnSign74.Name = "BtnSign74"
        Me.BtnSign74.Size = New System.Drawing.Size(108, 23)
        Me.BtnSign74.TabIndex = 50
        Me.BtnSign74.Text = "SIGN 74 list"
        Me.BtnSign74.UseVisualStyleBackColor = True
        '
        'RCSign
        '
        Me.RCSign.BackColor = System.Drawing.Color.Transparent
        Me.RCSign.Caption = "SIGN 74 presentation or clincical suspicion"
        Me.RCSign.Description = "Combined opport+cohort screen"
        Me.RCSign.EpisodeType = Nothing
        Me.RCSign.EpisodeTypeFlag = False
        Me.RCSign.Extension = ""
        Me.RCSign.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSign.HiddenExt = "Alcohol screening - SIGN 74 presentation"
        Me.RCSign.LabelStatus = Nothing
        Me.RCSign.Location = New System.Drawing.Point(6, 22)
        Me.RCSign.Name = "RCSign"
        Me.RCSign.Priority = CType(2, Short)
        Me.RCSign.QualifierType = Nothing
        Me.RCSign.QualifierValue = Nothing
        Me.RCSign.RCtermID = "00iXG"
        Me.RCSign.RCtermIDE = "000000"
        Me.RCSign.ReadCode = "9O13."
        Me.RCSign.SetToolTip = Nothing
        Me.RCSign.Size = New System.Drawing.Size(270, 20)
        Me.RCSign.StartDate = New Date(CType(0, Long))
        Me.RCSign.TabIndex = 46
        Me.RCSign.Units = Nothing
        Me.RCSign.Value = CType(0, Short)
        Me.RCSign.Visibility = True
        Me.RCSign.vText = ""
        Me.RCSign.vTextStatus = True
        '
        'SubmitFrame2
        '
        Me.SubmitFrame2.Controls.Add(Me.BtnAlcConsumption)
        Me.SubmitFrame2.Controls.Add(Me.Label7)
        Me.SubmitFrame2.Controls.Add(Me.RCOtherAg)
        Me.SubmitFrame2.Controls.Add(Me.Label6)
        Me.SubmitFrame2.Controls.Add(Me.RCScreenDec)
        Me.SubmitFrame2.Controls.Add(Me.LblScreening)
        Me.SubmitFrame2.Controls.Add(Me.RCScreening)
        Me.SubmitFrame2.Controls.Add(Me.RCFast)
        Me.SubmitFrame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame2.Location = New System.Drawing.Point(16, 282)
        Me.SubmitFrame2.Name = "SubmitFrame2"
        Me.SubmitFrame2.Size = New System.Drawing.Size(582, 92)
        Me.SubmitFrame2.TabIndex = 65
        Me.SubmitFrame2.TabStop = False
        '
        'BtnAlcConsumption
        '
        Me.BtnAlcConsumption.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAlcConsumption.Location = New System.Drawing.Point(20, 36)
        Me.BtnAlcConsumption.Name = "BtnAlcConsumption"
        Me.BtnAlcConsumption.Size = New System.Drawing.Size(117, 46)
        Me.BtnAlcConsumption.TabIndex = 81
        Me.BtnAlcConsumption.Text = "Alcohol consumption (optional)"
        Me.BtnAlcConsumption.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label7.Location = New System.Drawing.Point(441, 42)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(125, 14)
        Me.Label7.TabIndex = 79
        Me.Label7.Text = "- Offer Brief Intervention"
        '
        'RCOtherAg
        '
        Me.RCOtherAg.BackColor = System.Drawing.Color.Transparent
        Me.RCOtherAg.Caption = "Alcohol screening positive at other agency"
        Me.RCOtherAg.Description = "Prevention/screening admin."
        Me.RCOtherAg.EpisodeType = Nothing
        Me.RCOtherAg.EpisodeTypeFlag = False
        Me.RCOtherAg.Extension = ""
        Me.RCOtherAg.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCOtherAg.HiddenExt = "FAST screening positive at another agency"
        Me.RCOtherAg.LabelStatus = Nothing
        Me.RCOtherAg.Location = New System.Drawing.Point(170, 39)
        Me.RCOtherAg.Name = "RCOtherAg"
        Me.RCOtherAg.Priority = CType(2, Short)
        Me.RCOtherAg.QualifierType = Nothing
        Me.RCOtherAg.QualifierValue = Nothing
        Me.RCOtherAg.RCtermID = "00iXC"
        Me.RCOtherAg.RCtermIDE = "000000"
        Me.RCOtherAg.ReadCode = "9O..."
        Me.RCOtherAg.SetToolTip = Nothing
        Me.RCOtherAg.Size = New System.Drawing.Size(269, 20)
        Me.RCOtherAg.StartDate = New Date(CType(0, Long))
        Me.RCOtherAg.TabIndex = 78
        Me.RCOtherAg.Units = Nothing
        Me.RCOtherAg.Value = CType(0, Short)
        Me.RCOtherAg.Visibility = True
        Me.RCOtherAg.vText = ""
        Me.RCOtherAg.vTextStatus = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label6.Location = New System.Drawing.Point(441, 68)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(138, 14)
        Me.Label6.TabIndex = 77
        Me.Label6.Text = "- No further action required"
        '
        'RCScreenDec
        '
        Me.RCScreenDec.BackColor = System.Drawing.Color.Transparent
        Me.RCScreenDec.Caption = "Alcohol screening declined / not required"
        Me.RCScreenDec.Description = "Alcohol cons screen test decld"
        Me.RCScreenDec.EpisodeType = Nothing
        Me.RCScreenDec.EpisodeTypeFlag = False
        Me.RCScreenDec.Extension = Nothing
        Me.RCScreenDec.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCScreenDec.HiddenExt = ""
        Me.RCScreenDec.LabelStatus = Nothing
        Me.RCScreenDec.Location = New System.Drawing.Point(170, 65)
        Me.RCScreenDec.Name = "RCScreenDec"
        Me.RCScreenDec.Priority = CType(2, Short)
        Me.RCScreenDec.QualifierType = Nothing
        Me.RCScreenDec.QualifierValue = Nothing
        Me.RCScreenDec.RCtermID = "YaqQB"
        Me.RCScreenDec.RCtermIDE = "000000"
        Me.RCScreenDec.ReadCode = "8IA7."
        Me.RCScreenDec.SetToolTip = Nothing
        Me.RCScreenDec.Size = New System.Drawing.Size(269, 20)
        Me.RCScreenDec.StartDate = New Date(CType(0, Long))
        Me.RCScreenDec.TabIndex = 76
        Me.RCScreenDec.Units = Nothing
        Me.RCScreenDec.Value = CType(0, Short)
        Me.RCScreenDec.Visibility = True
        Me.RCScreenDec.vText = ""
        Me.RCScreenDec.vTextStatus = True
        '
        'LblScreening
        '
        Me.LblScreening.AutoSize = True
        Me.LblScreening.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblScreening.ForeColor = System.Drawing.Color.Black
        Me.LblScreening.Location = New System.Drawing.Point(24, 13)
        Me.LblScreening.MinimumSize = New System.Drawing.Size(0, 19)
        Me.LblScreening.Name = "LblScreening"
        Me.LblScreening.Size = New System.Drawing.Size(93, 19)
        Me.LblScreening.TabIndex = 75
        Me.LblScreening.Text = "Screening details:"
        Me.LblScreening.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RCScreening
        '
        Me.RCScreening.BackColor = System.Drawing.Color.Transparent
        Me.RCScreening.Caption = "Screening details"
        Me.RCScreening.Description = "Screening details"
        Me.RCScreening.EpisodeType = Nothing
        Me.RCScreening.EpisodeTypeFlag = False
        Me.RCScreening.Extension = Nothing
        Me.RCScreening.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCScreening.HiddenExt = ""
        Me.RCScreening.LabelStatus = Nothing
        Me.RCScreening.Location = New System.Drawing.Point(6, 13)
        Me.RCScreening.Name = "RCScreening"
        Me.RCScreening.Priority = CType(2, Short)
        Me.RCScreening.QualifierType = Nothing
        Me.RCScreening.QualifierValue = Nothing
        Me.RCScreening.RCtermID = "000000"
        Me.RCScreening.RCtermIDE = "000000"
        Me.RCScreening.ReadCode = "9N4Z."
        Me.RCScreening.SetToolTip = Nothing
        Me.RCScreening.Size = New System.Drawing.Size(54, 20)
        Me.RCScreening.StartDate = New Date(CType(0, Long))
        Me.RCScreening.TabIndex = 74
        Me.RCScreening.Units = Nothing
        Me.RCScreening.Value = CType(0, Short)
        Me.RCScreening.Visibility = True
        Me.RCScreening.Visible = False
        Me.RCScreening.vText = ""
        Me.RCScreening.vTextStatus = True
        '
        'RCFast
        '
        Me.RCFast.BackColor = System.Drawing.Color.Transparent
        Me.RCFast.Caption = "FAST screen completed"
        Me.RCFast.Description = "Alcohol screen - FAST completd"
        Me.RCFast.EpisodeType = Nothing
        Me.RCFast.EpisodeTypeFlag = False
        Me.RCFast.Extension = ""
        Me.RCFast.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFast.HiddenExt = ""
        Me.RCFast.LabelStatus = Nothing
        Me.RCFast.Location = New System.Drawing.Point(170, 13)
        Me.RCFast.Name = "RCFast"
        Me.RCFast.Priority = CType(2, Short)
        Me.RCFast.QualifierType = Nothing
        Me.RCFast.QualifierValue = Nothing
        Me.RCFast.RCtermID = "Yapyk"
        Me.RCFast.RCtermIDE = "000000"
        Me.RCFast.ReadCode = "9k16."
        Me.RCFast.SetToolTip = Nothing
        Me.RCFast.Size = New System.Drawing.Size(327, 20)
        Me.RCFast.StartDate = New Date(CType(0, Long))
        Me.RCFast.TabIndex = 34
        Me.RCFast.Units = Nothing
        Me.RCFast.Value = CType(0, Short)
        Me.RCFast.Visibility = True
        Me.RCFast.vText = ""
        Me.RCFast.vTextStatus = False
        '
        'SubmitFrame3
        '
        Me.SubmitFrame3.Controls.Add(Me.LblBI)
        Me.SubmitFrame3.Controls.Add(Me.RCBICompleted)
        Me.SubmitFrame3.Controls.Add(Me.RCBIDeclined)
        Me.SubmitFrame3.Controls.Add(Me.RCBIOther)
        Me.SubmitFrame3.Controls.Add(Me.RCBI)
        Me.SubmitFrame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame3.Location = New System.Drawing.Point(16, 383)
        Me.SubmitFrame3.Name = "SubmitFrame3"
        Me.SubmitFrame3.Size = New System.Drawing.Size(582, 91)
        Me.SubmitFrame3.TabIndex = 66
        Me.SubmitFrame3.TabStop = False
        '
        'LblBI
        '
        Me.LblBI.AutoSize = True
        Me.LblBI.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBI.ForeColor = System.Drawing.Color.Black
        Me.LblBI.Location = New System.Drawing.Point(24, 12)
        Me.LblBI.MinimumSize = New System.Drawing.Size(0, 19)
        Me.LblBI.Name = "LblBI"
        Me.LblBI.Size = New System.Drawing.Size(126, 19)
        Me.LblBI.TabIndex = 73
        Me.LblBI.Text = "Brief Intervention details:"
        Me.LblBI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RCBICompleted
        '
        Me.RCBICompleted.BackColor = System.Drawing.Color.Transparent
        Me.RCBICompleted.Caption = "Brief Intervention completed"
        Me.RCBICompleted.Description = "Brief interv for excessive alc consump compl"
        Me.RCBICompleted.EpisodeType = Nothing
        Me.RCBICompleted.EpisodeTypeFlag = False
        Me.RCBICompleted.Extension = ""
        Me.RCBICompleted.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBICompleted.HiddenExt = ""
        Me.RCBICompleted.LabelStatus = Nothing
        Me.RCBICompleted.Location = New System.Drawing.Point(170, 12)
        Me.RCBICompleted.Name = "RCBICompleted"
        Me.RCBICompleted.Priority = CType(2, Short)
        Me.RCBICompleted.QualifierType = Nothing
        Me.RCBICompleted.QualifierValue = Nothing
        Me.RCBICompleted.RCtermID = "Yas6w"
        Me.RCBICompleted.RCtermIDE = "000000"
        Me.RCBICompleted.ReadCode = "9k1A."
        Me.RCBICompleted.SetToolTip = Nothing
        Me.RCBICompleted.Size = New System.Drawing.Size(269, 20)
        Me.RCBICompleted.StartDate = New Date(CType(0, Long))
        Me.RCBICompleted.TabIndex = 71
        Me.RCBICompleted.Units = Nothing
        Me.RCBICompleted.Value = CType(0, Short)
        Me.RCBICompleted.Visibility = True
        Me.RCBICompleted.vText = ""
        Me.RCBICompleted.vTextStatus = True
        '
        'RCBIDeclined
        '
        Me.RCBIDeclined.BackColor = System.Drawing.Color.Transparent
        Me.RCBIDeclined.Caption = "Brief Intervention declined / not required"
        Me.RCBIDeclined.Description = "Brief intervention for excessive alc consump decl"
        Me.RCBIDeclined.EpisodeType = Nothing
        Me.RCBIDeclined.EpisodeTypeFlag = False
        Me.RCBIDeclined.Extension = ""
        Me.RCBIDeclined.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBIDeclined.HiddenExt = ""
        Me.RCBIDeclined.LabelStatus = Nothing
        Me.RCBIDeclined.Location = New System.Drawing.Point(170, 64)
        Me.RCBIDeclined.Name = "RCBIDeclined"
        Me.RCBIDeclined.Priority = CType(2, Short)
        Me.RCBIDeclined.QualifierType = Nothing
        Me.RCBIDeclined.QualifierValue = Nothing
        Me.RCBIDeclined.RCtermID = "YasXU"
        Me.RCBIDeclined.RCtermIDE = "000000"
        Me.RCBIDeclined.ReadCode = "8IAF."
        Me.RCBIDeclined.SetToolTip = Nothing
        Me.RCBIDeclined.Size = New System.Drawing.Size(269, 20)
        Me.RCBIDeclined.StartDate = New Date(CType(0, Long))
        Me.RCBIDeclined.TabIndex = 70
        Me.RCBIDeclined.Units = Nothing
        Me.RCBIDeclined.Value = CType(0, Short)
        Me.RCBIDeclined.Visibility = True
        Me.RCBIDeclined.vText = ""
        Me.RCBIDeclined.vTextStatus = True
        '
        'RCBIOther
        '
        Me.RCBIOther.BackColor = System.Drawing.Color.Transparent
        Me.RCBIOther.Caption = "Brief Intervention provided by other agency"
        Me.RCBIOther.Description = "Alco counsel by other agencies"
        Me.RCBIOther.EpisodeType = Nothing
        Me.RCBIOther.EpisodeTypeFlag = False
        Me.RCBIOther.Extension = Nothing
        Me.RCBIOther.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBIOther.HiddenExt = ""
        Me.RCBIOther.LabelStatus = Nothing
        Me.RCBIOther.Location = New System.Drawing.Point(170, 38)
        Me.RCBIOther.Name = "RCBIOther"
        Me.RCBIOther.Priority = CType(2, Short)
        Me.RCBIOther.QualifierType = Nothing
        Me.RCBIOther.QualifierValue = Nothing
        Me.RCBIOther.RCtermID = "YanOz"
        Me.RCBIOther.RCtermIDE = "000000"
        Me.RCBIOther.ReadCode = "9k14."
        Me.RCBIOther.SetToolTip = Nothing
        Me.RCBIOther.Size = New System.Drawing.Size(269, 20)
        Me.RCBIOther.StartDate = New Date(CType(0, Long))
        Me.RCBIOther.TabIndex = 69
        Me.RCBIOther.Units = Nothing
        Me.RCBIOther.Value = CType(0, Short)
        Me.RCBIOther.Visibility = True
        Me.RCBIOther.vText = ""
        Me.RCBIOther.vTextStatus = True
        '
        'RCBI
        '
        Me.RCBI.BackColor = System.Drawing.Color.Transparent
        Me.RCBI.Caption = "Brief Intervention details"
        Me.RCBI.Description = "Brief Intervention details"
        Me.RCBI.EpisodeType = Nothing
        Me.RCBI.EpisodeTypeFlag = False
        Me.RCBI.Extension = Nothing
        Me.RCBI.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBI.HiddenExt = ""
        Me.RCBI.LabelStatus = Nothing
        Me.RCBI.Location = New System.Drawing.Point(6, 12)
        Me.RCBI.Name = "RCBI"
        Me.RCBI.Priority = CType(2, Short)
        Me.RCBI.QualifierType = Nothing
        Me.RCBI.QualifierValue = Nothing
        Me.RCBI.RCtermID = "000000"
        Me.RCBI.RCtermIDE = "000000"
        Me.RCBI.ReadCode = "9N4Z."
        Me.RCBI.SetToolTip = Nothing
        Me.RCBI.Size = New System.Drawing.Size(54, 20)
        Me.RCBI.StartDate = New Date(CType(0, Long))
        Me.RCBI.TabIndex = 72
        Me.RCBI.Units = Nothing
        Me.RCBI.Value = CType(0, Short)
        Me.RCBI.Visibility = True
        Me.RCBI.Visible = False
        Me.RCBI.vText = ""
        Me.RCBI.vTextStatus = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.BtnResult)
        Me.GroupBox1.Controls.Add(Me.LblResult)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.RadioButton18)
        Me.GroupBox1.Controls.Add(Me.RadioButton17)
        Me.GroupBox1.Controls.Add(Me.RadioButton16)
        Me.GroupBox1.Controls.Add(Me.LblQ4)
        Me.GroupBox1.Controls.Add(Me.RadioButton15)
        Me.GroupBox1.Controls.Add(Me.RadioButton14)
        Me.GroupBox1.Controls.Add(Me.RadioButton13)
        Me.GroupBox1.Controls.Add(Me.RadioButton12)
        Me.GroupBox1.Controls.Add(Me.RadioButton11)
        Me.GroupBox1.Controls.Add(Me.LblQ3)
        Me.GroupBox1.Controls.Add(Me.RadioButton10)
        Me.GroupBox1.Controls.Add(Me.RadioButton9)
        Me.GroupBox1.Controls.Add(Me.RadioButton8)
        Me.GroupBox1.Controls.Add(Me.RadioButton7)
        Me.GroupBox1.Controls.Add(Me.RadioButton6)
        Me.GroupBox1.Controls.Add(Me.LblQ2)
        Me.GroupBox1.Controls.Add(Me.RadioButton5)
        Me.GroupBox1.Controls.Add(Me.RadioButton4)
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.LblQ1)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(16, 73)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(582, 198)
        Me.GroupBox1.TabIndex = 76
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "FAST Questionnaire"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(24, 197)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(548, 14)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "Note: The FAST score MUST be recorded in the section below - use electronic quest" & _
            "ionnaire, or enter manually. "
        Me.Label2.Visible = False
        '
        'BtnResult
        '
        Me.BtnResult.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnResult.Location = New System.Drawing.Point(458, 11)
        Me.BtnResult.Name = "BtnResult"
        Me.BtnResult.Size = New System.Drawing.Size(108, 23)
        Me.BtnResult.TabIndex = 28
        Me.BtnResult.Text = "Record score"
        Me.BtnResult.UseVisualStyleBackColor = True
        Me.BtnResult.Visible = False
        '
        'LblResult
        '
        Me.LblResult.AutoSize = True
        Me.LblResult.Location = New System.Drawing.Point(442, 178)
        Me.LblResult.Name = "LblResult"
        Me.LblResult.Size = New System.Drawing.Size(13, 14)
        Me.LblResult.TabIndex = 27
        Me.LblResult.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(400, 178)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 14)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Score:"
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoCheck = False
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton18.Location = New System.Drawing.Point(395, 155)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(161, 18)
        Me.RadioButton18.TabIndex = 25
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.Tag = "4"
        Me.RadioButton18.Text = "Yes, during the last year (4)"
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoCheck = False
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton17.Location = New System.Drawing.Point(169, 155)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(175, 18)
        Me.RadioButton17.TabIndex = 24
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.Tag = "2"
        Me.RadioButton17.Text = "Yes, but not in the last year (2)"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoCheck = False
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton16.Location = New System.Drawing.Point(70, 155)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(55, 18)
        Me.RadioButton16.TabIndex = 23
        Me.RadioButton16.TabStop = True
        Me.RadioButton16.Tag = "0"
        Me.RadioButton16.Text = "No (0)"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'LblQ4
        '
        Me.LblQ4.AutoSize = True
        Me.LblQ4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblQ4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LblQ4.Location = New System.Drawing.Point(4, 139)
        Me.LblQ4.MaximumSize = New System.Drawing.Size(580, 0)
        Me.LblQ4.Name = "LblQ4"
        Me.LblQ4.Size = New System.Drawing.Size(567, 28)
        Me.LblQ4.TabIndex = 22
        Me.LblQ4.Text = "4. Has a relative or friend, or a doctor or other health worker been concerned ab" & _
            "out your drinking or suggested you cut down? "
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoCheck = False
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton15.Location = New System.Drawing.Point(417, 118)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(137, 18)
        Me.RadioButton15.TabIndex = 21
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.Tag = "4"
        Me.RadioButton15.Text = "Daily or almost daily (4)"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoCheck = False
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton14.Location = New System.Drawing.Point(331, 118)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(80, 18)
        Me.RadioButton14.TabIndex = 20
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.Tag = "3"
        Me.RadioButton14.Text = "Weekly (3) "
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoCheck = False
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton13.Location = New System.Drawing.Point(246, 118)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(79, 18)
        Me.RadioButton13.TabIndex = 19
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.Tag = "2"
        Me.RadioButton13.Text = "Monthly (2)"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoCheck = False
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton12.Location = New System.Drawing.Point(110, 118)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(130, 18)
        Me.RadioButton12.TabIndex = 18
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.Tag = "1"
        Me.RadioButton12.Text = "Less than monthly (1)"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoCheck = False
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton11.Location = New System.Drawing.Point(33, 118)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(71, 18)
        Me.RadioButton11.TabIndex = 17
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Tag = "0"
        Me.RadioButton11.Text = "Never (0)"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'LblQ3
        '
        Me.LblQ3.AutoSize = True
        Me.LblQ3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblQ3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LblQ3.Location = New System.Drawing.Point(4, 101)
        Me.LblQ3.MaximumSize = New System.Drawing.Size(580, 0)
        Me.LblQ3.Name = "LblQ3"
        Me.LblQ3.Size = New System.Drawing.Size(577, 14)
        Me.LblQ3.TabIndex = 16
        Me.LblQ3.Text = "3. How often during the last year have you failed to do what was normally expecte" & _
            "d of you because of your drinking?"
        '
        'RadioButton10
        '
        Me.RadioButton10.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.RadioButton10.AutoCheck = False
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton10.Location = New System.Drawing.Point(417, 81)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(137, 18)
        Me.RadioButton10.TabIndex = 15
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.Tag = "4"
        Me.RadioButton10.Text = "Daily or almost daily (4)"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoCheck = False
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton9.Location = New System.Drawing.Point(331, 81)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(77, 18)
        Me.RadioButton9.TabIndex = 14
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Tag = "3"
        Me.RadioButton9.Text = "Weekly (3)"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoCheck = False
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton8.Location = New System.Drawing.Point(246, 81)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(79, 18)
        Me.RadioButton8.TabIndex = 13
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Tag = "2"
        Me.RadioButton8.Text = "Monthly (2)"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoCheck = False
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton7.Location = New System.Drawing.Point(110, 81)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(130, 18)
        Me.RadioButton7.TabIndex = 12
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Tag = "1"
        Me.RadioButton7.Text = "Less than monthly (1)"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoCheck = False
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton6.Location = New System.Drawing.Point(33, 81)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(71, 18)
        Me.RadioButton6.TabIndex = 11
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Tag = "0"
        Me.RadioButton6.Text = "Never (0)"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'LblQ2
        '
        Me.LblQ2.AutoSize = True
        Me.LblQ2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblQ2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LblQ2.Location = New System.Drawing.Point(4, 52)
        Me.LblQ2.MaximumSize = New System.Drawing.Size(580, 0)
        Me.LblQ2.Name = "LblQ2"
        Me.LblQ2.Size = New System.Drawing.Size(566, 28)
        Me.LblQ2.TabIndex = 10
        Me.LblQ2.Text = "2. How often during the last year have you been unable to remember what happened " & _
            "the night before because you had been drinking? "
        '
        'RadioButton5
        '
        Me.RadioButton5.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.RadioButton5.AutoCheck = False
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton5.Location = New System.Drawing.Point(417, 31)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(137, 18)
        Me.RadioButton5.TabIndex = 9
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Tag = "4"
        Me.RadioButton5.Text = "Daily or almost daily (4)"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoCheck = False
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton4.Location = New System.Drawing.Point(331, 31)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(77, 18)
        Me.RadioButton4.TabIndex = 8
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Tag = "3"
        Me.RadioButton4.Text = "Weekly (3)"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoCheck = False
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton3.Location = New System.Drawing.Point(246, 31)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(79, 18)
        Me.RadioButton3.TabIndex = 7
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Tag = "2"
        Me.RadioButton3.Text = "Monthly (2)"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoCheck = False
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton2.Location = New System.Drawing.Point(110, 31)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(130, 18)
        Me.RadioButton2.TabIndex = 6
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Tag = "1"
        Me.RadioButton2.Text = "Less than monthly (1)"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoCheck = False
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton1.Location = New System.Drawing.Point(33, 31)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(71, 18)
        Me.RadioButton1.TabIndex = 5
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Tag = "0"
        Me.RadioButton1.Text = "Never (0)"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'LblQ1
        '
        Me.LblQ1.AutoSize = True
        Me.LblQ1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblQ1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LblQ1.Location = New System.Drawing.Point(4, 15)
        Me.LblQ1.Name = "LblQ1"
        Me.LblQ1.Size = New System.Drawing.Size(415, 14)
        Me.LblQ1.TabIndex = 0
        Me.LblQ1.Text = "1. How often do you have eight (men) / six (women) or more units on one occasion?"
        '
        'Histgrid
        '
        Me.Histgrid.AllowUserToAddRows = False
        Me.Histgrid.AllowUserToDeleteRows = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Histgrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Histgrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Histgrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StartDate, Me.Description, Me.Comments})
        Me.Histgrid.Location = New System.Drawing.Point(16, 16)
        Me.Histgrid.Name = "Histgrid"
        Me.Histgrid.ReadOnly = True
        Me.Histgrid.RowTemplate.Height = 18
        Me.Histgrid.ShowEditingIcon = False
        Me.Histgrid.Size = New System.Drawing.Size(584, 340)
        Me.Histgrid.TabIndex = 88
        '
        'StartDate
        '
        DataGridViewCellStyle4.Format = "d"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.StartDate.DefaultCellStyle = DataGridViewCellStyle4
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
        'FrmAlc_BI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(831, 653)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "FrmAlc_BI"
        Me.Text = "Alcohol Screening and Brief Intervention"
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
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.SubmitFrame1.ResumeLayout(False)
        Me.SubmitFrame2.ResumeLayout(False)
        Me.SubmitFrame2.PerformLayout()
        Me.SubmitFrame3.ResumeLayout(False)
        Me.SubmitFrame3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Histgrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SubmitFrame1 As TalrivikDC.SubmitFrame
    Friend WithEvents BtnSign74 As System.Windows.Forms.Button
    Friend WithEvents RCSign As TalrivikDC.RCvalue
    Friend WithEvents SubmitFrame2 As TalrivikDC.SubmitFrame
    Friend WithEvents RCFast As TalrivikDC.RCvalue
    Friend WithEvents SubmitFrame3 As TalrivikDC.SubmitFrame
    Friend WithEvents LblBI As System.Windows.Forms.Label
    Friend WithEvents RCBICompleted As TalrivikDC.RCvalue
    Friend WithEvents RCBIDeclined As TalrivikDC.RCvalue
    Friend WithEvents RCBIOther As TalrivikDC.RCvalue
    Friend WithEvents RCBI As TalrivikDC.RCvalue
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents RCOtherAg As TalrivikDC.RCvalue
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents RCScreenDec As TalrivikDC.RCvalue
    Friend WithEvents LblScreening As System.Windows.Forms.Label
    Friend WithEvents RCScreening As TalrivikDC.RCvalue
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents LblQ4 As System.Windows.Forms.Label
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents LblQ3 As System.Windows.Forms.Label
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents LblQ2 As System.Windows.Forms.Label
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents LblQ1 As System.Windows.Forms.Label
    Friend WithEvents LblResult As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnResult As System.Windows.Forms.Button
    Friend WithEvents BtnAlcConsumption As System.Windows.Forms.Button
    Friend WithEvents Histgrid As System.Windows.Forms.DataGridView
    Friend WithEvents StartDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Comments As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
