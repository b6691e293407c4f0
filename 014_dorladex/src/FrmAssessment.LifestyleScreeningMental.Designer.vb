Partial Class FrmAssessment
    Inherits EscroDC.FrmBlank

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.TabPage6.Size = New System.Drawing.Size(615, 580)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Lifestyle"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'BtnBackLife
        '
        Me.BtnBackLife.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBackLife.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BtnBackLife.Location = New System.Drawing.Point(491, 557)
        Me.BtnBackLife.Name = "BtnBackLife"
        Me.BtnBackLife.Size = New System.Drawing.Size(52, 23)
        Me.BtnBackLife.TabIndex = 78
        Me.BtnBackLife.Text = "< Back"
        Me.BtnBackLife.UseVisualStyleBackColor = True
        '
        'BtnNxtLife
        '
        Me.BtnNxtLife.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNxtLife.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BtnNxtLife.Location = New System.Drawing.Point(550, 557)
        Me.BtnNxtLife.Name = "BtnNxtLife"
        Me.BtnNxtLife.Size = New System.Drawing.Size(52, 23)
        Me.BtnNxtLife.TabIndex = 77
        Me.BtnNxtLife.Text = "Next >"
        Me.BtnNxtLife.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Label32)
        Me.GroupBox20.Controls.Add(Me.RCPoorDentHyg)
        Me.GroupBox20.Controls.Add(Me.RCNotRegDent)
        Me.GroupBox20.Controls.Add(Me.RCRegDentist)
        Me.GroupBox20.Controls.Add(Me.RCDentalExam)
        Me.GroupBox20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox20.Location = New System.Drawing.Point(16, 283)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(586, 127)
        Me.GroupBox20.TabIndex = 29
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Dental"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(268, 51)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(304, 13)
        Me.Label32.TabIndex = 31
        Me.Label32.Text = "< Click on 'i' button to change event date to examination date"
        '
        'RCPoorDentHyg
        '
        Me.RCPoorDentHyg.BackColor = System.Drawing.Color.Transparent
        Me.RCPoorDentHyg.Caption = "Poor dental hygiene (dental problems)"
        Me.RCPoorDentHyg.Description = "O/E - poor dental hygiene"
        Me.RCPoorDentHyg.EpisodeType = Nothing
        Me.RCPoorDentHyg.EpisodeTypeFlag = False
        Me.RCPoorDentHyg.Extension = Nothing
        Me.RCPoorDentHyg.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPoorDentHyg.HiddenExt = ""
        Me.RCPoorDentHyg.LabelStatus = Nothing
        Me.RCPoorDentHyg.Location = New System.Drawing.Point(6, 99)
        Me.RCPoorDentHyg.Name = "RCPoorDentHyg"
        Me.RCPoorDentHyg.Priority = CType(2, Short)
        Me.RCPoorDentHyg.QualifierType = Nothing
        Me.RCPoorDentHyg.QualifierValue = Nothing
        Me.RCPoorDentHyg.RCtermID = "YMFip"
        Me.RCPoorDentHyg.RCtermIDE = "000000"
        Me.RCPoorDentHyg.ReadCode = "2543."
        Me.RCPoorDentHyg.SetToolTip = Nothing
        Me.RCPoorDentHyg.Size = New System.Drawing.Size(261, 20)
        Me.RCPoorDentHyg.StartDate = New Date(CType(0, Long))
        Me.RCPoorDentHyg.TabIndex = 4
        Me.RCPoorDentHyg.Units = Nothing
        Me.RCPoorDentHyg.Value = CType(0, Short)
        Me.RCPoorDentHyg.Visibility = True
        Me.RCPoorDentHyg.vText = ""
        Me.RCPoorDentHyg.vTextStatus = True
        '
        'RCNotRegDent
        '
        Me.RCNotRegDent.BackColor = System.Drawing.Color.Transparent
        Me.RCNotRegDent.Caption = "Not registered with dentist"
        Me.RCNotRegDent.Description = "Patient not registered with a dentist"
        Me.RCNotRegDent.EpisodeType = Nothing
        Me.RCNotRegDent.EpisodeTypeFlag = False
        Me.RCNotRegDent.Extension = Nothing
        Me.RCNotRegDent.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCNotRegDent.HiddenExt = ""
        Me.RCNotRegDent.LabelStatus = Nothing
        Me.RCNotRegDent.Location = New System.Drawing.Point(6, 73)
        Me.RCNotRegDent.Name = "RCNotRegDent"
        Me.RCNotRegDent.Priority = CType(2, Short)
        Me.RCNotRegDent.QualifierType = Nothing
        Me.RCNotRegDent.QualifierValue = Nothing
        Me.RCNotRegDent.RCtermID = "YMFip"
        Me.RCNotRegDent.RCtermIDE = "000000"
        Me.RCNotRegDent.ReadCode = "912J."
        Me.RCNotRegDent.SetToolTip = Nothing
        Me.RCNotRegDent.Size = New System.Drawing.Size(261, 20)
        Me.RCNotRegDent.StartDate = New Date(CType(0, Long))
        Me.RCNotRegDent.TabIndex = 3
        Me.RCNotRegDent.Units = Nothing
        Me.RCNotRegDent.Value = CType(0, Short)
        Me.RCNotRegDent.Visibility = True
        Me.RCNotRegDent.vText = ""
        Me.RCNotRegDent.vTextStatus = True
        '
        'RCRegDentist
        '
        Me.RCRegDentist.BackColor = System.Drawing.Color.Transparent
        Me.RCRegDentist.Caption = "Registered with dentist"
        Me.RCRegDentist.Description = "Registered with dentist"
        Me.RCRegDentist.EpisodeType = Nothing
        Me.RCRegDentist.EpisodeTypeFlag = False
        Me.RCRegDentist.Extension = Nothing
        Me.RCRegDentist.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCRegDentist.HiddenExt = ""
        Me.RCRegDentist.LabelStatus = Nothing
        Me.RCRegDentist.Location = New System.Drawing.Point(6, 21)
        Me.RCRegDentist.Name = "RCRegDentist"
        Me.RCRegDentist.Priority = CType(2, Short)
        Me.RCRegDentist.QualifierType = Nothing
        Me.RCRegDentist.QualifierValue = Nothing
        Me.RCRegDentist.RCtermID = "00cFx"
        Me.RCRegDentist.RCtermIDE = "000000"
        Me.RCRegDentist.ReadCode = "912M."
        Me.RCRegDentist.SetToolTip = Nothing
        Me.RCRegDentist.Size = New System.Drawing.Size(261, 20)
        Me.RCRegDentist.StartDate = New Date(CType(0, Long))
        Me.RCRegDentist.TabIndex = 2
        Me.RCRegDentist.Units = Nothing
        Me.RCRegDentist.Value = CType(0, Short)
        Me.RCRegDentist.Visibility = True
        Me.RCRegDentist.vText = ""
        Me.RCRegDentist.vTextStatus = True
        '
        'RCDentalExam
        '
        Me.RCDentalExam.BackColor = System.Drawing.Color.Transparent
        Me.RCDentalExam.Caption = "Date of last dental exam"
        Me.RCDentalExam.Description = "Dental examination"
        Me.RCDentalExam.EpisodeType = Nothing
        Me.RCDentalExam.EpisodeTypeFlag = False
        Me.RCDentalExam.Extension = Nothing
        Me.RCDentalExam.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDentalExam.HiddenExt = ""
        Me.RCDentalExam.LabelStatus = Nothing
        Me.RCDentalExam.Location = New System.Drawing.Point(6, 47)
        Me.RCDentalExam.Name = "RCDentalExam"
        Me.RCDentalExam.Priority = CType(2, Short)
        Me.RCDentalExam.QualifierType = Nothing
        Me.RCDentalExam.QualifierValue = Nothing
        Me.RCDentalExam.RCtermID = "YMFip"
        Me.RCDentalExam.RCtermIDE = "000000"
        Me.RCDentalExam.ReadCode = "3165."
        Me.RCDentalExam.SetToolTip = Nothing
        Me.RCDentalExam.Size = New System.Drawing.Size(261, 20)
        Me.RCDentalExam.StartDate = New Date(CType(0, Long))
        Me.RCDentalExam.TabIndex = 1
        Me.RCDentalExam.Units = Nothing
        Me.RCDentalExam.Value = CType(0, Short)
        Me.RCDentalExam.Visibility = True
        Me.RCDentalExam.vText = ""
        Me.RCDentalExam.vTextStatus = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.RCDiet)
        Me.GroupBox19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox19.Location = New System.Drawing.Point(16, 231)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(586, 46)
        Me.GroupBox19.TabIndex = 28
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Diet"
        '
        'RCDiet
        '
        Me.RCDiet.BackColor = System.Drawing.Color.Transparent
        Me.RCDiet.Caption = "Diet questionnaire compl (diet history)"
        Me.RCDiet.Description = "Dietary history NOS"
        Me.RCDiet.EpisodeType = Nothing
        Me.RCDiet.EpisodeTypeFlag = False
        Me.RCDiet.Extension = Nothing
        Me.RCDiet.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDiet.HiddenExt = ""
        Me.RCDiet.LabelStatus = Nothing
        Me.RCDiet.Location = New System.Drawing.Point(6, 19)
        Me.RCDiet.Name = "RCDiet"
        Me.RCDiet.Priority = CType(2, Short)
        Me.RCDiet.QualifierType = Nothing
        Me.RCDiet.QualifierValue = Nothing
        Me.RCDiet.RCtermID = "YMFip"
        Me.RCDiet.RCtermIDE = "000000"
        Me.RCDiet.ReadCode = "1FZ.."
        Me.RCDiet.SetToolTip = Nothing
        Me.RCDiet.Size = New System.Drawing.Size(261, 20)
        Me.RCDiet.StartDate = New Date(CType(0, Long))
        Me.RCDiet.TabIndex = 4
        Me.RCDiet.Units = Nothing
        Me.RCDiet.Value = CType(0, Short)
        Me.RCDiet.Visibility = True
        Me.RCDiet.vText = ""
        Me.RCDiet.vTextStatus = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.RcCPhysical)
        Me.GroupBox16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox16.Location = New System.Drawing.Point(16, 172)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(586, 53)
        Me.GroupBox16.TabIndex = 27
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Physical Activity"
        '
        'RcCPhysical
        '
        Me.RcCPhysical.BackColor = System.Drawing.Color.Transparent
        Me.RcCPhysical.Caption = Nothing
        Me.RcCPhysical.Description = Nothing
        Me.RcCPhysical.EpisodeType = Nothing
        Me.RcCPhysical.EpisodeTypeFlag = False
        Me.RcCPhysical.Extension = Nothing
        Me.RcCPhysical.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcCPhysical.HiddenExtension = Nothing
        Me.RcCPhysical.LabelStatus = Nothing
        Me.RcCPhysical.Location = New System.Drawing.Point(6, 21)
        Me.RcCPhysical.Name = "RcCPhysical"
        Me.RcCPhysical.Priority = CType(0, Short)
        Me.RcCPhysical.RCtermID = Nothing
        Me.RcCPhysical.RCtermIDE = Nothing
        Me.RcCPhysical.ReadCode = Nothing
        Me.RcCPhysical.SetToolTip = Nothing
        Me.RcCPhysical.Size = New System.Drawing.Size(261, 22)
        Me.RcCPhysical.StartDate = New Date(CType(0, Long))
        Me.RcCPhysical.TabIndex = 25
        Me.RcCPhysical.Tag = "Physical activity"
        Me.RcCPhysical.Value = CType(0, Short)
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.RcCAlcohol)
        Me.GroupBox15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox15.Location = New System.Drawing.Point(16, 113)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(586, 53)
        Me.GroupBox15.TabIndex = 26
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Alcohol Consumption"
        '
        'RcCAlcohol
        '
        Me.RcCAlcohol.BackColor = System.Drawing.Color.Transparent
        Me.RcCAlcohol.Caption = Nothing
        Me.RcCAlcohol.Description = Nothing
        Me.RcCAlcohol.EpisodeType = Nothing
        Me.RcCAlcohol.EpisodeTypeFlag = False
        Me.RcCAlcohol.Extension = Nothing
        Me.RcCAlcohol.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcCAlcohol.HiddenExtension = Nothing
        Me.RcCAlcohol.LabelStatus = Nothing
        Me.RcCAlcohol.Location = New System.Drawing.Point(6, 20)
        Me.RcCAlcohol.Name = "RcCAlcohol"
        Me.RcCAlcohol.Priority = CType(0, Short)
        Me.RcCAlcohol.RCtermID = Nothing
        Me.RcCAlcohol.RCtermIDE = Nothing
        Me.RcCAlcohol.ReadCode = Nothing
        Me.RcCAlcohol.SetToolTip = Nothing
        Me.RcCAlcohol.Size = New System.Drawing.Size(261, 22)
        Me.RcCAlcohol.StartDate = New Date(CType(0, Long))
        Me.RcCAlcohol.TabIndex = 24
        Me.RcCAlcohol.Tag = "Alcohol consumption"
        Me.RcCAlcohol.Value = CType(0, Short)
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.RCSmoker)
        Me.GroupBox4.Controls.Add(Me.RCNonSmoker)
        Me.GroupBox4.Controls.Add(Me.RCExSmoker)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(16, 7)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(586, 100)
        Me.GroupBox4.TabIndex = 23
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Smoking"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(267, 51)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(264, 13)
        Me.Label33.TabIndex = 32
        Me.Label33.Text = "< Click on 'i' button to change event date to quit date"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(268, 77)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(303, 13)
        Me.Label31.TabIndex = 30
        Me.Label31.Text = "< Click on the 'i' button to enter consumption in the comments"
        '
        'RCSmoker
        '
        Me.RCSmoker.BackColor = System.Drawing.Color.Transparent
        Me.RCSmoker.Caption = "Current smoker "
        Me.RCSmoker.Description = "Current smoker"
        Me.RCSmoker.EpisodeType = Nothing
        Me.RCSmoker.EpisodeTypeFlag = False
        Me.RCSmoker.Extension = Nothing
        Me.RCSmoker.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSmoker.HiddenExt = ""
        Me.RCSmoker.LabelStatus = Nothing
        Me.RCSmoker.Location = New System.Drawing.Point(6, 73)
        Me.RCSmoker.Name = "RCSmoker"
        Me.RCSmoker.Priority = CType(2, Short)
        Me.RCSmoker.QualifierType = Nothing
        Me.RCSmoker.QualifierValue = Nothing
        Me.RCSmoker.RCtermID = "YMFip"
        Me.RCSmoker.RCtermIDE = "000000"
        Me.RCSmoker.ReadCode = "137R."
        Me.RCSmoker.SetToolTip = Nothing
        Me.RCSmoker.Size = New System.Drawing.Size(261, 20)
        Me.RCSmoker.StartDate = New Date(CType(0, Long))
        Me.RCSmoker.TabIndex = 3
        Me.RCSmoker.Units = Nothing
        Me.RCSmoker.Value = CType(0, Short)
        Me.RCSmoker.Visibility = True
        Me.RCSmoker.vText = ""
        Me.RCSmoker.vTextStatus = True
        '
        'RCNonSmoker
        '
        Me.RCNonSmoker.BackColor = System.Drawing.Color.Transparent
        Me.RCNonSmoker.Caption = "Never smoked tobacco"
        Me.RCNonSmoker.Description = "Never smoked tobacco"
        Me.RCNonSmoker.EpisodeType = Nothing
        Me.RCNonSmoker.EpisodeTypeFlag = False
        Me.RCNonSmoker.Extension = Nothing
        Me.RCNonSmoker.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCNonSmoker.HiddenExt = ""
        Me.RCNonSmoker.LabelStatus = Nothing
        Me.RCNonSmoker.Location = New System.Drawing.Point(6, 21)
        Me.RCNonSmoker.Name = "RCNonSmoker"
        Me.RCNonSmoker.Priority = CType(2, Short)
        Me.RCNonSmoker.QualifierType = Nothing
        Me.RCNonSmoker.QualifierValue = Nothing
        Me.RCNonSmoker.RCtermID = "00cFx"
        Me.RCNonSmoker.RCtermIDE = "000000"
        Me.RCNonSmoker.ReadCode = "1371."
        Me.RCNonSmoker.SetToolTip = Nothing
        Me.RCNonSmoker.Size = New System.Drawing.Size(261, 20)
        Me.RCNonSmoker.StartDate = New Date(CType(0, Long))
        Me.RCNonSmoker.TabIndex = 2
        Me.RCNonSmoker.Units = Nothing
        Me.RCNonSmoker.Value = CType(0, Short)
        Me.RCNonSmoker.Visibility = True
        Me.RCNonSmoker.vText = ""
        Me.RCNonSmoker.vTextStatus = True
        '
        'RCExSmoker
        '
        Me.RCExSmoker.BackColor = System.Drawing.Color.Transparent
        Me.RCExSmoker.Caption = "Ex smoker"
        Me.RCExSmoker.Description = "Ex smoker"
        Me.RCExSmoker.EpisodeType = Nothing
        Me.RCExSmoker.EpisodeTypeFlag = False
        Me.RCExSmoker.Extension = Nothing
        Me.RCExSmoker.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCExSmoker.HiddenExt = ""
        Me.RCExSmoker.LabelStatus = Nothing
        Me.RCExSmoker.Location = New System.Drawing.Point(6, 47)
        Me.RCExSmoker.Name = "RCExSmoker"
        Me.RCExSmoker.Priority = CType(2, Short)
        Me.RCExSmoker.QualifierType = Nothing
        Me.RCExSmoker.QualifierValue = Nothing
        Me.RCExSmoker.RCtermID = "YMFip"
        Me.RCExSmoker.RCtermIDE = "000000"
        Me.RCExSmoker.ReadCode = "137S."
        Me.RCExSmoker.SetToolTip = Nothing
        Me.RCExSmoker.Size = New System.Drawing.Size(261, 20)
        Me.RCExSmoker.StartDate = New Date(CType(0, Long))
        Me.RCExSmoker.TabIndex = 1
        Me.RCExSmoker.Units = Nothing
        Me.RCExSmoker.Value = CType(0, Short)
        Me.RCExSmoker.Visibility = True
        Me.RCExSmoker.vText = ""
        Me.RCExSmoker.vTextStatus = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.BtnBackScreen)
        Me.TabPage7.Controls.Add(Me.BtnNxtScreen)
        Me.TabPage7.Controls.Add(Me.GroupBox22)
        Me.TabPage7.Controls.Add(Me.GroupBox21)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(615, 580)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Screening"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'BtnBackScreen
        '
        Me.BtnBackScreen.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBackScreen.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BtnBackScreen.Location = New System.Drawing.Point(491, 557)
        Me.BtnBackScreen.Name = "BtnBackScreen"
        Me.BtnBackScreen.Size = New System.Drawing.Size(52, 23)
        Me.BtnBackScreen.TabIndex = 80
        Me.BtnBackScreen.Text = "< Back"
        Me.BtnBackScreen.UseVisualStyleBackColor = True
        '
        'BtnNxtScreen
        '
        Me.BtnNxtScreen.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNxtScreen.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BtnNxtScreen.Location = New System.Drawing.Point(550, 557)
        Me.BtnNxtScreen.Name = "BtnNxtScreen"
        Me.BtnNxtScreen.Size = New System.Drawing.Size(52, 23)
        Me.BtnNxtScreen.TabIndex = 79
        Me.BtnNxtScreen.Text = "Next >"
        Me.BtnNxtScreen.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.RCBIDecl)
        Me.GroupBox22.Controls.Add(Me.RCBIDone)
        Me.GroupBox22.Controls.Add(Me.RCFastDone)
        Me.GroupBox22.Controls.Add(Me.RCFastRef)
        Me.GroupBox22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox22.Location = New System.Drawing.Point(16, 136)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(429, 123)
        Me.GroupBox22.TabIndex = 12
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Sceening"
        '
        'RCBIDecl
        '
        Me.RCBIDecl.BackColor = System.Drawing.Color.Transparent
        Me.RCBIDecl.Caption = "Alcohol Brief Intervention DECLINED"
        Me.RCBIDecl.Description = "BI for excessive alcohol consump declined"
        Me.RCBIDecl.EpisodeType = Nothing
        Me.RCBIDecl.EpisodeTypeFlag = False
        Me.RCBIDecl.Extension = Nothing
        Me.RCBIDecl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBIDecl.HiddenExt = ""
        Me.RCBIDecl.LabelStatus = Nothing
        Me.RCBIDecl.Location = New System.Drawing.Point(6, 96)
        Me.RCBIDecl.Name = "RCBIDecl"
        Me.RCBIDecl.Priority = CType(2, Short)
        Me.RCBIDecl.QualifierType = Nothing
        Me.RCBIDecl.QualifierValue = Nothing
        Me.RCBIDecl.RCtermID = "00kVO"
        Me.RCBIDecl.RCtermIDE = "000000"
        Me.RCBIDecl.ReadCode = "8IAF."
        Me.RCBIDecl.SetToolTip = Nothing
        Me.RCBIDecl.Size = New System.Drawing.Size(338, 20)
        Me.RCBIDecl.StartDate = New Date(CType(0, Long))
        Me.RCBIDecl.TabIndex = 3
        Me.RCBIDecl.Units = Nothing
        Me.RCBIDecl.Value = CType(0, Short)
        Me.RCBIDecl.Visibility = True
        Me.RCBIDecl.vText = ""
        Me.RCBIDecl.vTextStatus = True
        '
        'RCBIDone
        '
        Me.RCBIDone.BackColor = System.Drawing.Color.Transparent
        Me.RCBIDone.Caption = "Alcohol Brief Intervention DONE"
        Me.RCBIDone.Description = "BI for excessive alcohol consump completed"
        Me.RCBIDone.EpisodeType = Nothing
        Me.RCBIDone.EpisodeTypeFlag = False
        Me.RCBIDone.Extension = Nothing
        Me.RCBIDone.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBIDone.HiddenExt = ""
        Me.RCBIDone.LabelStatus = Nothing
        Me.RCBIDone.Location = New System.Drawing.Point(6, 70)
        Me.RCBIDone.Name = "RCBIDone"
        Me.RCBIDone.Priority = CType(2, Short)
        Me.RCBIDone.QualifierType = Nothing
        Me.RCBIDone.QualifierValue = Nothing
        Me.RCBIDone.RCtermID = "00kVO"
        Me.RCBIDone.RCtermIDE = "000000"
        Me.RCBIDone.ReadCode = "9k1A."
        Me.RCBIDone.SetToolTip = Nothing
        Me.RCBIDone.Size = New System.Drawing.Size(338, 20)
        Me.RCBIDone.StartDate = New Date(CType(0, Long))
        Me.RCBIDone.TabIndex = 2
        Me.RCBIDone.Units = Nothing
        Me.RCBIDone.Value = CType(0, Short)
        Me.RCBIDone.Visibility = True
        Me.RCBIDone.vText = ""
        Me.RCBIDone.vTextStatus = True
        '
        'RCFastDone
        '
        Me.RCFastDone.BackColor = System.Drawing.Color.Transparent
        Me.RCFastDone.Caption = "FAST screening DONE: record score (<3 neg or =>3 pos)"
        Me.RCFastDone.Description = "Fast alcohol screening test"
        Me.RCFastDone.EpisodeType = Nothing
        Me.RCFastDone.EpisodeTypeFlag = False
        Me.RCFastDone.Extension = Nothing
        Me.RCFastDone.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFastDone.HiddenExt = ""
        Me.RCFastDone.LabelStatus = Nothing
        Me.RCFastDone.Location = New System.Drawing.Point(6, 44)
        Me.RCFastDone.Name = "RCFastDone"
        Me.RCFastDone.Priority = CType(2, Short)
        Me.RCFastDone.QualifierType = Nothing
        Me.RCFastDone.QualifierValue = Nothing
        Me.RCFastDone.RCtermID = "00kVO"
        Me.RCFastDone.RCtermIDE = "000000"
        Me.RCFastDone.ReadCode = "9k16."
        Me.RCFastDone.SetToolTip = Nothing
        Me.RCFastDone.Size = New System.Drawing.Size(411, 20)
        Me.RCFastDone.StartDate = New Date(CType(0, Long))
        Me.RCFastDone.TabIndex = 1
        Me.RCFastDone.Units = Nothing
        Me.RCFastDone.Value = CType(0, Short)
        Me.RCFastDone.Visibility = True
        Me.RCFastDone.vText = ""
        Me.RCFastDone.vTextStatus = False
        '
        'RCFastRef
        '
        Me.RCFastRef.BackColor = System.Drawing.Color.Transparent
        Me.RCFastRef.Caption = "FAST screening REFUSED"
        Me.RCFastRef.Description = "Alcohol consump screening  test declined"
        Me.RCFastRef.EpisodeType = Nothing
        Me.RCFastRef.EpisodeTypeFlag = False
        Me.RCFastRef.Extension = Nothing
        Me.RCFastRef.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFastRef.HiddenExt = ""
        Me.RCFastRef.LabelStatus = Nothing
        Me.RCFastRef.Location = New System.Drawing.Point(6, 18)
        Me.RCFastRef.Name = "RCFastRef"
        Me.RCFastRef.Priority = CType(2, Short)
        Me.RCFastRef.QualifierType = Nothing
        Me.RCFastRef.QualifierValue = Nothing
        Me.RCFastRef.RCtermID = "00kVO"
        Me.RCFastRef.RCtermIDE = "000000"
        Me.RCFastRef.ReadCode = "8IA7."
        Me.RCFastRef.SetToolTip = Nothing
        Me.RCFastRef.Size = New System.Drawing.Size(338, 20)
        Me.RCFastRef.StartDate = New Date(CType(0, Long))
        Me.RCFastRef.TabIndex = 0
        Me.RCFastRef.Units = Nothing
        Me.RCFastRef.Value = CType(0, Short)
        Me.RCFastRef.Visibility = True
        Me.RCFastRef.vText = ""
        Me.RCFastRef.vTextStatus = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.RCBreastScreen)
        Me.GroupBox21.Controls.Add(Me.RCCervScreen)
        Me.GroupBox21.Controls.Add(Me.RCBowelScreen)
        Me.GroupBox21.Controls.Add(Me.RCAAAScreen)
        Me.GroupBox21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox21.Location = New System.Drawing.Point(16, 7)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(429, 123)
        Me.GroupBox21.TabIndex = 11
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Reminders"
        '
        'RCBreastScreen
        '
        Me.RCBreastScreen.BackColor = System.Drawing.Color.Transparent
        Me.RCBreastScreen.Caption = "Breast screening (Female 50-70yrs) - reminder given"
        Me.RCBreastScreen.Description = "Advice given about breast screening prog"
        Me.RCBreastScreen.EpisodeType = Nothing
        Me.RCBreastScreen.EpisodeTypeFlag = False
        Me.RCBreastScreen.Extension = Nothing
        Me.RCBreastScreen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBreastScreen.HiddenExt = ""
        Me.RCBreastScreen.LabelStatus = Nothing
        Me.RCBreastScreen.Location = New System.Drawing.Point(6, 96)
        Me.RCBreastScreen.Name = "RCBreastScreen"
        Me.RCBreastScreen.Priority = CType(2, Short)
        Me.RCBreastScreen.QualifierType = Nothing
        Me.RCBreastScreen.QualifierValue = Nothing
        Me.RCBreastScreen.RCtermID = "00kVO"
        Me.RCBreastScreen.RCtermIDE = "000000"
        Me.RCBreastScreen.ReadCode = "8CAz."
        Me.RCBreastScreen.SetToolTip = Nothing
        Me.RCBreastScreen.Size = New System.Drawing.Size(338, 20)
        Me.RCBreastScreen.StartDate = New Date(CType(0, Long))
        Me.RCBreastScreen.TabIndex = 3
        Me.RCBreastScreen.Units = Nothing
        Me.RCBreastScreen.Value = CType(0, Short)
        Me.RCBreastScreen.Visibility = True
        Me.RCBreastScreen.vText = ""
        Me.RCBreastScreen.vTextStatus = True
        '
        'RCCervScreen
        '
        Me.RCCervScreen.BackColor = System.Drawing.Color.Transparent
        Me.RCCervScreen.Caption = "Cervical screening (Female 20-60yrs) - reminder given"
        Me.RCCervScreen.Description = "Cervical smear admin NOS"
        Me.RCCervScreen.EpisodeType = Nothing
        Me.RCCervScreen.EpisodeTypeFlag = False
        Me.RCCervScreen.Extension = Nothing
        Me.RCCervScreen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCCervScreen.HiddenExt = "(Advice/reminder given)"
        Me.RCCervScreen.LabelStatus = Nothing
        Me.RCCervScreen.Location = New System.Drawing.Point(6, 70)
        Me.RCCervScreen.Name = "RCCervScreen"
        Me.RCCervScreen.Priority = CType(2, Short)
        Me.RCCervScreen.QualifierType = Nothing
        Me.RCCervScreen.QualifierValue = Nothing
        Me.RCCervScreen.RCtermID = "00kVO"
        Me.RCCervScreen.RCtermIDE = "000000"
        Me.RCCervScreen.ReadCode = "9O8Z."
        Me.RCCervScreen.SetToolTip = Nothing
        Me.RCCervScreen.Size = New System.Drawing.Size(338, 20)
        Me.RCCervScreen.StartDate = New Date(CType(0, Long))
        Me.RCCervScreen.TabIndex = 2
        Me.RCCervScreen.Units = Nothing
        Me.RCCervScreen.Value = CType(0, Short)
        Me.RCCervScreen.Visibility = True
        Me.RCCervScreen.vText = ""
        Me.RCCervScreen.vTextStatus = True
        '
        'RCBowelScreen
        '
        Me.RCBowelScreen.BackColor = System.Drawing.Color.Transparent
        Me.RCBowelScreen.Caption = "Bowel screening (Male/Female 50-74yrs) - reminder given"
        Me.RCBowelScreen.Description = "Advice given about bowel cancer screen prog"
        Me.RCBowelScreen.EpisodeType = Nothing
        Me.RCBowelScreen.EpisodeTypeFlag = False
        Me.RCBowelScreen.Extension = Nothing
        Me.RCBowelScreen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBowelScreen.HiddenExt = ""
        Me.RCBowelScreen.LabelStatus = Nothing
        Me.RCBowelScreen.Location = New System.Drawing.Point(6, 44)
        Me.RCBowelScreen.Name = "RCBowelScreen"
        Me.RCBowelScreen.Priority = CType(2, Short)
        Me.RCBowelScreen.QualifierType = Nothing
        Me.RCBowelScreen.QualifierValue = Nothing
        Me.RCBowelScreen.RCtermID = "00kVO"
        Me.RCBowelScreen.RCtermIDE = "000000"
        Me.RCBowelScreen.ReadCode = "8CAy."
        Me.RCBowelScreen.SetToolTip = Nothing
        Me.RCBowelScreen.Size = New System.Drawing.Size(338, 20)
        Me.RCBowelScreen.StartDate = New Date(CType(0, Long))
        Me.RCBowelScreen.TabIndex = 1
        Me.RCBowelScreen.Units = Nothing
        Me.RCBowelScreen.Value = CType(0, Short)
        Me.RCBowelScreen.Visibility = True
        Me.RCBowelScreen.vText = ""
        Me.RCBowelScreen.vTextStatus = True
        '
        'RCAAAScreen
        '
        Me.RCAAAScreen.BackColor = System.Drawing.Color.Transparent
        Me.RCAAAScreen.Caption = "AAA screening (Male >65yrs) - reminder given"
        Me.RCAAAScreen.Description = "Aortic aneurysm screening"
        Me.RCAAAScreen.EpisodeType = Nothing
        Me.RCAAAScreen.EpisodeTypeFlag = False
        Me.RCAAAScreen.Extension = Nothing
        Me.RCAAAScreen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCAAAScreen.HiddenExt = "(Advice/reminder given)"
        Me.RCAAAScreen.LabelStatus = Nothing
        Me.RCAAAScreen.Location = New System.Drawing.Point(6, 18)
        Me.RCAAAScreen.Name = "RCAAAScreen"
        Me.RCAAAScreen.Priority = CType(2, Short)
        Me.RCAAAScreen.QualifierType = Nothing
        Me.RCAAAScreen.QualifierValue = Nothing
        Me.RCAAAScreen.RCtermID = "00kVO"
        Me.RCAAAScreen.RCtermIDE = "000000"
        Me.RCAAAScreen.ReadCode = "68B5."
        Me.RCAAAScreen.SetToolTip = Nothing
        Me.RCAAAScreen.Size = New System.Drawing.Size(338, 20)
        Me.RCAAAScreen.StartDate = New Date(CType(0, Long))
        Me.RCAAAScreen.TabIndex = 0
        Me.RCAAAScreen.Units = Nothing
        Me.RCAAAScreen.Value = CType(0, Short)
        Me.RCAAAScreen.Visibility = True
        Me.RCAAAScreen.vText = ""
        Me.RCAAAScreen.vTextStatus = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.BtnBackMental)
        Me.TabPage8.Controls.Add(Me.BtnNxtMental)
        Me.TabPage8.Controls.Add(Me.RCPHQ9)
        Me.TabPage8.Controls.Add(Me.RcDepScreen)
        Me.TabPage8.Controls.Add(Me.Label5)
        Me.TabPage8.Controls.Add(Me.GroupBox24)
        Me.TabPage8.Controls.Add(Me.GroupBox23)
        Me.TabPage8.Controls.Add(Me.Label4)
        Me.TabPage8.Controls.Add(Me.Label3)
        Me.TabPage8.Controls.Add(Me.Label2)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(615, 580)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Mental Wellbeing"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'BtnBackMental
        '
        Me.BtnBackMental.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBackMental.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BtnBackMental.Location = New System.Drawing.Point(491, 557)
        Me.BtnBackMental.Name = "BtnBackMental"
        Me.BtnBackMental.Size = New System.Drawing.Size(52, 23)
        Me.BtnBackMental.TabIndex = 82
        Me.BtnBackMental.Text = "< Back"
        Me.BtnBackMental.UseVisualStyleBackColor = True
        '
        'BtnNxtMental
        '
        Me.BtnNxtMental.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNxtMental.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BtnNxtMental.Location = New System.Drawing.Point(550, 557)
        Me.BtnNxtMental.Name = "BtnNxtMental"
        Me.BtnNxtMental.Size = New System.Drawing.Size(52, 23)
        Me.BtnNxtMental.TabIndex = 81
        Me.BtnNxtMental.Text = "Next >"
        Me.BtnNxtMental.UseVisualStyleBackColor = True
        '
        'RCPHQ9
        '
        Me.RCPHQ9.BackColor = System.Drawing.Color.Transparent
        Me.RCPHQ9.Caption = "PHQ 9 (enter score)"
        Me.RCPHQ9.Description = "Patient health questionnaire (PHQ-9) score"
        Me.RCPHQ9.EpisodeType = Nothing
        Me.RCPHQ9.EpisodeTypeFlag = False
        Me.RCPHQ9.Extension = Nothing
        Me.RCPHQ9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPHQ9.HiddenExt = ""
        Me.RCPHQ9.LabelStatus = Nothing
        Me.RCPHQ9.Location = New System.Drawing.Point(6, 163)
        Me.RCPHQ9.Name = "RCPHQ9"
        Me.RCPHQ9.Priority = CType(2, Short)
        Me.RCPHQ9.QualifierType = Nothing
        Me.RCPHQ9.QualifierValue = Nothing
        Me.RCPHQ9.RCtermID = "00kVO"
        Me.RCPHQ9.RCtermIDE = "000000"
        Me.RCPHQ9.ReadCode = "388f."
        Me.RCPHQ9.SetToolTip = Nothing
        Me.RCPHQ9.Size = New System.Drawing.Size(195, 20)
        Me.RCPHQ9.StartDate = New Date(CType(0, Long))
        Me.RCPHQ9.TabIndex = 7
        Me.RCPHQ9.Units = Nothing
        Me.RCPHQ9.Value = CType(0, Short)
        Me.RCPHQ9.Visibility = True
        Me.RCPHQ9.vText = ""
        Me.RCPHQ9.vTextStatus = False
        '
        'RcDepScreen
        '
        Me.RcDepScreen.BackColor = System.Drawing.Color.Transparent
        Me.RcDepScreen.Caption = "Depression screening using questions"
        Me.RcDepScreen.Description = "Depression screening using questions"
        Me.RcDepScreen.EpisodeType = Nothing
        Me.RcDepScreen.EpisodeTypeFlag = False
        Me.RcDepScreen.Extension = Nothing
        Me.RcDepScreen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcDepScreen.HiddenExt = ""
        Me.RcDepScreen.LabelStatus = Nothing
        Me.RcDepScreen.Location = New System.Drawing.Point(6, 92)
        Me.RcDepScreen.Name = "RcDepScreen"
        Me.RcDepScreen.Priority = CType(2, Short)
        Me.RcDepScreen.QualifierType = Nothing
        Me.RcDepScreen.QualifierValue = Nothing
        Me.RcDepScreen.RCtermID = "00kVO"
        Me.RcDepScreen.RCtermIDE = "000000"
        Me.RcDepScreen.ReadCode = "6896."
        Me.RcDepScreen.SetToolTip = Nothing
        Me.RcDepScreen.Size = New System.Drawing.Size(256, 20)
        Me.RcDepScreen.StartDate = New Date(CType(0, Long))
        Me.RcDepScreen.TabIndex = 6
        Me.RcDepScreen.Units = Nothing
        Me.RcDepScreen.Value = CType(0, Short)
        Me.RcDepScreen.Visibility = True
        Me.RcDepScreen.vText = ""
        Me.RcDepScreen.vTextStatus = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 140)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(223, 14)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "If 'Yes' to Questions 1 and 2 offer PHQ 9"
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.RadioQ2No)
        Me.GroupBox24.Controls.Add(Me.RadioQ2Yes)
        Me.GroupBox24.Location = New System.Drawing.Point(509, 54)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(96, 28)
        Me.GroupBox24.TabIndex = 4
        Me.GroupBox24.TabStop = False
        '
        'RadioQ2No
        '
        Me.RadioQ2No.AutoSize = True
        Me.RadioQ2No.Location = New System.Drawing.Point(57, 9)
        Me.RadioQ2No.Name = "RadioQ2No"
        Me.RadioQ2No.Size = New System.Drawing.Size(39, 17)
        Me.RadioQ2No.TabIndex = 1
        Me.RadioQ2No.TabStop = True
        Me.RadioQ2No.Text = "No"
        Me.RadioQ2No.UseVisualStyleBackColor = True
        '
        'RadioQ2Yes
        '
        Me.RadioQ2Yes.AutoSize = True
        Me.RadioQ2Yes.Location = New System.Drawing.Point(6, 9)
        Me.RadioQ2Yes.Name = "RadioQ2Yes"
        Me.RadioQ2Yes.Size = New System.Drawing.Size(43, 17)
        Me.RadioQ2Yes.TabIndex = 0
        Me.RadioQ2Yes.TabStop = True
        Me.RadioQ2Yes.Text = "Yes"
        Me.RadioQ2Yes.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.RadioQ1No)
        Me.GroupBox23.Controls.Add(Me.RadioQ1Yes)
        Me.GroupBox23.Location = New System.Drawing.Point(509, 26)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(96, 28)
        Me.GroupBox23.TabIndex = 3
        Me.GroupBox23.TabStop = False
        '
        'RadioQ1No
        '
        Me.RadioQ1No.AutoSize = True
        Me.RadioQ1No.Location = New System.Drawing.Point(57, 9)
        Me.RadioQ1No.Name = "RadioQ1No"
        Me.RadioQ1No.Size = New System.Drawing.Size(39, 17)
        Me.RadioQ1No.TabIndex = 1
        Me.RadioQ1No.TabStop = True
        Me.RadioQ1No.Text = "No"
        Me.RadioQ1No.UseVisualStyleBackColor = True
        '
        'RadioQ1Yes
        '
        Me.RadioQ1Yes.AutoSize = True
        Me.RadioQ1Yes.Location = New System.Drawing.Point(6, 9)
        Me.RadioQ1Yes.Name = "RadioQ1Yes"
        Me.RadioQ1Yes.Size = New System.Drawing.Size(43, 17)
        Me.RadioQ1Yes.TabIndex = 0
        Me.RadioQ1Yes.TabStop = True
        Me.RadioQ1Yes.Text = "Yes"
        Me.RadioQ1Yes.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 65)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(488, 14)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Q2. During the last month have you often been bothered by little interest or plea" & _
            "sure in doing things?"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(478, 14)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Q1. During the last month have you often been bothered by feeling down, depressed" & _
            " or helpless?"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(175, 14)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Ask the following 2 questions:"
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
        Me.HistGridX.Size = New System.Drawing.Size(582, 190)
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
        Me.image.Image = My.Resources.Resources._14x14__2_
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
        Me.two.Width = 220
        '
        'three
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.four.Width = 560
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.RCNo)
        Me.GroupBox1.Controls.Add(Me.RCYes)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(16, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(277, 72)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Disability"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(8, 23)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(171, 14)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "Does the patient have a disability?"
        '
        'RCNo
        '
        Me.RCNo.BackColor = System.Drawing.Color.Transparent
        Me.RCNo.Caption = "No"
        Me.RCNo.Description = "Ability to perform activities of everyday life"
        Me.RCNo.EpisodeType = Nothing
        Me.RCNo.EpisodeTypeFlag = False
        Me.RCNo.Extension = Nothing
        Me.RCNo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCNo.HiddenExt = ""
        Me.RCNo.LabelStatus = Nothing
        Me.RCNo.Location = New System.Drawing.Point(90, 46)
        Me.RCNo.Name = "RCNo"
        Me.RCNo.Priority = CType(2, Short)
        Me.RCNo.QualifierType = Nothing
        Me.RCNo.QualifierValue = Nothing
        Me.RCNo.RCtermID = "00kVO"
        Me.RCNo.RCtermIDE = "000000"
        Me.RCNo.ReadCode = "1PA.."
        Me.RCNo.SetToolTip = Nothing
        Me.RCNo.Size = New System.Drawing.Size(82, 20)
        Me.RCNo.StartDate = New Date(CType(0, Long))
        Me.RCNo.TabIndex = 1
        Me.RCNo.Units = Nothing
        Me.RCNo.Value = CType(0, Short)
        Me.RCNo.Visibility = True
        Me.RCNo.vText = ""
        Me.RCNo.vTextStatus = True
        '
        'RCYes
        '
        Me.RCYes.BackColor = System.Drawing.Color.Transparent
        Me.RCYes.Caption = "Yes"
        Me.RCYes.Description = "Disability"
        Me.RCYes.EpisodeType = Nothing
        Me.RCYes.EpisodeTypeFlag = False
        Me.RCYes.Extension = Nothing
        Me.RCYes.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCYes.HiddenExt = ""
        Me.RCYes.LabelStatus = Nothing
        Me.RCYes.Location = New System.Drawing.Point(6, 46)
        Me.RCYes.Name = "RCYes"
        Me.RCYes.Priority = CType(2, Short)
        Me.RCYes.QualifierType = Nothing
        Me.RCYes.QualifierValue = Nothing
        Me.RCYes.RCtermID = "00kVO"
        Me.RCYes.RCtermIDE = "000000"
        Me.RCYes.ReadCode = "13VC."
        Me.RCYes.SetToolTip = Nothing
        Me.RCYes.Size = New System.Drawing.Size(82, 20)
        Me.RCYes.StartDate = New Date(CType(0, Long))
        Me.RCYes.TabIndex = 0
        Me.RCYes.Units = Nothing
        Me.RCYes.Value = CType(0, Short)
        Me.RCYes.Visibility = True
        Me.RCYes.vText = ""
        Me.RCYes.vTextStatus = True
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
        Me.Histgrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.Histgrid.Location = New System.Drawing.Point(16, 16)
        Me.Histgrid.MultiSelect = False
        Me.Histgrid.Name = "Histgrid"
        Me.Histgrid.ReadOnly = True
        Me.Histgrid.RowTemplate.Height = 18
        Me.Histgrid.ShowEditingIcon = False
        Me.Histgrid.Size = New System.Drawing.Size(584, 448)
        Me.Histgrid.TabIndex = 57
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
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RCLipRead)
        Me.GroupBox3.Controls.Add(Me.RCSign)
        Me.GroupBox3.Controls.Add(Me.RCDeaf)
        Me.GroupBox3.Controls.Add(Me.RCPartSight)
        Me.GroupBox3.Controls.Add(Me.RCBlind)
        Me.GroupBox3.Controls.Add(Me.RCSelfWheelchair)
        Me.GroupBox3.Controls.Add(Me.RCPowerWheelchair)
        Me.GroupBox3.Controls.Add(Me.RCDepWheelchair)
        Me.GroupBox3.Controls.Add(Me.RCIndWheelchair)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(16, 85)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(277, 255)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Access Needs - Physical"
        '
        'RCLipRead
        '
        Me.RCLipRead.BackColor = System.Drawing.Color.Transparent
        Me.RCLipRead.Caption = "Using lip reading"
        Me.RCLipRead.Description = "Using lip reading"
        Me.RCLipRead.EpisodeType = Nothing
        Me.RCLipRead.EpisodeTypeFlag = False
        Me.RCLipRead.Extension = Nothing
        Me.RCLipRead.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCLipRead.HiddenExt = ""
        Me.RCLipRead.LabelStatus = Nothing
        Me.RCLipRead.Location = New System.Drawing.Point(6, 226)
        Me.RCLipRead.Name = "RCLipRead"
        Me.RCLipRead.Priority = CType(2, Short)
        Me.RCLipRead.QualifierType = Nothing
        Me.RCLipRead.QualifierValue = Nothing
        Me.RCLipRead.RCtermID = "00kVO"
        Me.RCLipRead.RCtermIDE = "000000"
        Me.RCLipRead.ReadCode = "13ZL."
        Me.RCLipRead.SetToolTip = Nothing
        Me.RCLipRead.Size = New System.Drawing.Size(261, 20)
        Me.RCLipRead.StartDate = New Date(CType(0, Long))
        Me.RCLipRead.TabIndex = 8
        Me.RCLipRead.Units = Nothing
        Me.RCLipRead.Value = CType(0, Short)
        Me.RCLipRead.Visibility = True
        Me.RCLipRead.vText = ""
        Me.RCLipRead.vTextStatus = True
        '
        'RCSign
        '
        Me.RCSign.BackColor = System.Drawing.Color.Transparent
        Me.RCSign.Caption = "Using british sign language"
        Me.RCSign.Description = "Using british sign language"
        Me.RCSign.EpisodeType = Nothing
        Me.RCSign.EpisodeTypeFlag = False
        Me.RCSign.Extension = Nothing
        Me.RCSign.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSign.HiddenExt = ""
        Me.RCSign.LabelStatus = Nothing
        Me.RCSign.Location = New System.Drawing.Point(6, 200)
        Me.RCSign.Name = "RCSign"
        Me.RCSign.Priority = CType(2, Short)
        Me.RCSign.QualifierType = Nothing
        Me.RCSign.QualifierValue = Nothing
        Me.RCSign.RCtermID = "00kVO"
        Me.RCSign.RCtermIDE = "000000"
        Me.RCSign.ReadCode = "13ZM."
        Me.RCSign.SetToolTip = Nothing
        Me.RCSign.Size = New System.Drawing.Size(261, 20)
        Me.RCSign.StartDate = New Date(CType(0, Long))
        Me.RCSign.TabIndex = 7
        Me.RCSign.Units = Nothing
        Me.RCSign.Value = CType(0, Short)
        Me.RCSign.Visibility = True
        Me.RCSign.vText = ""
        Me.RCSign.vTextStatus = True
        '
        'RCDeaf
        '
        Me.RCDeaf.BackColor = System.Drawing.Color.Transparent
        Me.RCDeaf.Caption = "Deaf"
        Me.RCDeaf.Description = "Deafness NOS"
        Me.RCDeaf.EpisodeType = Nothing
        Me.RCDeaf.EpisodeTypeFlag = False
        Me.RCDeaf.Extension = Nothing
        Me.RCDeaf.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDeaf.HiddenExt = ""
        Me.RCDeaf.LabelStatus = Nothing
        Me.RCDeaf.Location = New System.Drawing.Point(6, 174)
        Me.RCDeaf.Name = "RCDeaf"
        Me.RCDeaf.Priority = CType(2, Short)
        Me.RCDeaf.QualifierType = Nothing
    End Sub

End Class
