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
        Me.Label1 = New System.Windows.Forms.Label
        Me.TxtHosp = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TxtRefTime = New System.Windows.Forms.TextBox
        Me.DTPickerRef = New System.Windows.Forms.DateTimePicker
        Me.Label5 = New System.Windows.Forms.Label
        Me.DTPickerGP = New System.Windows.Forms.DateTimePicker
        Me.TxtGPTime = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TxtHistory = New System.Windows.Forms.TextBox
        Me.TxtPastHist = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TxtDrugHist = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TxtExam = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.ChkCVS = New System.Windows.Forms.CheckBox
        Me.ChkRS = New System.Windows.Forms.CheckBox
        Me.ChkAbdo = New System.Windows.Forms.CheckBox
        Me.TxtLCalf = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.TxtRCalf = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TxtO2 = New System.Windows.Forms.TextBox
        Me.TxtTemp = New System.Windows.Forms.TextBox
        Me.TxtBP = New System.Windows.Forms.TextBox
        Me.TxtResp = New System.Windows.Forms.TextBox
        Me.TxtPulse = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.LblQ5 = New System.Windows.Forms.Label
        Me.LblQ4 = New System.Windows.Forms.Label
        Me.LblQ3 = New System.Windows.Forms.Label
        Me.LblQ2 = New System.Windows.Forms.Label
        Me.LblQ1 = New System.Windows.Forms.Label
        Me.LblA5 = New System.Windows.Forms.Label
        Me.LblA4 = New System.Windows.Forms.Label
        Me.LblA3 = New System.Windows.Forms.Label
        Me.LblA2 = New System.Windows.Forms.Label
        Me.LblA1 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.LblQ6 = New System.Windows.Forms.Label
        Me.LblQ7 = New System.Windows.Forms.Label
        Me.LblQ8 = New System.Windows.Forms.Label
        Me.LblQ9 = New System.Windows.Forms.Label
        Me.LblQ10 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.LblA6 = New System.Windows.Forms.Label
        Me.LblA7 = New System.Windows.Forms.Label
        Me.LblA8 = New System.Windows.Forms.Label
        Me.LblA9 = New System.Windows.Forms.Label
        Me.LblA10 = New System.Windows.Forms.Label
        Me.TxtScore = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.TxtDdimer = New System.Windows.Forms.TextBox
        Me.ChkLUSS = New System.Windows.Forms.CheckBox
        Me.ChkRUSS = New System.Windows.Forms.CheckBox
        Me.BtnSave = New System.Windows.Forms.Button
        Me.LblHolder = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.TxtResDoc = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.TxtAssDoc = New System.Windows.Forms.TextBox
        Me.TxtPractice = New System.Windows.Forms.TextBox
        Me.TxtPracTel = New System.Windows.Forms.TextBox
        Me.TxtTel1 = New System.Windows.Forms.TextBox
        Me.DTPickerAssess = New System.Windows.Forms.DateTimePicker
        Me.TxtAddress = New System.Windows.Forms.TextBox
        Me.TxtCHI = New System.Windows.Forms.TextBox
        Me.TxtSurname = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.TxtForename = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.TxtTel2 = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.CmboPrinters = New System.Windows.Forms.ComboBox
        Me.ChkSave = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(25, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Appointment at:"
        '
        'TxtHosp
        '
        Me.TxtHosp.Location = New System.Drawing.Point(123, 8)
        Me.TxtHosp.Name = "TxtHosp"
        Me.TxtHosp.Size = New System.Drawing.Size(143, 20)
        Me.TxtHosp.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(270, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Hospital at:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(411, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "(time) on:"
        '
        'TxtRefTime
        '
        Me.TxtRefTime.Location = New System.Drawing.Point(345, 8)
        Me.TxtRefTime.Name = "TxtRefTime"
        Me.TxtRefTime.Size = New System.Drawing.Size(61, 20)
        Me.TxtRefTime.TabIndex = 4
        '
        'DTPickerRef
        '
        Me.DTPickerRef.Location = New System.Drawing.Point(474, 8)
        Me.DTPickerRef.Name = "DTPickerRef"
        Me.DTPickerRef.Size = New System.Drawing.Size(134, 20)
        Me.DTPickerRef.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(25, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(214, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Follow-up appointment with GP is at:"
        '
        'DTPickerGP
        '
        Me.DTPickerGP.Location = New System.Drawing.Point(372, 36)
        Me.DTPickerGP.Name = "DTPickerGP"
        Me.DTPickerGP.Size = New System.Drawing.Size(134, 20)
        Me.DTPickerGP.TabIndex = 10
        '
        'TxtGPTime
        '
        Me.TxtGPTime.Location = New System.Drawing.Point(243, 36)
        Me.TxtGPTime.Name = "TxtGPTime"
        Me.TxtGPTime.Size = New System.Drawing.Size(61, 20)
        Me.TxtGPTime.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(308, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "(time) on:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(25, 286)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Clinical History:"
        '
        'TxtHistory
        '
        Me.TxtHistory.Location = New System.Drawing.Point(25, 302)
        Me.TxtHistory.MaxLength = 400
        Me.TxtHistory.Multiline = True
        Me.TxtHistory.Name = "TxtHistory"
        Me.TxtHistory.Size = New System.Drawing.Size(592, 72)
        Me.TxtHistory.TabIndex = 12
        '
        'TxtPastHist
        '
        Me.TxtPastHist.Location = New System.Drawing.Point(25, 399)
        Me.TxtPastHist.MaxLength = 200
        Me.TxtPastHist.Multiline = True
        Me.TxtPastHist.Name = "TxtPastHist"
        Me.TxtPastHist.Size = New System.Drawing.Size(326, 73)
        Me.TxtPastHist.TabIndex = 14
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(25, 383)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(182, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Relevant Past Medical History:"
        '
        'TxtDrugHist
        '
        Me.TxtDrugHist.Location = New System.Drawing.Point(373, 399)
        Me.TxtDrugHist.MaxLength = 150
        Me.TxtDrugHist.Multiline = True
        Me.TxtDrugHist.Name = "TxtDrugHist"
        Me.TxtDrugHist.Size = New System.Drawing.Size(244, 73)
        Me.TxtDrugHist.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(375, 383)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(136, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Relevant Drug History:"
        '
        'TxtExam
        '
        Me.TxtExam.Location = New System.Drawing.Point(25, 558)
        Me.TxtExam.MaxLength = 180
        Me.TxtExam.Multiline = True
        Me.TxtExam.Name = "TxtExam"
        Me.TxtExam.Size = New System.Drawing.Size(418, 58)
        Me.TxtExam.TabIndex = 22
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(25, 491)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(79, 13)
        Me.Label9.TabIndex = 170
        Me.Label9.Text = "Examination:"
        '
        'ChkCVS
        '
        Me.ChkCVS.AutoSize = True
        Me.ChkCVS.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkCVS.Location = New System.Drawing.Point(24, 517)
        Me.ChkCVS.Name = "ChkCVS"
        Me.ChkCVS.Size = New System.Drawing.Size(81, 17)
        Me.ChkCVS.TabIndex = 19
        Me.ChkCVS.Text = "CVS normal"
        Me.ChkCVS.UseVisualStyleBackColor = True
        '
        'ChkRS
        '
        Me.ChkRS.AutoSize = True
        Me.ChkRS.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkRS.Location = New System.Drawing.Point(123, 517)
        Me.ChkRS.Name = "ChkRS"
        Me.ChkRS.Size = New System.Drawing.Size(75, 17)
        Me.ChkRS.TabIndex = 20
        Me.ChkRS.Text = "RS normal"
        Me.ChkRS.UseVisualStyleBackColor = True
        '
        'ChkAbdo
        '
        Me.ChkAbdo.AutoSize = True
        Me.ChkAbdo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkAbdo.Location = New System.Drawing.Point(221, 517)
        Me.ChkAbdo.Name = "ChkAbdo"
        Me.ChkAbdo.Size = New System.Drawing.Size(85, 17)
        Me.ChkAbdo.TabIndex = 21
        Me.ChkAbdo.Text = "Abdo normal"
        Me.ChkAbdo.UseVisualStyleBackColor = True
        '
        'TxtLCalf
        '
        Me.TxtLCalf.Location = New System.Drawing.Point(180, 486)
        Me.TxtLCalf.Name = "TxtLCalf"
        Me.TxtLCalf.Size = New System.Drawing.Size(36, 20)
        Me.TxtLCalf.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(110, 491)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(69, 13)
        Me.Label10.TabIndex = 230
        Me.Label10.Text = "Left calf size:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(218, 491)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(21, 13)
        Me.Label11.TabIndex = 240
        Me.Label11.Text = "cm"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(368, 491)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(21, 13)
        Me.Label12.TabIndex = 270
        Me.Label12.Text = "cm"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(251, 491)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(76, 13)
        Me.Label13.TabIndex = 260
        Me.Label13.Text = "Right calf size:"
        '
        'TxtRCalf
        '
        Me.TxtRCalf.Location = New System.Drawing.Point(330, 487)
        Me.TxtRCalf.Name = "TxtRCalf"
        Me.TxtRCalf.Size = New System.Drawing.Size(36, 20)
        Me.TxtRCalf.TabIndex = 18
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(25, 539)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(159, 13)
        Me.Label14.TabIndex = 280
        Me.Label14.Text = "AND/OR relevant abnormalities:"
        '
        'TxtO2
        '
        Me.TxtO2.Location = New System.Drawing.Point(520, 514)
        Me.TxtO2.Name = "TxtO2"
        Me.TxtO2.Size = New System.Drawing.Size(45, 20)
        Me.TxtO2.TabIndex = 24
        '
        'TxtTemp
        '
        Me.TxtTemp.Location = New System.Drawing.Point(520, 541)
        Me.TxtTemp.Name = "TxtTemp"
        Me.TxtTemp.Size = New System.Drawing.Size(45, 20)
        Me.TxtTemp.TabIndex = 25
        '
        'TxtBP
        '
        Me.TxtBP.Location = New System.Drawing.Point(520, 568)
        Me.TxtBP.Name = "TxtBP"
        Me.TxtBP.Size = New System.Drawing.Size(45, 20)
        Me.TxtBP.TabIndex = 26
        '
        'TxtResp
        '
        Me.TxtResp.Location = New System.Drawing.Point(520, 487)
        Me.TxtResp.Name = "TxtResp"
        Me.TxtResp.Size = New System.Drawing.Size(45, 20)
        Me.TxtResp.TabIndex = 23
        '
        'TxtPulse
        '
        Me.TxtPulse.Location = New System.Drawing.Point(520, 595)
        Me.TxtPulse.Name = "TxtPulse"
        Me.TxtPulse.Size = New System.Drawing.Size(45, 20)
        Me.TxtPulse.TabIndex = 27
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(567, 491)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 13)
        Me.Label15.TabIndex = 34
        Me.Label15.Text = "rpm"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(567, 518)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(54, 13)
        Me.Label16.TabIndex = 35
        Me.Label16.Text = "% (if poss)"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(567, 545)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(18, 13)
        Me.Label17.TabIndex = 36
        Me.Label17.Text = "ºC"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(567, 572)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(28, 13)
        Me.Label18.TabIndex = 37
        Me.Label18.Text = "lying"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(567, 599)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(27, 13)
        Me.Label19.TabIndex = 38
        Me.Label19.Text = "bpm"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(475, 599)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(33, 13)
        Me.Label20.TabIndex = 43
        Me.Label20.Text = "Pulse"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(475, 572)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(21, 13)
        Me.Label21.TabIndex = 42
        Me.Label21.Text = "BP"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(475, 545)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(34, 13)
        Me.Label22.TabIndex = 41
        Me.Label22.Text = "Temp"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(475, 518)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(43, 13)
        Me.Label23.TabIndex = 40
        Me.Label23.Text = "02 Sats"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(475, 491)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(37, 13)
        Me.Label24.TabIndex = 39
        Me.Label24.Text = "Resps"
        '
        'LblQ5
        '
        Me.LblQ5.AutoSize = True
        Me.LblQ5.Location = New System.Drawing.Point(25, 714)
        Me.LblQ5.Name = "LblQ5"
        Me.LblQ5.Size = New System.Drawing.Size(89, 13)
        Me.LblQ5.TabIndex = 53
        Me.LblQ5.Text = "Entire leg swollen"
        '
        'LblQ4
        '
        Me.LblQ4.AutoSize = True
        Me.LblQ4.Location = New System.Drawing.Point(25, 697)
        Me.LblQ4.Name = "LblQ4"
        Me.LblQ4.Size = New System.Drawing.Size(337, 13)
        Me.LblQ4.TabIndex = 52
        Me.LblQ4.Text = "Localised tenderness along the distribution of the deep venous system"
        '
        'LblQ3
        '
        Me.LblQ3.AutoSize = True
        Me.LblQ3.Location = New System.Drawing.Point(25, 680)
        Me.LblQ3.Name = "LblQ3"
        Me.LblQ3.Size = New System.Drawing.Size(565, 13)
        Me.LblQ3.TabIndex = 51
        Me.LblQ3.Text = "Recently bedridden for 3 days or more, or major surgery within previous 12 weeks " & _
            "requiring general/regional anesthesia"
        '
        'LblQ2
        '
        Me.LblQ2.AutoSize = True
        Me.LblQ2.Location = New System.Drawing.Point(25, 663)
        Me.LblQ2.Name = "LblQ2"
        Me.LblQ2.Size = New System.Drawing.Size(346, 13)
        Me.LblQ2.TabIndex = 50
        Me.LblQ2.Text = "Paralysis, paresis, or recent plaster immobilisation of the lower extremities"
        '
        'LblQ1
        '
        Me.LblQ1.AutoSize = True
        Me.LblQ1.Location = New System.Drawing.Point(25, 646)
        Me.LblQ1.Name = "LblQ1"
        Me.LblQ1.Size = New System.Drawing.Size(552, 13)
        Me.LblQ1.TabIndex = 49
        Me.LblQ1.Text = "Active cancer (receiving treatment for cancer within the previous 6 months or curr" & _
            "ently receiving palliative treatment)"
        '
        'LblA5
        '
        Me.LblA5.AutoSize = True
        Me.LblA5.Location = New System.Drawing.Point(595, 714)
        Me.LblA5.Name = "LblA5"
        Me.LblA5.Size = New System.Drawing.Size(13, 13)
        Me.LblA5.TabIndex = 48
        Me.LblA5.Text = "0"
        '
        'LblA4
        '
        Me.LblA4.AutoSize = True
        Me.LblA4.Location = New System.Drawing.Point(595, 697)
        Me.LblA4.Name = "LblA4"
        Me.LblA4.Size = New System.Drawing.Size(13, 13)
        Me.LblA4.TabIndex = 47
        Me.LblA4.Text = "0"
        '
        'LblA3
        '
        Me.LblA3.AutoSize = True
        Me.LblA3.Location = New System.Drawing.Point(595, 680)
        Me.LblA3.Name = "LblA3"
        Me.LblA3.Size = New System.Drawing.Size(13, 13)
        Me.LblA3.TabIndex = 46
        Me.LblA3.Text = "0"
        '
        'LblA2
        '
        Me.LblA2.AutoSize = True
        Me.LblA2.Location = New System.Drawing.Point(595, 663)
        Me.LblA2.Name = "LblA2"
        Me.LblA2.Size = New System.Drawing.Size(13, 13)
        Me.LblA2.TabIndex = 45
        Me.LblA2.Text = "0"
        '
        'LblA1
        '
        Me.LblA1.AutoSize = True
        Me.LblA1.Location = New System.Drawing.Point(595, 646)
        Me.LblA1.Name = "LblA1"
        Me.LblA1.Size = New System.Drawing.Size(13, 13)
        Me.LblA1.TabIndex = 44
        Me.LblA1.Text = "0"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(25, 626)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(415, 13)
        Me.Label29.TabIndex = 54
        Me.Label29.Text = "Pretest Clinical Scoring System - Please click on appropriate question to change " & _
            "score."
        '
        'LblQ6
        '
        Me.LblQ6.AutoSize = True
        Me.LblQ6.Location = New System.Drawing.Point(25, 731)
        Me.LblQ6.Name = "LblQ6"
        Me.LblQ6.Size = New System.Drawing.Size(514, 13)
        Me.LblQ6.TabIndex = 55
        Me.LblQ6.Text = "Calf swelling at least 3 cm larger than that on the asymptomatic side (measured 1" & _
            "0 cm below tibial tuberosity)"
        '
        'LblQ7
        '
        Me.LblQ7.AutoSize = True
        Me.LblQ7.Location = New System.Drawing.Point(25, 748)
        Me.LblQ7.Name = "LblQ7"
        Me.LblQ7.Size = New System.Drawing.Size(229, 13)
        Me.LblQ7.TabIndex = 56
        Me.LblQ7.Text = "Pitting oedema confined to the symptomatic leg"
        '
        'LblQ8
        '
        Me.LblQ8.AutoSize = True
        Me.LblQ8.Location = New System.Drawing.Point(25, 765)
        Me.LblQ8.Name = "LblQ8"
        Me.LblQ8.Size = New System.Drawing.Size(195, 13)
        Me.LblQ8.TabIndex = 57
        Me.LblQ8.Text = "Collateral superficial veins (nonvaricose)"
        '
        'LblQ9
        '
        Me.LblQ9.AutoSize = True
        Me.LblQ9.Location = New System.Drawing.Point(25, 782)
        Me.LblQ9.Name = "LblQ9"
        Me.LblQ9.Size = New System.Drawing.Size(220, 13)
        Me.LblQ9.TabIndex = 58
        Me.LblQ9.Text = "Previously documented deep-vein thrombosis"
        '
        'LblQ10
        '
        Me.LblQ10.AutoSize = True
        Me.LblQ10.Location = New System.Drawing.Point(25, 799)
        Me.LblQ10.Name = "LblQ10"
        Me.LblQ10.Size = New System.Drawing.Size(298, 13)
        Me.LblQ10.TabIndex = 59
        Me.LblQ10.Text = "Alternative diagnosis at least as likely as deep-vein thrombosis"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(25, 819)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(477, 13)
        Me.Label31.TabIndex = 60
        Me.Label31.Text = "Score < or = 1: DVT unlikely, Measure D-dimer if appropriate. Score > or = 2: DVT " & _
            "likely, needs USS"
        '
        'LblA6
        '
        Me.LblA6.AutoSize = True
        Me.LblA6.Location = New System.Drawing.Point(595, 731)
        Me.LblA6.Name = "LblA6"
        Me.LblA6.Size = New System.Drawing.Size(13, 13)
        Me.LblA6.TabIndex = 61
        Me.LblA6.Text = "0"
        '
        'LblA7
        '
        Me.LblA7.AutoSize = True
        Me.LblA7.Location = New System.Drawing.Point(595, 748)
        Me.LblA7.Name = "LblA7"
        Me.LblA7.Size = New System.Drawing.Size(13, 13)
        Me.LblA7.TabIndex = 62
        Me.LblA7.Text = "0"
        '
        'LblA8
        '
        Me.LblA8.AutoSize = True
        Me.LblA8.Location = New System.Drawing.Point(595, 765)
        Me.LblA8.Name = "LblA8"
        Me.LblA8.Size = New System.Drawing.Size(13, 13)
        Me.LblA8.TabIndex = 63
        Me.LblA8.Text = "0"
        '
        'LblA9
        '
        Me.LblA9.AutoSize = True
        Me.LblA9.Location = New System.Drawing.Point(595, 782)
        Me.LblA9.Name = "LblA9"
        Me.LblA9.Size = New System.Drawing.Size(13, 13)
        Me.LblA9.TabIndex = 64
        Me.LblA9.Text = "0"
        '
        'LblA10
        '
        Me.LblA10.AutoSize = True
        Me.LblA10.Location = New System.Drawing.Point(595, 799)
        Me.LblA10.Name = "LblA10"
        Me.LblA10.Size = New System.Drawing.Size(13, 13)
        Me.LblA10.TabIndex = 65
        Me.LblA10.Text = "0"
        '
        'TxtScore
        '
        Me.TxtScore.Location = New System.Drawing.Point(583, 815)
        Me.TxtScore.Name = "TxtScore"
        Me.TxtScore.Size = New System.Drawing.Size(36, 20)
        Me.TxtScore.TabIndex = 66
        Me.TxtScore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(541, 819)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(38, 13)
        Me.Label25.TabIndex = 67
        Me.Label25.Text = "Score:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(25, 849)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(116, 13)
        Me.Label26.TabIndex = 69
        Me.Label26.Text = "D-dimer (if appropriate):"
        '
        'TxtDdimer
        '
        Me.TxtDdimer.Location = New System.Drawing.Point(143, 845)
        Me.TxtDdimer.Name = "TxtDdimer"
        Me.TxtDdimer.Size = New System.Drawing.Size(36, 20)
        Me.TxtDdimer.TabIndex = 68
        '
        'ChkLUSS
        '
        Me.ChkLUSS.AutoSize = True
        Me.ChkLUSS.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkLUSS.Location = New System.Drawing.Point(212, 848)
        Me.ChkLUSS.Name = "ChkLUSS"
        Me.ChkLUSS.Size = New System.Drawing.Size(128, 17)
        Me.ChkLUSS.TabIndex = 70
        Me.ChkLUSS.Text = "Referred for USS Left"
        Me.ChkLUSS.UseVisualStyleBackColor = True
        '
        'ChkRUSS
        '
        Me.ChkRUSS.AutoSize = True
        Me.ChkRUSS.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkRUSS.Location = New System.Drawing.Point(363, 848)
        Me.ChkRUSS.Name = "ChkRUSS"
        Me.ChkRUSS.Size = New System.Drawing.Size(70, 17)
        Me.ChkRUSS.TabIndex = 71
        Me.ChkRUSS.Text = "OR Right"
        Me.ChkRUSS.UseVisualStyleBackColor = True
        '
        'BtnSave
        '
        Me.BtnSave.Enabled = False
        Me.BtnSave.Location = New System.Drawing.Point(201, 914)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(247, 23)
        Me.BtnSave.TabIndex = 281
        Me.BtnSave.Text = "Print and/or Save Assessment and Referral Form"
        Me.BtnSave.UseVisualStyleBackColor = True
        '
        'LblHolder
        '
        Me.LblHolder.AutoSize = True
        Me.LblHolder.Location = New System.Drawing.Point(560, 936)
        Me.LblHolder.Name = "LblHolder"
        Me.LblHolder.Size = New System.Drawing.Size(63, 13)
        Me.LblHolder.TabIndex = 282
        Me.LblHolder.Text = "PageHolder"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(25, 106)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(103, 13)
        Me.Label28.TabIndex = 283
        Me.Label28.Text = "Responsible Doctor:"
        '
        'TxtResDoc
        '
        Me.TxtResDoc.Location = New System.Drawing.Point(130, 103)
        Me.TxtResDoc.Name = "TxtResDoc"
        Me.TxtResDoc.Size = New System.Drawing.Size(207, 20)
        Me.TxtResDoc.TabIndex = 284
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(36, 131)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(92, 26)
        Me.Label30.TabIndex = 285
        Me.Label30.Text = "Assessing Doctor:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "         (if different)"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(78, 161)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(49, 13)
        Me.Label32.TabIndex = 286
        Me.Label32.Text = "Practice:"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(66, 185)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(61, 13)
        Me.Label33.TabIndex = 287
        Me.Label33.Text = "Telephone:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(25, 211)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(104, 13)
        Me.Label34.TabIndex = 288
        Me.Label34.Text = "Date of Assessment:"
        '
        'TxtAssDoc
        '
        Me.TxtAssDoc.Location = New System.Drawing.Point(130, 129)
        Me.TxtAssDoc.Name = "TxtAssDoc"
        Me.TxtAssDoc.Size = New System.Drawing.Size(207, 20)
        Me.TxtAssDoc.TabIndex = 289
        '
        'TxtPractice
        '
        Me.TxtPractice.Location = New System.Drawing.Point(130, 155)
        Me.TxtPractice.Name = "TxtPractice"
        Me.TxtPractice.Size = New System.Drawing.Size(207, 20)
        Me.TxtPractice.TabIndex = 290
        '
        'TxtPracTel
        '
        Me.TxtPracTel.Location = New System.Drawing.Point(130, 181)
        Me.TxtPracTel.Name = "TxtPracTel"
        Me.TxtPracTel.Size = New System.Drawing.Size(207, 20)
        Me.TxtPracTel.TabIndex = 291
        '
        'TxtTel1
        '
        Me.TxtTel1.Location = New System.Drawing.Point(443, 240)
        Me.TxtTel1.Name = "TxtTel1"
        Me.TxtTel1.Size = New System.Drawing.Size(174, 20)
        Me.TxtTel1.TabIndex = 292
        '
        'DTPickerAssess
        '
        Me.DTPickerAssess.Location = New System.Drawing.Point(130, 207)
        Me.DTPickerAssess.Name = "DTPickerAssess"
        Me.DTPickerAssess.Size = New System.Drawing.Size(123, 20)
        Me.DTPickerAssess.TabIndex = 293
        '
        'TxtAddress
        '
        Me.TxtAddress.Location = New System.Drawing.Point(443, 181)
        Me.TxtAddress.Multiline = True
        Me.TxtAddress.Name = "TxtAddress"
        Me.TxtAddress.Size = New System.Drawing.Size(174, 53)
        Me.TxtAddress.TabIndex = 302
        '
        'TxtCHI
        '
        Me.TxtCHI.Location = New System.Drawing.Point(443, 155)
        Me.TxtCHI.Name = "TxtCHI"
        Me.TxtCHI.Size = New System.Drawing.Size(174, 20)
        Me.TxtCHI.TabIndex = 301
        '
        'TxtSurname
        '
        Me.TxtSurname.Location = New System.Drawing.Point(443, 129)
        Me.TxtSurname.Name = "TxtSurname"
        Me.TxtSurname.Size = New System.Drawing.Size(174, 20)
        Me.TxtSurname.TabIndex = 300
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(370, 244)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(70, 13)
        Me.Label35.TabIndex = 299
        Me.Label35.Text = "Telephone 1:"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(392, 185)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(48, 13)
        Me.Label36.TabIndex = 298
        Me.Label36.Text = "Address:"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(412, 159)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(28, 13)
        Me.Label37.TabIndex = 297
        Me.Label37.Text = "CHI:"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(352, 133)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(88, 13)
        Me.Label38.TabIndex = 296
        Me.Label38.Text = "Patient Surname:"
        '
        'TxtForename
        '
        Me.TxtForename.Location = New System.Drawing.Point(443, 103)
        Me.TxtForename.Name = "TxtForename"
        Me.TxtForename.Size = New System.Drawing.Size(174, 20)
        Me.TxtForename.TabIndex = 295
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(347, 107)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(93, 13)
        Me.Label39.TabIndex = 294
        Me.Label39.Text = "Patient Forename:"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(370, 270)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(70, 13)
        Me.Label40.TabIndex = 304
        Me.Label40.Text = "Telephone 2:"
        '
        'TxtTel2
        '
        Me.TxtTel2.Location = New System.Drawing.Point(443, 266)
        Me.TxtTel2.Name = "TxtTel2"
        Me.TxtTel2.Size = New System.Drawing.Size(174, 20)
        Me.TxtTel2.TabIndex = 303
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(25, 79)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(397, 13)
        Me.Label41.TabIndex = 305
        Me.Label41.Text = "Please check patient and clinician details and edit where necessary:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(25, 883)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(114, 13)
        Me.Label27.TabIndex = 307
        Me.Label27.Text = "Please select a printer:"
        '
        'CmboPrinters
        '
        Me.CmboPrinters.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmboPrinters.FormattingEnabled = True
        Me.CmboPrinters.Location = New System.Drawing.Point(139, 879)
        Me.CmboPrinters.Name = "CmboPrinters"
        Me.CmboPrinters.Size = New System.Drawing.Size(212, 21)
        Me.CmboPrinters.TabIndex = 306
        '
        'ChkSave
        '
        Me.ChkSave.AutoSize = True
        Me.ChkSave.Location = New System.Drawing.Point(379, 883)
        Me.ChkSave.Name = "ChkSave"
        Me.ChkSave.Size = New System.Drawing.Size(86, 17)
        Me.ChkSave.TabIndex = 308
        Me.ChkSave.Text = "Save a copy"
        Me.ChkSave.UseVisualStyleBackColor = True
        '
        'FrmReferral
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(682, 709)
        Me.Controls.Add(Me.ChkSave)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.CmboPrinters)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.TxtTel2)
        Me.Controls.Add(Me.TxtAddress)
        Me.Controls.Add(Me.TxtCHI)
        Me.Controls.Add(Me.TxtSurname)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.TxtForename)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.DTPickerAssess)
        Me.Controls.Add(Me.TxtTel1)
        Me.Controls.Add(Me.TxtPracTel)
        Me.Controls.Add(Me.TxtPractice)
        Me.Controls.Add(Me.TxtAssDoc)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.TxtResDoc)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.LblHolder)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.ChkRUSS)
        Me.Controls.Add(Me.ChkLUSS)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.TxtDdimer)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.TxtScore)
        Me.Controls.Add(Me.LblA10)
        Me.Controls.Add(Me.LblA9)
        Me.Controls.Add(Me.LblA8)
        Me.Controls.Add(Me.LblA7)
        Me.Controls.Add(Me.LblA6)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.LblQ10)
        Me.Controls.Add(Me.LblQ9)
        Me.Controls.Add(Me.LblQ8)
        Me.Controls.Add(Me.LblQ7)
        Me.Controls.Add(Me.LblQ6)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.LblQ5)
        Me.Controls.Add(Me.LblQ4)
        Me.Controls.Add(Me.LblQ3)
        Me.Controls.Add(Me.LblQ2)
        Me.Controls.Add(Me.LblQ1)
        Me.Controls.Add(Me.LblA5)
        Me.Controls.Add(Me.LblA4)
        Me.Controls.Add(Me.LblA3)
        Me.Controls.Add(Me.LblA2)
        Me.Controls.Add(Me.LblA1)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TxtPulse)
        Me.Controls.Add(Me.TxtResp)
        Me.Controls.Add(Me.TxtBP)
        Me.Controls.Add(Me.TxtTemp)
        Me.Controls.Add(Me.TxtO2)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TxtRCalf)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TxtLCalf)
        Me.Controls.Add(Me.ChkAbdo)
        Me.Controls.Add(Me.ChkRS)
        Me.Controls.Add(Me.ChkCVS)
        Me.Controls.Add(Me.TxtExam)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TxtDrugHist)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtPastHist)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxtHistory)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DTPickerGP)
        Me.Controls.Add(Me.TxtGPTime)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DTPickerRef)
        Me.Controls.Add(Me.TxtRefTime)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtHosp)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FrmReferral"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " Assessment & Referral for investigation of lower limb DVT"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtHosp As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtRefTime As System.Windows.Forms.TextBox
    Friend WithEvents DTPickerRef As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DTPickerGP As System.Windows.Forms.DateTimePicker
    Friend WithEvents TxtGPTime As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtHistory As System.Windows.Forms.TextBox
    Friend WithEvents TxtPastHist As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtDrugHist As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtExam As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ChkCVS As System.Windows.Forms.CheckBox
    Friend WithEvents ChkRS As System.Windows.Forms.CheckBox
    Friend WithEvents ChkAbdo As System.Windows.Forms.CheckBox
    Friend WithEvents TxtLCalf As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TxtRCalf As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TxtO2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtTemp As System.Windows.Forms.TextBox
    Friend WithEvents TxtBP As System.Windows.Forms.TextBox
    Friend WithEvents TxtResp As System.Windows.Forms.TextBox
    Friend WithEvents TxtPulse As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents LblQ5 As System.Windows.Forms.Label
    Friend WithEvents LblQ4 As System.Windows.Forms.Label
    Friend WithEvents LblQ3 As System.Windows.Forms.Label
    Friend WithEvents LblQ2 As System.Windows.Forms.Label
    Friend WithEvents LblQ1 As System.Windows.Forms.Label
    Friend WithEvents LblA5 As System.Windows.Forms.Label
    Friend WithEvents LblA4 As System.Windows.Forms.Label
    Friend WithEvents LblA3 As System.Windows.Forms.Label
    Friend WithEvents LblA2 As System.Windows.Forms.Label
    Friend WithEvents LblA1 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents LblQ6 As System.Windows.Forms.Label
    Friend WithEvents LblQ7 As System.Windows.Forms.Label
    Friend WithEvents LblQ8 As System.Windows.Forms.Label
    Friend WithEvents LblQ9 As System.Windows.Forms.Label
    Friend WithEvents LblQ10 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents LblA6 As System.Windows.Forms.Label
    Friend WithEvents LblA7 As System.Windows.Forms.Label
    Friend WithEvents LblA8 As System.Windows.Forms.Label
    Friend WithEvents LblA9 As System.Windows.Forms.Label
    Friend WithEvents LblA10 As System.Windows.Forms.Label
    Friend WithEvents TxtScore As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TxtDdimer As System.Windows.Forms.TextBox
    Friend WithEvents ChkLUSS As System.Windows.Forms.CheckBox
    Friend WithEvents ChkRUSS As System.Windows.Forms.CheckBox
    Friend WithEvents BtnSave As System.Windows.Forms.Button
    Friend WithEvents LblHolder As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TxtResDoc As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TxtAssDoc As System.Windows.Forms.TextBox
    Friend WithEvents TxtPractice As System.Windows.Forms.TextBox
    Friend WithEvents TxtPracTel As System.Windows.Forms.TextBox
    Friend WithEvents TxtTel1 As System.Windows.Forms.TextBox
    Friend WithEvents DTPickerAssess As System.Windows.Forms.DateTimePicker
    Friend WithEvents TxtAddress As System.Windows.Forms.TextBox
    Friend WithEvents TxtCHI As System.Windows.Forms.TextBox
    Friend WithEvents TxtSurname As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TxtForename As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TxtTel2 As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents CmboPrinters As System.Windows.Forms.ComboBox
    Friend WithEvents ChkSave As System.Windows.Forms.CheckBox
End Class
