Partial Class FrmAssessment
    Inherits EscroDC.FrmBlank

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'RCDeaf
        '
        Me.RCDeaf.QualifierValue = Nothing
        Me.RCDeaf.RCtermID = "00kVO"
        Me.RCDeaf.RCtermIDE = "000000"
        Me.RCDeaf.ReadCode = "F59z."
        Me.RCDeaf.SetToolTip = Nothing
        Me.RCDeaf.Size = New System.Drawing.Size(261, 20)
        Me.RCDeaf.StartDate = New Date(CType(0, Long))
        Me.RCDeaf.TabIndex = 6
        Me.RCDeaf.Units = Nothing
        Me.RCDeaf.Value = CType(0, Short)
        Me.RCDeaf.Visibility = True
        Me.RCDeaf.vText = ""
        Me.RCDeaf.vTextStatus = True
        '
        'RCPartSight
        '
        Me.RCPartSight.BackColor = System.Drawing.Color.Transparent
        Me.RCPartSight.Caption = "Registered partially sighted"
        Me.RCPartSight.Description = "Registered partially sighted"
        Me.RCPartSight.EpisodeType = Nothing
        Me.RCPartSight.EpisodeTypeFlag = False
        Me.RCPartSight.Extension = Nothing
        Me.RCPartSight.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPartSight.HiddenExt = ""
        Me.RCPartSight.LabelStatus = Nothing
        Me.RCPartSight.Location = New System.Drawing.Point(6, 148)
        Me.RCPartSight.Name = "RCPartSight"
        Me.RCPartSight.Priority = CType(2, Short)
        Me.RCPartSight.QualifierType = Nothing
        Me.RCPartSight.QualifierValue = Nothing
        Me.RCPartSight.RCtermID = "00kVO"
        Me.RCPartSight.RCtermIDE = "000000"
        Me.RCPartSight.ReadCode = "6688."
        Me.RCPartSight.SetToolTip = Nothing
        Me.RCPartSight.Size = New System.Drawing.Size(261, 20)
        Me.RCPartSight.StartDate = New Date(CType(0, Long))
        Me.RCPartSight.TabIndex = 5
        Me.RCPartSight.Units = Nothing
        Me.RCPartSight.Value = CType(0, Short)
        Me.RCPartSight.Visibility = True
        Me.RCPartSight.vText = ""
        Me.RCPartSight.vTextStatus = True
        '
        'RCBlind
        '
        Me.RCBlind.BackColor = System.Drawing.Color.Transparent
        Me.RCBlind.Caption = "Registered blind"
        Me.RCBlind.Description = "Registered blind"
        Me.RCBlind.EpisodeType = Nothing
        Me.RCBlind.EpisodeTypeFlag = False
        Me.RCBlind.Extension = Nothing
        Me.RCBlind.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBlind.HiddenExt = ""
        Me.RCBlind.LabelStatus = Nothing
        Me.RCBlind.Location = New System.Drawing.Point(6, 122)
        Me.RCBlind.Name = "RCBlind"
        Me.RCBlind.Priority = CType(2, Short)
        Me.RCBlind.QualifierType = Nothing
        Me.RCBlind.QualifierValue = Nothing
        Me.RCBlind.RCtermID = "00kVO"
        Me.RCBlind.RCtermIDE = "000000"
        Me.RCBlind.ReadCode = "6689."
        Me.RCBlind.SetToolTip = Nothing
        Me.RCBlind.Size = New System.Drawing.Size(261, 20)
        Me.RCBlind.StartDate = New Date(CType(0, Long))
        Me.RCBlind.TabIndex = 4
        Me.RCBlind.Units = Nothing
        Me.RCBlind.Value = CType(0, Short)
        Me.RCBlind.Visibility = True
        Me.RCBlind.vText = ""
        Me.RCBlind.vTextStatus = True
        '
        'RCSelfWheelchair
        '
        Me.RCSelfWheelchair.BackColor = System.Drawing.Color.Transparent
        Me.RCSelfWheelchair.Caption = "Self propelled wheelchair user"
        Me.RCSelfWheelchair.Description = "Self propelled wheel chair"
        Me.RCSelfWheelchair.EpisodeType = Nothing
        Me.RCSelfWheelchair.EpisodeTypeFlag = False
        Me.RCSelfWheelchair.Extension = Nothing
        Me.RCSelfWheelchair.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSelfWheelchair.HiddenExt = ""
        Me.RCSelfWheelchair.LabelStatus = Nothing
        Me.RCSelfWheelchair.Location = New System.Drawing.Point(6, 96)
        Me.RCSelfWheelchair.Name = "RCSelfWheelchair"
        Me.RCSelfWheelchair.Priority = CType(2, Short)
        Me.RCSelfWheelchair.QualifierType = Nothing
        Me.RCSelfWheelchair.QualifierValue = Nothing
        Me.RCSelfWheelchair.RCtermID = "00kVO"
        Me.RCSelfWheelchair.RCtermIDE = "000000"
        Me.RCSelfWheelchair.ReadCode = "8D92."
        Me.RCSelfWheelchair.SetToolTip = Nothing
        Me.RCSelfWheelchair.Size = New System.Drawing.Size(261, 20)
        Me.RCSelfWheelchair.StartDate = New Date(CType(0, Long))
        Me.RCSelfWheelchair.TabIndex = 3
        Me.RCSelfWheelchair.Units = Nothing
        Me.RCSelfWheelchair.Value = CType(0, Short)
        Me.RCSelfWheelchair.Visibility = True
        Me.RCSelfWheelchair.vText = ""
        Me.RCSelfWheelchair.vTextStatus = True
        '
        'RCPowerWheelchair
        '
        Me.RCPowerWheelchair.BackColor = System.Drawing.Color.Transparent
        Me.RCPowerWheelchair.Caption = "Powered wheelchair user"
        Me.RCPowerWheelchair.Description = "Powered wheel chair"
        Me.RCPowerWheelchair.EpisodeType = Nothing
        Me.RCPowerWheelchair.EpisodeTypeFlag = False
        Me.RCPowerWheelchair.Extension = Nothing
        Me.RCPowerWheelchair.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPowerWheelchair.HiddenExt = ""
        Me.RCPowerWheelchair.LabelStatus = Nothing
        Me.RCPowerWheelchair.Location = New System.Drawing.Point(6, 70)
        Me.RCPowerWheelchair.Name = "RCPowerWheelchair"
        Me.RCPowerWheelchair.Priority = CType(2, Short)
        Me.RCPowerWheelchair.QualifierType = Nothing
        Me.RCPowerWheelchair.QualifierValue = Nothing
        Me.RCPowerWheelchair.RCtermID = "00kVO"
        Me.RCPowerWheelchair.RCtermIDE = "000000"
        Me.RCPowerWheelchair.ReadCode = "8D94."
        Me.RCPowerWheelchair.SetToolTip = Nothing
        Me.RCPowerWheelchair.Size = New System.Drawing.Size(261, 20)
        Me.RCPowerWheelchair.StartDate = New Date(CType(0, Long))
        Me.RCPowerWheelchair.TabIndex = 2
        Me.RCPowerWheelchair.Units = Nothing
        Me.RCPowerWheelchair.Value = CType(0, Short)
        Me.RCPowerWheelchair.Visibility = True
        Me.RCPowerWheelchair.vText = ""
        Me.RCPowerWheelchair.vTextStatus = True
        '
        'RCDepWheelchair
        '
        Me.RCDepWheelchair.BackColor = System.Drawing.Color.Transparent
        Me.RCDepWheelchair.Caption = "Dependent on helper pushing wheelchair"
        Me.RCDepWheelchair.Description = "Dependent on helper pushing wheelchair"
        Me.RCDepWheelchair.EpisodeType = Nothing
        Me.RCDepWheelchair.EpisodeTypeFlag = False
        Me.RCDepWheelchair.Extension = Nothing
        Me.RCDepWheelchair.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDepWheelchair.HiddenExt = ""
        Me.RCDepWheelchair.LabelStatus = Nothing
        Me.RCDepWheelchair.Location = New System.Drawing.Point(6, 44)
        Me.RCDepWheelchair.Name = "RCDepWheelchair"
        Me.RCDepWheelchair.Priority = CType(2, Short)
        Me.RCDepWheelchair.QualifierType = Nothing
        Me.RCDepWheelchair.QualifierValue = Nothing
        Me.RCDepWheelchair.RCtermID = "00kVO"
        Me.RCDepWheelchair.RCtermIDE = "000000"
        Me.RCDepWheelchair.ReadCode = "398A."
        Me.RCDepWheelchair.SetToolTip = Nothing
        Me.RCDepWheelchair.Size = New System.Drawing.Size(261, 20)
        Me.RCDepWheelchair.StartDate = New Date(CType(0, Long))
        Me.RCDepWheelchair.TabIndex = 1
        Me.RCDepWheelchair.Units = Nothing
        Me.RCDepWheelchair.Value = CType(0, Short)
        Me.RCDepWheelchair.Visibility = True
        Me.RCDepWheelchair.vText = ""
        Me.RCDepWheelchair.vTextStatus = True
        '
        'RCIndWheelchair
        '
        Me.RCIndWheelchair.BackColor = System.Drawing.Color.Transparent
        Me.RCIndWheelchair.Caption = "Independent in wheelchair"
        Me.RCIndWheelchair.Description = "Independent in wheelchair"
        Me.RCIndWheelchair.EpisodeType = Nothing
        Me.RCIndWheelchair.EpisodeTypeFlag = False
        Me.RCIndWheelchair.Extension = Nothing
        Me.RCIndWheelchair.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCIndWheelchair.HiddenExt = ""
        Me.RCIndWheelchair.LabelStatus = Nothing
        Me.RCIndWheelchair.Location = New System.Drawing.Point(6, 18)
        Me.RCIndWheelchair.Name = "RCIndWheelchair"
        Me.RCIndWheelchair.Priority = CType(2, Short)
        Me.RCIndWheelchair.QualifierType = Nothing
        Me.RCIndWheelchair.QualifierValue = Nothing
        Me.RCIndWheelchair.RCtermID = "00kVO"
        Me.RCIndWheelchair.RCtermIDE = "000000"
        Me.RCIndWheelchair.ReadCode = "3981."
        Me.RCIndWheelchair.SetToolTip = Nothing
        Me.RCIndWheelchair.Size = New System.Drawing.Size(261, 20)
        Me.RCIndWheelchair.StartDate = New Date(CType(0, Long))
        Me.RCIndWheelchair.TabIndex = 0
        Me.RCIndWheelchair.Units = Nothing
        Me.RCIndWheelchair.Value = CType(0, Short)
        Me.RCIndWheelchair.Visibility = True
        Me.RCIndWheelchair.vText = ""
        Me.RCIndWheelchair.vTextStatus = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RCEnglish)
        Me.GroupBox5.Controls.Add(Me.RCLiteracy)
        Me.GroupBox5.Controls.Add(Me.RCDyslexia)
        Me.GroupBox5.Controls.Add(Me.RCInterpMak)
        Me.GroupBox5.Controls.Add(Me.RCInterpSign)
        Me.GroupBox5.Controls.Add(Me.RCInterpFL)
        Me.GroupBox5.Controls.Add(Me.RCInterp)
        Me.GroupBox5.Controls.Add(Me.RCNoInterp)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(16, 346)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(277, 228)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Access Needs - Communication"
        '
        'RCEnglish
        '
        Me.RCEnglish.BackColor = System.Drawing.Color.Transparent
        Me.RCEnglish.Caption = "English as a second language"
        Me.RCEnglish.Description = "English as a second language"
        Me.RCEnglish.EpisodeType = Nothing
        Me.RCEnglish.EpisodeTypeFlag = False
        Me.RCEnglish.Extension = Nothing
        Me.RCEnglish.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCEnglish.HiddenExt = ""
        Me.RCEnglish.LabelStatus = Nothing
        Me.RCEnglish.Location = New System.Drawing.Point(6, 200)
        Me.RCEnglish.Name = "RCEnglish"
        Me.RCEnglish.Priority = CType(2, Short)
        Me.RCEnglish.QualifierType = Nothing
        Me.RCEnglish.QualifierValue = Nothing
        Me.RCEnglish.RCtermID = "00kVO"
        Me.RCEnglish.RCtermIDE = "000000"
        Me.RCEnglish.ReadCode = "13Z60"
        Me.RCEnglish.SetToolTip = Nothing
        Me.RCEnglish.Size = New System.Drawing.Size(261, 20)
        Me.RCEnglish.StartDate = New Date(CType(0, Long))
        Me.RCEnglish.TabIndex = 7
        Me.RCEnglish.Units = Nothing
        Me.RCEnglish.Value = CType(0, Short)
        Me.RCEnglish.Visibility = True
        Me.RCEnglish.vText = ""
        Me.RCEnglish.vTextStatus = True
        '
        'RCLiteracy
        '
        Me.RCLiteracy.BackColor = System.Drawing.Color.Transparent
        Me.RCLiteracy.Caption = "Literacy problems"
        Me.RCLiteracy.Description = "Literacy problems"
        Me.RCLiteracy.EpisodeType = Nothing
        Me.RCLiteracy.EpisodeTypeFlag = False
        Me.RCLiteracy.Extension = Nothing
        Me.RCLiteracy.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCLiteracy.HiddenExt = ""
        Me.RCLiteracy.LabelStatus = Nothing
        Me.RCLiteracy.Location = New System.Drawing.Point(6, 174)
        Me.RCLiteracy.Name = "RCLiteracy"
        Me.RCLiteracy.Priority = CType(2, Short)
        Me.RCLiteracy.QualifierType = Nothing
        Me.RCLiteracy.QualifierValue = Nothing
        Me.RCLiteracy.RCtermID = "00kVO"
        Me.RCLiteracy.RCtermIDE = "000000"
        Me.RCLiteracy.ReadCode = "13Z5."
        Me.RCLiteracy.SetToolTip = Nothing
        Me.RCLiteracy.Size = New System.Drawing.Size(261, 20)
        Me.RCLiteracy.StartDate = New Date(CType(0, Long))
        Me.RCLiteracy.TabIndex = 6
        Me.RCLiteracy.Units = Nothing
        Me.RCLiteracy.Value = CType(0, Short)
        Me.RCLiteracy.Visibility = True
        Me.RCLiteracy.vText = ""
        Me.RCLiteracy.vTextStatus = True
        '
        'RCDyslexia
        '
        Me.RCDyslexia.BackColor = System.Drawing.Color.Transparent
        Me.RCDyslexia.Caption = "Developmental dyslexia"
        Me.RCDyslexia.Description = "Developmental dyslexia"
        Me.RCDyslexia.EpisodeType = Nothing
        Me.RCDyslexia.EpisodeTypeFlag = False
        Me.RCDyslexia.Extension = Nothing
        Me.RCDyslexia.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDyslexia.HiddenExt = ""
        Me.RCDyslexia.LabelStatus = Nothing
        Me.RCDyslexia.Location = New System.Drawing.Point(6, 148)
        Me.RCDyslexia.Name = "RCDyslexia"
        Me.RCDyslexia.Priority = CType(2, Short)
        Me.RCDyslexia.QualifierType = Nothing
        Me.RCDyslexia.QualifierValue = Nothing
        Me.RCDyslexia.RCtermID = "00kVO"
        Me.RCDyslexia.RCtermIDE = "000000"
        Me.RCDyslexia.ReadCode = "E2F02"
        Me.RCDyslexia.SetToolTip = Nothing
        Me.RCDyslexia.Size = New System.Drawing.Size(261, 20)
        Me.RCDyslexia.StartDate = New Date(CType(0, Long))
        Me.RCDyslexia.TabIndex = 5
        Me.RCDyslexia.Units = Nothing
        Me.RCDyslexia.Value = CType(0, Short)
        Me.RCDyslexia.Visibility = True
        Me.RCDyslexia.vText = ""
        Me.RCDyslexia.vTextStatus = True
        '
        'RCInterpMak
        '
        Me.RCInterpMak.BackColor = System.Drawing.Color.Transparent
        Me.RCInterpMak.Caption = "Interp' needed - Makaton sign language"
        Me.RCInterpMak.Description = "Interpreter needed - Makaton sign language"
        Me.RCInterpMak.EpisodeType = Nothing
        Me.RCInterpMak.EpisodeTypeFlag = False
        Me.RCInterpMak.Extension = Nothing
        Me.RCInterpMak.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCInterpMak.HiddenExt = ""
        Me.RCInterpMak.LabelStatus = Nothing
        Me.RCInterpMak.Location = New System.Drawing.Point(6, 122)
        Me.RCInterpMak.Name = "RCInterpMak"
        Me.RCInterpMak.Priority = CType(2, Short)
        Me.RCInterpMak.QualifierType = Nothing
        Me.RCInterpMak.QualifierValue = Nothing
        Me.RCInterpMak.RCtermID = "00kVO"
        Me.RCInterpMak.RCtermIDE = "000000"
        Me.RCInterpMak.ReadCode = "9NUx."
        Me.RCInterpMak.SetToolTip = Nothing
        Me.RCInterpMak.Size = New System.Drawing.Size(261, 20)
        Me.RCInterpMak.StartDate = New Date(CType(0, Long))
        Me.RCInterpMak.TabIndex = 4
        Me.RCInterpMak.Units = Nothing
        Me.RCInterpMak.Value = CType(0, Short)
        Me.RCInterpMak.Visibility = True
        Me.RCInterpMak.vText = ""
        Me.RCInterpMak.vTextStatus = True
        '
        'RCInterpSign
        '
        Me.RCInterpSign.BackColor = System.Drawing.Color.Transparent
        Me.RCInterpSign.Caption = "Interp' needed - British sign language"
        Me.RCInterpSign.Description = "Interpreter needed - British sign language"
        Me.RCInterpSign.EpisodeType = Nothing
        Me.RCInterpSign.EpisodeTypeFlag = False
        Me.RCInterpSign.Extension = Nothing
        Me.RCInterpSign.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCInterpSign.HiddenExt = ""
        Me.RCInterpSign.LabelStatus = Nothing
        Me.RCInterpSign.Location = New System.Drawing.Point(6, 96)
        Me.RCInterpSign.Name = "RCInterpSign"
        Me.RCInterpSign.Priority = CType(2, Short)
        Me.RCInterpSign.QualifierType = Nothing
        Me.RCInterpSign.QualifierValue = Nothing
        Me.RCInterpSign.RCtermID = "00kVO"
        Me.RCInterpSign.RCtermIDE = "000000"
        Me.RCInterpSign.ReadCode = "9NUw."
        Me.RCInterpSign.SetToolTip = Nothing
        Me.RCInterpSign.Size = New System.Drawing.Size(261, 20)
        Me.RCInterpSign.StartDate = New Date(CType(0, Long))
        Me.RCInterpSign.TabIndex = 3
        Me.RCInterpSign.Units = Nothing
        Me.RCInterpSign.Value = CType(0, Short)
        Me.RCInterpSign.Visibility = True
        Me.RCInterpSign.vText = ""
        Me.RCInterpSign.vTextStatus = True
        '
        'RCInterpFL
        '
        Me.RCInterpFL.BackColor = System.Drawing.Color.Transparent
        Me.RCInterpFL.Caption = "Interp' needed - Foreign language"
        Me.RCInterpFL.Description = "Interpreter needed"
        Me.RCInterpFL.EpisodeType = Nothing
        Me.RCInterpFL.EpisodeTypeFlag = False
        Me.RCInterpFL.Extension = Nothing
        Me.RCInterpFL.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCInterpFL.HiddenExt = ""
        Me.RCInterpFL.LabelStatus = Nothing
        Me.RCInterpFL.Location = New System.Drawing.Point(6, 70)
        Me.RCInterpFL.Name = "RCInterpFL"
        Me.RCInterpFL.Priority = CType(2, Short)
        Me.RCInterpFL.QualifierType = Nothing
        Me.RCInterpFL.QualifierValue = Nothing
        Me.RCInterpFL.RCtermID = "00kVO"
        Me.RCInterpFL.RCtermIDE = "000000"
        Me.RCInterpFL.ReadCode = "9NU0."
        Me.RCInterpFL.SetToolTip = Nothing
        Me.RCInterpFL.Size = New System.Drawing.Size(261, 20)
        Me.RCInterpFL.StartDate = New Date(CType(0, Long))
        Me.RCInterpFL.TabIndex = 2
        Me.RCInterpFL.Units = Nothing
        Me.RCInterpFL.Value = CType(0, Short)
        Me.RCInterpFL.Visibility = True
        Me.RCInterpFL.vText = ""
        Me.RCInterpFL.vTextStatus = True
        '
        'RCInterp
        '
        Me.RCInterp.BackColor = System.Drawing.Color.Transparent
        Me.RCInterp.Caption = "Interpreter needed"
        Me.RCInterp.Description = "Need for interpreter"
        Me.RCInterp.EpisodeType = Nothing
        Me.RCInterp.EpisodeTypeFlag = False
        Me.RCInterp.Extension = Nothing
        Me.RCInterp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCInterp.HiddenExt = ""
        Me.RCInterp.LabelStatus = Nothing
        Me.RCInterp.Location = New System.Drawing.Point(6, 44)
        Me.RCInterp.Name = "RCInterp"
        Me.RCInterp.Priority = CType(2, Short)
        Me.RCInterp.QualifierType = Nothing
        Me.RCInterp.QualifierValue = Nothing
        Me.RCInterp.RCtermID = "00kVO"
        Me.RCInterp.RCtermIDE = "000000"
        Me.RCInterp.ReadCode = "9NU.."
        Me.RCInterp.SetToolTip = Nothing
        Me.RCInterp.Size = New System.Drawing.Size(261, 20)
        Me.RCInterp.StartDate = New Date(CType(0, Long))
        Me.RCInterp.TabIndex = 1
        Me.RCInterp.Units = Nothing
        Me.RCInterp.Value = CType(0, Short)
        Me.RCInterp.Visibility = True
        Me.RCInterp.vText = ""
        Me.RCInterp.vTextStatus = True
        '
        'RCNoInterp
        '
        Me.RCNoInterp.BackColor = System.Drawing.Color.Transparent
        Me.RCNoInterp.Caption = "Interpreter NOT needed"
        Me.RCNoInterp.Description = "Interpreter not needed"
        Me.RCNoInterp.EpisodeType = Nothing
        Me.RCNoInterp.EpisodeTypeFlag = False
        Me.RCNoInterp.Extension = Nothing
        Me.RCNoInterp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCNoInterp.HiddenExt = ""
        Me.RCNoInterp.LabelStatus = Nothing
        Me.RCNoInterp.Location = New System.Drawing.Point(6, 18)
        Me.RCNoInterp.Name = "RCNoInterp"
        Me.RCNoInterp.Priority = CType(2, Short)
        Me.RCNoInterp.QualifierType = Nothing
        Me.RCNoInterp.QualifierValue = Nothing
        Me.RCNoInterp.RCtermID = "00kVO"
        Me.RCNoInterp.RCtermIDE = "000000"
        Me.RCNoInterp.ReadCode = "9NU1."
        Me.RCNoInterp.SetToolTip = Nothing
        Me.RCNoInterp.Size = New System.Drawing.Size(261, 20)
        Me.RCNoInterp.StartDate = New Date(CType(0, Long))
        Me.RCNoInterp.TabIndex = 0
        Me.RCNoInterp.Units = Nothing
        Me.RCNoInterp.Value = CType(0, Short)
        Me.RCNoInterp.Visibility = True
        Me.RCNoInterp.vText = ""
        Me.RCNoInterp.vTextStatus = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RCCarer)
        Me.GroupBox7.Controls.Add(Me.RCHasCarer)
        Me.GroupBox7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox7.Location = New System.Drawing.Point(323, 7)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(277, 72)
        Me.GroupBox7.TabIndex = 7
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Carer"
        '
        'RCCarer
        '
        Me.RCCarer.BackColor = System.Drawing.Color.Transparent
        Me.RCCarer.Caption = "Is a carer"
        Me.RCCarer.Description = "Is a carer"
        Me.RCCarer.EpisodeType = Nothing
        Me.RCCarer.EpisodeTypeFlag = False
        Me.RCCarer.Extension = Nothing
        Me.RCCarer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCCarer.HiddenExt = ""
        Me.RCCarer.LabelStatus = Nothing
        Me.RCCarer.Location = New System.Drawing.Point(6, 44)
        Me.RCCarer.Name = "RCCarer"
        Me.RCCarer.Priority = CType(2, Short)
        Me.RCCarer.QualifierType = Nothing
        Me.RCCarer.QualifierValue = Nothing
        Me.RCCarer.RCtermID = "00kVO"
        Me.RCCarer.RCtermIDE = "000000"
        Me.RCCarer.ReadCode = "918G."
        Me.RCCarer.SetToolTip = Nothing
        Me.RCCarer.Size = New System.Drawing.Size(261, 20)
        Me.RCCarer.StartDate = New Date(CType(0, Long))
        Me.RCCarer.TabIndex = 1
        Me.RCCarer.Units = Nothing
        Me.RCCarer.Value = CType(0, Short)
        Me.RCCarer.Visibility = True
        Me.RCCarer.vText = ""
        Me.RCCarer.vTextStatus = True
        '
        'RCHasCarer
        '
        Me.RCHasCarer.BackColor = System.Drawing.Color.Transparent
        Me.RCHasCarer.Caption = "Has a carer"
        Me.RCHasCarer.Description = "Has a carer"
        Me.RCHasCarer.EpisodeType = Nothing
        Me.RCHasCarer.EpisodeTypeFlag = False
        Me.RCHasCarer.Extension = Nothing
        Me.RCHasCarer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHasCarer.HiddenExt = ""
        Me.RCHasCarer.LabelStatus = Nothing
        Me.RCHasCarer.Location = New System.Drawing.Point(6, 18)
        Me.RCHasCarer.Name = "RCHasCarer"
        Me.RCHasCarer.Priority = CType(2, Short)
        Me.RCHasCarer.QualifierType = Nothing
        Me.RCHasCarer.QualifierValue = Nothing
        Me.RCHasCarer.RCtermID = "00kVO"
        Me.RCHasCarer.RCtermIDE = "000000"
        Me.RCHasCarer.ReadCode = "918F."
        Me.RCHasCarer.SetToolTip = Nothing
        Me.RCHasCarer.Size = New System.Drawing.Size(261, 20)
        Me.RCHasCarer.StartDate = New Date(CType(0, Long))
        Me.RCHasCarer.TabIndex = 0
        Me.RCHasCarer.Units = Nothing
        Me.RCHasCarer.Value = CType(0, Short)
        Me.RCHasCarer.Visibility = True
        Me.RCHasCarer.vText = ""
        Me.RCHasCarer.vTextStatus = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RCHouseHusb)
        Me.GroupBox8.Controls.Add(Me.RCHousewife)
        Me.GroupBox8.Controls.Add(Me.RCUnfitWork)
        Me.GroupBox8.Controls.Add(Me.RCStudent)
        Me.GroupBox8.Controls.Add(Me.RCRetired)
        Me.GroupBox8.Controls.Add(Me.RCUnemployed)
        Me.GroupBox8.Controls.Add(Me.RCEmployed)
        Me.GroupBox8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox8.Location = New System.Drawing.Point(323, 85)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(277, 203)
        Me.GroupBox8.TabIndex = 8
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Employment - Status"
        '
        'RCHouseHusb
        '
        Me.RCHouseHusb.BackColor = System.Drawing.Color.Transparent
        Me.RCHouseHusb.Caption = "House husband"
        Me.RCHouseHusb.Description = "House husband"
        Me.RCHouseHusb.EpisodeType = Nothing
        Me.RCHouseHusb.EpisodeTypeFlag = False
        Me.RCHouseHusb.Extension = Nothing
        Me.RCHouseHusb.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHouseHusb.HiddenExt = ""
        Me.RCHouseHusb.LabelStatus = Nothing
        Me.RCHouseHusb.Location = New System.Drawing.Point(6, 174)
        Me.RCHouseHusb.Name = "RCHouseHusb"
        Me.RCHouseHusb.Priority = CType(2, Short)
        Me.RCHouseHusb.QualifierType = Nothing
        Me.RCHouseHusb.QualifierValue = Nothing
        Me.RCHouseHusb.RCtermID = "00kVO"
        Me.RCHouseHusb.RCtermIDE = "000000"
        Me.RCHouseHusb.ReadCode = "1312."
        Me.RCHouseHusb.SetToolTip = Nothing
        Me.RCHouseHusb.Size = New System.Drawing.Size(261, 20)
        Me.RCHouseHusb.StartDate = New Date(CType(0, Long))
        Me.RCHouseHusb.TabIndex = 6
        Me.RCHouseHusb.Units = Nothing
        Me.RCHouseHusb.Value = CType(0, Short)
        Me.RCHouseHusb.Visibility = True
        Me.RCHouseHusb.vText = ""
        Me.RCHouseHusb.vTextStatus = True
        '
        'RCHousewife
        '
        Me.RCHousewife.BackColor = System.Drawing.Color.Transparent
        Me.RCHousewife.Caption = "Housewife"
        Me.RCHousewife.Description = "Housewife"
        Me.RCHousewife.EpisodeType = Nothing
        Me.RCHousewife.EpisodeTypeFlag = False
        Me.RCHousewife.Extension = Nothing
        Me.RCHousewife.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHousewife.HiddenExt = ""
        Me.RCHousewife.LabelStatus = Nothing
        Me.RCHousewife.Location = New System.Drawing.Point(6, 148)
        Me.RCHousewife.Name = "RCHousewife"
        Me.RCHousewife.Priority = CType(2, Short)
        Me.RCHousewife.QualifierType = Nothing
        Me.RCHousewife.QualifierValue = Nothing
        Me.RCHousewife.RCtermID = "00kVO"
        Me.RCHousewife.RCtermIDE = "000000"
        Me.RCHousewife.ReadCode = "1311."
        Me.RCHousewife.SetToolTip = Nothing
        Me.RCHousewife.Size = New System.Drawing.Size(261, 20)
        Me.RCHousewife.StartDate = New Date(CType(0, Long))
        Me.RCHousewife.TabIndex = 5
        Me.RCHousewife.Units = Nothing
        Me.RCHousewife.Value = CType(0, Short)
        Me.RCHousewife.Visibility = True
        Me.RCHousewife.vText = ""
        Me.RCHousewife.vTextStatus = True
        '
        'RCUnfitWork
        '
        Me.RCUnfitWork.BackColor = System.Drawing.Color.Transparent
        Me.RCUnfitWork.Caption = "Unfit for work"
        Me.RCUnfitWork.Description = "Unfit for work"
        Me.RCUnfitWork.EpisodeType = Nothing
        Me.RCUnfitWork.EpisodeTypeFlag = False
        Me.RCUnfitWork.Extension = Nothing
        Me.RCUnfitWork.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCUnfitWork.HiddenExt = ""
        Me.RCUnfitWork.LabelStatus = Nothing
        Me.RCUnfitWork.Location = New System.Drawing.Point(6, 122)
        Me.RCUnfitWork.Name = "RCUnfitWork"
        Me.RCUnfitWork.Priority = CType(2, Short)
        Me.RCUnfitWork.QualifierType = Nothing
        Me.RCUnfitWork.QualifierValue = Nothing
        Me.RCUnfitWork.RCtermID = "00kVO"
        Me.RCUnfitWork.RCtermIDE = "000000"
        Me.RCUnfitWork.ReadCode = "13JJ."
        Me.RCUnfitWork.SetToolTip = Nothing
        Me.RCUnfitWork.Size = New System.Drawing.Size(261, 20)
        Me.RCUnfitWork.StartDate = New Date(CType(0, Long))
        Me.RCUnfitWork.TabIndex = 4
        Me.RCUnfitWork.Units = Nothing
        Me.RCUnfitWork.Value = CType(0, Short)
        Me.RCUnfitWork.Visibility = True
        Me.RCUnfitWork.vText = ""
        Me.RCUnfitWork.vTextStatus = True
        '
        'RCStudent
        '
        Me.RCStudent.BackColor = System.Drawing.Color.Transparent
        Me.RCStudent.Caption = "Student"
        Me.RCStudent.Description = "Student"
        Me.RCStudent.EpisodeType = Nothing
        Me.RCStudent.EpisodeTypeFlag = False
        Me.RCStudent.Extension = Nothing
        Me.RCStudent.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCStudent.HiddenExt = ""
        Me.RCStudent.LabelStatus = Nothing
        Me.RCStudent.Location = New System.Drawing.Point(6, 96)
        Me.RCStudent.Name = "RCStudent"
        Me.RCStudent.Priority = CType(2, Short)
        Me.RCStudent.QualifierType = Nothing
        Me.RCStudent.QualifierValue = Nothing
        Me.RCStudent.RCtermID = "00kVO"
        Me.RCStudent.RCtermIDE = "000000"
        Me.RCStudent.ReadCode = "133A."
        Me.RCStudent.SetToolTip = Nothing
        Me.RCStudent.Size = New System.Drawing.Size(261, 20)
        Me.RCStudent.StartDate = New Date(CType(0, Long))
        Me.RCStudent.TabIndex = 3
        Me.RCStudent.Units = Nothing
        Me.RCStudent.Value = CType(0, Short)
        Me.RCStudent.Visibility = True
        Me.RCStudent.vText = ""
        Me.RCStudent.vTextStatus = True
        '
        'RCRetired
        '
        Me.RCRetired.BackColor = System.Drawing.Color.Transparent
        Me.RCRetired.Caption = "Retired"
        Me.RCRetired.Description = "Retired"
        Me.RCRetired.EpisodeType = Nothing
        Me.RCRetired.EpisodeTypeFlag = False
        Me.RCRetired.Extension = Nothing
        Me.RCRetired.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCRetired.HiddenExt = ""
        Me.RCRetired.LabelStatus = Nothing
        Me.RCRetired.Location = New System.Drawing.Point(6, 70)
        Me.RCRetired.Name = "RCRetired"
        Me.RCRetired.Priority = CType(2, Short)
        Me.RCRetired.QualifierType = Nothing
        Me.RCRetired.QualifierValue = Nothing
        Me.RCRetired.RCtermID = "00kVO"
        Me.RCRetired.RCtermIDE = "000000"
        Me.RCRetired.ReadCode = "13J5."
        Me.RCRetired.SetToolTip = Nothing
        Me.RCRetired.Size = New System.Drawing.Size(261, 20)
        Me.RCRetired.StartDate = New Date(CType(0, Long))
        Me.RCRetired.TabIndex = 2
        Me.RCRetired.Units = Nothing
        Me.RCRetired.Value = CType(0, Short)
        Me.RCRetired.Visibility = True
        Me.RCRetired.vText = ""
        Me.RCRetired.vTextStatus = True
        '
        'RCUnemployed
        '
        Me.RCUnemployed.BackColor = System.Drawing.Color.Transparent
        Me.RCUnemployed.Caption = "Unemployed"
        Me.RCUnemployed.Description = "Unemployed"
        Me.RCUnemployed.EpisodeType = Nothing
        Me.RCUnemployed.EpisodeTypeFlag = False
        Me.RCUnemployed.Extension = Nothing
        Me.RCUnemployed.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCUnemployed.HiddenExt = ""
        Me.RCUnemployed.LabelStatus = Nothing
        Me.RCUnemployed.Location = New System.Drawing.Point(6, 44)
        Me.RCUnemployed.Name = "RCUnemployed"
        Me.RCUnemployed.Priority = CType(2, Short)
        Me.RCUnemployed.QualifierType = Nothing
        Me.RCUnemployed.QualifierValue = Nothing
        Me.RCUnemployed.RCtermID = "00kVO"
        Me.RCUnemployed.RCtermIDE = "000000"
        Me.RCUnemployed.ReadCode = "13J7."
        Me.RCUnemployed.SetToolTip = Nothing
        Me.RCUnemployed.Size = New System.Drawing.Size(261, 20)
        Me.RCUnemployed.StartDate = New Date(CType(0, Long))
        Me.RCUnemployed.TabIndex = 1
        Me.RCUnemployed.Units = Nothing
        Me.RCUnemployed.Value = CType(0, Short)
        Me.RCUnemployed.Visibility = True
        Me.RCUnemployed.vText = ""
        Me.RCUnemployed.vTextStatus = True
        '
        'RCEmployed
        '
        Me.RCEmployed.BackColor = System.Drawing.Color.Transparent
        Me.RCEmployed.Caption = "Employed"
        Me.RCEmployed.Description = "In employment"
        Me.RCEmployed.EpisodeType = Nothing
        Me.RCEmployed.EpisodeTypeFlag = False
        Me.RCEmployed.Extension = Nothing
        Me.RCEmployed.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCEmployed.HiddenExt = ""
        Me.RCEmployed.LabelStatus = Nothing
        Me.RCEmployed.Location = New System.Drawing.Point(6, 18)
        Me.RCEmployed.Name = "RCEmployed"
        Me.RCEmployed.Priority = CType(2, Short)
        Me.RCEmployed.QualifierType = Nothing
        Me.RCEmployed.QualifierValue = Nothing
        Me.RCEmployed.RCtermID = "00kVO"
        Me.RCEmployed.RCtermIDE = "000000"
        Me.RCEmployed.ReadCode = "13JV."
        Me.RCEmployed.SetToolTip = Nothing
        Me.RCEmployed.Size = New System.Drawing.Size(261, 20)
        Me.RCEmployed.StartDate = New Date(CType(0, Long))
        Me.RCEmployed.TabIndex = 0
        Me.RCEmployed.Units = Nothing
        Me.RCEmployed.Value = CType(0, Short)
        Me.RCEmployed.Visibility = True
        Me.RCEmployed.vText = ""
        Me.RCEmployed.vTextStatus = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.RCWidBen)
        Me.GroupBox9.Controls.Add(Me.RCUnempBen)
        Me.GroupBox9.Controls.Add(Me.RCLowBen)
        Me.GroupBox9.Controls.Add(Me.RCInvBen)
        Me.GroupBox9.Controls.Add(Me.RCNoBen)
        Me.GroupBox9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox9.Location = New System.Drawing.Point(323, 294)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(277, 152)
        Me.GroupBox9.TabIndex = 9
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Employment - Benefits"
        '
        'RCWidBen
        '
        Me.RCWidBen.BackColor = System.Drawing.Color.Transparent
        Me.RCWidBen.Caption = "Widows benefits"
        Me.RCWidBen.Description = "Widows benefits"
        Me.RCWidBen.EpisodeType = Nothing
        Me.RCWidBen.EpisodeTypeFlag = False
        Me.RCWidBen.Extension = Nothing
        Me.RCWidBen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCWidBen.HiddenExt = ""
        Me.RCWidBen.LabelStatus = Nothing
        Me.RCWidBen.Location = New System.Drawing.Point(6, 122)
        Me.RCWidBen.Name = "RCWidBen"
        Me.RCWidBen.Priority = CType(2, Short)
        Me.RCWidBen.QualifierType = Nothing
        Me.RCWidBen.QualifierValue = Nothing
        Me.RCWidBen.RCtermID = "00kVO"
        Me.RCWidBen.RCtermIDE = "000000"
        Me.RCWidBen.ReadCode = "13Q.."
        Me.RCWidBen.SetToolTip = Nothing
        Me.RCWidBen.Size = New System.Drawing.Size(261, 20)
        Me.RCWidBen.StartDate = New Date(CType(0, Long))
        Me.RCWidBen.TabIndex = 4
        Me.RCWidBen.Units = Nothing
        Me.RCWidBen.Value = CType(0, Short)
        Me.RCWidBen.Visibility = True
        Me.RCWidBen.vText = ""
        Me.RCWidBen.vTextStatus = True
        '
        'RCUnempBen
        '
        Me.RCUnempBen.BackColor = System.Drawing.Color.Transparent
        Me.RCUnempBen.Caption = "Unemployment benefits"
        Me.RCUnempBen.Description = "Unemployment benefits"
        Me.RCUnempBen.EpisodeType = Nothing
        Me.RCUnempBen.EpisodeTypeFlag = False
        Me.RCUnempBen.Extension = Nothing
        Me.RCUnempBen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCUnempBen.HiddenExt = ""
        Me.RCUnempBen.LabelStatus = Nothing
        Me.RCUnempBen.Location = New System.Drawing.Point(6, 96)
        Me.RCUnempBen.Name = "RCUnempBen"
        Me.RCUnempBen.Priority = CType(2, Short)
        Me.RCUnempBen.QualifierType = Nothing
        Me.RCUnempBen.QualifierValue = Nothing
        Me.RCUnempBen.RCtermID = "00kVO"
        Me.RCUnempBen.RCtermIDE = "000000"
        Me.RCUnempBen.ReadCode = "13R.."
        Me.RCUnempBen.SetToolTip = Nothing
        Me.RCUnempBen.Size = New System.Drawing.Size(261, 20)
        Me.RCUnempBen.StartDate = New Date(CType(0, Long))
        Me.RCUnempBen.TabIndex = 3
        Me.RCUnempBen.Units = Nothing
        Me.RCUnempBen.Value = CType(0, Short)
        Me.RCUnempBen.Visibility = True
        Me.RCUnempBen.vText = ""
        Me.RCUnempBen.vTextStatus = True
        '
        'RCLowBen
        '
        Me.RCLowBen.BackColor = System.Drawing.Color.Transparent
        Me.RCLowBen.Caption = "Low income benefits"
        Me.RCLowBen.Description = "Low income benefits"
        Me.RCLowBen.EpisodeType = Nothing
        Me.RCLowBen.EpisodeTypeFlag = False
        Me.RCLowBen.Extension = Nothing
        Me.RCLowBen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCLowBen.HiddenExt = ""
        Me.RCLowBen.LabelStatus = Nothing
        Me.RCLowBen.Location = New System.Drawing.Point(6, 70)
        Me.RCLowBen.Name = "RCLowBen"
        Me.RCLowBen.Priority = CType(2, Short)
        Me.RCLowBen.QualifierType = Nothing
        Me.RCLowBen.QualifierValue = Nothing
        Me.RCLowBen.RCtermID = "00kVO"
        Me.RCLowBen.RCtermIDE = "000000"
        Me.RCLowBen.ReadCode = "13U.."
        Me.RCLowBen.SetToolTip = Nothing
        Me.RCLowBen.Size = New System.Drawing.Size(261, 20)
        Me.RCLowBen.StartDate = New Date(CType(0, Long))
        Me.RCLowBen.TabIndex = 2
        Me.RCLowBen.Units = Nothing
        Me.RCLowBen.Value = CType(0, Short)
        Me.RCLowBen.Visibility = True
        Me.RCLowBen.vText = ""
        Me.RCLowBen.vTextStatus = True
        '
        'RCInvBen
        '
        Me.RCInvBen.BackColor = System.Drawing.Color.Transparent
        Me.RCInvBen.Caption = "Sickness/invalidity benefit"
        Me.RCInvBen.Description = "Sickness/invalidity benefit"
        Me.RCInvBen.EpisodeType = Nothing
        Me.RCInvBen.EpisodeTypeFlag = False
        Me.RCInvBen.Extension = Nothing
        Me.RCInvBen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCInvBen.HiddenExt = ""
        Me.RCInvBen.LabelStatus = Nothing
        Me.RCInvBen.Location = New System.Drawing.Point(6, 44)
        Me.RCInvBen.Name = "RCInvBen"
        Me.RCInvBen.Priority = CType(2, Short)
        Me.RCInvBen.QualifierType = Nothing
        Me.RCInvBen.QualifierValue = Nothing
        Me.RCInvBen.RCtermID = "00kVO"
        Me.RCInvBen.RCtermIDE = "000000"
        Me.RCInvBen.ReadCode = "130.."
        Me.RCInvBen.SetToolTip = Nothing
        Me.RCInvBen.Size = New System.Drawing.Size(261, 20)
        Me.RCInvBen.StartDate = New Date(CType(0, Long))
        Me.RCInvBen.TabIndex = 1
        Me.RCInvBen.Units = Nothing
        Me.RCInvBen.Value = CType(0, Short)
        Me.RCInvBen.Visibility = True
        Me.RCInvBen.vText = ""
        Me.RCInvBen.vTextStatus = True
        '
        'RCNoBen
        '
        Me.RCNoBen.BackColor = System.Drawing.Color.Transparent
        Me.RCNoBen.Caption = "No benefits received"
        Me.RCNoBen.Description = "No benefits received"
        Me.RCNoBen.EpisodeType = Nothing
        Me.RCNoBen.EpisodeTypeFlag = False
        Me.RCNoBen.Extension = Nothing
        Me.RCNoBen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCNoBen.HiddenExt = ""
        Me.RCNoBen.LabelStatus = Nothing
        Me.RCNoBen.Location = New System.Drawing.Point(6, 18)
        Me.RCNoBen.Name = "RCNoBen"
        Me.RCNoBen.Priority = CType(2, Short)
        Me.RCNoBen.QualifierType = Nothing
        Me.RCNoBen.QualifierValue = Nothing
        Me.RCNoBen.RCtermID = "00kVO"
        Me.RCNoBen.RCtermIDE = "000000"
        Me.RCNoBen.ReadCode = "13V6."
        Me.RCNoBen.SetToolTip = Nothing
        Me.RCNoBen.Size = New System.Drawing.Size(261, 20)
        Me.RCNoBen.StartDate = New Date(CType(0, Long))
        Me.RCNoBen.TabIndex = 0
        Me.RCNoBen.Units = Nothing
        Me.RCNoBen.Value = CType(0, Short)
        Me.RCNoBen.Visibility = True
        Me.RCNoBen.vText = ""
        Me.RCNoBen.vTextStatus = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RcCEthnicity)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(323, 451)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(277, 49)
        Me.GroupBox2.TabIndex = 70
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ethnicity"
        '
        'RcCEthnicity
        '
        Me.RcCEthnicity.BackColor = System.Drawing.Color.Transparent
        Me.RcCEthnicity.Caption = Nothing
        Me.RcCEthnicity.Description = Nothing
        Me.RcCEthnicity.EpisodeType = Nothing
        Me.RcCEthnicity.EpisodeTypeFlag = False
        Me.RcCEthnicity.Extension = Nothing
        Me.RcCEthnicity.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcCEthnicity.HiddenExtension = Nothing
        Me.RcCEthnicity.LabelStatus = Nothing
        Me.RcCEthnicity.Location = New System.Drawing.Point(6, 17)
        Me.RcCEthnicity.Name = "RcCEthnicity"
        Me.RcCEthnicity.Priority = CType(0, Short)
        Me.RcCEthnicity.RCtermID = Nothing
        Me.RcCEthnicity.RCtermIDE = Nothing
        Me.RcCEthnicity.ReadCode = Nothing
        Me.RcCEthnicity.SetToolTip = Nothing
        Me.RcCEthnicity.Size = New System.Drawing.Size(261, 22)
        Me.RcCEthnicity.StartDate = New Date(CType(0, Long))
        Me.RcCEthnicity.TabIndex = 7
        Me.RcCEthnicity.Tag = "Ethnicity"
        Me.RcCEthnicity.Value = CType(0, Short)
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.BtnBackRisk)
        Me.TabPage9.Controls.Add(Me.BtnNxtRisk)
        Me.TabPage9.Controls.Add(Me.Label26)
        Me.TabPage9.Controls.Add(Me.RCCVD)
        Me.TabPage9.Controls.Add(Me.Label25)
        Me.TabPage9.Controls.Add(Me.RCLifestyle)
        Me.TabPage9.Controls.Add(Me.Label21)
        Me.TabPage9.Controls.Add(Me.TxtSummary)
        Me.TabPage9.Controls.Add(Me.TxtMentalD)
        Me.TabPage9.Controls.Add(Me.TxtDietD)
        Me.TabPage9.Controls.Add(Me.TxtActiveD)
        Me.TabPage9.Controls.Add(Me.TxtAlcD)
        Me.TabPage9.Controls.Add(Me.TxtSmokeD)
        Me.TabPage9.Controls.Add(Me.TxtMHD)
        Me.TabPage9.Controls.Add(Me.TxtBPD)
        Me.TabPage9.Controls.Add(Me.TxtFHD)
        Me.TabPage9.Controls.Add(Me.ChkMentalB)
        Me.TabPage9.Controls.Add(Me.ChkMentalA)
        Me.TabPage9.Controls.Add(Me.ChkDietB)
        Me.TabPage9.Controls.Add(Me.ChkDietA)
        Me.TabPage9.Controls.Add(Me.ChkActiveB)
        Me.TabPage9.Controls.Add(Me.ChkActiveA)
        Me.TabPage9.Controls.Add(Me.ChkAlcB)
        Me.TabPage9.Controls.Add(Me.ChkAlcA)
        Me.TabPage9.Controls.Add(Me.ChkSmokeB)
        Me.TabPage9.Controls.Add(Me.ChkSmokeA)
        Me.TabPage9.Controls.Add(Me.ChkMHB)
        Me.TabPage9.Controls.Add(Me.ChkMHA)
        Me.TabPage9.Controls.Add(Me.TxtMentalC)
        Me.TabPage9.Controls.Add(Me.TxtDietC)
        Me.TabPage9.Controls.Add(Me.TxtActiveC)
        Me.TabPage9.Controls.Add(Me.TxtAlcC)
        Me.TabPage9.Controls.Add(Me.TxtSmokeC)
        Me.TabPage9.Controls.Add(Me.TxtMHC)
        Me.TabPage9.Controls.Add(Me.ChkBPB)
        Me.TabPage9.Controls.Add(Me.TxtBPC)
        Me.TabPage9.Controls.Add(Me.TxtFHC)
        Me.TabPage9.Controls.Add(Me.ChkBPA)
        Me.TabPage9.Controls.Add(Me.ChkFHB)
        Me.TabPage9.Controls.Add(Me.ChkFHA)
        Me.TabPage9.Controls.Add(Me.Label20)
        Me.TabPage9.Controls.Add(Me.Label19)
        Me.TabPage9.Controls.Add(Me.Label18)
        Me.TabPage9.Controls.Add(Me.Label16)
        Me.TabPage9.Controls.Add(Me.Label15)
        Me.TabPage9.Controls.Add(Me.Label14)
        Me.TabPage9.Controls.Add(Me.Label13)
        Me.TabPage9.Controls.Add(Me.Label12)
        Me.TabPage9.Controls.Add(Me.Label10)
        Me.TabPage9.Controls.Add(Me.Label9)
        Me.TabPage9.Controls.Add(Me.Label8)
        Me.TabPage9.Controls.Add(Me.Label7)
        Me.TabPage9.Controls.Add(Me.Label6)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(615, 580)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Risk"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'BtnBackRisk
        '
        Me.BtnBackRisk.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBackRisk.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BtnBackRisk.Location = New System.Drawing.Point(491, 557)
        Me.BtnBackRisk.Name = "BtnBackRisk"
        Me.BtnBackRisk.Size = New System.Drawing.Size(52, 23)
        Me.BtnBackRisk.TabIndex = 84
        Me.BtnBackRisk.Text = "< Back"
        Me.BtnBackRisk.UseVisualStyleBackColor = True
        '
        'BtnNxtRisk
        '
        Me.BtnNxtRisk.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNxtRisk.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BtnNxtRisk.Location = New System.Drawing.Point(550, 557)
        Me.BtnNxtRisk.Name = "BtnNxtRisk"
        Me.BtnNxtRisk.Size = New System.Drawing.Size(52, 23)
        Me.BtnNxtRisk.TabIndex = 83
        Me.BtnNxtRisk.Text = "Next >"
        Me.BtnNxtRisk.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(316, 410)
        Me.Label26.MaximumSize = New System.Drawing.Size(300, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(291, 26)
        Me.Label26.TabIndex = 50
        Me.Label26.Text = "< Only tick this box when you have completed the lifestyle section above"
        '
        'RCCVD
        '
        Me.RCCVD.BackColor = System.Drawing.Color.Transparent
        Me.RCCVD.Caption = "Cardiovascular risk assessment and score (Assign)"
        Me.RCCVD.Description = "Assessing cardiovascular risk using SIGN score"
        Me.RCCVD.EpisodeType = Nothing
        Me.RCCVD.EpisodeTypeFlag = False
        Me.RCCVD.Extension = Nothing
        Me.RCCVD.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCCVD.HiddenExt = ""
        Me.RCCVD.LabelStatus = Nothing
        Me.RCCVD.Location = New System.Drawing.Point(3, 460)
        Me.RCCVD.Name = "RCCVD"
        Me.RCCVD.Priority = CType(2, Short)
        Me.RCCVD.QualifierType = Nothing
        Me.RCCVD.QualifierValue = Nothing
        Me.RCCVD.RCtermID = "00kVO"
        Me.RCCVD.RCtermIDE = "000000"
        Me.RCCVD.ReadCode = "38D6."
        Me.RCCVD.SetToolTip = Nothing
        Me.RCCVD.Size = New System.Drawing.Size(380, 20)
        Me.RCCVD.StartDate = New Date(CType(0, Long))
        Me.RCCVD.TabIndex = 49
        Me.RCCVD.Units = Nothing
        Me.RCCVD.Value = CType(0, Short)
        Me.RCCVD.Visibility = True
        Me.RCCVD.vText = ""
        Me.RCCVD.vTextStatus = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(16, 443)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(135, 14)
        Me.Label25.TabIndex = 48
        Me.Label25.Text = "CVD Risk Assessment:"
        '
        'RCLifestyle
        '
        Me.RCLifestyle.BackColor = System.Drawing.Color.Transparent
        Me.RCLifestyle.Caption = "Discussion about changes in lifestyle completed"
        Me.RCLifestyle.Description = "Discussion about changes in lifestyle"
        Me.RCLifestyle.EpisodeType = Nothing
        Me.RCLifestyle.EpisodeTypeFlag = False
        Me.RCLifestyle.Extension = Nothing
        Me.RCLifestyle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCLifestyle.HiddenExt = ""
        Me.RCLifestyle.LabelStatus = Nothing
        Me.RCLifestyle.Location = New System.Drawing.Point(3, 406)
        Me.RCLifestyle.Name = "RCLifestyle"
        Me.RCLifestyle.Priority = CType(2, Short)
        Me.RCLifestyle.QualifierType = Nothing
        Me.RCLifestyle.QualifierValue = Nothing
        Me.RCLifestyle.RCtermID = "00kVO"
        Me.RCLifestyle.RCtermIDE = "000000"
        Me.RCLifestyle.ReadCode = "Z4A7."
        Me.RCLifestyle.SetToolTip = Nothing
        Me.RCLifestyle.Size = New System.Drawing.Size(311, 20)
        Me.RCLifestyle.StartDate = New Date(CType(0, Long))
        Me.RCLifestyle.TabIndex = 47
        Me.RCLifestyle.Units = Nothing
        Me.RCLifestyle.Value = CType(0, Short)
        Me.RCLifestyle.Visibility = True
        Me.RCLifestyle.vText = ""
        Me.RCLifestyle.vTextStatus = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(16, 341)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(222, 14)
        Me.Label21.TabIndex = 46
        Me.Label21.Text = "Summarise discussion about changes:"
        '
        'TxtSummary
        '
        Me.TxtSummary.AcceptsReturn = True
        Me.TxtSummary.AcceptsTab = True
        Me.TxtSummary.Location = New System.Drawing.Point(17, 358)
        Me.TxtSummary.Multiline = True
        Me.TxtSummary.Name = "TxtSummary"
        Me.TxtSummary.Size = New System.Drawing.Size(536, 42)
        Me.TxtSummary.TabIndex = 45
        '
        'TxtMentalD
        '
        Me.TxtMentalD.Location = New System.Drawing.Point(495, 310)
        Me.TxtMentalD.Name = "TxtMentalD"
        Me.TxtMentalD.Size = New System.Drawing.Size(58, 20)
        Me.TxtMentalD.TabIndex = 44
        Me.TxtMentalD.Tag = "D - Mental health ="
        '
        'TxtDietD
        '
        Me.TxtDietD.Location = New System.Drawing.Point(495, 286)
        Me.TxtDietD.Name = "TxtDietD"
        Me.TxtDietD.Size = New System.Drawing.Size(58, 20)
        Me.TxtDietD.TabIndex = 43
        Me.TxtDietD.Tag = "D - Diet ="
        '
        'TxtActiveD
        '
        Me.TxtActiveD.Location = New System.Drawing.Point(495, 262)
        Me.TxtActiveD.Name = "TxtActiveD"
        Me.TxtActiveD.Size = New System.Drawing.Size(58, 20)
        Me.TxtActiveD.TabIndex = 42
        Me.TxtActiveD.Tag = "D - Physical activity ="
        '
        'TxtAlcD
        '
        Me.TxtAlcD.Location = New System.Drawing.Point(495, 238)
        Me.TxtAlcD.Name = "TxtAlcD"
        Me.TxtAlcD.Size = New System.Drawing.Size(58, 20)
        Me.TxtAlcD.TabIndex = 41
        Me.TxtAlcD.Tag = "D - Alcohol ="
        '
        'TxtSmokeD
        '
        Me.TxtSmokeD.Location = New System.Drawing.Point(495, 214)
        Me.TxtSmokeD.Name = "TxtSmokeD"
        Me.TxtSmokeD.Size = New System.Drawing.Size(58, 20)
        Me.TxtSmokeD.TabIndex = 40
        Me.TxtSmokeD.Tag = "D - Smoking ="
        '
    End Sub

End Class
