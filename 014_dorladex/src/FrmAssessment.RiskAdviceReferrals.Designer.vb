Partial Class FrmAssessment
    Inherits EscroDC.FrmBlank

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAssessment))
        Me.TxtMHD.Location = New System.Drawing.Point(495, 190)
        Me.TxtMHD.Name = "TxtMHD"
        Me.TxtMHD.Size = New System.Drawing.Size(58, 20)
        Me.TxtMHD.TabIndex = 39
        Me.TxtMHD.Tag = "D - Personal med history ="
        '
        'TxtBPD
        '
        Me.TxtBPD.Location = New System.Drawing.Point(495, 166)
        Me.TxtBPD.Name = "TxtBPD"
        Me.TxtBPD.Size = New System.Drawing.Size(58, 20)
        Me.TxtBPD.TabIndex = 38
        Me.TxtBPD.Tag = "D - High BP ="
        '
        'TxtFHD
        '
        Me.TxtFHD.Location = New System.Drawing.Point(495, 142)
        Me.TxtFHD.Name = "TxtFHD"
        Me.TxtFHD.Size = New System.Drawing.Size(58, 20)
        Me.TxtFHD.TabIndex = 37
        Me.TxtFHD.Tag = "D - Family med history ="
        '
        'ChkMentalB
        '
        Me.ChkMentalB.AutoSize = True
        Me.ChkMentalB.Location = New System.Drawing.Point(258, 314)
        Me.ChkMentalB.Name = "ChkMentalB"
        Me.ChkMentalB.Size = New System.Drawing.Size(15, 14)
        Me.ChkMentalB.TabIndex = 36
        Me.ChkMentalB.Tag = "B - Mental health"
        Me.ChkMentalB.UseVisualStyleBackColor = True
        '
        'ChkMentalA
        '
        Me.ChkMentalA.AutoSize = True
        Me.ChkMentalA.Location = New System.Drawing.Point(186, 314)
        Me.ChkMentalA.Name = "ChkMentalA"
        Me.ChkMentalA.Size = New System.Drawing.Size(15, 14)
        Me.ChkMentalA.TabIndex = 35
        Me.ChkMentalA.Tag = "A - Mental health"
        Me.ChkMentalA.UseVisualStyleBackColor = True
        '
        'ChkDietB
        '
        Me.ChkDietB.AutoSize = True
        Me.ChkDietB.Location = New System.Drawing.Point(258, 290)
        Me.ChkDietB.Name = "ChkDietB"
        Me.ChkDietB.Size = New System.Drawing.Size(15, 14)
        Me.ChkDietB.TabIndex = 34
        Me.ChkDietB.Tag = "B - Diet"
        Me.ChkDietB.UseVisualStyleBackColor = True
        '
        'ChkDietA
        '
        Me.ChkDietA.AutoSize = True
        Me.ChkDietA.Location = New System.Drawing.Point(186, 290)
        Me.ChkDietA.Name = "ChkDietA"
        Me.ChkDietA.Size = New System.Drawing.Size(15, 14)
        Me.ChkDietA.TabIndex = 33
        Me.ChkDietA.Tag = "A - Diet"
        Me.ChkDietA.UseVisualStyleBackColor = True
        '
        'ChkActiveB
        '
        Me.ChkActiveB.AutoSize = True
        Me.ChkActiveB.Location = New System.Drawing.Point(258, 266)
        Me.ChkActiveB.Name = "ChkActiveB"
        Me.ChkActiveB.Size = New System.Drawing.Size(15, 14)
        Me.ChkActiveB.TabIndex = 32
        Me.ChkActiveB.Tag = "B - Physical activity"
        Me.ChkActiveB.UseVisualStyleBackColor = True
        '
        'ChkActiveA
        '
        Me.ChkActiveA.AutoSize = True
        Me.ChkActiveA.Location = New System.Drawing.Point(186, 266)
        Me.ChkActiveA.Name = "ChkActiveA"
        Me.ChkActiveA.Size = New System.Drawing.Size(15, 14)
        Me.ChkActiveA.TabIndex = 31
        Me.ChkActiveA.Tag = "A - Physical activity"
        Me.ChkActiveA.UseVisualStyleBackColor = True
        '
        'ChkAlcB
        '
        Me.ChkAlcB.AutoSize = True
        Me.ChkAlcB.Location = New System.Drawing.Point(258, 242)
        Me.ChkAlcB.Name = "ChkAlcB"
        Me.ChkAlcB.Size = New System.Drawing.Size(15, 14)
        Me.ChkAlcB.TabIndex = 30
        Me.ChkAlcB.Tag = "B - Alcohol"
        Me.ChkAlcB.UseVisualStyleBackColor = True
        '
        'ChkAlcA
        '
        Me.ChkAlcA.AutoSize = True
        Me.ChkAlcA.Location = New System.Drawing.Point(186, 242)
        Me.ChkAlcA.Name = "ChkAlcA"
        Me.ChkAlcA.Size = New System.Drawing.Size(15, 14)
        Me.ChkAlcA.TabIndex = 29
        Me.ChkAlcA.Tag = "A - Alcohol"
        Me.ChkAlcA.UseVisualStyleBackColor = True
        '
        'ChkSmokeB
        '
        Me.ChkSmokeB.AutoSize = True
        Me.ChkSmokeB.Location = New System.Drawing.Point(258, 218)
        Me.ChkSmokeB.Name = "ChkSmokeB"
        Me.ChkSmokeB.Size = New System.Drawing.Size(15, 14)
        Me.ChkSmokeB.TabIndex = 28
        Me.ChkSmokeB.Tag = "B - Smoking"
        Me.ChkSmokeB.UseVisualStyleBackColor = True
        '
        'ChkSmokeA
        '
        Me.ChkSmokeA.AutoSize = True
        Me.ChkSmokeA.Location = New System.Drawing.Point(186, 218)
        Me.ChkSmokeA.Name = "ChkSmokeA"
        Me.ChkSmokeA.Size = New System.Drawing.Size(15, 14)
        Me.ChkSmokeA.TabIndex = 27
        Me.ChkSmokeA.Tag = "A - Smoking"
        Me.ChkSmokeA.UseVisualStyleBackColor = True
        '
        'ChkMHB
        '
        Me.ChkMHB.AutoSize = True
        Me.ChkMHB.Location = New System.Drawing.Point(258, 194)
        Me.ChkMHB.Name = "ChkMHB"
        Me.ChkMHB.Size = New System.Drawing.Size(15, 14)
        Me.ChkMHB.TabIndex = 26
        Me.ChkMHB.Tag = "B - Personal med history"
        Me.ChkMHB.UseVisualStyleBackColor = True
        '
        'ChkMHA
        '
        Me.ChkMHA.AutoSize = True
        Me.ChkMHA.Location = New System.Drawing.Point(186, 194)
        Me.ChkMHA.Name = "ChkMHA"
        Me.ChkMHA.Size = New System.Drawing.Size(15, 14)
        Me.ChkMHA.TabIndex = 25
        Me.ChkMHA.Tag = "A - Personal med history"
        Me.ChkMHA.UseVisualStyleBackColor = True
        '
        'TxtMentalC
        '
        Me.TxtMentalC.Location = New System.Drawing.Point(344, 310)
        Me.TxtMentalC.Name = "TxtMentalC"
        Me.TxtMentalC.Size = New System.Drawing.Size(58, 20)
        Me.TxtMentalC.TabIndex = 24
        Me.TxtMentalC.Tag = "C - Mental health ="
        '
        'TxtDietC
        '
        Me.TxtDietC.Location = New System.Drawing.Point(344, 286)
        Me.TxtDietC.Name = "TxtDietC"
        Me.TxtDietC.Size = New System.Drawing.Size(58, 20)
        Me.TxtDietC.TabIndex = 23
        Me.TxtDietC.Tag = "C - Diet ="
        '
        'TxtActiveC
        '
        Me.TxtActiveC.Location = New System.Drawing.Point(344, 262)
        Me.TxtActiveC.Name = "TxtActiveC"
        Me.TxtActiveC.Size = New System.Drawing.Size(58, 20)
        Me.TxtActiveC.TabIndex = 22
        Me.TxtActiveC.Tag = "C - Physical activity ="
        '
        'TxtAlcC
        '
        Me.TxtAlcC.Location = New System.Drawing.Point(344, 238)
        Me.TxtAlcC.Name = "TxtAlcC"
        Me.TxtAlcC.Size = New System.Drawing.Size(58, 20)
        Me.TxtAlcC.TabIndex = 21
        Me.TxtAlcC.Tag = "C - Alcohol ="
        '
        'TxtSmokeC
        '
        Me.TxtSmokeC.Location = New System.Drawing.Point(344, 214)
        Me.TxtSmokeC.Name = "TxtSmokeC"
        Me.TxtSmokeC.Size = New System.Drawing.Size(58, 20)
        Me.TxtSmokeC.TabIndex = 20
        Me.TxtSmokeC.Tag = "C - Smoking ="
        '
        'TxtMHC
        '
        Me.TxtMHC.Location = New System.Drawing.Point(344, 190)
        Me.TxtMHC.Name = "TxtMHC"
        Me.TxtMHC.Size = New System.Drawing.Size(58, 20)
        Me.TxtMHC.TabIndex = 19
        Me.TxtMHC.Tag = "C - Personal med history ="
        '
        'ChkBPB
        '
        Me.ChkBPB.AutoSize = True
        Me.ChkBPB.Location = New System.Drawing.Point(258, 169)
        Me.ChkBPB.Name = "ChkBPB"
        Me.ChkBPB.Size = New System.Drawing.Size(15, 14)
        Me.ChkBPB.TabIndex = 18
        Me.ChkBPB.Tag = "B - High BP"
        Me.ChkBPB.UseVisualStyleBackColor = True
        '
        'TxtBPC
        '
        Me.TxtBPC.Location = New System.Drawing.Point(344, 166)
        Me.TxtBPC.Name = "TxtBPC"
        Me.TxtBPC.Size = New System.Drawing.Size(58, 20)
        Me.TxtBPC.TabIndex = 17
        Me.TxtBPC.Tag = "C - High BP ="
        '
        'TxtFHC
        '
        Me.TxtFHC.Location = New System.Drawing.Point(344, 142)
        Me.TxtFHC.Name = "TxtFHC"
        Me.TxtFHC.Size = New System.Drawing.Size(58, 20)
        Me.TxtFHC.TabIndex = 16
        Me.TxtFHC.Tag = "C - Family med history ="
        '
        'ChkBPA
        '
        Me.ChkBPA.AutoSize = True
        Me.ChkBPA.Location = New System.Drawing.Point(186, 169)
        Me.ChkBPA.Name = "ChkBPA"
        Me.ChkBPA.Size = New System.Drawing.Size(15, 14)
        Me.ChkBPA.TabIndex = 15
        Me.ChkBPA.Tag = "A - High BP"
        Me.ChkBPA.UseVisualStyleBackColor = True
        '
        'ChkFHB
        '
        Me.ChkFHB.AutoSize = True
        Me.ChkFHB.Location = New System.Drawing.Point(258, 145)
        Me.ChkFHB.Name = "ChkFHB"
        Me.ChkFHB.Size = New System.Drawing.Size(15, 14)
        Me.ChkFHB.TabIndex = 14
        Me.ChkFHB.Tag = "B - Family med history"
        Me.ChkFHB.UseVisualStyleBackColor = True
        '
        'ChkFHA
        '
        Me.ChkFHA.AutoSize = True
        Me.ChkFHA.Location = New System.Drawing.Point(186, 145)
        Me.ChkFHA.Name = "ChkFHA"
        Me.ChkFHA.Size = New System.Drawing.Size(15, 14)
        Me.ChkFHA.TabIndex = 13
        Me.ChkFHA.Tag = "A - Family med history"
        Me.ChkFHA.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(442, 109)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(161, 28)
        Me.Label20.TabIndex = 12
        Me.Label20.Text = "D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Confidence to make change"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(310, 109)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(127, 28)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "C" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Importance of change"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(229, 109)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(74, 28)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "B" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Respondent"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(163, 109)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(62, 28)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "A" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Assessor"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(16, 313)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(99, 14)
        Me.Label15.TabIndex = 8
        Me.Label15.Text = "Mental health risks:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(16, 289)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 14)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "Dietry risks:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(16, 265)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(126, 14)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "Lack of physical activity:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(16, 241)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 14)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "Alcohol risks:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 217)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 14)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Smoking risks:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(16, 193)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(163, 14)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Risk of personal medical history:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 169)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(142, 14)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Risk of high blood pressure:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 145)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(149, 14)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Risk of family medical history:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 15)
        Me.Label6.MaximumSize = New System.Drawing.Size(600, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(587, 84)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = resources.GetString("Label6.Text")
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.BtnBackAdvice)
        Me.TabPage10.Controls.Add(Me.BtnNxtAdvice)
        Me.TabPage10.Controls.Add(Me.GroupBox28)
        Me.TabPage10.Controls.Add(Me.GroupBox27)
        Me.TabPage10.Controls.Add(Me.GroupBox26)
        Me.TabPage10.Controls.Add(Me.GroupBox25)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(615, 580)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "Advice"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'BtnBackAdvice
        '
        Me.BtnBackAdvice.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBackAdvice.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BtnBackAdvice.Location = New System.Drawing.Point(491, 557)
        Me.BtnBackAdvice.Name = "BtnBackAdvice"
        Me.BtnBackAdvice.Size = New System.Drawing.Size(52, 23)
        Me.BtnBackAdvice.TabIndex = 86
        Me.BtnBackAdvice.Text = "< Back"
        Me.BtnBackAdvice.UseVisualStyleBackColor = True
        '
        'BtnNxtAdvice
        '
        Me.BtnNxtAdvice.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNxtAdvice.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BtnNxtAdvice.Location = New System.Drawing.Point(550, 557)
        Me.BtnNxtAdvice.Name = "BtnNxtAdvice"
        Me.BtnNxtAdvice.Size = New System.Drawing.Size(52, 23)
        Me.BtnNxtAdvice.TabIndex = 85
        Me.BtnNxtAdvice.Text = "Next >"
        Me.BtnNxtAdvice.UseVisualStyleBackColor = True
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.RCEmployment)
        Me.GroupBox28.Controls.Add(Me.RCIncomeMax)
        Me.GroupBox28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox28.Location = New System.Drawing.Point(16, 213)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(277, 73)
        Me.GroupBox28.TabIndex = 11
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Financial"
        '
        'RCEmployment
        '
        Me.RCEmployment.BackColor = System.Drawing.Color.Transparent
        Me.RCEmployment.Caption = "Employment counselling"
        Me.RCEmployment.Description = "Vocational counselling"
        Me.RCEmployment.EpisodeType = Nothing
        Me.RCEmployment.EpisodeTypeFlag = False
        Me.RCEmployment.Extension = Nothing
        Me.RCEmployment.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCEmployment.HiddenExt = ""
        Me.RCEmployment.LabelStatus = Nothing
        Me.RCEmployment.Location = New System.Drawing.Point(6, 44)
        Me.RCEmployment.Name = "RCEmployment"
        Me.RCEmployment.Priority = CType(2, Short)
        Me.RCEmployment.QualifierType = Nothing
        Me.RCEmployment.QualifierValue = Nothing
        Me.RCEmployment.RCtermID = "00kVO"
        Me.RCEmployment.RCtermIDE = "000000"
        Me.RCEmployment.ReadCode = "6744."
        Me.RCEmployment.SetToolTip = Nothing
        Me.RCEmployment.Size = New System.Drawing.Size(261, 20)
        Me.RCEmployment.StartDate = New Date(CType(0, Long))
        Me.RCEmployment.TabIndex = 1
        Me.RCEmployment.Units = Nothing
        Me.RCEmployment.Value = CType(0, Short)
        Me.RCEmployment.Visibility = True
        Me.RCEmployment.vText = ""
        Me.RCEmployment.vTextStatus = True
        '
        'RCIncomeMax
        '
        Me.RCIncomeMax.BackColor = System.Drawing.Color.Transparent
        Me.RCIncomeMax.Caption = "Benefits counselling advice"
        Me.RCIncomeMax.Description = "Benefits counselling"
        Me.RCIncomeMax.EpisodeType = Nothing
        Me.RCIncomeMax.EpisodeTypeFlag = False
        Me.RCIncomeMax.Extension = Nothing
        Me.RCIncomeMax.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCIncomeMax.HiddenExt = ""
        Me.RCIncomeMax.LabelStatus = Nothing
        Me.RCIncomeMax.Location = New System.Drawing.Point(6, 18)
        Me.RCIncomeMax.Name = "RCIncomeMax"
        Me.RCIncomeMax.Priority = CType(2, Short)
        Me.RCIncomeMax.QualifierType = Nothing
        Me.RCIncomeMax.QualifierValue = Nothing
        Me.RCIncomeMax.RCtermID = "00kVO"
        Me.RCIncomeMax.RCtermIDE = "000000"
        Me.RCIncomeMax.ReadCode = "6743."
        Me.RCIncomeMax.SetToolTip = Nothing
        Me.RCIncomeMax.Size = New System.Drawing.Size(261, 20)
        Me.RCIncomeMax.StartDate = New Date(CType(0, Long))
        Me.RCIncomeMax.TabIndex = 0
        Me.RCIncomeMax.Units = Nothing
        Me.RCIncomeMax.Value = CType(0, Short)
        Me.RCIncomeMax.Visibility = True
        Me.RCIncomeMax.vText = ""
        Me.RCIncomeMax.vTextStatus = True
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.RCVolunteer)
        Me.GroupBox27.Controls.Add(Me.RCCommunity)
        Me.GroupBox27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox27.Location = New System.Drawing.Point(16, 135)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(277, 72)
        Me.GroupBox27.TabIndex = 10
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "General"
        '
        'RCVolunteer
        '
        Me.RCVolunteer.BackColor = System.Drawing.Color.Transparent
        Me.RCVolunteer.Caption = "Advice on Volunteering"
        Me.RCVolunteer.Description = "Referral to voluntary service"
        Me.RCVolunteer.EpisodeType = Nothing
        Me.RCVolunteer.EpisodeTypeFlag = False
        Me.RCVolunteer.Extension = Nothing
        Me.RCVolunteer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCVolunteer.HiddenExt = ""
        Me.RCVolunteer.LabelStatus = Nothing
        Me.RCVolunteer.Location = New System.Drawing.Point(6, 44)
        Me.RCVolunteer.Name = "RCVolunteer"
        Me.RCVolunteer.Priority = CType(2, Short)
        Me.RCVolunteer.QualifierType = Nothing
        Me.RCVolunteer.QualifierValue = Nothing
        Me.RCVolunteer.RCtermID = "00kVO"
        Me.RCVolunteer.RCtermIDE = "000000"
        Me.RCVolunteer.ReadCode = "8HHN."
        Me.RCVolunteer.SetToolTip = Nothing
        Me.RCVolunteer.Size = New System.Drawing.Size(261, 20)
        Me.RCVolunteer.StartDate = New Date(CType(0, Long))
        Me.RCVolunteer.TabIndex = 1
        Me.RCVolunteer.Units = Nothing
        Me.RCVolunteer.Value = CType(0, Short)
        Me.RCVolunteer.Visibility = True
        Me.RCVolunteer.vText = ""
        Me.RCVolunteer.vTextStatus = True
        '
        'RCCommunity
        '
        Me.RCCommunity.BackColor = System.Drawing.Color.Transparent
        Me.RCCommunity.Caption = "Advice on Community Projects given"
        Me.RCCommunity.Description = "Voluntary social agency"
        Me.RCCommunity.EpisodeType = Nothing
        Me.RCCommunity.EpisodeTypeFlag = False
        Me.RCCommunity.Extension = Nothing
        Me.RCCommunity.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCCommunity.HiddenExt = "(Advice re community projects)"
        Me.RCCommunity.LabelStatus = Nothing
        Me.RCCommunity.Location = New System.Drawing.Point(6, 18)
        Me.RCCommunity.Name = "RCCommunity"
        Me.RCCommunity.Priority = CType(2, Short)
        Me.RCCommunity.QualifierType = Nothing
        Me.RCCommunity.QualifierValue = Nothing
        Me.RCCommunity.RCtermID = "00kVO"
        Me.RCCommunity.RCtermIDE = "000000"
        Me.RCCommunity.ReadCode = "8GC.."
        Me.RCCommunity.SetToolTip = Nothing
        Me.RCCommunity.Size = New System.Drawing.Size(261, 20)
        Me.RCCommunity.StartDate = New Date(CType(0, Long))
        Me.RCCommunity.TabIndex = 0
        Me.RCCommunity.Units = Nothing
        Me.RCCommunity.Value = CType(0, Short)
        Me.RCCommunity.Visibility = True
        Me.RCCommunity.vText = ""
        Me.RCCommunity.vTextStatus = True
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.RCHealthyWeight)
        Me.GroupBox26.Controls.Add(Me.RCLowChol)
        Me.GroupBox26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox26.Location = New System.Drawing.Point(16, 57)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(277, 72)
        Me.GroupBox26.TabIndex = 9
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Diet"
        '
        'RCHealthyWeight
        '
        Me.RCHealthyWeight.BackColor = System.Drawing.Color.Transparent
        Me.RCHealthyWeight.Caption = "Advice on healthy weight"
        Me.RCHealthyWeight.Description = "Diet leaflet given"
        Me.RCHealthyWeight.EpisodeType = Nothing
        Me.RCHealthyWeight.EpisodeTypeFlag = False
        Me.RCHealthyWeight.Extension = Nothing
        Me.RCHealthyWeight.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHealthyWeight.HiddenExt = ""
        Me.RCHealthyWeight.LabelStatus = Nothing
        Me.RCHealthyWeight.Location = New System.Drawing.Point(6, 44)
        Me.RCHealthyWeight.Name = "RCHealthyWeight"
        Me.RCHealthyWeight.Priority = CType(2, Short)
        Me.RCHealthyWeight.QualifierType = Nothing
        Me.RCHealthyWeight.QualifierValue = Nothing
        Me.RCHealthyWeight.RCtermID = "00kVO"
        Me.RCHealthyWeight.RCtermIDE = "000000"
        Me.RCHealthyWeight.ReadCode = "8CE4."
        Me.RCHealthyWeight.SetToolTip = Nothing
        Me.RCHealthyWeight.Size = New System.Drawing.Size(261, 20)
        Me.RCHealthyWeight.StartDate = New Date(CType(0, Long))
        Me.RCHealthyWeight.TabIndex = 1
        Me.RCHealthyWeight.Units = Nothing
        Me.RCHealthyWeight.Value = CType(0, Short)
        Me.RCHealthyWeight.Visibility = True
        Me.RCHealthyWeight.vText = ""
        Me.RCHealthyWeight.vTextStatus = True
        '
        'RCLowChol
        '
        Me.RCLowChol.BackColor = System.Drawing.Color.Transparent
        Me.RCLowChol.Caption = "Advice on low cholesterol diet"
        Me.RCLowChol.Description = "Patient advised re diet"
        Me.RCLowChol.EpisodeType = Nothing
        Me.RCLowChol.EpisodeTypeFlag = False
        Me.RCLowChol.Extension = Nothing
        Me.RCLowChol.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCLowChol.HiddenExt = "(Low cholesterol)"
        Me.RCLowChol.LabelStatus = Nothing
        Me.RCLowChol.Location = New System.Drawing.Point(6, 18)
        Me.RCLowChol.Name = "RCLowChol"
        Me.RCLowChol.Priority = CType(2, Short)
        Me.RCLowChol.QualifierType = Nothing
        Me.RCLowChol.QualifierValue = Nothing
        Me.RCLowChol.RCtermID = "00kVO"
        Me.RCLowChol.RCtermIDE = "000000"
        Me.RCLowChol.ReadCode = "8CA47"
        Me.RCLowChol.SetToolTip = Nothing
        Me.RCLowChol.Size = New System.Drawing.Size(261, 20)
        Me.RCLowChol.StartDate = New Date(CType(0, Long))
        Me.RCLowChol.TabIndex = 0
        Me.RCLowChol.Units = Nothing
        Me.RCLowChol.Value = CType(0, Short)
        Me.RCLowChol.Visibility = True
        Me.RCLowChol.vText = ""
        Me.RCLowChol.vTextStatus = True
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.RCSmokeFree)
        Me.GroupBox25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox25.Location = New System.Drawing.Point(16, 7)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(277, 45)
        Me.GroupBox25.TabIndex = 8
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Smoking"
        '
        'RCSmokeFree
        '
        Me.RCSmokeFree.BackColor = System.Drawing.Color.Transparent
        Me.RCSmokeFree.Caption = "Info given - 'Smoke free home' leaflet"
        Me.RCSmokeFree.Description = "Self-help advice leaflet given"
        Me.RCSmokeFree.EpisodeType = Nothing
        Me.RCSmokeFree.EpisodeTypeFlag = False
        Me.RCSmokeFree.Extension = Nothing
        Me.RCSmokeFree.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSmokeFree.HiddenExt = "(Smoke free home info)"
        Me.RCSmokeFree.LabelStatus = Nothing
        Me.RCSmokeFree.Location = New System.Drawing.Point(6, 18)
        Me.RCSmokeFree.Name = "RCSmokeFree"
        Me.RCSmokeFree.Priority = CType(2, Short)
        Me.RCSmokeFree.QualifierType = Nothing
        Me.RCSmokeFree.QualifierValue = Nothing
        Me.RCSmokeFree.RCtermID = "00kVO"
        Me.RCSmokeFree.RCtermIDE = "000000"
        Me.RCSmokeFree.ReadCode = "8CE.."
        Me.RCSmokeFree.SetToolTip = Nothing
        Me.RCSmokeFree.Size = New System.Drawing.Size(261, 20)
        Me.RCSmokeFree.StartDate = New Date(CType(0, Long))
        Me.RCSmokeFree.TabIndex = 0
        Me.RCSmokeFree.Units = Nothing
        Me.RCSmokeFree.Value = CType(0, Short)
        Me.RCSmokeFree.Visibility = True
        Me.RCSmokeFree.vText = ""
        Me.RCSmokeFree.vTextStatus = True
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.BtnBackRef)
        Me.TabPage11.Controls.Add(Me.BtnNxtRef)
        Me.TabPage11.Controls.Add(Me.Label34)
        Me.TabPage11.Controls.Add(Me.GroupBox39)
        Me.TabPage11.Controls.Add(Me.GroupBox38)
        Me.TabPage11.Controls.Add(Me.GroupBox37)
        Me.TabPage11.Controls.Add(Me.GroupBox36)
        Me.TabPage11.Controls.Add(Me.GroupBox35)
        Me.TabPage11.Controls.Add(Me.GroupBox34)
        Me.TabPage11.Controls.Add(Me.GroupBox33)
        Me.TabPage11.Controls.Add(Me.GroupBox32)
        Me.TabPage11.Controls.Add(Me.GroupBox31)
        Me.TabPage11.Controls.Add(Me.GroupBox30)
        Me.TabPage11.Controls.Add(Me.GroupBox29)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(615, 580)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = "Referrals"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'BtnBackRef
        '
        Me.BtnBackRef.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBackRef.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BtnBackRef.Location = New System.Drawing.Point(491, 557)
        Me.BtnBackRef.Name = "BtnBackRef"
        Me.BtnBackRef.Size = New System.Drawing.Size(52, 23)
        Me.BtnBackRef.TabIndex = 88
        Me.BtnBackRef.Text = "< Back"
        Me.BtnBackRef.UseVisualStyleBackColor = True
        '
        'BtnNxtRef
        '
        Me.BtnNxtRef.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNxtRef.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BtnNxtRef.Location = New System.Drawing.Point(550, 557)
        Me.BtnNxtRef.Name = "BtnNxtRef"
        Me.BtnNxtRef.Size = New System.Drawing.Size(52, 23)
        Me.BtnNxtRef.TabIndex = 87
        Me.BtnNxtRef.Text = "Next >"
        Me.BtnNxtRef.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(330, 387)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(245, 13)
        Me.Label34.TabIndex = 32
        Me.Label34.Text = "Click on the 'i' button to record reason for referral"
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.RCRefPractNurse)
        Me.GroupBox39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox39.Location = New System.Drawing.Point(320, 332)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(277, 47)
        Me.GroupBox39.TabIndex = 22
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "Other"
        '
        'RCRefPractNurse
        '
        Me.RCRefPractNurse.BackColor = System.Drawing.Color.Transparent
        Me.RCRefPractNurse.Caption = "Referral to practice nurse"
        Me.RCRefPractNurse.Description = "Referral to practice nurse"
        Me.RCRefPractNurse.EpisodeType = Nothing
        Me.RCRefPractNurse.EpisodeTypeFlag = False
        Me.RCRefPractNurse.Extension = Nothing
        Me.RCRefPractNurse.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCRefPractNurse.HiddenExt = ""
        Me.RCRefPractNurse.LabelStatus = Nothing
        Me.RCRefPractNurse.Location = New System.Drawing.Point(6, 19)
        Me.RCRefPractNurse.Name = "RCRefPractNurse"
        Me.RCRefPractNurse.Priority = CType(2, Short)
        Me.RCRefPractNurse.QualifierType = Nothing
        Me.RCRefPractNurse.QualifierValue = Nothing
        Me.RCRefPractNurse.RCtermID = "00kVO"
        Me.RCRefPractNurse.RCtermIDE = "000000"
        Me.RCRefPractNurse.ReadCode = "ZL633"
        Me.RCRefPractNurse.SetToolTip = Nothing
        Me.RCRefPractNurse.Size = New System.Drawing.Size(261, 20)
        Me.RCRefPractNurse.StartDate = New Date(CType(0, Long))
        Me.RCRefPractNurse.TabIndex = 1
        Me.RCRefPractNurse.Units = Nothing
        Me.RCRefPractNurse.Value = CType(0, Short)
        Me.RCRefPractNurse.Visibility = True
        Me.RCRefPractNurse.vText = ""
        Me.RCRefPractNurse.vTextStatus = True
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.RCDentalServ)
        Me.GroupBox38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox38.Location = New System.Drawing.Point(320, 7)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(277, 44)
        Me.GroupBox38.TabIndex = 21
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "Dental"
        '
        'RCDentalServ
        '
        Me.RCDentalServ.BackColor = System.Drawing.Color.Transparent
        Me.RCDentalServ.Caption = "Referral to dental service"
        Me.RCDentalServ.Description = "Referral to dental service"
        Me.RCDentalServ.EpisodeType = Nothing
        Me.RCDentalServ.EpisodeTypeFlag = False
        Me.RCDentalServ.Extension = Nothing
        Me.RCDentalServ.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDentalServ.HiddenExt = ""
        Me.RCDentalServ.LabelStatus = Nothing
        Me.RCDentalServ.Location = New System.Drawing.Point(6, 18)
        Me.RCDentalServ.Name = "RCDentalServ"
        Me.RCDentalServ.Priority = CType(2, Short)
        Me.RCDentalServ.QualifierType = Nothing
        Me.RCDentalServ.QualifierValue = Nothing
        Me.RCDentalServ.RCtermID = "00kVO"
        Me.RCDentalServ.RCtermIDE = "000000"
        Me.RCDentalServ.ReadCode = "8Ho.."
        Me.RCDentalServ.SetToolTip = Nothing
        Me.RCDentalServ.Size = New System.Drawing.Size(261, 20)
        Me.RCDentalServ.StartDate = New Date(CType(0, Long))
        Me.RCDentalServ.TabIndex = 0
        Me.RCDentalServ.Units = Nothing
        Me.RCDentalServ.Value = CType(0, Short)
        Me.RCDentalServ.Visibility = True
        Me.RCDentalServ.vText = ""
        Me.RCDentalServ.vTextStatus = True
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.RCHealthCoach)
        Me.GroupBox37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox37.Location = New System.Drawing.Point(320, 207)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(277, 44)
        Me.GroupBox37.TabIndex = 20
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "Wellbeing"
        '
        'RCHealthCoach
        '
        Me.RCHealthCoach.BackColor = System.Drawing.Color.Transparent
        Me.RCHealthCoach.Caption = "Referred for health coaching"
        Me.RCHealthCoach.Description = "Referred for health coaching"
        Me.RCHealthCoach.EpisodeType = Nothing
        Me.RCHealthCoach.EpisodeTypeFlag = False
        Me.RCHealthCoach.Extension = Nothing
        Me.RCHealthCoach.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHealthCoach.HiddenExt = ""
        Me.RCHealthCoach.LabelStatus = Nothing
        Me.RCHealthCoach.Location = New System.Drawing.Point(6, 18)
        Me.RCHealthCoach.Name = "RCHealthCoach"
        Me.RCHealthCoach.Priority = CType(2, Short)
        Me.RCHealthCoach.QualifierType = Nothing
        Me.RCHealthCoach.QualifierValue = Nothing
        Me.RCHealthCoach.RCtermID = "00kVO"
        Me.RCHealthCoach.RCtermIDE = "000000"
        Me.RCHealthCoach.ReadCode = "8Hk7."
        Me.RCHealthCoach.SetToolTip = Nothing
        Me.RCHealthCoach.Size = New System.Drawing.Size(261, 20)
        Me.RCHealthCoach.StartDate = New Date(CType(0, Long))
        Me.RCHealthCoach.TabIndex = 0
        Me.RCHealthCoach.Units = Nothing
        Me.RCHealthCoach.Value = CType(0, Short)
        Me.RCHealthCoach.Visibility = True
        Me.RCHealthCoach.vText = ""
        Me.RCHealthCoach.vTextStatus = True
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.RCEnergyAdvice)
        Me.GroupBox36.Controls.Add(Me.RCRefIncomeMax)
        Me.GroupBox36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox36.Location = New System.Drawing.Point(320, 257)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(277, 69)
        Me.GroupBox36.TabIndex = 19
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Financial"
        '
        'RCEnergyAdvice
        '
        Me.RCEnergyAdvice.BackColor = System.Drawing.Color.Transparent
        Me.RCEnergyAdvice.Caption = "Energy advice referral"
        Me.RCEnergyAdvice.Description = "Poverty"
        Me.RCEnergyAdvice.EpisodeType = Nothing
        Me.RCEnergyAdvice.EpisodeTypeFlag = False
        Me.RCEnergyAdvice.Extension = Nothing
        Me.RCEnergyAdvice.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCEnergyAdvice.HiddenExt = "(Energy advice referral)"
        Me.RCEnergyAdvice.LabelStatus = Nothing
        Me.RCEnergyAdvice.Location = New System.Drawing.Point(6, 44)
        Me.RCEnergyAdvice.Name = "RCEnergyAdvice"
        Me.RCEnergyAdvice.Priority = CType(2, Short)
        Me.RCEnergyAdvice.QualifierType = Nothing
        Me.RCEnergyAdvice.QualifierValue = Nothing
        Me.RCEnergyAdvice.RCtermID = "00kVO"
        Me.RCEnergyAdvice.RCtermIDE = "000000"
        Me.RCEnergyAdvice.ReadCode = "8Hk.."
        Me.RCEnergyAdvice.SetToolTip = Nothing
        Me.RCEnergyAdvice.Size = New System.Drawing.Size(261, 20)
        Me.RCEnergyAdvice.StartDate = New Date(CType(0, Long))
        Me.RCEnergyAdvice.TabIndex = 1
        Me.RCEnergyAdvice.Units = Nothing
        Me.RCEnergyAdvice.Value = CType(0, Short)
        Me.RCEnergyAdvice.Visibility = True
        Me.RCEnergyAdvice.vText = ""
        Me.RCEnergyAdvice.vTextStatus = True
        '
        'RCRefIncomeMax
        '
        Me.RCRefIncomeMax.BackColor = System.Drawing.Color.Transparent
        Me.RCRefIncomeMax.Caption = "Benefits counselling advice"
        Me.RCRefIncomeMax.Description = "Benefits counselling"
        Me.RCRefIncomeMax.EpisodeType = Nothing
        Me.RCRefIncomeMax.EpisodeTypeFlag = False
        Me.RCRefIncomeMax.Extension = Nothing
        Me.RCRefIncomeMax.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCRefIncomeMax.HiddenExt = ""
        Me.RCRefIncomeMax.LabelStatus = Nothing
        Me.RCRefIncomeMax.Location = New System.Drawing.Point(6, 18)
        Me.RCRefIncomeMax.Name = "RCRefIncomeMax"
        Me.RCRefIncomeMax.Priority = CType(2, Short)
        Me.RCRefIncomeMax.QualifierType = Nothing
        Me.RCRefIncomeMax.QualifierValue = Nothing
        Me.RCRefIncomeMax.RCtermID = "00kVO"
        Me.RCRefIncomeMax.RCtermIDE = "000000"
        Me.RCRefIncomeMax.ReadCode = "6743."
        Me.RCRefIncomeMax.SetToolTip = Nothing
        Me.RCRefIncomeMax.Size = New System.Drawing.Size(261, 20)
        Me.RCRefIncomeMax.StartDate = New Date(CType(0, Long))
        Me.RCRefIncomeMax.TabIndex = 0
        Me.RCRefIncomeMax.Units = Nothing
        Me.RCRefIncomeMax.Value = CType(0, Short)
        Me.RCRefIncomeMax.Visibility = True
        Me.RCRefIncomeMax.vText = ""
        Me.RCRefIncomeMax.vTextStatus = True
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.RCvDecEmploy)
        Me.GroupBox35.Controls.Add(Me.RCCommEmploy)
        Me.GroupBox35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox35.Location = New System.Drawing.Point(320, 132)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(277, 69)
        Me.GroupBox35.TabIndex = 18
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "Employment"
        '
        'RCvDecEmploy
        '
        Me.RCvDecEmploy.BackColor = System.Drawing.Color.Transparent
        Me.RCvDecEmploy.Caption = "Declined referal to employment services"
        Me.RCvDecEmploy.Description = "No follow-up NOS"
        Me.RCvDecEmploy.EpisodeType = Nothing
        Me.RCvDecEmploy.EpisodeTypeFlag = False
        Me.RCvDecEmploy.Extension = Nothing
        Me.RCvDecEmploy.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvDecEmploy.HiddenExt = "(Employment services referral)"
        Me.RCvDecEmploy.LabelStatus = Nothing
        Me.RCvDecEmploy.Location = New System.Drawing.Point(6, 44)
        Me.RCvDecEmploy.Name = "RCvDecEmploy"
        Me.RCvDecEmploy.Priority = CType(2, Short)
        Me.RCvDecEmploy.QualifierType = Nothing
        Me.RCvDecEmploy.QualifierValue = Nothing
        Me.RCvDecEmploy.RCtermID = "00kVO"
        Me.RCvDecEmploy.RCtermIDE = "000000"
        Me.RCvDecEmploy.ReadCode = "8HAZ."
        Me.RCvDecEmploy.SetToolTip = Nothing
        Me.RCvDecEmploy.Size = New System.Drawing.Size(261, 20)
        Me.RCvDecEmploy.StartDate = New Date(CType(0, Long))
        Me.RCvDecEmploy.TabIndex = 1
        Me.RCvDecEmploy.Units = Nothing
        Me.RCvDecEmploy.Value = CType(0, Short)
        Me.RCvDecEmploy.Visibility = True
        Me.RCvDecEmploy.vText = ""
        Me.RCvDecEmploy.vTextStatus = True
        '
        'RCCommEmploy
        '
        Me.RCCommEmploy.BackColor = System.Drawing.Color.Transparent
        Me.RCCommEmploy.Caption = "Referral to community employment services"
        Me.RCCommEmploy.Description = "Employment services"
        Me.RCCommEmploy.EpisodeType = Nothing
        Me.RCCommEmploy.EpisodeTypeFlag = False
        Me.RCCommEmploy.Extension = Nothing
        Me.RCCommEmploy.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCCommEmploy.HiddenExt = ""
        Me.RCCommEmploy.LabelStatus = Nothing
        Me.RCCommEmploy.Location = New System.Drawing.Point(6, 18)
        Me.RCCommEmploy.Name = "RCCommEmploy"
        Me.RCCommEmploy.Priority = CType(2, Short)
        Me.RCCommEmploy.QualifierType = Nothing
        Me.RCCommEmploy.QualifierValue = Nothing
        Me.RCCommEmploy.RCtermID = "00kVO"
        Me.RCCommEmploy.RCtermIDE = "000000"
        Me.RCCommEmploy.ReadCode = "67N0."
        Me.RCCommEmploy.SetToolTip = Nothing
        Me.RCCommEmploy.Size = New System.Drawing.Size(261, 20)
        Me.RCCommEmploy.StartDate = New Date(CType(0, Long))
        Me.RCCommEmploy.TabIndex = 0
        Me.RCCommEmploy.Units = Nothing
        Me.RCCommEmploy.Value = CType(0, Short)
        Me.RCCommEmploy.Visibility = True
        Me.RCCommEmploy.vText = ""
        Me.RCCommEmploy.vTextStatus = True
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.RCDecLitServ)
        Me.GroupBox34.Controls.Add(Me.RCLitServ)
        Me.GroupBox34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox34.Location = New System.Drawing.Point(320, 57)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(277, 69)
        Me.GroupBox34.TabIndex = 17
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "Literacy"
        '
        'RCDecLitServ
        '
        Me.RCDecLitServ.BackColor = System.Drawing.Color.Transparent
        Me.RCDecLitServ.Caption = "Declined literacy referral"
        Me.RCDecLitServ.Description = "Follow-up refused"
        Me.RCDecLitServ.EpisodeType = Nothing
        Me.RCDecLitServ.EpisodeTypeFlag = False
        Me.RCDecLitServ.Extension = Nothing
        Me.RCDecLitServ.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDecLitServ.HiddenExt = "(Literacy referral)"
        Me.RCDecLitServ.LabelStatus = Nothing
        Me.RCDecLitServ.Location = New System.Drawing.Point(6, 44)
        Me.RCDecLitServ.Name = "RCDecLitServ"
        Me.RCDecLitServ.Priority = CType(2, Short)
        Me.RCDecLitServ.QualifierType = Nothing
        Me.RCDecLitServ.QualifierValue = Nothing
        Me.RCDecLitServ.RCtermID = "00kVO"
        Me.RCDecLitServ.RCtermIDE = "000000"
        Me.RCDecLitServ.ReadCode = "8HA5."
        Me.RCDecLitServ.SetToolTip = Nothing
        Me.RCDecLitServ.Size = New System.Drawing.Size(261, 20)
        Me.RCDecLitServ.StartDate = New Date(CType(0, Long))
        Me.RCDecLitServ.TabIndex = 1
        Me.RCDecLitServ.Units = Nothing
        Me.RCDecLitServ.Value = CType(0, Short)
        Me.RCDecLitServ.Visibility = True
        Me.RCDecLitServ.vText = ""
        Me.RCDecLitServ.vTextStatus = True
        '
        'RCLitServ
        '
        Me.RCLitServ.BackColor = System.Drawing.Color.Transparent
        Me.RCLitServ.Caption = "Refer to literacy services"
        Me.RCLitServ.Description = "Communication skills training"
        Me.RCLitServ.EpisodeType = Nothing
        Me.RCLitServ.EpisodeTypeFlag = False
        Me.RCLitServ.Extension = Nothing
        Me.RCLitServ.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCLitServ.HiddenExt = ""
        Me.RCLitServ.LabelStatus = Nothing
        Me.RCLitServ.Location = New System.Drawing.Point(6, 18)
        Me.RCLitServ.Name = "RCLitServ"
        Me.RCLitServ.Priority = CType(2, Short)
        Me.RCLitServ.QualifierType = Nothing
        Me.RCLitServ.QualifierValue = Nothing
        Me.RCLitServ.RCtermID = "00kVO"
        Me.RCLitServ.RCtermIDE = "000000"
        Me.RCLitServ.ReadCode = "Z7A3."
        Me.RCLitServ.SetToolTip = Nothing
        Me.RCLitServ.Size = New System.Drawing.Size(261, 20)
        Me.RCLitServ.StartDate = New Date(CType(0, Long))
        Me.RCLitServ.TabIndex = 0
        Me.RCLitServ.Units = Nothing
        Me.RCLitServ.Value = CType(0, Short)
        Me.RCLitServ.Visibility = True
        Me.RCLitServ.vText = ""
        Me.RCLitServ.vTextStatus = True
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.RCPCMHT)
        Me.GroupBox33.Controls.Add(Me.RCMHCT)
        Me.GroupBox33.Controls.Add(Me.RCCommMHT)
        Me.GroupBox33.Controls.Add(Me.RCMHT)
        Me.GroupBox33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox33.Location = New System.Drawing.Point(16, 385)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(277, 122)
        Me.GroupBox33.TabIndex = 16
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "Mental Health"
        '
        'RCPCMHT
        '
        Me.RCPCMHT.BackColor = System.Drawing.Color.Transparent
        Me.RCPCMHT.Caption = "Refer to primary care mental health team"
        Me.RCPCMHT.Description = "Refer to primary care mental health team"
        Me.RCPCMHT.EpisodeType = Nothing
        Me.RCPCMHT.EpisodeTypeFlag = False
        Me.RCPCMHT.Extension = Nothing
        Me.RCPCMHT.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPCMHT.HiddenExt = ""
        Me.RCPCMHT.LabelStatus = Nothing
        Me.RCPCMHT.Location = New System.Drawing.Point(6, 96)
        Me.RCPCMHT.Name = "RCPCMHT"
        Me.RCPCMHT.Priority = CType(2, Short)
        Me.RCPCMHT.QualifierType = Nothing
        Me.RCPCMHT.QualifierValue = Nothing
        Me.RCPCMHT.RCtermID = "00kVO"
        Me.RCPCMHT.RCtermIDE = "000000"
        Me.RCPCMHT.ReadCode = "8Hc2."
        Me.RCPCMHT.SetToolTip = Nothing
        Me.RCPCMHT.Size = New System.Drawing.Size(261, 20)
        Me.RCPCMHT.StartDate = New Date(CType(0, Long))
        Me.RCPCMHT.TabIndex = 3
        Me.RCPCMHT.Units = Nothing
        Me.RCPCMHT.Value = CType(0, Short)
        Me.RCPCMHT.Visibility = True
        Me.RCPCMHT.vText = ""
        Me.RCPCMHT.vTextStatus = True
        '
        'RCMHCT
        '
        Me.RCMHCT.BackColor = System.Drawing.Color.Transparent
        Me.RCMHCT.Caption = "Refer to mental health crisis team"
        Me.RCMHCT.Description = "Refer to mental health crisis team"
        Me.RCMHCT.EpisodeType = Nothing
        Me.RCMHCT.EpisodeTypeFlag = False
        Me.RCMHCT.Extension = Nothing
        Me.RCMHCT.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCMHCT.HiddenExt = ""
        Me.RCMHCT.LabelStatus = Nothing
        Me.RCMHCT.Location = New System.Drawing.Point(6, 70)
        Me.RCMHCT.Name = "RCMHCT"
        Me.RCMHCT.Priority = CType(2, Short)
        Me.RCMHCT.QualifierType = Nothing
        Me.RCMHCT.QualifierValue = Nothing
        Me.RCMHCT.RCtermID = "00kVO"
        Me.RCMHCT.RCtermIDE = "000000"
        Me.RCMHCT.ReadCode = "8Hc1."
        Me.RCMHCT.SetToolTip = Nothing
        Me.RCMHCT.Size = New System.Drawing.Size(261, 20)
        Me.RCMHCT.StartDate = New Date(CType(0, Long))
        Me.RCMHCT.TabIndex = 2
        Me.RCMHCT.Units = Nothing
        Me.RCMHCT.Value = CType(0, Short)
        Me.RCMHCT.Visibility = True
        Me.RCMHCT.vText = ""
        Me.RCMHCT.vTextStatus = True
        '
        'RCCommMHT
        '
        Me.RCCommMHT.BackColor = System.Drawing.Color.Transparent
        Me.RCCommMHT.Caption = "Refer to community mental health team"
        Me.RCCommMHT.Description = "Refer to community mental health team"
        Me.RCCommMHT.EpisodeType = Nothing
        Me.RCCommMHT.EpisodeTypeFlag = False
        Me.RCCommMHT.Extension = Nothing
        Me.RCCommMHT.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCCommMHT.HiddenExt = ""
        Me.RCCommMHT.LabelStatus = Nothing
        Me.RCCommMHT.Location = New System.Drawing.Point(6, 44)
        Me.RCCommMHT.Name = "RCCommMHT"
        Me.RCCommMHT.Priority = CType(2, Short)
        Me.RCCommMHT.QualifierType = Nothing
        Me.RCCommMHT.QualifierValue = Nothing
        Me.RCCommMHT.RCtermID = "00kVO"
        Me.RCCommMHT.RCtermIDE = "000000"
        Me.RCCommMHT.ReadCode = "8Hc0."
        Me.RCCommMHT.SetToolTip = Nothing
        Me.RCCommMHT.Size = New System.Drawing.Size(261, 20)
        Me.RCCommMHT.StartDate = New Date(CType(0, Long))
        Me.RCCommMHT.TabIndex = 1
        Me.RCCommMHT.Units = Nothing
        Me.RCCommMHT.Value = CType(0, Short)
        Me.RCCommMHT.Visibility = True
        Me.RCCommMHT.vText = ""
        Me.RCCommMHT.vTextStatus = True
        '
        'RCMHT
        '
        Me.RCMHT.BackColor = System.Drawing.Color.Transparent
        Me.RCMHT.Caption = "Refer to mental health team"
        Me.RCMHT.Description = "Refer to mental health team"
        Me.RCMHT.EpisodeType = Nothing
        Me.RCMHT.EpisodeTypeFlag = False
        Me.RCMHT.Extension = Nothing
        Me.RCMHT.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCMHT.HiddenExt = ""
        Me.RCMHT.LabelStatus = Nothing
        Me.RCMHT.Location = New System.Drawing.Point(6, 18)
        Me.RCMHT.Name = "RCMHT"
        Me.RCMHT.Priority = CType(2, Short)
        Me.RCMHT.QualifierType = Nothing
        Me.RCMHT.QualifierValue = Nothing
        Me.RCMHT.RCtermID = "00kVO"
        Me.RCMHT.RCtermIDE = "000000"
        Me.RCMHT.ReadCode = "8Hc.."
        Me.RCMHT.SetToolTip = Nothing
        Me.RCMHT.Size = New System.Drawing.Size(261, 20)
        Me.RCMHT.StartDate = New Date(CType(0, Long))
        Me.RCMHT.TabIndex = 0
        Me.RCMHT.Units = Nothing
        Me.RCMHT.Value = CType(0, Short)
        Me.RCMHT.Visibility = True
        Me.RCMHT.vText = ""
        Me.RCMHT.vTextStatus = True
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.RCAlcTreat)
        Me.GroupBox32.Controls.Add(Me.RCBIServ)
        Me.GroupBox32.Controls.Add(Me.RCDecCommAlc)
        Me.GroupBox32.Controls.Add(Me.RCCommAlc)
        Me.GroupBox32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox32.Location = New System.Drawing.Point(16, 257)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(277, 122)
        Me.GroupBox32.TabIndex = 15
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Alcohol"
        '
        'RCAlcTreat
        '
        Me.RCAlcTreat.BackColor = System.Drawing.Color.Transparent
        Me.RCAlcTreat.Caption = "Referral to specialist alcohol treatment service"
        Me.RCAlcTreat.Description = "Referral to specialist alcohol treatment service"
        Me.RCAlcTreat.EpisodeType = Nothing
        Me.RCAlcTreat.EpisodeTypeFlag = False
        Me.RCAlcTreat.Extension = Nothing
        Me.RCAlcTreat.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCAlcTreat.HiddenExt = ""
        Me.RCAlcTreat.LabelStatus = Nothing
        Me.RCAlcTreat.Location = New System.Drawing.Point(6, 96)
        Me.RCAlcTreat.Name = "RCAlcTreat"
        Me.RCAlcTreat.Priority = CType(2, Short)
        Me.RCAlcTreat.QualifierType = Nothing
        Me.RCAlcTreat.QualifierValue = Nothing
        Me.RCAlcTreat.RCtermID = "00kVO"
        Me.RCAlcTreat.RCtermIDE = "000000"
        Me.RCAlcTreat.ReadCode = "8HkG."
        Me.RCAlcTreat.SetToolTip = Nothing
        Me.RCAlcTreat.Size = New System.Drawing.Size(261, 20)
        Me.RCAlcTreat.StartDate = New Date(CType(0, Long))
        Me.RCAlcTreat.TabIndex = 3
        Me.RCAlcTreat.Units = Nothing
        Me.RCAlcTreat.Value = CType(0, Short)
        Me.RCAlcTreat.Visibility = True
        Me.RCAlcTreat.vText = ""
        Me.RCAlcTreat.vTextStatus = True
        '
        'RCBIServ
        '
        Me.RCBIServ.BackColor = System.Drawing.Color.Transparent
        Me.RCBIServ.Caption = "Referral to alcohol brief intervention service"
        Me.RCBIServ.Description = "Referral to alcohol brief intervention service"
        Me.RCBIServ.EpisodeType = Nothing
        Me.RCBIServ.EpisodeTypeFlag = False
        Me.RCBIServ.Extension = Nothing
        Me.RCBIServ.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBIServ.HiddenExt = ""
        Me.RCBIServ.LabelStatus = Nothing
        Me.RCBIServ.Location = New System.Drawing.Point(6, 70)
        Me.RCBIServ.Name = "RCBIServ"
        Me.RCBIServ.Priority = CType(2, Short)
        Me.RCBIServ.QualifierType = Nothing
        Me.RCBIServ.QualifierValue = Nothing
        Me.RCBIServ.RCtermID = "00kVO"
        Me.RCBIServ.RCtermIDE = "000000"
        Me.RCBIServ.ReadCode = "8HkJ."
        Me.RCBIServ.SetToolTip = Nothing
        Me.RCBIServ.Size = New System.Drawing.Size(261, 20)
        Me.RCBIServ.StartDate = New Date(CType(0, Long))
        Me.RCBIServ.TabIndex = 2
        Me.RCBIServ.Units = Nothing
        Me.RCBIServ.Value = CType(0, Short)
        Me.RCBIServ.Visibility = True
        Me.RCBIServ.vText = ""
        Me.RCBIServ.vTextStatus = True
        '
        'RCDecCommAlc
        '
        Me.RCDecCommAlc.BackColor = System.Drawing.Color.Transparent
        Me.RCDecCommAlc.Caption = "Declined referral to community alcohol team"
        Me.RCDecCommAlc.Description = "Follow-up refused"
        Me.RCDecCommAlc.EpisodeType = Nothing
        Me.RCDecCommAlc.EpisodeTypeFlag = False
        Me.RCDecCommAlc.Extension = Nothing
    End Sub

End Class
