Partial Class FrmAssessment
    Inherits EscroDC.FrmBlank

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.BtnBMI = New System.Windows.Forms.Button()
        Me.BtnBackExam = New System.Windows.Forms.Button()
        Me.BtnNxtExam = New System.Windows.Forms.Button()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.RCPulseIrr = New EscroDC.RCvalue()
        Me.RCPulseReg = New EscroDC.RCvalue()
        Me.RCBPRaised = New EscroDC.RCvalue()
        Me.RCBPNorm = New EscroDC.RCvalue()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RCBP3 = New EscroDC.RCvalue()
        Me.RCBP2 = New EscroDC.RCvalue()
        Me.RCBP1 = New EscroDC.RCvalue()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.RCBMISevObese = New EscroDC.RCvalue()
        Me.RCBMIObese = New EscroDC.RCvalue()
        Me.RCBMIOver = New EscroDC.RCvalue()
        Me.RCBMINorm = New EscroDC.RCvalue()
        Me.RCBMI20 = New EscroDC.RCvalue()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.RCWaist = New EscroDC.RCvalue()
        Me.RCWeight = New EscroDC.RCvalue()
        Me.RCHeight = New EscroDC.RCvalue()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.BtnBackFH = New System.Windows.Forms.Button()
        Me.BtnNxtFH = New System.Windows.Forms.Button()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.RCFHDiabetes = New EscroDC.RCvalue()
        Me.RCFHCVA = New EscroDC.RCvalue()
        Me.RCFHMI = New EscroDC.RCvalue()
        Me.RCFHAngFemale = New EscroDC.RCvalue()
        Me.RCFHAngMale = New EscroDC.RCvalue()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.BtnBackLife = New System.Windows.Forms.Button()
        Me.BtnNxtLife = New System.Windows.Forms.Button()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.RCPoorDentHyg = New EscroDC.RCvalue()
        Me.RCNotRegDent = New EscroDC.RCvalue()
        Me.RCRegDentist = New EscroDC.RCvalue()
        Me.RCDentalExam = New EscroDC.RCvalue()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.RCDiet = New EscroDC.RCvalue()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.RcCPhysical = New EscroDC.RcCombo()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.RcCAlcohol = New EscroDC.RcCombo()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.RCSmoker = New EscroDC.RCvalue()
        Me.RCNonSmoker = New EscroDC.RCvalue()
        Me.RCExSmoker = New EscroDC.RCvalue()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.BtnBackScreen = New System.Windows.Forms.Button()
        Me.BtnNxtScreen = New System.Windows.Forms.Button()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.RCBIDecl = New EscroDC.RCvalue()
        Me.RCBIDone = New EscroDC.RCvalue()
        Me.RCFastDone = New EscroDC.RCvalue()
        Me.RCFastRef = New EscroDC.RCvalue()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.RCBreastScreen = New EscroDC.RCvalue()
        Me.RCCervScreen = New EscroDC.RCvalue()
        Me.RCBowelScreen = New EscroDC.RCvalue()
        Me.RCAAAScreen = New EscroDC.RCvalue()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.BtnBackMental = New System.Windows.Forms.Button()
        Me.BtnNxtMental = New System.Windows.Forms.Button()
        Me.RCPHQ9 = New EscroDC.RCvalue()
        Me.RcDepScreen = New EscroDC.RCvalue()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.RadioQ2No = New System.Windows.Forms.RadioButton()
        Me.RadioQ2Yes = New System.Windows.Forms.RadioButton()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.RadioQ1No = New System.Windows.Forms.RadioButton()
        Me.RadioQ1Yes = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.HistGridX = New System.Windows.Forms.DataGridView()
        Me.image = New System.Windows.Forms.DataGridViewImageColumn()
        Me.two = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.three = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.four = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.RCNo = New EscroDC.RCvalue()
        Me.RCYes = New EscroDC.RCvalue()
        Me.Histgrid = New System.Windows.Forms.DataGridView()
        Me.StartDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Comments = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RCLipRead = New EscroDC.RCvalue()
        Me.RCSign = New EscroDC.RCvalue()
        Me.RCDeaf = New EscroDC.RCvalue()
        Me.RCPartSight = New EscroDC.RCvalue()
        Me.RCBlind = New EscroDC.RCvalue()
        Me.RCSelfWheelchair = New EscroDC.RCvalue()
        Me.RCPowerWheelchair = New EscroDC.RCvalue()
        Me.RCDepWheelchair = New EscroDC.RCvalue()
        Me.RCIndWheelchair = New EscroDC.RCvalue()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.RCEnglish = New EscroDC.RCvalue()
        Me.RCLiteracy = New EscroDC.RCvalue()
        Me.RCDyslexia = New EscroDC.RCvalue()
        Me.RCInterpMak = New EscroDC.RCvalue()
        Me.RCInterpSign = New EscroDC.RCvalue()
        Me.RCInterpFL = New EscroDC.RCvalue()
        Me.RCInterp = New EscroDC.RCvalue()
        Me.RCNoInterp = New EscroDC.RCvalue()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.RCCarer = New EscroDC.RCvalue()
        Me.RCHasCarer = New EscroDC.RCvalue()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.RCHouseHusb = New EscroDC.RCvalue()
        Me.RCHousewife = New EscroDC.RCvalue()
        Me.RCUnfitWork = New EscroDC.RCvalue()
        Me.RCStudent = New EscroDC.RCvalue()
        Me.RCRetired = New EscroDC.RCvalue()
        Me.RCUnemployed = New EscroDC.RCvalue()
        Me.RCEmployed = New EscroDC.RCvalue()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.RCWidBen = New EscroDC.RCvalue()
        Me.RCUnempBen = New EscroDC.RCvalue()
        Me.RCLowBen = New EscroDC.RCvalue()
        Me.RCInvBen = New EscroDC.RCvalue()
        Me.RCNoBen = New EscroDC.RCvalue()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RcCEthnicity = New EscroDC.RcCombo()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.BtnBackRisk = New System.Windows.Forms.Button()
        Me.BtnNxtRisk = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.RCCVD = New EscroDC.RCvalue()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.RCLifestyle = New EscroDC.RCvalue()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TxtSummary = New System.Windows.Forms.TextBox()
        Me.TxtMentalD = New System.Windows.Forms.TextBox()
        Me.TxtDietD = New System.Windows.Forms.TextBox()
        Me.TxtActiveD = New System.Windows.Forms.TextBox()
        Me.TxtAlcD = New System.Windows.Forms.TextBox()
        Me.TxtSmokeD = New System.Windows.Forms.TextBox()
        Me.TxtMHD = New System.Windows.Forms.TextBox()
        Me.TxtBPD = New System.Windows.Forms.TextBox()
        Me.TxtFHD = New System.Windows.Forms.TextBox()
        Me.ChkMentalB = New System.Windows.Forms.CheckBox()
        Me.ChkMentalA = New System.Windows.Forms.CheckBox()
        Me.ChkDietB = New System.Windows.Forms.CheckBox()
        Me.ChkDietA = New System.Windows.Forms.CheckBox()
        Me.ChkActiveB = New System.Windows.Forms.CheckBox()
        Me.ChkActiveA = New System.Windows.Forms.CheckBox()
        Me.ChkAlcB = New System.Windows.Forms.CheckBox()
        Me.ChkAlcA = New System.Windows.Forms.CheckBox()
        Me.ChkSmokeB = New System.Windows.Forms.CheckBox()
        Me.ChkSmokeA = New System.Windows.Forms.CheckBox()
        Me.ChkMHB = New System.Windows.Forms.CheckBox()
        Me.ChkMHA = New System.Windows.Forms.CheckBox()
        Me.TxtMentalC = New System.Windows.Forms.TextBox()
        Me.TxtDietC = New System.Windows.Forms.TextBox()
        Me.TxtActiveC = New System.Windows.Forms.TextBox()
        Me.TxtAlcC = New System.Windows.Forms.TextBox()
        Me.TxtSmokeC = New System.Windows.Forms.TextBox()
        Me.TxtMHC = New System.Windows.Forms.TextBox()
        Me.ChkBPB = New System.Windows.Forms.CheckBox()
        Me.TxtBPC = New System.Windows.Forms.TextBox()
        Me.TxtFHC = New System.Windows.Forms.TextBox()
        Me.ChkBPA = New System.Windows.Forms.CheckBox()
        Me.ChkFHB = New System.Windows.Forms.CheckBox()
        Me.ChkFHA = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.BtnBackAdvice = New System.Windows.Forms.Button()
        Me.BtnNxtAdvice = New System.Windows.Forms.Button()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.RCEmployment = New EscroDC.RCvalue()
        Me.RCIncomeMax = New EscroDC.RCvalue()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.RCVolunteer = New EscroDC.RCvalue()
        Me.RCCommunity = New EscroDC.RCvalue()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.RCHealthyWeight = New EscroDC.RCvalue()
        Me.RCLowChol = New EscroDC.RCvalue()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.RCSmokeFree = New EscroDC.RCvalue()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.BtnBackRef = New System.Windows.Forms.Button()
        Me.BtnNxtRef = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.GroupBox39 = New System.Windows.Forms.GroupBox()
        Me.RCRefPractNurse = New EscroDC.RCvalue()
        Me.GroupBox38 = New System.Windows.Forms.GroupBox()
        Me.RCDentalServ = New EscroDC.RCvalue()
        Me.GroupBox37 = New System.Windows.Forms.GroupBox()
        Me.RCHealthCoach = New EscroDC.RCvalue()
        Me.GroupBox36 = New System.Windows.Forms.GroupBox()
        Me.RCEnergyAdvice = New EscroDC.RCvalue()
        Me.RCRefIncomeMax = New EscroDC.RCvalue()
        Me.GroupBox35 = New System.Windows.Forms.GroupBox()
        Me.RCvDecEmploy = New EscroDC.RCvalue()
        Me.RCCommEmploy = New EscroDC.RCvalue()
        Me.GroupBox34 = New System.Windows.Forms.GroupBox()
        Me.RCDecLitServ = New EscroDC.RCvalue()
        Me.RCLitServ = New EscroDC.RCvalue()
        Me.GroupBox33 = New System.Windows.Forms.GroupBox()
        Me.RCPCMHT = New EscroDC.RCvalue()
        Me.RCMHCT = New EscroDC.RCvalue()
        Me.RCCommMHT = New EscroDC.RCvalue()
        Me.RCMHT = New EscroDC.RCvalue()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.RCAlcTreat = New EscroDC.RCvalue()
        Me.RCBIServ = New EscroDC.RCvalue()
        Me.RCDecCommAlc = New EscroDC.RCvalue()
        Me.RCCommAlc = New EscroDC.RCvalue()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.RCDecExProg = New EscroDC.RCvalue()
        Me.RCExerciseProg = New EscroDC.RCvalue()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.RCDecDiet = New EscroDC.RCvalue()
        Me.RCWeightMan = New EscroDC.RCvalue()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.RCDecSmokCes = New EscroDC.RCvalue()
        Me.RCSmokingCes = New EscroDC.RCvalue()
        Me.RCStopSmoking = New EscroDC.RCvalue()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.RCKWComplete = New EscroDC.RCvalue()
        Me.BtnBackConsent = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TxtComments = New System.Windows.Forms.TextBox()
        Me.GroupBox40 = New System.Windows.Forms.GroupBox()
        Me.RCTelephone = New EscroDC.RCvalue()
        Me.RCLetter = New EscroDC.RCvalue()
        Me.RCDecConsentShare = New EscroDC.RCvalue()
        Me.RCConsentShare = New EscroDC.RCvalue()
        Me.RCComments = New EscroDC.RCvalue()
        Me.GroupBox41 = New System.Windows.Forms.GroupBox()
        Me.RcCVunGroup = New EscroDC.RcCombo()
        Me.BtnNxtSocial = New System.Windows.Forms.Button()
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
        Me.TabPage4.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        CType(Me.HistGridX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Histgrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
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
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage12, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage11, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage10, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage9, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage8, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage7, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage6, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage5, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage4, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage2, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage3, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage1, 0)
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.HistGridX)
        Me.TabPage1.Controls.SetChildIndex(Me.LblDefault, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.HistGridX, 0)
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.BtnNxtSocial)
        Me.TabPage2.Controls.Add(Me.GroupBox41)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox9)
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Controls.Add(Me.GroupBox7)
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Text = "Social Wellbeing"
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
        'CBoxConsult
        '
        Me.CBoxConsult.Size = New System.Drawing.Size(157, 22)
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.BtnBMI)
        Me.TabPage4.Controls.Add(Me.BtnBackExam)
        Me.TabPage4.Controls.Add(Me.BtnNxtExam)
        Me.TabPage4.Controls.Add(Me.GroupBox13)
        Me.TabPage4.Controls.Add(Me.GroupBox12)
        Me.TabPage4.Controls.Add(Me.GroupBox11)
        Me.TabPage4.Controls.Add(Me.GroupBox10)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(615, 580)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Examination"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'BtnBMI
        '
        Me.BtnBMI.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBMI.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BtnBMI.Location = New System.Drawing.Point(299, 131)
        Me.BtnBMI.Name = "BtnBMI"
        Me.BtnBMI.Size = New System.Drawing.Size(90, 23)
        Me.BtnBMI.TabIndex = 75
        Me.BtnBMI.Text = "Calcualte BMI"
        Me.BtnBMI.UseVisualStyleBackColor = True
        '
        'BtnBackExam
        '
        Me.BtnBackExam.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBackExam.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BtnBackExam.Location = New System.Drawing.Point(491, 557)
        Me.BtnBackExam.Name = "BtnBackExam"
        Me.BtnBackExam.Size = New System.Drawing.Size(52, 23)
        Me.BtnBackExam.TabIndex = 74
        Me.BtnBackExam.Text = "< Back"
        Me.BtnBackExam.UseVisualStyleBackColor = True
        '
        'BtnNxtExam
        '
        Me.BtnNxtExam.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNxtExam.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BtnNxtExam.Location = New System.Drawing.Point(550, 557)
        Me.BtnNxtExam.Name = "BtnNxtExam"
        Me.BtnNxtExam.Size = New System.Drawing.Size(52, 23)
        Me.BtnNxtExam.TabIndex = 73
        Me.BtnNxtExam.Text = "Next >"
        Me.BtnNxtExam.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label30)
        Me.GroupBox13.Controls.Add(Me.RCPulseIrr)
        Me.GroupBox13.Controls.Add(Me.RCPulseReg)
        Me.GroupBox13.Controls.Add(Me.RCBPRaised)
        Me.GroupBox13.Controls.Add(Me.RCBPNorm)
        Me.GroupBox13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox13.Location = New System.Drawing.Point(16, 427)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(586, 125)
        Me.GroupBox13.TabIndex = 10
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "BP Status"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(218, 73)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(268, 13)
        Me.Label30.TabIndex = 7
        Me.Label30.Text = "< Click on the 'i' button to enter pulse in the comments"
        '
        'RCPulseIrr
        '
        Me.RCPulseIrr.BackColor = System.Drawing.Color.Transparent
        Me.RCPulseIrr.Caption = "Pulse regularly irregular"
        Me.RCPulseIrr.Description = "O/E - pulse regularly irregular"
        Me.RCPulseIrr.EpisodeType = Nothing
        Me.RCPulseIrr.EpisodeTypeFlag = False
        Me.RCPulseIrr.Extension = Nothing
        Me.RCPulseIrr.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPulseIrr.HiddenExt = ""
        Me.RCPulseIrr.LabelStatus = Nothing
        Me.RCPulseIrr.Location = New System.Drawing.Point(6, 96)
        Me.RCPulseIrr.Name = "RCPulseIrr"
        Me.RCPulseIrr.Priority = CType(2, Short)
        Me.RCPulseIrr.QualifierType = Nothing
        Me.RCPulseIrr.QualifierValue = Nothing
        Me.RCPulseIrr.RCtermID = "00kVO"
        Me.RCPulseIrr.RCtermIDE = "000000"
        Me.RCPulseIrr.ReadCode = "2433."
        Me.RCPulseIrr.SetToolTip = Nothing
        Me.RCPulseIrr.Size = New System.Drawing.Size(211, 20)
        Me.RCPulseIrr.StartDate = New Date(CType(0, Long))
        Me.RCPulseIrr.TabIndex = 3
        Me.RCPulseIrr.Units = Nothing
        Me.RCPulseIrr.Value = CType(0, Short)
        Me.RCPulseIrr.Visibility = True
        Me.RCPulseIrr.vText = ""
        Me.RCPulseIrr.vTextStatus = True
        '
        'RCPulseReg
        '
        Me.RCPulseReg.BackColor = System.Drawing.Color.Transparent
        Me.RCPulseReg.Caption = "Pulse rhythm regular"
        Me.RCPulseReg.Description = "O/E - pulse rhythm regular"
        Me.RCPulseReg.EpisodeType = Nothing
        Me.RCPulseReg.EpisodeTypeFlag = False
        Me.RCPulseReg.Extension = Nothing
        Me.RCPulseReg.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPulseReg.HiddenExt = ""
        Me.RCPulseReg.LabelStatus = Nothing
        Me.RCPulseReg.Location = New System.Drawing.Point(6, 70)
        Me.RCPulseReg.Name = "RCPulseReg"
        Me.RCPulseReg.Priority = CType(2, Short)
        Me.RCPulseReg.QualifierType = Nothing
        Me.RCPulseReg.QualifierValue = Nothing
        Me.RCPulseReg.RCtermID = "00kVO"
        Me.RCPulseReg.RCtermIDE = "000000"
        Me.RCPulseReg.ReadCode = "2431."
        Me.RCPulseReg.SetToolTip = Nothing
        Me.RCPulseReg.Size = New System.Drawing.Size(211, 20)
        Me.RCPulseReg.StartDate = New Date(CType(0, Long))
        Me.RCPulseReg.TabIndex = 2
        Me.RCPulseReg.Units = Nothing
        Me.RCPulseReg.Value = CType(0, Short)
        Me.RCPulseReg.Visibility = True
        Me.RCPulseReg.vText = ""
        Me.RCPulseReg.vTextStatus = True
        '
        'RCBPRaised
        '
        Me.RCBPRaised.BackColor = System.Drawing.Color.Transparent
        Me.RCBPRaised.Caption = "BP reading raised"
        Me.RCBPRaised.Description = "O/E - BP reading raised"
        Me.RCBPRaised.EpisodeType = Nothing
        Me.RCBPRaised.EpisodeTypeFlag = False
        Me.RCBPRaised.Extension = Nothing
        Me.RCBPRaised.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBPRaised.HiddenExt = ""
        Me.RCBPRaised.LabelStatus = Nothing
        Me.RCBPRaised.Location = New System.Drawing.Point(6, 44)
        Me.RCBPRaised.Name = "RCBPRaised"
        Me.RCBPRaised.Priority = CType(2, Short)
        Me.RCBPRaised.QualifierType = Nothing
        Me.RCBPRaised.QualifierValue = Nothing
        Me.RCBPRaised.RCtermID = "00kVO"
        Me.RCBPRaised.RCtermIDE = "000000"
        Me.RCBPRaised.ReadCode = "2466."
        Me.RCBPRaised.SetToolTip = Nothing
        Me.RCBPRaised.Size = New System.Drawing.Size(211, 20)
        Me.RCBPRaised.StartDate = New Date(CType(0, Long))
        Me.RCBPRaised.TabIndex = 1
        Me.RCBPRaised.Units = Nothing
        Me.RCBPRaised.Value = CType(0, Short)
        Me.RCBPRaised.Visibility = True
        Me.RCBPRaised.vText = ""
        Me.RCBPRaised.vTextStatus = True
        '
        'RCBPNorm
        '
        Me.RCBPNorm.BackColor = System.Drawing.Color.Transparent
        Me.RCBPNorm.Caption = "BP reading normal"
        Me.RCBPNorm.Description = "O/E - BP reading normal"
        Me.RCBPNorm.EpisodeType = Nothing
        Me.RCBPNorm.EpisodeTypeFlag = False
        Me.RCBPNorm.Extension = Nothing
        Me.RCBPNorm.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBPNorm.HiddenExt = ""
        Me.RCBPNorm.LabelStatus = Nothing
        Me.RCBPNorm.Location = New System.Drawing.Point(6, 18)
        Me.RCBPNorm.Name = "RCBPNorm"
        Me.RCBPNorm.Priority = CType(2, Short)
        Me.RCBPNorm.QualifierType = Nothing
        Me.RCBPNorm.QualifierValue = Nothing
        Me.RCBPNorm.RCtermID = "00kVO"
        Me.RCBPNorm.RCtermIDE = "000000"
        Me.RCBPNorm.ReadCode = "2464."
        Me.RCBPNorm.SetToolTip = Nothing
        Me.RCBPNorm.Size = New System.Drawing.Size(211, 20)
        Me.RCBPNorm.StartDate = New Date(CType(0, Long))
        Me.RCBPNorm.TabIndex = 0
        Me.RCBPNorm.Units = Nothing
        Me.RCBPNorm.Value = CType(0, Short)
        Me.RCBPNorm.Visibility = True
        Me.RCBPNorm.vText = ""
        Me.RCBPNorm.vTextStatus = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label29)
        Me.GroupBox12.Controls.Add(Me.Label1)
        Me.GroupBox12.Controls.Add(Me.RCBP3)
        Me.GroupBox12.Controls.Add(Me.RCBP2)
        Me.GroupBox12.Controls.Add(Me.RCBP1)
        Me.GroupBox12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox12.Location = New System.Drawing.Point(16, 271)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(586, 150)
        Me.GroupBox12.TabIndex = 3
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "BP Reading"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(266, 72)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(319, 13)
        Me.Label29.TabIndex = 6
        Me.Label29.Text = "< Click on the 'i' button to enter right or left cuff in the comments"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(18, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(335, 42)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Take 3 BP measures over ONE assessment." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please sep" & _
            "arate systolic and diastolic value with a colon. i.e. 125:80"
        '
        'RCBP3
        '
        Me.RCBP3.BackColor = System.Drawing.Color.Transparent
        Me.RCBP3.Caption = "3rd BP reading"
        Me.RCBP3.Description = "O/E - blood pressure reading"
        Me.RCBP3.EpisodeType = Nothing
        Me.RCBP3.EpisodeTypeFlag = False
        Me.RCBP3.Extension = Nothing
        Me.RCBP3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBP3.HiddenExt = ""
        Me.RCBP3.LabelStatus = Nothing
        Me.RCBP3.Location = New System.Drawing.Point(6, 120)
        Me.RCBP3.Name = "RCBP3"
        Me.RCBP3.Priority = CType(2, Short)
        Me.RCBP3.QualifierType = Nothing
        Me.RCBP3.QualifierValue = Nothing
        Me.RCBP3.RCtermID = "00cjg"
        Me.RCBP3.RCtermIDE = "000000"
        Me.RCBP3.ReadCode = "246.."
        Me.RCBP3.SetToolTip = Nothing
        Me.RCBP3.Size = New System.Drawing.Size(258, 20)
        Me.RCBP3.StartDate = New Date(CType(0, Long))
        Me.RCBP3.TabIndex = 4
        Me.RCBP3.Tag = ""
        Me.RCBP3.Units = ""
        Me.RCBP3.Value = CType(0, Short)
        Me.RCBP3.Visibility = True
        Me.RCBP3.vText = ""
        Me.RCBP3.vTextStatus = False
        '
        'RCBP2
        '
        Me.RCBP2.BackColor = System.Drawing.Color.Transparent
        Me.RCBP2.Caption = "2nd BP reading"
        Me.RCBP2.Description = "O/E - blood pressure reading"
        Me.RCBP2.EpisodeType = Nothing
        Me.RCBP2.EpisodeTypeFlag = False
        Me.RCBP2.Extension = Nothing
        Me.RCBP2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBP2.HiddenExt = ""
        Me.RCBP2.LabelStatus = Nothing
        Me.RCBP2.Location = New System.Drawing.Point(6, 94)
        Me.RCBP2.Name = "RCBP2"
        Me.RCBP2.Priority = CType(2, Short)
        Me.RCBP2.QualifierType = Nothing
        Me.RCBP2.QualifierValue = Nothing
        Me.RCBP2.RCtermID = "00cjg"
        Me.RCBP2.RCtermIDE = "000000"
        Me.RCBP2.ReadCode = "246.."
        Me.RCBP2.SetToolTip = Nothing
        Me.RCBP2.Size = New System.Drawing.Size(258, 20)
        Me.RCBP2.StartDate = New Date(CType(0, Long))
        Me.RCBP2.TabIndex = 3
        Me.RCBP2.Tag = ""
        Me.RCBP2.Units = ""
        Me.RCBP2.Value = CType(0, Short)
        Me.RCBP2.Visibility = True
        Me.RCBP2.vText = ""
        Me.RCBP2.vTextStatus = False
        '
        'RCBP1
        '
        Me.RCBP1.BackColor = System.Drawing.Color.Transparent
        Me.RCBP1.Caption = "1st BP reading"
        Me.RCBP1.Description = "O/E - blood pressure reading"
        Me.RCBP1.EpisodeType = Nothing
        Me.RCBP1.EpisodeTypeFlag = False
        Me.RCBP1.Extension = Nothing
        Me.RCBP1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBP1.HiddenExt = ""
        Me.RCBP1.LabelStatus = Nothing
        Me.RCBP1.Location = New System.Drawing.Point(6, 68)
        Me.RCBP1.Name = "RCBP1"
        Me.RCBP1.Priority = CType(2, Short)
        Me.RCBP1.QualifierType = Nothing
        Me.RCBP1.QualifierValue = Nothing
        Me.RCBP1.RCtermID = "00cjg"
        Me.RCBP1.RCtermIDE = "000000"
        Me.RCBP1.ReadCode = "246.."
        Me.RCBP1.SetToolTip = Nothing
        Me.RCBP1.Size = New System.Drawing.Size(258, 20)
        Me.RCBP1.StartDate = New Date(CType(0, Long))
        Me.RCBP1.TabIndex = 2
        Me.RCBP1.Tag = ""
        Me.RCBP1.Units = ""
        Me.RCBP1.Value = CType(0, Short)
        Me.RCBP1.Visibility = True
        Me.RCBP1.vText = ""
        Me.RCBP1.vTextStatus = False
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.RCBMISevObese)
        Me.GroupBox11.Controls.Add(Me.RCBMIObese)
        Me.GroupBox11.Controls.Add(Me.RCBMIOver)
        Me.GroupBox11.Controls.Add(Me.RCBMINorm)
        Me.GroupBox11.Controls.Add(Me.RCBMI20)
        Me.GroupBox11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox11.Location = New System.Drawing.Point(16, 113)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(277, 152)
        Me.GroupBox11.TabIndex = 2
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "BMI"
        '
        'RCBMISevObese
        '
        Me.RCBMISevObese.BackColor = System.Drawing.Color.Transparent
        Me.RCBMISevObese.Caption = "BMI 40+ - severely obese"
        Me.RCBMISevObese.Description = "Body mass index 40+ - severely obese"
        Me.RCBMISevObese.EpisodeType = Nothing
        Me.RCBMISevObese.EpisodeTypeFlag = False
        Me.RCBMISevObese.Extension = Nothing
        Me.RCBMISevObese.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBMISevObese.HiddenExt = ""
        Me.RCBMISevObese.LabelStatus = Nothing
        Me.RCBMISevObese.Location = New System.Drawing.Point(6, 123)
        Me.RCBMISevObese.Name = "RCBMISevObese"
        Me.RCBMISevObese.Priority = CType(2, Short)
        Me.RCBMISevObese.QualifierType = Nothing
        Me.RCBMISevObese.QualifierValue = Nothing
        Me.RCBMISevObese.RCtermID = "Ya0zi"
        Me.RCBMISevObese.RCtermIDE = "000000"
        Me.RCBMISevObese.ReadCode = "22K7."
        Me.RCBMISevObese.SetToolTip = Nothing
        Me.RCBMISevObese.Size = New System.Drawing.Size(258, 20)
        Me.RCBMISevObese.StartDate = New Date(CType(0, Long))
        Me.RCBMISevObese.TabIndex = 6
        Me.RCBMISevObese.Units = ""
        Me.RCBMISevObese.Value = CType(0, Short)
        Me.RCBMISevObese.Visibility = True
        Me.RCBMISevObese.vText = ""
        Me.RCBMISevObese.vTextStatus = False
        '
        'RCBMIObese
        '
        Me.RCBMIObese.BackColor = System.Drawing.Color.Transparent
        Me.RCBMIObese.Caption = "BMI 30+ - obesity"
        Me.RCBMIObese.Description = "Body mass index 30+ - obesity"
        Me.RCBMIObese.EpisodeType = Nothing
        Me.RCBMIObese.EpisodeTypeFlag = False
        Me.RCBMIObese.Extension = Nothing
        Me.RCBMIObese.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBMIObese.HiddenExt = ""
        Me.RCBMIObese.LabelStatus = Nothing
        Me.RCBMIObese.Location = New System.Drawing.Point(6, 97)
        Me.RCBMIObese.Name = "RCBMIObese"
        Me.RCBMIObese.Priority = CType(2, Short)
        Me.RCBMIObese.QualifierType = Nothing
        Me.RCBMIObese.QualifierValue = Nothing
        Me.RCBMIObese.RCtermID = "00cjo"
        Me.RCBMIObese.RCtermIDE = "000000"
        Me.RCBMIObese.ReadCode = "22K5."
        Me.RCBMIObese.SetToolTip = Nothing
        Me.RCBMIObese.Size = New System.Drawing.Size(258, 20)
        Me.RCBMIObese.StartDate = New Date(CType(0, Long))
        Me.RCBMIObese.TabIndex = 5
        Me.RCBMIObese.Tag = ""
        Me.RCBMIObese.Units = ""
        Me.RCBMIObese.Value = CType(0, Short)
        Me.RCBMIObese.Visibility = True
        Me.RCBMIObese.vText = ""
        Me.RCBMIObese.vTextStatus = False
        '
        'RCBMIOver
        '
        Me.RCBMIOver.BackColor = System.Drawing.Color.Transparent
        Me.RCBMIOver.Caption = "BMI 25-29 - overweight"
        Me.RCBMIOver.Description = "Body mass index 25-29 - overweight"
        Me.RCBMIOver.EpisodeType = Nothing
        Me.RCBMIOver.EpisodeTypeFlag = False
        Me.RCBMIOver.Extension = Nothing
        Me.RCBMIOver.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBMIOver.HiddenExt = ""
        Me.RCBMIOver.LabelStatus = Nothing
        Me.RCBMIOver.Location = New System.Drawing.Point(6, 71)
        Me.RCBMIOver.Name = "RCBMIOver"
        Me.RCBMIOver.Priority = CType(2, Short)
        Me.RCBMIOver.QualifierType = Nothing
        Me.RCBMIOver.QualifierValue = Nothing
        Me.RCBMIOver.RCtermID = "Ya0zi"
        Me.RCBMIOver.RCtermIDE = "000000"
        Me.RCBMIOver.ReadCode = "22K4."
        Me.RCBMIOver.SetToolTip = Nothing
        Me.RCBMIOver.Size = New System.Drawing.Size(258, 20)
        Me.RCBMIOver.StartDate = New Date(CType(0, Long))
        Me.RCBMIOver.TabIndex = 4
        Me.RCBMIOver.Units = ""
        Me.RCBMIOver.Value = CType(0, Short)
        Me.RCBMIOver.Visibility = True
        Me.RCBMIOver.vText = ""
        Me.RCBMIOver.vTextStatus = False
        '
        'RCBMINorm
        '
        Me.RCBMINorm.BackColor = System.Drawing.Color.Transparent
        Me.RCBMINorm.Caption = "BMI 20-24 - normal"
        Me.RCBMINorm.Description = "Body mass index 20-24 - normal"
        Me.RCBMINorm.EpisodeType = Nothing
        Me.RCBMINorm.EpisodeTypeFlag = False
        Me.RCBMINorm.Extension = Nothing
        Me.RCBMINorm.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBMINorm.HiddenExt = ""
        Me.RCBMINorm.LabelStatus = Nothing
        Me.RCBMINorm.Location = New System.Drawing.Point(6, 45)
        Me.RCBMINorm.Name = "RCBMINorm"
        Me.RCBMINorm.Priority = CType(2, Short)
        Me.RCBMINorm.QualifierType = Nothing
        Me.RCBMINorm.QualifierValue = Nothing
        Me.RCBMINorm.RCtermID = "00cjo"
        Me.RCBMINorm.RCtermIDE = "000000"
        Me.RCBMINorm.ReadCode = "22K8."
        Me.RCBMINorm.SetToolTip = Nothing
        Me.RCBMINorm.Size = New System.Drawing.Size(258, 20)
        Me.RCBMINorm.StartDate = New Date(CType(0, Long))
        Me.RCBMINorm.TabIndex = 3
        Me.RCBMINorm.Tag = ""
        Me.RCBMINorm.Units = ""
        Me.RCBMINorm.Value = CType(0, Short)
        Me.RCBMINorm.Visibility = True
        Me.RCBMINorm.vText = ""
        Me.RCBMINorm.vTextStatus = False
        '
        'RCBMI20
        '
        Me.RCBMI20.BackColor = System.Drawing.Color.Transparent
        Me.RCBMI20.Caption = "BMI less than 20"
        Me.RCBMI20.Description = "Body mass index less than 20"
        Me.RCBMI20.EpisodeType = Nothing
        Me.RCBMI20.EpisodeTypeFlag = False
        Me.RCBMI20.Extension = Nothing
        Me.RCBMI20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBMI20.HiddenExt = ""
        Me.RCBMI20.LabelStatus = Nothing
        Me.RCBMI20.Location = New System.Drawing.Point(6, 19)
        Me.RCBMI20.Name = "RCBMI20"
        Me.RCBMI20.Priority = CType(2, Short)
        Me.RCBMI20.QualifierType = Nothing
        Me.RCBMI20.QualifierValue = Nothing
        Me.RCBMI20.RCtermID = "00cjg"
        Me.RCBMI20.RCtermIDE = "000000"
        Me.RCBMI20.ReadCode = "22K6."
        Me.RCBMI20.SetToolTip = Nothing
        Me.RCBMI20.Size = New System.Drawing.Size(258, 20)
        Me.RCBMI20.StartDate = New Date(CType(0, Long))
        Me.RCBMI20.TabIndex = 2
        Me.RCBMI20.Tag = ""
        Me.RCBMI20.Units = ""
        Me.RCBMI20.Value = CType(0, Short)
        Me.RCBMI20.Visibility = True
        Me.RCBMI20.vText = ""
        Me.RCBMI20.vTextStatus = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.RCWaist)
        Me.GroupBox10.Controls.Add(Me.RCWeight)
        Me.GroupBox10.Controls.Add(Me.RCHeight)
        Me.GroupBox10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox10.Location = New System.Drawing.Point(16, 7)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(277, 100)
        Me.GroupBox10.TabIndex = 1
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Exam"
        '
        'RCWaist
        '
        Me.RCWaist.BackColor = System.Drawing.Color.Transparent
        Me.RCWaist.Caption = "Waist circumference (cm)"
        Me.RCWaist.Description = "Waist circumference"
        Me.RCWaist.EpisodeType = Nothing
        Me.RCWaist.EpisodeTypeFlag = False
        Me.RCWaist.Extension = Nothing
        Me.RCWaist.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCWaist.HiddenExt = ""
        Me.RCWaist.LabelStatus = Nothing
        Me.RCWaist.Location = New System.Drawing.Point(6, 71)
        Me.RCWaist.Name = "RCWaist"
        Me.RCWaist.Priority = CType(2, Short)
        Me.RCWaist.QualifierType = Nothing
        Me.RCWaist.QualifierValue = Nothing
        Me.RCWaist.RCtermID = "Ya0zi"
        Me.RCWaist.RCtermIDE = "000000"
        Me.RCWaist.ReadCode = "22N0."
        Me.RCWaist.SetToolTip = Nothing
        Me.RCWaist.Size = New System.Drawing.Size(258, 20)
        Me.RCWaist.StartDate = New Date(CType(0, Long))
        Me.RCWaist.TabIndex = 4
        Me.RCWaist.Units = "MEA150"
        Me.RCWaist.Value = CType(0, Short)
        Me.RCWaist.Visibility = True
        Me.RCWaist.vText = ""
        Me.RCWaist.vTextStatus = False
        '
        'RCWeight
        '
        Me.RCWeight.BackColor = System.Drawing.Color.Transparent
        Me.RCWeight.Caption = "Weight (kg)"
        Me.RCWeight.Description = "O/E - Weight"
        Me.RCWeight.EpisodeType = Nothing
        Me.RCWeight.EpisodeTypeFlag = False
        Me.RCWeight.Extension = Nothing
        Me.RCWeight.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCWeight.HiddenExt = ""
        Me.RCWeight.LabelStatus = Nothing
        Me.RCWeight.Location = New System.Drawing.Point(6, 45)
        Me.RCWeight.Name = "RCWeight"
        Me.RCWeight.Priority = CType(2, Short)
        Me.RCWeight.QualifierType = Nothing
        Me.RCWeight.QualifierValue = Nothing
        Me.RCWeight.RCtermID = "00cjo"
        Me.RCWeight.RCtermIDE = "000000"
        Me.RCWeight.ReadCode = "22A.."
        Me.RCWeight.SetToolTip = Nothing
        Me.RCWeight.Size = New System.Drawing.Size(258, 20)
        Me.RCWeight.StartDate = New Date(CType(0, Long))
        Me.RCWeight.TabIndex = 3
        Me.RCWeight.Tag = ""
        Me.RCWeight.Units = "MEA166"
        Me.RCWeight.Value = CType(0, Short)
        Me.RCWeight.Visibility = True
        Me.RCWeight.vText = ""
        Me.RCWeight.vTextStatus = False
        '
        'RCHeight
        '
        Me.RCHeight.BackColor = System.Drawing.Color.Transparent
        Me.RCHeight.Caption = "Height (metres)"
        Me.RCHeight.Description = "O/E - height"
        Me.RCHeight.EpisodeType = Nothing
        Me.RCHeight.EpisodeTypeFlag = False
        Me.RCHeight.Extension = Nothing
        Me.RCHeight.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHeight.HiddenExt = ""
        Me.RCHeight.LabelStatus = Nothing
        Me.RCHeight.Location = New System.Drawing.Point(6, 19)
        Me.RCHeight.Name = "RCHeight"
        Me.RCHeight.Priority = CType(2, Short)
        Me.RCHeight.QualifierType = Nothing
        Me.RCHeight.QualifierValue = Nothing
        Me.RCHeight.RCtermID = "00cjg"
        Me.RCHeight.RCtermIDE = "000000"
        Me.RCHeight.ReadCode = "229.."
        Me.RCHeight.SetToolTip = Nothing
        Me.RCHeight.Size = New System.Drawing.Size(258, 20)
        Me.RCHeight.StartDate = New Date(CType(0, Long))
        Me.RCHeight.TabIndex = 2
        Me.RCHeight.Tag = ""
        Me.RCHeight.Units = "MEA074"
        Me.RCHeight.Value = CType(0, Short)
        Me.RCHeight.Visibility = True
        Me.RCHeight.vText = ""
        Me.RCHeight.vTextStatus = False
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.BtnBackFH)
        Me.TabPage5.Controls.Add(Me.BtnNxtFH)
        Me.TabPage5.Controls.Add(Me.GroupBox14)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(615, 580)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Family History"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'BtnBackFH
        '
        Me.BtnBackFH.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBackFH.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BtnBackFH.Location = New System.Drawing.Point(491, 557)
        Me.BtnBackFH.Name = "BtnBackFH"
        Me.BtnBackFH.Size = New System.Drawing.Size(52, 23)
        Me.BtnBackFH.TabIndex = 76
        Me.BtnBackFH.Text = "< Back"
        Me.BtnBackFH.UseVisualStyleBackColor = True
        '
        'BtnNxtFH
        '
        Me.BtnNxtFH.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNxtFH.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BtnNxtFH.Location = New System.Drawing.Point(550, 557)
        Me.BtnNxtFH.Name = "BtnNxtFH"
        Me.BtnNxtFH.Size = New System.Drawing.Size(52, 23)
        Me.BtnNxtFH.TabIndex = 75
        Me.BtnNxtFH.Text = "Next >"
        Me.BtnNxtFH.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.RCFHDiabetes)
        Me.GroupBox14.Controls.Add(Me.RCFHCVA)
        Me.GroupBox14.Controls.Add(Me.RCFHMI)
        Me.GroupBox14.Controls.Add(Me.RCFHAngFemale)
        Me.GroupBox14.Controls.Add(Me.RCFHAngMale)
        Me.GroupBox14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox14.Location = New System.Drawing.Point(16, 7)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(325, 152)
        Me.GroupBox14.TabIndex = 10
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Family History"
        '
        'RCFHDiabetes
        '
        Me.RCFHDiabetes.BackColor = System.Drawing.Color.Transparent
        Me.RCFHDiabetes.Caption = "Any family history of Diabetes"
        Me.RCFHDiabetes.Description = "FH: Diabetes mellitus"
        Me.RCFHDiabetes.EpisodeType = Nothing
        Me.RCFHDiabetes.EpisodeTypeFlag = False
        Me.RCFHDiabetes.Extension = Nothing
        Me.RCFHDiabetes.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFHDiabetes.HiddenExt = ""
        Me.RCFHDiabetes.LabelStatus = Nothing
        Me.RCFHDiabetes.Location = New System.Drawing.Point(6, 122)
        Me.RCFHDiabetes.Name = "RCFHDiabetes"
        Me.RCFHDiabetes.Priority = CType(2, Short)
        Me.RCFHDiabetes.QualifierType = Nothing
        Me.RCFHDiabetes.QualifierValue = Nothing
        Me.RCFHDiabetes.RCtermID = "00kVO"
        Me.RCFHDiabetes.RCtermIDE = "000000"
        Me.RCFHDiabetes.ReadCode = "1252."
        Me.RCFHDiabetes.SetToolTip = Nothing
        Me.RCFHDiabetes.Size = New System.Drawing.Size(305, 20)
        Me.RCFHDiabetes.StartDate = New Date(CType(0, Long))
        Me.RCFHDiabetes.TabIndex = 4
        Me.RCFHDiabetes.Units = Nothing
        Me.RCFHDiabetes.Value = CType(0, Short)
        Me.RCFHDiabetes.Visibility = True
        Me.RCFHDiabetes.vText = ""
        Me.RCFHDiabetes.vTextStatus = True
        '
        'RCFHCVA
        '
        Me.RCFHCVA.BackColor = System.Drawing.Color.Transparent
        Me.RCFHCVA.Caption = "FH: CVA/Stroke"
        Me.RCFHCVA.Description = "FH: CVA/Stroke"
        Me.RCFHCVA.EpisodeType = Nothing
        Me.RCFHCVA.EpisodeTypeFlag = False
        Me.RCFHCVA.Extension = Nothing
        Me.RCFHCVA.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFHCVA.HiddenExt = ""
        Me.RCFHCVA.LabelStatus = Nothing
        Me.RCFHCVA.Location = New System.Drawing.Point(6, 96)
        Me.RCFHCVA.Name = "RCFHCVA"
        Me.RCFHCVA.Priority = CType(2, Short)
        Me.RCFHCVA.QualifierType = Nothing
        Me.RCFHCVA.QualifierValue = Nothing
        Me.RCFHCVA.RCtermID = "00kVO"
        Me.RCFHCVA.RCtermIDE = "000000"
        Me.RCFHCVA.ReadCode = "12C4."
        Me.RCFHCVA.SetToolTip = Nothing
        Me.RCFHCVA.Size = New System.Drawing.Size(305, 20)
        Me.RCFHCVA.StartDate = New Date(CType(0, Long))
        Me.RCFHCVA.TabIndex = 3
        Me.RCFHCVA.Units = Nothing
        Me.RCFHCVA.Value = CType(0, Short)
        Me.RCFHCVA.Visibility = True
        Me.RCFHCVA.vText = ""
        Me.RCFHCVA.vTextStatus = True
        '
        'RCFHMI
        '
        Me.RCFHMI.BackColor = System.Drawing.Color.Transparent
        Me.RCFHMI.Caption = "FH: Myocardial infarction"
        Me.RCFHMI.Description = "FH: Myocardial infarction"
        Me.RCFHMI.EpisodeType = Nothing
        Me.RCFHMI.EpisodeTypeFlag = False
        Me.RCFHMI.Extension = Nothing
        Me.RCFHMI.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFHMI.HiddenExt = ""
        Me.RCFHMI.LabelStatus = Nothing
        Me.RCFHMI.Location = New System.Drawing.Point(6, 70)
        Me.RCFHMI.Name = "RCFHMI"
        Me.RCFHMI.Priority = CType(2, Short)
        Me.RCFHMI.QualifierType = Nothing
        Me.RCFHMI.QualifierValue = Nothing
        Me.RCFHMI.RCtermID = "00kVO"
        Me.RCFHMI.RCtermIDE = "000000"
        Me.RCFHMI.ReadCode = "12C5."
        Me.RCFHMI.SetToolTip = Nothing
        Me.RCFHMI.Size = New System.Drawing.Size(305, 20)
        Me.RCFHMI.StartDate = New Date(CType(0, Long))
        Me.RCFHMI.TabIndex = 2
        Me.RCFHMI.Units = Nothing
        Me.RCFHMI.Value = CType(0, Short)
        Me.RCFHMI.Visibility = True
        Me.RCFHMI.vText = ""
        Me.RCFHMI.vTextStatus = True
        '
        'RCFHAngFemale
        '
        Me.RCFHAngFemale.BackColor = System.Drawing.Color.Transparent
        Me.RCFHAngFemale.Caption = "FH: Angina in 1st degree female relative <65 years"
        Me.RCFHAngFemale.Description = "FH: Angina in 1st degree female relative < 65 years"
        Me.RCFHAngFemale.EpisodeType = Nothing
        Me.RCFHAngFemale.EpisodeTypeFlag = False
        Me.RCFHAngFemale.Extension = Nothing
        Me.RCFHAngFemale.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFHAngFemale.HiddenExt = ""
        Me.RCFHAngFemale.LabelStatus = Nothing
        Me.RCFHAngFemale.Location = New System.Drawing.Point(6, 44)
        Me.RCFHAngFemale.Name = "RCFHAngFemale"
        Me.RCFHAngFemale.Priority = CType(2, Short)
        Me.RCFHAngFemale.QualifierType = Nothing
        Me.RCFHAngFemale.QualifierValue = Nothing
        Me.RCFHAngFemale.RCtermID = "00kVO"
        Me.RCFHAngFemale.RCtermIDE = "000000"
        Me.RCFHAngFemale.ReadCode = "12CL."
        Me.RCFHAngFemale.SetToolTip = Nothing
        Me.RCFHAngFemale.Size = New System.Drawing.Size(305, 20)
        Me.RCFHAngFemale.StartDate = New Date(CType(0, Long))
        Me.RCFHAngFemale.TabIndex = 1
        Me.RCFHAngFemale.Units = Nothing
        Me.RCFHAngFemale.Value = CType(0, Short)
        Me.RCFHAngFemale.Visibility = True
        Me.RCFHAngFemale.vText = ""
        Me.RCFHAngFemale.vTextStatus = True
        '
        'RCFHAngMale
        '
        Me.RCFHAngMale.BackColor = System.Drawing.Color.Transparent
        Me.RCFHAngMale.Caption = "FH: Angina in 1st degree male relative <55 years"
        Me.RCFHAngMale.Description = "FH: Angina in 1st degree male relative < 55 years"
        Me.RCFHAngMale.EpisodeType = Nothing
        Me.RCFHAngMale.EpisodeTypeFlag = False
        Me.RCFHAngMale.Extension = Nothing
        Me.RCFHAngMale.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFHAngMale.HiddenExt = ""
        Me.RCFHAngMale.LabelStatus = Nothing
        Me.RCFHAngMale.Location = New System.Drawing.Point(6, 18)
        Me.RCFHAngMale.Name = "RCFHAngMale"
        Me.RCFHAngMale.Priority = CType(2, Short)
        Me.RCFHAngMale.QualifierType = Nothing
        Me.RCFHAngMale.QualifierValue = Nothing
        Me.RCFHAngMale.RCtermID = "00kVO"
        Me.RCFHAngMale.RCtermIDE = "000000"
        Me.RCFHAngMale.ReadCode = "12CM."
        Me.RCFHAngMale.SetToolTip = Nothing
        Me.RCFHAngMale.Size = New System.Drawing.Size(305, 20)
        Me.RCFHAngMale.StartDate = New Date(CType(0, Long))
        Me.RCFHAngMale.TabIndex = 0
        Me.RCFHAngMale.Units = Nothing
        Me.RCFHAngMale.Value = CType(0, Short)
        Me.RCFHAngMale.Visibility = True
        Me.RCFHAngMale.vText = ""
        Me.RCFHAngMale.vTextStatus = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.BtnBackLife)
        Me.TabPage6.Controls.Add(Me.BtnNxtLife)
        Me.TabPage6.Controls.Add(Me.GroupBox20)
        Me.TabPage6.Controls.Add(Me.GroupBox19)
        Me.TabPage6.Controls.Add(Me.GroupBox16)
        Me.TabPage6.Controls.Add(Me.GroupBox15)
        Me.TabPage6.Controls.Add(Me.GroupBox4)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()

    End Sub


End Class
