Imports EscroDC
Imports System.Windows.Forms
Partial Public Class FrmAssessment
    Inherits FrmBlank


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()

        'RCDecCommAlc 
        '
        Me.RCDecCommAlc.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDecCommAlc.HiddenExt = "(Community alcohol team)"
        Me.RCDecCommAlc.LabelStatus = Nothing
        Me.RCDecCommAlc.Location = New System.Drawing.Point(6, 44)
        Me.RCDecCommAlc.Name = "RCDecCommAlc"
        Me.RCDecCommAlc.Priority = CType(2, Short)
        Me.RCDecCommAlc.QualifierType = Nothing
        Me.RCDecCommAlc.QualifierValue = Nothing
        Me.RCDecCommAlc.RCtermID = "00kVO"
        Me.RCDecCommAlc.RCtermIDE = "000000"
        Me.RCDecCommAlc.ReadCode = "8HA5."
        Me.RCDecCommAlc.SetToolTip = Nothing
        Me.RCDecCommAlc.Size = New System.Drawing.Size(261, 20)
        Me.RCDecCommAlc.StartDate = New Date(CType(0, Long))
        Me.RCDecCommAlc.TabIndex = 1
        Me.RCDecCommAlc.Units = Nothing
        Me.RCDecCommAlc.Value = CType(0, Short)
        Me.RCDecCommAlc.Visibility = True
        Me.RCDecCommAlc.vText = ""
        Me.RCDecCommAlc.vTextStatus = True
        '
        'RCCommAlc
        '
        Me.RCCommAlc.BackColor = System.Drawing.Color.Transparent
        Me.RCCommAlc.Caption = "Referral to community alcohol team"
        Me.RCCommAlc.Description = "Referral to community alcohol team"
        Me.RCCommAlc.EpisodeType = Nothing
        Me.RCCommAlc.EpisodeTypeFlag = False
        Me.RCCommAlc.Extension = Nothing
        Me.RCCommAlc.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCCommAlc.HiddenExt = ""
        Me.RCCommAlc.LabelStatus = Nothing
        Me.RCCommAlc.Location = New System.Drawing.Point(6, 18)
        Me.RCCommAlc.Name = "RCCommAlc"
        Me.RCCommAlc.Priority = CType(2, Short)
        Me.RCCommAlc.QualifierType = Nothing
        Me.RCCommAlc.QualifierValue = Nothing
        Me.RCCommAlc.RCtermID = "00kVO"
        Me.RCCommAlc.RCtermIDE = "000000"
        Me.RCCommAlc.ReadCode = "8H7p."
        Me.RCCommAlc.SetToolTip = Nothing
        Me.RCCommAlc.Size = New System.Drawing.Size(261, 20)
        Me.RCCommAlc.StartDate = New Date(CType(0, Long))
        Me.RCCommAlc.TabIndex = 0
        Me.RCCommAlc.Units = Nothing
        Me.RCCommAlc.Value = CType(0, Short)
        Me.RCCommAlc.Visibility = True
        Me.RCCommAlc.vText = ""
        Me.RCCommAlc.vTextStatus = True
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.RCDecExProg)
        Me.GroupBox31.Controls.Add(Me.RCExerciseProg)
        Me.GroupBox31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox31.Location = New System.Drawing.Point(16, 182)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(277, 69)
        Me.GroupBox31.TabIndex = 14
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Exercise"
        '
        'RCDecExProg
        '
        Me.RCDecExProg.BackColor = System.Drawing.Color.Transparent
        Me.RCDecExProg.Caption = "Declined ref to physical exercise programme"
        Me.RCDecExProg.Description = "Declined referral to physical exercise programme"
        Me.RCDecExProg.EpisodeType = Nothing
        Me.RCDecExProg.EpisodeTypeFlag = False
        Me.RCDecExProg.Extension = Nothing
        Me.RCDecExProg.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDecExProg.HiddenExt = ""
        Me.RCDecExProg.LabelStatus = Nothing
        Me.RCDecExProg.Location = New System.Drawing.Point(6, 44)
        Me.RCDecExProg.Name = "RCDecExProg"
        Me.RCDecExProg.Priority = CType(2, Short)
        Me.RCDecExProg.QualifierType = Nothing
        Me.RCDecExProg.QualifierValue = Nothing
        Me.RCDecExProg.RCtermID = "00kVO"
        Me.RCDecExProg.RCtermIDE = "000000"
        Me.RCDecExProg.ReadCode = "138S."
        Me.RCDecExProg.SetToolTip = Nothing
        Me.RCDecExProg.Size = New System.Drawing.Size(261, 20)
        Me.RCDecExProg.StartDate = New Date(CType(0, Long))
        Me.RCDecExProg.TabIndex = 1
        Me.RCDecExProg.Units = Nothing
        Me.RCDecExProg.Value = CType(0, Short)
        Me.RCDecExProg.Visibility = True
        Me.RCDecExProg.vText = ""
        Me.RCDecExProg.vTextStatus = True
        '
        'RCExerciseProg
        '
        Me.RCExerciseProg.BackColor = System.Drawing.Color.Transparent
        Me.RCExerciseProg.Caption = "Referral to exercise programme"
        Me.RCExerciseProg.Description = "Referral to exercise programme"
        Me.RCExerciseProg.EpisodeType = Nothing
        Me.RCExerciseProg.EpisodeTypeFlag = False
        Me.RCExerciseProg.Extension = Nothing
        Me.RCExerciseProg.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCExerciseProg.HiddenExt = ""
        Me.RCExerciseProg.LabelStatus = Nothing
        Me.RCExerciseProg.Location = New System.Drawing.Point(6, 18)
        Me.RCExerciseProg.Name = "RCExerciseProg"
        Me.RCExerciseProg.Priority = CType(2, Short)
        Me.RCExerciseProg.QualifierType = Nothing
        Me.RCExerciseProg.QualifierValue = Nothing
        Me.RCExerciseProg.RCtermID = "00kVO"
        Me.RCExerciseProg.RCtermIDE = "000000"
        Me.RCExerciseProg.ReadCode = "8HHc."
        Me.RCExerciseProg.SetToolTip = Nothing
        Me.RCExerciseProg.Size = New System.Drawing.Size(261, 20)
        Me.RCExerciseProg.StartDate = New Date(CType(0, Long))
        Me.RCExerciseProg.TabIndex = 0
        Me.RCExerciseProg.Units = Nothing
        Me.RCExerciseProg.Value = CType(0, Short)
        Me.RCExerciseProg.Visibility = True
        Me.RCExerciseProg.vText = ""
        Me.RCExerciseProg.vTextStatus = True
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.RCDecDiet)
        Me.GroupBox30.Controls.Add(Me.RCWeightMan)
        Me.GroupBox30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox30.Location = New System.Drawing.Point(16, 107)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(277, 69)
        Me.GroupBox30.TabIndex = 13
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Weight"
        '
        'RCDecDiet
        '
        Me.RCDecDiet.BackColor = System.Drawing.Color.Transparent
        Me.RCDecDiet.Caption = "Declined referral to dietician"
        Me.RCDecDiet.Description = "Referral to dietician declined"
        Me.RCDecDiet.EpisodeType = Nothing
        Me.RCDecDiet.EpisodeTypeFlag = False
        Me.RCDecDiet.Extension = Nothing
        Me.RCDecDiet.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDecDiet.HiddenExt = ""
        Me.RCDecDiet.LabelStatus = Nothing
        Me.RCDecDiet.Location = New System.Drawing.Point(6, 44)
        Me.RCDecDiet.Name = "RCDecDiet"
        Me.RCDecDiet.Priority = CType(2, Short)
        Me.RCDecDiet.QualifierType = Nothing
        Me.RCDecDiet.QualifierValue = Nothing
        Me.RCDecDiet.RCtermID = "00kVO"
        Me.RCDecDiet.RCtermIDE = "000000"
        Me.RCDecDiet.ReadCode = "8I3A."
        Me.RCDecDiet.SetToolTip = Nothing
        Me.RCDecDiet.Size = New System.Drawing.Size(261, 20)
        Me.RCDecDiet.StartDate = New Date(CType(0, Long))
        Me.RCDecDiet.TabIndex = 1
        Me.RCDecDiet.Units = Nothing
        Me.RCDecDiet.Value = CType(0, Short)
        Me.RCDecDiet.Visibility = True
        Me.RCDecDiet.vText = ""
        Me.RCDecDiet.vTextStatus = True
        '
        'RCWeightMan
        '
        Me.RCWeightMan.BackColor = System.Drawing.Color.Transparent
        Me.RCWeightMan.Caption = "Refer to weight management programme"
        Me.RCWeightMan.Description = "Refer to weight management programme"
        Me.RCWeightMan.EpisodeType = Nothing
        Me.RCWeightMan.EpisodeTypeFlag = False
        Me.RCWeightMan.Extension = Nothing
        Me.RCWeightMan.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCWeightMan.HiddenExt = ""
        Me.RCWeightMan.LabelStatus = Nothing
        Me.RCWeightMan.Location = New System.Drawing.Point(6, 18)
        Me.RCWeightMan.Name = "RCWeightMan"
        Me.RCWeightMan.Priority = CType(2, Short)
        Me.RCWeightMan.QualifierType = Nothing
        Me.RCWeightMan.QualifierValue = Nothing
        Me.RCWeightMan.RCtermID = "00kVO"
        Me.RCWeightMan.RCtermIDE = "000000"
        Me.RCWeightMan.ReadCode = "8HHH."
        Me.RCWeightMan.SetToolTip = Nothing
        Me.RCWeightMan.Size = New System.Drawing.Size(261, 20)
        Me.RCWeightMan.StartDate = New Date(CType(0, Long))
        Me.RCWeightMan.TabIndex = 0
        Me.RCWeightMan.Units = Nothing
        Me.RCWeightMan.Value = CType(0, Short)
        Me.RCWeightMan.Visibility = True
        Me.RCWeightMan.vText = ""
        Me.RCWeightMan.vTextStatus = True
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.RCDecSmokCes)
        Me.GroupBox29.Controls.Add(Me.RCSmokingCes)
        Me.GroupBox29.Controls.Add(Me.RCStopSmoking)
        Me.GroupBox29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox29.Location = New System.Drawing.Point(16, 7)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(277, 94)
        Me.GroupBox29.TabIndex = 12
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "Smoking"
        '
        'RCDecSmokCes
        '
        Me.RCDecSmokCes.BackColor = System.Drawing.Color.Transparent
        Me.RCDecSmokCes.Caption = "Declined smoking cessation programme"
        Me.RCDecSmokCes.Description = "Smoking cessation advice declined"
        Me.RCDecSmokCes.EpisodeType = Nothing
        Me.RCDecSmokCes.EpisodeTypeFlag = False
        Me.RCDecSmokCes.Extension = Nothing
        Me.RCDecSmokCes.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDecSmokCes.HiddenExt = ""
        Me.RCDecSmokCes.LabelStatus = Nothing
        Me.RCDecSmokCes.Location = New System.Drawing.Point(6, 70)
        Me.RCDecSmokCes.Name = "RCDecSmokCes"
        Me.RCDecSmokCes.Priority = CType(2, Short)
        Me.RCDecSmokCes.QualifierType = Nothing
        Me.RCDecSmokCes.QualifierValue = Nothing
        Me.RCDecSmokCes.RCtermID = "00kVO"
        Me.RCDecSmokCes.RCtermIDE = "000000"
        Me.RCDecSmokCes.ReadCode = "8IAj."
        Me.RCDecSmokCes.SetToolTip = Nothing
        Me.RCDecSmokCes.Size = New System.Drawing.Size(261, 20)
        Me.RCDecSmokCes.StartDate = New Date(CType(0, Long))
        Me.RCDecSmokCes.TabIndex = 2
        Me.RCDecSmokCes.Units = Nothing
        Me.RCDecSmokCes.Value = CType(0, Short)
        Me.RCDecSmokCes.Visibility = True
        Me.RCDecSmokCes.vText = ""
        Me.RCDecSmokCes.vTextStatus = True
        '
        'RCSmokingCes
        '
        Me.RCSmokingCes.BackColor = System.Drawing.Color.Transparent
        Me.RCSmokingCes.Caption = "Referral to smoking cessation advisor"
        Me.RCSmokingCes.Description = "Referral to smoking cessation advisor"
        Me.RCSmokingCes.EpisodeType = Nothing
        Me.RCSmokingCes.EpisodeTypeFlag = False
        Me.RCSmokingCes.Extension = Nothing
        Me.RCSmokingCes.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSmokingCes.HiddenExt = ""
        Me.RCSmokingCes.LabelStatus = Nothing
        Me.RCSmokingCes.Location = New System.Drawing.Point(6, 44)
        Me.RCSmokingCes.Name = "RCSmokingCes"
        Me.RCSmokingCes.Priority = CType(2, Short)
        Me.RCSmokingCes.QualifierType = Nothing
        Me.RCSmokingCes.QualifierValue = Nothing
        Me.RCSmokingCes.RCtermID = "00kVO"
        Me.RCSmokingCes.RCtermIDE = "000000"
        Me.RCSmokingCes.ReadCode = "8H7i."
        Me.RCSmokingCes.SetToolTip = Nothing
        Me.RCSmokingCes.Size = New System.Drawing.Size(261, 20)
        Me.RCSmokingCes.StartDate = New Date(CType(0, Long))
        Me.RCSmokingCes.TabIndex = 1
        Me.RCSmokingCes.Units = Nothing
        Me.RCSmokingCes.Value = CType(0, Short)
        Me.RCSmokingCes.Visibility = True
        Me.RCSmokingCes.vText = ""
        Me.RCSmokingCes.vTextStatus = True
        '
        'RCStopSmoking
        '
        Me.RCStopSmoking.BackColor = System.Drawing.Color.Transparent
        Me.RCStopSmoking.Caption = "Referral to stop smoking clinic"
        Me.RCStopSmoking.Description = "Referral to stop smoking clinic"
        Me.RCStopSmoking.EpisodeType = Nothing
        Me.RCStopSmoking.EpisodeTypeFlag = False
        Me.RCStopSmoking.Extension = Nothing
        Me.RCStopSmoking.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCStopSmoking.HiddenExt = ""
        Me.RCStopSmoking.LabelStatus = Nothing
        Me.RCStopSmoking.Location = New System.Drawing.Point(6, 18)
        Me.RCStopSmoking.Name = "RCStopSmoking"
        Me.RCStopSmoking.Priority = CType(2, Short)
        Me.RCStopSmoking.QualifierType = Nothing
        Me.RCStopSmoking.QualifierValue = Nothing
        Me.RCStopSmoking.RCtermID = "00kVO"
        Me.RCStopSmoking.RCtermIDE = "000000"
        Me.RCStopSmoking.ReadCode = "8HTK."
        Me.RCStopSmoking.SetToolTip = Nothing
        Me.RCStopSmoking.Size = New System.Drawing.Size(261, 20)
        Me.RCStopSmoking.StartDate = New Date(CType(0, Long))
        Me.RCStopSmoking.TabIndex = 0
        Me.RCStopSmoking.Units = Nothing
        Me.RCStopSmoking.Value = CType(0, Short)
        Me.RCStopSmoking.Visibility = True
        Me.RCStopSmoking.vText = ""
        Me.RCStopSmoking.vTextStatus = True

        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.Label35)
        Me.TabPage12.Controls.Add(Me.RCKWComplete)
        Me.TabPage12.Controls.Add(Me.BtnBackConsent)
        Me.TabPage12.Controls.Add(Me.Label27)
        Me.TabPage12.Controls.Add(Me.TxtComments)
        Me.TabPage12.Controls.Add(Me.GroupBox40)
        Me.TabPage12.Controls.Add(Me.RCComments)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(615, 580)
        Me.TabPage12.TabIndex = 11
        Me.TabPage12.Text = "Consent "
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(232, 331)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(273, 13)
        Me.Label35.TabIndex = 91
        Me.Label35.Text = "< This code will be required for the Keep Well E.S. claim"
        '
        'RCKWComplete
        '
        Me.RCKWComplete.BackColor = System.Drawing.Color.Transparent
        Me.RCKWComplete.Caption = "Keep Well health check completed"
        Me.RCKWComplete.Description = "Keep Well health check"
        Me.RCKWComplete.EpisodeType = Nothing
        Me.RCKWComplete.EpisodeTypeFlag = False
        Me.RCKWComplete.Extension = Nothing
        Me.RCKWComplete.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCKWComplete.HiddenExt = ""
        Me.RCKWComplete.LabelStatus = Nothing
        Me.RCKWComplete.Location = New System.Drawing.Point(5, 328)
        Me.RCKWComplete.Name = "RCKWComplete"
        Me.RCKWComplete.Priority = CType(2, Short)
        Me.RCKWComplete.QualifierType = Nothing
        Me.RCKWComplete.QualifierValue = Nothing
        Me.RCKWComplete.RCtermID = "00kVO"
        Me.RCKWComplete.RCtermIDE = "000000"
        Me.RCKWComplete.ReadCode = "8BAn."
        Me.RCKWComplete.SetToolTip = Nothing
        Me.RCKWComplete.Size = New System.Drawing.Size(224, 20)
        Me.RCKWComplete.StartDate = New Date(CType(0, Long))
        Me.RCKWComplete.TabIndex = 90
        Me.RCKWComplete.Units = Nothing
        Me.RCKWComplete.Value = CType(0, Short)
        Me.RCKWComplete.Visibility = True
        Me.RCKWComplete.vText = ""
        Me.RCKWComplete.vTextStatus = True
        '
        'BtnBackConsent
        '
        Me.BtnBackConsent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBackConsent.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BtnBackConsent.Location = New System.Drawing.Point(550, 557)
        Me.BtnBackConsent.Name = "BtnBackConsent"
        Me.BtnBackConsent.Size = New System.Drawing.Size(52, 23)
        Me.BtnBackConsent.TabIndex = 89
        Me.BtnBackConsent.Text = "< Back"
        Me.BtnBackConsent.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(19, 151)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(95, 14)
        Me.Label27.TabIndex = 15
        Me.Label27.Text = "Further Comments"
        '
        'TxtComments
        '
        Me.TxtComments.Location = New System.Drawing.Point(16, 169)
        Me.TxtComments.Multiline = True
        Me.TxtComments.Name = "TxtComments"
        Me.TxtComments.Size = New System.Drawing.Size(355, 141)
        Me.TxtComments.TabIndex = 14
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.RCTelephone)
        Me.GroupBox40.Controls.Add(Me.RCLetter)
        Me.GroupBox40.Controls.Add(Me.RCDecConsentShare)
        Me.GroupBox40.Controls.Add(Me.RCConsentShare)
        Me.GroupBox40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox40.Location = New System.Drawing.Point(16, 7)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(355, 129)
        Me.GroupBox40.TabIndex = 12
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "Consent"
        '
        'RCTelephone
        '
        Me.RCTelephone.BackColor = System.Drawing.Color.Transparent
        Me.RCTelephone.Caption = "Preferred method of communication - telephone"
        Me.RCTelephone.Description = "Obtaining consent"
        Me.RCTelephone.EpisodeType = Nothing
        Me.RCTelephone.EpisodeTypeFlag = False
        Me.RCTelephone.Extension = Nothing
        Me.RCTelephone.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCTelephone.HiddenExt = "(Preferred method of communication - telephone)"
        Me.RCTelephone.LabelStatus = Nothing
        Me.RCTelephone.Location = New System.Drawing.Point(6, 97)
        Me.RCTelephone.Name = "RCTelephone"
        Me.RCTelephone.Priority = CType(2, Short)
        Me.RCTelephone.QualifierType = Nothing
        Me.RCTelephone.QualifierValue = Nothing
        Me.RCTelephone.RCtermID = "00kVO"
        Me.RCTelephone.RCtermIDE = "000000"
        Me.RCTelephone.ReadCode = "9Nd.."
        Me.RCTelephone.SetToolTip = Nothing
        Me.RCTelephone.Size = New System.Drawing.Size(338, 20)
        Me.RCTelephone.StartDate = New Date(CType(0, Long))
        Me.RCTelephone.TabIndex = 5
        Me.RCTelephone.Units = Nothing
        Me.RCTelephone.Value = CType(0, Short)
        Me.RCTelephone.Visibility = True
        Me.RCTelephone.vText = ""
        Me.RCTelephone.vTextStatus = True
        '
        'RCLetter
        '
        Me.RCLetter.BackColor = System.Drawing.Color.Transparent
        Me.RCLetter.Caption = "Preferred method of communication - written letter"
        Me.RCLetter.Description = "Preferred method of communication: written"
        Me.RCLetter.EpisodeType = Nothing
        Me.RCLetter.EpisodeTypeFlag = False
        Me.RCLetter.Extension = Nothing
        Me.RCLetter.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCLetter.HiddenExt = ""
        Me.RCLetter.LabelStatus = Nothing
        Me.RCLetter.Location = New System.Drawing.Point(6, 71)
        Me.RCLetter.Name = "RCLetter"
        Me.RCLetter.Priority = CType(2, Short)
        Me.RCLetter.QualifierType = Nothing
        Me.RCLetter.QualifierValue = Nothing
        Me.RCLetter.RCtermID = "00kVO"
        Me.RCLetter.RCtermIDE = "000000"
        Me.RCLetter.ReadCode = "13o7."
        Me.RCLetter.SetToolTip = Nothing
        Me.RCLetter.Size = New System.Drawing.Size(338, 20)
        Me.RCLetter.StartDate = New Date(CType(0, Long))
        Me.RCLetter.TabIndex = 4
        Me.RCLetter.Units = Nothing
        Me.RCLetter.Value = CType(0, Short)
        Me.RCLetter.Visibility = True
        Me.RCLetter.vText = ""
        Me.RCLetter.vTextStatus = True
        '
        'RCDecConsentShare
        '
        Me.RCDecConsentShare.BackColor = System.Drawing.Color.Transparent
        Me.RCDecConsentShare.Caption = "Declined consent  to share data with referral agencies"
        Me.RCDecConsentShare.Description = "Declined consent to share pat data with spec'd 3rd party"
        Me.RCDecConsentShare.EpisodeType = Nothing
        Me.RCDecConsentShare.EpisodeTypeFlag = False
        Me.RCDecConsentShare.Extension = Nothing
        Me.RCDecConsentShare.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDecConsentShare.HiddenExt = "(Referral agencies)"
        Me.RCDecConsentShare.LabelStatus = Nothing
        Me.RCDecConsentShare.Location = New System.Drawing.Point(6, 45)
        Me.RCDecConsentShare.Name = "RCDecConsentShare"
        Me.RCDecConsentShare.Priority = CType(2, Short)
        Me.RCDecConsentShare.QualifierType = Nothing
        Me.RCDecConsentShare.QualifierValue = Nothing
        Me.RCDecConsentShare.RCtermID = "00kVO"
        Me.RCDecConsentShare.RCtermIDE = "000000"
        Me.RCDecConsentShare.ReadCode = "9NdH."
        Me.RCDecConsentShare.SetToolTip = Nothing
        Me.RCDecConsentShare.Size = New System.Drawing.Size(338, 20)
        Me.RCDecConsentShare.StartDate = New Date(CType(0, Long))
        Me.RCDecConsentShare.TabIndex = 3
        Me.RCDecConsentShare.Units = Nothing
        Me.RCDecConsentShare.Value = CType(0, Short)
        Me.RCDecConsentShare.Visibility = True
        Me.RCDecConsentShare.vText = ""
        Me.RCDecConsentShare.vTextStatus = True
        '
        'RCConsentShare
        '
        Me.RCConsentShare.BackColor = System.Drawing.Color.Transparent
        Me.RCConsentShare.Caption = "Consent given to share data with referral agencies"
        Me.RCConsentShare.Description = "Consent given to share pat data with spec'd 3rd party"
        Me.RCConsentShare.EpisodeType = Nothing
        Me.RCConsentShare.EpisodeTypeFlag = False
        Me.RCConsentShare.Extension = Nothing
        Me.RCConsentShare.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCConsentShare.HiddenExt = "(Referral agencies)"
        Me.RCConsentShare.LabelStatus = Nothing
        Me.RCConsentShare.Location = New System.Drawing.Point(6, 19)
        Me.RCConsentShare.Name = "RCConsentShare"
        Me.RCConsentShare.Priority = CType(2, Short)
        Me.RCConsentShare.QualifierType = Nothing
        Me.RCConsentShare.QualifierValue = Nothing
        Me.RCConsentShare.RCtermID = "00kVO"
        Me.RCConsentShare.RCtermIDE = "000000"
        Me.RCConsentShare.ReadCode = "9NdG."
        Me.RCConsentShare.SetToolTip = Nothing
        Me.RCConsentShare.Size = New System.Drawing.Size(338, 20)
        Me.RCConsentShare.StartDate = New Date(CType(0, Long))
        Me.RCConsentShare.TabIndex = 2
        Me.RCConsentShare.Units = Nothing
        Me.RCConsentShare.Value = CType(0, Short)
        Me.RCConsentShare.Visibility = True
        Me.RCConsentShare.vText = ""
        Me.RCConsentShare.vTextStatus = True
        '
        'RCComments
        '
        Me.RCComments.BackColor = System.Drawing.Color.Transparent
        Me.RCComments.Caption = "Keep Well Comments"
        Me.RCComments.Description = "Third party encounter"
        Me.RCComments.EpisodeType = Nothing
        Me.RCComments.EpisodeTypeFlag = False
        Me.RCComments.Extension = Nothing
        Me.RCComments.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCComments.HiddenExt = "(Further comments)"
        Me.RCComments.LabelStatus = Nothing
        Me.RCComments.Location = New System.Drawing.Point(144, 251)
        Me.RCComments.Name = "RCComments"
        Me.RCComments.Priority = CType(2, Short)
        Me.RCComments.QualifierType = Nothing
        Me.RCComments.QualifierValue = Nothing
        Me.RCComments.RCtermID = "00kVO"
        Me.RCComments.RCtermIDE = "000000"
        Me.RCComments.ReadCode = "9N32."
        Me.RCComments.SetToolTip = Nothing
        Me.RCComments.Size = New System.Drawing.Size(165, 20)
        Me.RCComments.StartDate = New Date(CType(0, Long))
        Me.RCComments.TabIndex = 13
        Me.RCComments.Units = Nothing
        Me.RCComments.Value = CType(0, Short)
        Me.RCComments.Visibility = True
        Me.RCComments.Visible = False
        Me.RCComments.vText = ""
        Me.RCComments.vTextStatus = True
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.RcCVunGroup)
        Me.GroupBox41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox41.Location = New System.Drawing.Point(323, 506)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(277, 49)
        Me.GroupBox41.TabIndex = 71
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "Other Vunerable Groups"
        '
        'RcCVunGroup
        '
        Me.RcCVunGroup.BackColor = System.Drawing.Color.Transparent
        Me.RcCVunGroup.Caption = Nothing
        Me.RcCVunGroup.Description = Nothing
        Me.RcCVunGroup.EpisodeType = Nothing
        Me.RcCVunGroup.EpisodeTypeFlag = False
        Me.RcCVunGroup.Extension = Nothing
        Me.RcCVunGroup.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcCVunGroup.HiddenExtension = Nothing
        Me.RcCVunGroup.LabelStatus = Nothing
        Me.RcCVunGroup.Location = New System.Drawing.Point(6, 17)
        Me.RcCVunGroup.Name = "RcCVunGroup"
        Me.RcCVunGroup.Priority = CType(0, Short)
        Me.RcCVunGroup.RCtermID = Nothing
        Me.RcCVunGroup.RCtermIDE = Nothing
        Me.RcCVunGroup.ReadCode = Nothing
        Me.RcCVunGroup.SetToolTip = Nothing
        Me.RcCVunGroup.Size = New System.Drawing.Size(261, 22)
        Me.RcCVunGroup.StartDate = New Date(CType(0, Long))
        Me.RcCVunGroup.TabIndex = 7
        Me.RcCVunGroup.Tag = "Vunerable groups"
        Me.RcCVunGroup.Value = CType(0, Short)
        '
        'BtnNxtSocial
        '
        Me.BtnNxtSocial.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNxtSocial.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BtnNxtSocial.Location = New System.Drawing.Point(550, 557)
        Me.BtnNxtSocial.Name = "BtnNxtSocial"
        Me.BtnNxtSocial.Size = New System.Drawing.Size(52, 23)
        Me.BtnNxtSocial.TabIndex = 72
        Me.BtnNxtSocial.Text = "Next >"
        Me.BtnNxtSocial.UseVisualStyleBackColor = True
        '
        'FrmAssessment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(831, 653)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "FrmAssessment"
        Me.Text = "Keep Well Assessment"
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
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        CType(Me.HistGridX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Histgrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox41.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
