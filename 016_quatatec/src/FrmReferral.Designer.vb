<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmReferral
    Inherits System.Windows.Forms.Form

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
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Psychi_pc = New System.Windows.Forms.Label()
        Me.Psycho_pc = New System.Windows.Forms.Label()
        Me.Treat_pc = New System.Windows.Forms.Label()
        Me.Meds_pc = New System.Windows.Forms.Label()
        Me.Clinic_pc = New System.Windows.Forms.Label()
        Me.Invest_pc = New System.Windows.Forms.Label()
        Me.Diag_pc = New System.Windows.Forms.Label()
        Me.TxtMedications = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TxtTreatments = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TxtPsychsocial = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Txtpsychiatric = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TxtAttendance = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TxtInvestigations = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TxtDiagnosis = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TxtGPTel = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtReferred = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtGPName = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DTPickerDOB = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtMob = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtTel = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtAddress = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtCHI = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtName = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnSaveForm = New System.Windows.Forms.Button()
        Me.CmboPrinters = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ChkReferral = New System.Windows.Forms.CheckBox()
        Me.ChkQuestionnaire = New System.Windows.Forms.CheckBox()
        Me.ChkSave = New System.Windows.Forms.CheckBox()
        Me.TxtEmail = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Psychi_pc)
        Me.GroupBox8.Controls.Add(Me.Psycho_pc)
        Me.GroupBox8.Controls.Add(Me.Treat_pc)
        Me.GroupBox8.Controls.Add(Me.Meds_pc)
        Me.GroupBox8.Controls.Add(Me.Clinic_pc)
        Me.GroupBox8.Controls.Add(Me.Invest_pc)
        Me.GroupBox8.Controls.Add(Me.Diag_pc)
        Me.GroupBox8.Controls.Add(Me.TxtMedications)
        Me.GroupBox8.Controls.Add(Me.Label26)
        Me.GroupBox8.Controls.Add(Me.TxtTreatments)
        Me.GroupBox8.Controls.Add(Me.Label25)
        Me.GroupBox8.Controls.Add(Me.TxtPsychsocial)
        Me.GroupBox8.Controls.Add(Me.Label21)
        Me.GroupBox8.Controls.Add(Me.Txtpsychiatric)
        Me.GroupBox8.Controls.Add(Me.Label20)
        Me.GroupBox8.Controls.Add(Me.TxtAttendance)
        Me.GroupBox8.Controls.Add(Me.Label19)
        Me.GroupBox8.Controls.Add(Me.TxtInvestigations)
        Me.GroupBox8.Controls.Add(Me.Label18)
        Me.GroupBox8.Controls.Add(Me.TxtDiagnosis)
        Me.GroupBox8.Controls.Add(Me.Label16)
        Me.GroupBox8.Location = New System.Drawing.Point(16, 192)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(582, 432)
        Me.GroupBox8.TabIndex = 57
        Me.GroupBox8.TabStop = False
        '
        'Psychi_pc
        '
        Me.Psychi_pc.AutoSize = True
        Me.Psychi_pc.Location = New System.Drawing.Point(538, 382)
        Me.Psychi_pc.Name = "Psychi_pc"
        Me.Psychi_pc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Psychi_pc.Size = New System.Drawing.Size(21, 13)
        Me.Psychi_pc.TabIndex = 20
        Me.Psychi_pc.Text = "0%"
        Me.Psychi_pc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Psycho_pc
        '
        Me.Psycho_pc.AutoSize = True
        Me.Psycho_pc.Location = New System.Drawing.Point(538, 338)
        Me.Psycho_pc.Name = "Psycho_pc"
        Me.Psycho_pc.Size = New System.Drawing.Size(21, 13)
        Me.Psycho_pc.TabIndex = 19
        Me.Psycho_pc.Text = "0%"
        Me.Psycho_pc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Treat_pc
        '
        Me.Treat_pc.AutoSize = True
        Me.Treat_pc.Location = New System.Drawing.Point(538, 294)
        Me.Treat_pc.Name = "Treat_pc"
        Me.Treat_pc.Size = New System.Drawing.Size(21, 13)
        Me.Treat_pc.TabIndex = 18
        Me.Treat_pc.Text = "0%"
        Me.Treat_pc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Meds_pc
        '
        Me.Meds_pc.AutoSize = True
        Me.Meds_pc.Location = New System.Drawing.Point(538, 207)
        Me.Meds_pc.Name = "Meds_pc"
        Me.Meds_pc.Size = New System.Drawing.Size(21, 13)
        Me.Meds_pc.TabIndex = 17
        Me.Meds_pc.Text = "0%"
        Me.Meds_pc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Clinic_pc
        '
        Me.Clinic_pc.AutoSize = True
        Me.Clinic_pc.Location = New System.Drawing.Point(538, 162)
        Me.Clinic_pc.Name = "Clinic_pc"
        Me.Clinic_pc.Size = New System.Drawing.Size(21, 13)
        Me.Clinic_pc.TabIndex = 16
        Me.Clinic_pc.Text = "0%"
        Me.Clinic_pc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Invest_pc
        '
        Me.Invest_pc.AutoSize = True
        Me.Invest_pc.Location = New System.Drawing.Point(538, 102)
        Me.Invest_pc.Name = "Invest_pc"
        Me.Invest_pc.Size = New System.Drawing.Size(21, 13)
        Me.Invest_pc.TabIndex = 15
        Me.Invest_pc.Text = "0%"
        Me.Invest_pc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Diag_pc
        '
        Me.Diag_pc.AutoSize = True
        Me.Diag_pc.Location = New System.Drawing.Point(538, 10)
        Me.Diag_pc.Name = "Diag_pc"
        Me.Diag_pc.Size = New System.Drawing.Size(21, 13)
        Me.Diag_pc.TabIndex = 14
        Me.Diag_pc.Text = "0%"
        Me.Diag_pc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TxtMedications
        '
        Me.TxtMedications.Location = New System.Drawing.Point(12, 224)
        Me.TxtMedications.MaxLength = 530
        Me.TxtMedications.Multiline = True
        Me.TxtMedications.Name = "TxtMedications"
        Me.TxtMedications.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtMedications.Size = New System.Drawing.Size(555, 67)
        Me.TxtMedications.TabIndex = 13
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(11, 207)
        Me.Label26.MaximumSize = New System.Drawing.Size(550, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(512, 13)
        Me.Label26.TabIndex = 12
        Me.Label26.Text = "Current pain medications: (Please expand on and/or edit the following information" & _
            ". Also attach GP summary)"
        '
        'TxtTreatments
        '
        Me.TxtTreatments.Location = New System.Drawing.Point(12, 311)
        Me.TxtTreatments.MaxLength = 280
        Me.TxtTreatments.Multiline = True
        Me.TxtTreatments.Name = "TxtTreatments"
        Me.TxtTreatments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtTreatments.Size = New System.Drawing.Size(555, 24)
        Me.TxtTreatments.TabIndex = 14
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(11, 294)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(354, 13)
        Me.Label25.TabIndex = 10
        Me.Label25.Text = "Treatments tried: (Please expand on and/or edit the following information.)"
        '
        'TxtPsychsocial
        '
        Me.TxtPsychsocial.Location = New System.Drawing.Point(12, 355)
        Me.TxtPsychsocial.MaxLength = 280
        Me.TxtPsychsocial.Multiline = True
        Me.TxtPsychsocial.Name = "TxtPsychsocial"
        Me.TxtPsychsocial.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtPsychsocial.Size = New System.Drawing.Size(555, 24)
        Me.TxtPsychsocial.TabIndex = 15
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(11, 338)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(172, 13)
        Me.Label21.TabIndex = 8
        Me.Label21.Text = "Psychosocial history, if appropriate:"
        '
        'Txtpsychiatric
        '
        Me.Txtpsychiatric.Location = New System.Drawing.Point(12, 399)
        Me.Txtpsychiatric.MaxLength = 280
        Me.Txtpsychiatric.Multiline = True
        Me.Txtpsychiatric.Name = "Txtpsychiatric"
        Me.Txtpsychiatric.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txtpsychiatric.Size = New System.Drawing.Size(555, 24)
        Me.Txtpsychiatric.TabIndex = 16
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(11, 382)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(137, 13)
        Me.Label20.TabIndex = 6
        Me.Label20.Text = "Any past psychiatric history:"
        '
        'TxtAttendance
        '
        Me.TxtAttendance.Location = New System.Drawing.Point(12, 179)
        Me.TxtAttendance.MaxLength = 280
        Me.TxtAttendance.Multiline = True
        Me.TxtAttendance.Name = "TxtAttendance"
        Me.TxtAttendance.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtAttendance.Size = New System.Drawing.Size(555, 24)
        Me.TxtAttendance.TabIndex = 12
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(11, 162)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(277, 13)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "Previous pain clinic attendance - Westmoor Health or other?"
        '
        'TxtInvestigations
        '
        Me.TxtInvestigations.Location = New System.Drawing.Point(12, 119)
        Me.TxtInvestigations.MaxLength = 470
        Me.TxtInvestigations.Multiline = True
        Me.TxtInvestigations.Name = "TxtInvestigations"
        Me.TxtInvestigations.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtInvestigations.Size = New System.Drawing.Size(555, 40)
        Me.TxtInvestigations.TabIndex = 11
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(11, 102)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(120, 13)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "Relevant investigations:"
        '
        'TxtDiagnosis
        '
        Me.TxtDiagnosis.Location = New System.Drawing.Point(12, 27)
        Me.TxtDiagnosis.MaxLength = 570
        Me.TxtDiagnosis.Multiline = True
        Me.TxtDiagnosis.Name = "TxtDiagnosis"
        Me.TxtDiagnosis.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtDiagnosis.Size = New System.Drawing.Size(555, 72)
        Me.TxtDiagnosis.TabIndex = 10
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(11, 10)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(436, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Diagnosis and brief history of pain: (Please expand on and/or edit the following i" & _
            "nformation.)"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TxtEmail)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.TxtGPTel)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.TxtReferred)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.TxtGPName)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.DTPickerDOB)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TxtMob)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TxtTel)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TxtAddress)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TxtCHI)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TxtName)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(16, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(582, 186)
        Me.GroupBox1.TabIndex = 58
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Please check patient and clinician details and edit where necessary."
        '
        'TxtGPTel
        '
        Me.TxtGPTel.Location = New System.Drawing.Point(363, 157)
        Me.TxtGPTel.Name = "TxtGPTel"
        Me.TxtGPTel.Size = New System.Drawing.Size(130, 20)
        Me.TxtGPTel.TabIndex = 9
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(317, 161)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(43, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "GP Tel:"
        '
        'TxtReferred
        '
        Me.TxtReferred.Location = New System.Drawing.Point(81, 158)
        Me.TxtReferred.Name = "TxtReferred"
        Me.TxtReferred.Size = New System.Drawing.Size(195, 20)
        Me.TxtReferred.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(13, 162)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Referred by:"
        '
        'TxtGPName
        '
        Me.TxtGPName.Location = New System.Drawing.Point(81, 133)
        Me.TxtGPName.Name = "TxtGPName"
        Me.TxtGPName.Size = New System.Drawing.Size(195, 20)
        Me.TxtGPName.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(13, 137)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "GP Name:"
        '
        'DTPickerDOB
        '
        Me.DTPickerDOB.Location = New System.Drawing.Point(363, 19)
        Me.DTPickerDOB.Name = "DTPickerDOB"
        Me.DTPickerDOB.Size = New System.Drawing.Size(130, 20)
        Me.DTPickerDOB.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(321, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "D.O.B:"
        '
        'TxtMob
        '
        Me.TxtMob.Location = New System.Drawing.Point(363, 71)
        Me.TxtMob.Name = "TxtMob"
        Me.TxtMob.Size = New System.Drawing.Size(130, 20)
        Me.TxtMob.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(312, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Mob No:"
        '
        'TxtTel
        '
        Me.TxtTel.Location = New System.Drawing.Point(363, 46)
        Me.TxtTel.Name = "TxtTel"
        Me.TxtTel.Size = New System.Drawing.Size(130, 20)
        Me.TxtTel.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(304, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Home Tel:"
        '
        'TxtAddress
        '
        Me.TxtAddress.Location = New System.Drawing.Point(81, 69)
        Me.TxtAddress.Multiline = True
        Me.TxtAddress.Name = "TxtAddress"
        Me.TxtAddress.Size = New System.Drawing.Size(195, 59)
        Me.TxtAddress.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Address:"
        '
        'TxtCHI
        '
        Me.TxtCHI.Location = New System.Drawing.Point(81, 44)
        Me.TxtCHI.Name = "TxtCHI"
        Me.TxtCHI.Size = New System.Drawing.Size(130, 20)
        Me.TxtCHI.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "CHI No:"
        '
        'TxtName
        '
        Me.TxtName.Location = New System.Drawing.Point(81, 19)
        Me.TxtName.Name = "TxtName"
        Me.TxtName.Size = New System.Drawing.Size(195, 20)
        Me.TxtName.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Name:"
        '
        'BtnSaveForm
        '
        Me.BtnSaveForm.Enabled = False
        Me.BtnSaveForm.Location = New System.Drawing.Point(522, 668)
        Me.BtnSaveForm.Name = "BtnSaveForm"
        Me.BtnSaveForm.Size = New System.Drawing.Size(74, 23)
        Me.BtnSaveForm.TabIndex = 17
        Me.BtnSaveForm.Text = "Print/Save"
        Me.BtnSaveForm.UseVisualStyleBackColor = True
        '
        'CmboPrinters
        '
        Me.CmboPrinters.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmboPrinters.FormattingEnabled = True
        Me.CmboPrinters.Location = New System.Drawing.Point(139, 632)
        Me.CmboPrinters.Name = "CmboPrinters"
        Me.CmboPrinters.Size = New System.Drawing.Size(212, 21)
        Me.CmboPrinters.TabIndex = 59
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(24, 636)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(114, 13)
        Me.Label10.TabIndex = 60
        Me.Label10.Text = "Please select a printer:"
        '
        'ChkReferral
        '
        Me.ChkReferral.AutoSize = True
        Me.ChkReferral.Location = New System.Drawing.Point(367, 634)
        Me.ChkReferral.Name = "ChkReferral"
        Me.ChkReferral.Size = New System.Drawing.Size(113, 17)
        Me.ChkReferral.TabIndex = 61
        Me.ChkReferral.Text = "Print Referral Form"
        Me.ChkReferral.UseVisualStyleBackColor = True
        '
        'ChkQuestionnaire
        '
        Me.ChkQuestionnaire.AutoSize = True
        Me.ChkQuestionnaire.Location = New System.Drawing.Point(367, 655)
        Me.ChkQuestionnaire.Name = "ChkQuestionnaire"
        Me.ChkQuestionnaire.Size = New System.Drawing.Size(151, 17)
        Me.ChkQuestionnaire.TabIndex = 62
        Me.ChkQuestionnaire.Text = "Print Patient Questionnaire"
        Me.ChkQuestionnaire.UseVisualStyleBackColor = True
        '
        'ChkSave
        '
        Me.ChkSave.AutoSize = True
        Me.ChkSave.Location = New System.Drawing.Point(367, 676)
        Me.ChkSave.Name = "ChkSave"
        Me.ChkSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChkSave.Size = New System.Drawing.Size(113, 17)
        Me.ChkSave.TabIndex = 63
        Me.ChkSave.Text = "Save copy/copies"
        Me.ChkSave.UseVisualStyleBackColor = True
        '
        'TxtEmail
        '
        Me.TxtEmail.Location = New System.Drawing.Point(363, 97)
        Me.TxtEmail.Name = "TxtEmail"
        Me.TxtEmail.Size = New System.Drawing.Size(204, 20)
        Me.TxtEmail.TabIndex = 17
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(325, 101)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 13)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Email:"
        '
        'FrmReferral
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(616, 698)
        Me.Controls.Add(Me.ChkSave)
        Me.Controls.Add(Me.ChkQuestionnaire)
        Me.Controls.Add(Me.ChkReferral)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.CmboPrinters)
        Me.Controls.Add(Me.BtnSaveForm)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox8)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "FrmReferral"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "      Chronic Pain Managment Referral Form"
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtMedications As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TxtTreatments As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TxtPsychsocial As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Txtpsychiatric As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TxtAttendance As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TxtInvestigations As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TxtDiagnosis As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtCHI As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DTPickerDOB As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtMob As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtTel As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtGPTel As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtReferred As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtGPName As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents BtnSaveForm As System.Windows.Forms.Button
    Friend WithEvents Diag_pc As System.Windows.Forms.Label
    Friend WithEvents Psychi_pc As System.Windows.Forms.Label
    Friend WithEvents Psycho_pc As System.Windows.Forms.Label
    Friend WithEvents Treat_pc As System.Windows.Forms.Label
    Friend WithEvents Meds_pc As System.Windows.Forms.Label
    Friend WithEvents Clinic_pc As System.Windows.Forms.Label
    Friend WithEvents Invest_pc As System.Windows.Forms.Label
    Friend WithEvents CmboPrinters As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ChkReferral As System.Windows.Forms.CheckBox
    Friend WithEvents ChkQuestionnaire As System.Windows.Forms.CheckBox
    Friend WithEvents ChkSave As System.Windows.Forms.CheckBox
    Friend WithEvents TxtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
