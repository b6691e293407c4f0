Partial Class FrmDepression
    Inherits EscroDC.FrmBlank

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.HistGridX = New System.Windows.Forms.DataGridView
        Me.LblEpisodes = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.SubmitFrame1 = New EscroDC.SubmitFrame
        Me.RCOnES = New EscroDC.RCvalue
        Me.RCOffES = New EscroDC.RCvalue
        Me.LblTrigger = New System.Windows.Forms.LinkLabel
        Me.SubmitFrame2 = New EscroDC.SubmitFrame
        Me.RCDiagnosis = New EscroDC.RCvalue
        Me.Label2 = New System.Windows.Forms.Label
        Me.RcCSingle = New TalrivikDC.RcCombo
        Me.Label3 = New System.Windows.Forms.Label
        Me.RcCRecurring = New TalrivikDC.RcCombo
        Me.RCPHQ = New EscroDC.RCvalue
        Me.BtnPHQ9 = New System.Windows.Forms.Button
        Me.RCBPA = New EscroDC.RCvalue
        Me.SubmitFrame3 = New EscroDC.SubmitFrame
        Me.RCManPlan = New EscroDC.RCvalue
        Me.Label5 = New System.Windows.Forms.Label
        Me.PBoxPathways = New System.Windows.Forms.PictureBox
        Me.SubmitFrame4 = New EscroDC.SubmitFrame
        Me.Label6 = New System.Windows.Forms.Label
        Me.RCDrugMisuse = New EscroDC.RCvalue
        Me.RCRecDrug = New EscroDC.RCvalue
        Me.RCUnits = New EscroDC.RCvalue
        Me.RCEdinburgh = New EscroDC.RCvalue
        Me.RCPostNatal = New EscroDC.RCvalue
        Me.SubmitFrame5 = New EscroDC.SubmitFrame
        Me.RCBook = New EscroDC.RCvalue
        Me.RCInfo = New EscroDC.RCvalue
        Me.RCSelfHelp = New EscroDC.RCvalue
        Me.RCCBT = New EscroDC.RCvalue
        Me.RCCounsellor = New EscroDC.RCvalue
        Me.RCPsychologist = New EscroDC.RCvalue
        Me.RCPsychiatrist = New EscroDC.RCvalue
        Me.RCCPN = New EscroDC.RCvalue
        Me.RCMHN = New EscroDC.RCvalue
        Me.RCMHT = New EscroDC.RCvalue
        Me.RCDayCare = New EscroDC.RCvalue
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.LblQ1 = New System.Windows.Forms.Label
        Me.LblQ2 = New System.Windows.Forms.Label
        Me.LblQ3 = New System.Windows.Forms.Label
        Me.LblQ4 = New System.Windows.Forms.Label
        Me.LblQ5 = New System.Windows.Forms.Label
        Me.LblQ6 = New System.Windows.Forms.Label
        Me.LblQ7 = New System.Windows.Forms.Label
        Me.LblQ8 = New System.Windows.Forms.Label
        Me.LblQ9 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.RadioButton13 = New System.Windows.Forms.RadioButton
        Me.RadioButton14 = New System.Windows.Forms.RadioButton
        Me.RadioButton15 = New System.Windows.Forms.RadioButton
        Me.RadioButton16 = New System.Windows.Forms.RadioButton
        Me.RadioButton17 = New System.Windows.Forms.RadioButton
        Me.RadioButton18 = New System.Windows.Forms.RadioButton
        Me.RadioButton19 = New System.Windows.Forms.RadioButton
        Me.RadioButton20 = New System.Windows.Forms.RadioButton
        Me.RadioButton21 = New System.Windows.Forms.RadioButton
        Me.RadioButton22 = New System.Windows.Forms.RadioButton
        Me.RadioButton23 = New System.Windows.Forms.RadioButton
        Me.RadioButton24 = New System.Windows.Forms.RadioButton
        Me.RadioButton25 = New System.Windows.Forms.RadioButton
        Me.RadioButton26 = New System.Windows.Forms.RadioButton
        Me.RadioButton27 = New System.Windows.Forms.RadioButton
        Me.RadioButton28 = New System.Windows.Forms.RadioButton
        Me.RadioButton29 = New System.Windows.Forms.RadioButton
        Me.RadioButton30 = New System.Windows.Forms.RadioButton
        Me.RadioButton31 = New System.Windows.Forms.RadioButton
        Me.RadioButton32 = New System.Windows.Forms.RadioButton
        Me.RadioButton33 = New System.Windows.Forms.RadioButton
        Me.RadioButton34 = New System.Windows.Forms.RadioButton
        Me.RadioButton35 = New System.Windows.Forms.RadioButton
        Me.RadioButton36 = New System.Windows.Forms.RadioButton
        Me.Label26 = New System.Windows.Forms.Label
        Me.LblResult = New System.Windows.Forms.Label
        Me.BtnResult = New System.Windows.Forms.Button
        Me.BtnReset = New System.Windows.Forms.Button
        Me.CmboPrinters = New System.Windows.Forms.ComboBox
        Me.BtnPrint = New System.Windows.Forms.Button
        Me.Histgrid = New System.Windows.Forms.DataGridView
        Me.StartDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Comments = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HistGrid2 = New System.Windows.Forms.DataGridView
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.HistGridX)
        Me.TabPage1.Controls.Add(Me.LblEpisodes)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        Me.TabPage1.Controls.SetChildIndex(Me.LblDefault, 0)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(16, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Enhanced service data:"
        '
        'HistGridX
        '
        Me.HistGridX.AllowUserToAddRows = False
        Me.HistGridX.AllowUserToDeleteRows = False
        Me.HistGridX.ColumnHeadersVisible = False
        Me.HistGridX.Columns.Add("one", "")
        Me.HistGridX.Columns.Add("two", "Data")
        Me.HistGridX.Columns.Add("three", "Date")
        Me.HistGridX.Columns.Add("four", "Comments")
        Me.HistGridX.Columns(0).Width = 20
        Me.HistGridX.Columns(1).Width = 170
        Me.HistGridX.Columns(2).Width = 75
        Me.HistGridX.Columns(3).Width = 290
        Me.HistGridX.Location = New System.Drawing.Point(16, 28)
        Me.HistGridX.Name = "HistGridX"
        Me.HistGridX.ReadOnly = True
        Me.HistGridX.RowHeadersVisible = False
        Me.HistGridX.RowTemplate.Height = 18
        Me.HistGridX.Size = New System.Drawing.Size(570, 130)
        '
        'LblEpisodes
        '
        Me.LblEpisodes.Location = New System.Drawing.Point(16, 164)
        Me.LblEpisodes.Name = "LblEpisodes"
        Me.LblEpisodes.Size = New System.Drawing.Size(570, 44)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(16, 212)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Depression reviews in this episode (last 6 months):"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersVisible = False
        Me.DataGridView1.Columns.Add("one", "")
        Me.DataGridView1.Columns.Add("two", "Date")
        Me.DataGridView1.Columns.Add("three", "Management plan comments")
        Me.DataGridView1.Columns(0).Width = 20
        Me.DataGridView1.Columns(1).Width = 75
        Me.DataGridView1.Columns(2).Width = 450
        Me.DataGridView1.Location = New System.Drawing.Point(16, 230)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.Height = 18
        Me.DataGridView1.Size = New System.Drawing.Size(570, 240)
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.SubmitFrame1)
        Me.TabPage2.Controls.Add(Me.SubmitFrame2)
        Me.TabPage2.Controls.Add(Me.SubmitFrame3)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.PBoxPathways)
        Me.TabPage2.Text = "Enhanced Service"
        '
        'SubmitFrame1
        '
        Me.SubmitFrame1.Controls.Add(Me.RCOnES)
        Me.SubmitFrame1.Controls.Add(Me.RCOffES)
        Me.SubmitFrame1.Controls.Add(Me.LblTrigger)
        Me.SubmitFrame1.Location = New System.Drawing.Point(8, 8)
        Me.SubmitFrame1.Name = "SubmitFrame1"
        Me.SubmitFrame1.Size = New System.Drawing.Size(580, 70)
        Me.SubmitFrame1.Text = "Enhanced service"
        '
        'RCOnES
        '
        Me.RCOnES.Caption = "E.S. commenced"
        Me.RCOnES.Description = "Depression - enhanced service commenced"
        Me.RCOnES.Location = New System.Drawing.Point(8, 18)
        Me.RCOnES.Name = "RCOnES"
        Me.RCOnES.Priority = CType(2, Short)
        Me.RCOnES.RCtermID = ""
        Me.RCOnES.RCtermIDE = "000000"
        Me.RCOnES.ReadCode = "9k4.."
        Me.RCOnES.Size = New System.Drawing.Size(270, 20)
        Me.RCOnES.Visibility = True

        '
        'RCOffES
        '
        Me.RCOffES.Caption = "E.S. completed"
        Me.RCOffES.Description = "Depression - enhanced service completed"
        Me.RCOffES.Location = New System.Drawing.Point(8, 42)
        Me.RCOffES.Name = "RCOffES"
        Me.RCOffES.Priority = CType(2, Short)
        Me.RCOffES.RCtermID = ""
        Me.RCOffES.RCtermIDE = "000000"
        Me.RCOffES.ReadCode = "9k40."
        Me.RCOffES.Size = New System.Drawing.Size(270, 20)
        Me.RCOffES.Visibility = True

        '
        'LblTrigger
        '
        Me.LblTrigger.AutoSize = True
        Me.LblTrigger.Location = New System.Drawing.Point(310, 21)
        Me.LblTrigger.Name = "LblTrigger"
        Me.LblTrigger.Text = "What do these codes do?"
        '
        'SubmitFrame2
        '
        Me.SubmitFrame2.Controls.Add(Me.RCDiagnosis)
        Me.SubmitFrame2.Controls.Add(Me.Label2)
        Me.SubmitFrame2.Controls.Add(Me.RcCSingle)
        Me.SubmitFrame2.Controls.Add(Me.Label3)
        Me.SubmitFrame2.Controls.Add(Me.RcCRecurring)
        Me.SubmitFrame2.Controls.Add(Me.RCPHQ)
        Me.SubmitFrame2.Controls.Add(Me.BtnPHQ9)
        Me.SubmitFrame2.Controls.Add(Me.RCBPA)
        Me.SubmitFrame2.Location = New System.Drawing.Point(8, 84)
        Me.SubmitFrame2.Name = "SubmitFrame2"
        Me.SubmitFrame2.Size = New System.Drawing.Size(580, 130)
        Me.SubmitFrame2.Text = "Assessment"
        '
        'RCDiagnosis
        '
        Me.RCDiagnosis.Caption = "Diagnosis"
        Me.RCDiagnosis.Description = ""
        Me.RCDiagnosis.Location = New System.Drawing.Point(8, 18)
        Me.RCDiagnosis.Name = "RCDiagnosis"
        Me.RCDiagnosis.Priority = CType(0, Short)
        Me.RCDiagnosis.RCtermID = "000000"
        Me.RCDiagnosis.RCtermIDE = "000000"
        Me.RCDiagnosis.ReadCode = "9N4Z."
        Me.RCDiagnosis.Size = New System.Drawing.Size(60, 46)
        Me.RCDiagnosis.Visible = False
        Me.RCDiagnosis.Visibility = True

        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(26, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Single episode:"
        '
        'RcCSingle
        '
        Me.RcCSingle.Location = New System.Drawing.Point(128, 18)
        Me.RcCSingle.Name = "RcCSingle"
        Me.RcCSingle.Size = New System.Drawing.Size(260, 22)
        Me.RcCSingle.Tag = "Single episode diagnosis"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(26, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Recurrent episode:"
        '
        'RcCRecurring
        '
        Me.RcCRecurring.Location = New System.Drawing.Point(128, 44)
        Me.RcCRecurring.Name = "RcCRecurring"
        Me.RcCRecurring.Size = New System.Drawing.Size(260, 22)
        Me.RcCRecurring.Tag = "Recurrent episode diagnosis"
        '
        'BtnPHQ9
        '
        Me.BtnPHQ9.Location = New System.Drawing.Point(310, 72)
        Me.BtnPHQ9.Name = "BtnPHQ9"
        Me.BtnPHQ9.Size = New System.Drawing.Size(130, 24)
        Me.BtnPHQ9.Text = "PHQ-9 questionnaire"
        '
        'RCPHQ
        '
        Me.RCPHQ.Caption = "PHQ-9 score"
        Me.RCPHQ.Description = "Patient health questionnaire (PHQ-9) score"
        Me.RCPHQ.Location = New System.Drawing.Point(8, 74)
        Me.RCPHQ.Name = "RCPHQ"
        Me.RCPHQ.Priority = CType(2, Short)
        Me.RCPHQ.RCtermID = ""
        Me.RCPHQ.RCtermIDE = "000000"
        Me.RCPHQ.ReadCode = "388f."
        Me.RCPHQ.Size = New System.Drawing.Size(270, 20)
        Me.RCPHQ.vTextStatus = False
        Me.RCPHQ.Visibility = True

        '
        'RCBPA
        '
        Me.RCBPA.Caption = "Bio-psychosocial assessment (BPA)"
        Me.RCBPA.Description = "Bio-psychosocial assessment"
        Me.RCBPA.Location = New System.Drawing.Point(8, 100)
        Me.RCBPA.Name = "RCBPA"
        Me.RCBPA.Priority = CType(2, Short)
        Me.RCBPA.RCtermID = ""
        Me.RCBPA.RCtermIDE = "000000"
        Me.RCBPA.ReadCode = "38G5."
        Me.RCBPA.Size = New System.Drawing.Size(270, 20)
        Me.RCBPA.Visibility = True

        '
        'SubmitFrame3
        '
        Me.SubmitFrame3.Controls.Add(Me.RCManPlan)
        Me.SubmitFrame3.Location = New System.Drawing.Point(8, 220)
        Me.SubmitFrame3.Name = "SubmitFrame3"
        Me.SubmitFrame3.Size = New System.Drawing.Size(580, 48)
        Me.SubmitFrame3.Text = "Management"
        '
        'RCManPlan
        '
        Me.RCManPlan.Caption = "Depression management plan"
        Me.RCManPlan.Description = "Depression management programme"
        Me.RCManPlan.Location = New System.Drawing.Point(8, 18)
        Me.RCManPlan.Name = "RCManPlan"
        Me.RCManPlan.Priority = CType(2, Short)
        Me.RCManPlan.RCtermID = ""
        Me.RCManPlan.RCtermIDE = "000000"
        Me.RCManPlan.ReadCode = "8BK0."
        Me.RCManPlan.Size = New System.Drawing.Size(270, 20)
        Me.RCManPlan.Visibility = True

        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 278)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Care pathway for the diagnosis (click to open):"
        '
        'PBoxPathways
        '
        Me.PBoxPathways.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBoxPathways.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBoxPathways.Location = New System.Drawing.Point(8, 296)
        Me.PBoxPathways.Name = "PBoxPathways"
        Me.PBoxPathways.Size = New System.Drawing.Size(240, 160)
        Me.PBoxPathways.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.SubmitFrame4)
        Me.TabPage3.Controls.Add(Me.SubmitFrame5)
        Me.TabPage3.Text = "Contrib Factors and Referrals"
        '
        'GroupBox6
        '
        Me.GroupBox6.Visible = False
        '
        'SubmitFrame4
        '
        Me.SubmitFrame4.Controls.Add(Me.Label6)
        Me.SubmitFrame4.Controls.Add(Me.RCDrugMisuse)
        Me.SubmitFrame4.Controls.Add(Me.RCRecDrug)
        Me.SubmitFrame4.Controls.Add(Me.RCUnits)
        Me.SubmitFrame4.Controls.Add(Me.RCEdinburgh)
        Me.SubmitFrame4.Controls.Add(Me.RCPostNatal)
        Me.SubmitFrame4.Location = New System.Drawing.Point(8, 8)
        Me.SubmitFrame4.Name = "SubmitFrame4"
        Me.SubmitFrame4.Size = New System.Drawing.Size(580, 118)
        Me.SubmitFrame4.Text = "Contributory factors"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Record any factors that may contribute to the depression:"
        '
        'RCDrugMisuse
        '
        Me.RCDrugMisuse.Caption = "Misuse of drugs"
        Me.RCDrugMisuse.Description = "Misuse of drugs NOS"
        Me.RCDrugMisuse.Location = New System.Drawing.Point(8, 40)
        Me.RCDrugMisuse.Name = "RCDrugMisuse"
        Me.RCDrugMisuse.Priority = CType(2, Short)
        Me.RCDrugMisuse.RCtermID = "00kXV"
        Me.RCDrugMisuse.RCtermIDE = "000000"
        Me.RCDrugMisuse.ReadCode = "E25z."
        Me.RCDrugMisuse.Size = New System.Drawing.Size(270, 20)
        Me.RCDrugMisuse.Visibility = True
        '
        'RCRecDrug
        '
        Me.RCRecDrug.Caption = "Recreational drug use"
        Me.RCRecDrug.Description = "Recreational drug user"
        Me.RCRecDrug.Location = New System.Drawing.Point(8, 64)
        Me.RCRecDrug.Name = "RCRecDrug"
        Me.RCRecDrug.Priority = CType(2, Short)
        Me.RCRecDrug.RCtermID = ""
        Me.RCRecDrug.RCtermIDE = "000000"
        Me.RCRecDrug.ReadCode = "146E."
        Me.RCRecDrug.Size = New System.Drawing.Size(270, 20)
        Me.RCRecDrug.Visibility = True
        '
        'RCUnits
        '
        Me.RCUnits.Caption = "Alcohol units per week"
        Me.RCUnits.Description = "Alcohol consumption"
        Me.RCUnits.Location = New System.Drawing.Point(8, 88)
        Me.RCUnits.Name = "RCUnits"
        Me.RCUnits.Priority = CType(2, Short)
        Me.RCUnits.RCtermID = "00cF9"
        Me.RCUnits.RCtermIDE = "000000"
        Me.RCUnits.ReadCode = "136.."
        Me.RCUnits.Size = New System.Drawing.Size(270, 20)
        Me.RCUnits.Units = "U/week"
        Me.RCUnits.vTextStatus = False
        Me.RCUnits.Visibility = True
        '
        'RCEdinburgh
        '
        Me.RCEdinburgh.Caption = "Edinburgh postnatal depression scale"
        Me.RCEdinburgh.Description = "Edinburgh postnatal depression scale"
        Me.RCEdinburgh.Location = New System.Drawing.Point(300, 40)
        Me.RCEdinburgh.Name = "RCEdinburgh"
        Me.RCEdinburgh.Priority = CType(2, Short)
        Me.RCEdinburgh.RCtermID = ""
        Me.RCEdinburgh.RCtermIDE = "000000"
        Me.RCEdinburgh.ReadCode = "3885."
        Me.RCEdinburgh.Size = New System.Drawing.Size(270, 20)
        Me.RCEdinburgh.Visibility = True
        '
        'RCPostNatal
        '
        Me.RCPostNatal.Caption = "Postnatal depression"
        Me.RCPostNatal.Description = "Postnatal depression"
        Me.RCPostNatal.Location = New System.Drawing.Point(300, 64)
        Me.RCPostNatal.Name = "RCPostNatal"
        Me.RCPostNatal.Priority = CType(2, Short)
        Me.RCPostNatal.RCtermID = ""
        Me.RCPostNatal.RCtermIDE = "000000"
        Me.RCPostNatal.ReadCode = "E204."
        Me.RCPostNatal.Size = New System.Drawing.Size(270, 20)
        Me.RCPostNatal.Visibility = True
        '
        'SubmitFrame5
        '
        Me.SubmitFrame5.Controls.Add(Me.RCBook)
        Me.SubmitFrame5.Controls.Add(Me.RCInfo)
        Me.SubmitFrame5.Controls.Add(Me.RCSelfHelp)
        Me.SubmitFrame5.Controls.Add(Me.RCCBT)
        Me.SubmitFrame5.Controls.Add(Me.RCCounsellor)
        Me.SubmitFrame5.Controls.Add(Me.RCPsychologist)
        Me.SubmitFrame5.Controls.Add(Me.RCPsychiatrist)
        Me.SubmitFrame5.Controls.Add(Me.RCCPN)
        Me.SubmitFrame5.Controls.Add(Me.RCMHN)
        Me.SubmitFrame5.Controls.Add(Me.RCMHT)
        Me.SubmitFrame5.Controls.Add(Me.RCDayCare)
        Me.SubmitFrame5.Location = New System.Drawing.Point(8, 132)
        Me.SubmitFrame5.Name = "SubmitFrame5"
        Me.SubmitFrame5.Size = New System.Drawing.Size(580, 170)
        Me.SubmitFrame5.Text = "Management and referrals"
        '
        'RCBook
        '
        Me.RCBook.Caption = "Books on prescription"
        Me.RCBook.Description = "Books on prescription"
        Me.RCBook.Location = New System.Drawing.Point(8, 20)
        Me.RCBook.Name = "RCBook"
        Me.RCBook.Priority = CType(2, Short)
        Me.RCBook.RCtermID = ""
        Me.RCBook.RCtermIDE = "000000"
        Me.RCBook.ReadCode = "8HHr."
        Me.RCBook.Size = New System.Drawing.Size(270, 20)
        Me.RCBook.Visibility = True
        '
        'RCInfo
        '
        Me.RCInfo.Caption = "Information leaflet given"
        Me.RCInfo.Description = "Forms - miscellaneous"
        Me.RCInfo.Location = New System.Drawing.Point(8, 44)
        Me.RCInfo.Name = "RCInfo"
        Me.RCInfo.Priority = CType(2, Short)
        Me.RCInfo.RCtermID = "00iSG"
        Me.RCInfo.RCtermIDE = "000000"
        Me.RCInfo.ReadCode = "9K..."
        Me.RCInfo.Size = New System.Drawing.Size(270, 20)
        Me.RCInfo.Visibility = True
        '
        'RCSelfHelp
        '
        Me.RCSelfHelp.Caption = "Guided self help"
        Me.RCSelfHelp.Description = "Guided self help"
        Me.RCSelfHelp.Location = New System.Drawing.Point(8, 68)
        Me.RCSelfHelp.Name = "RCSelfHelp"
        Me.RCSelfHelp.Priority = CType(2, Short)
        Me.RCSelfHelp.RCtermID = ""
        Me.RCSelfHelp.RCtermIDE = "000000"
        Me.RCSelfHelp.ReadCode = "8HHq."
        Me.RCSelfHelp.Size = New System.Drawing.Size(270, 20)
        Me.RCSelfHelp.Visibility = True
        '
        'RCCBT
        '
        Me.RCCBT.Caption = "Cognitive behaviour therapy"
        Me.RCCBT.Description = "Cognitive behaviour therapy"
        Me.RCCBT.Location = New System.Drawing.Point(8, 92)
        Me.RCCBT.Name = "RCCBT"
        Me.RCCBT.Priority = CType(2, Short)
        Me.RCCBT.RCtermID = ""
        Me.RCCBT.RCtermIDE = "000000"
        Me.RCCBT.ReadCode = "8G13."
        Me.RCCBT.Size = New System.Drawing.Size(270, 20)
        Me.RCCBT.Visibility = True
        '
        'RCCounsellor
        '
        Me.RCCounsellor.Caption = "Referred to counsellor"
        Me.RCCounsellor.Description = "Referred to counsellor"
        Me.RCCounsellor.Location = New System.Drawing.Point(8, 116)
        Me.RCCounsellor.Name = "RCCounsellor"
        Me.RCCounsellor.Priority = CType(2, Short)
        Me.RCCounsellor.RCtermID = ""
        Me.RCCounsellor.RCtermIDE = "000000"
        Me.RCCounsellor.ReadCode = "8H7T."
        Me.RCCounsellor.Size = New System.Drawing.Size(270, 20)
        Me.RCCounsellor.Visibility = True
        '
        'RCPsychologist
        '
        Me.RCPsychologist.Caption = "Referred to psychologist"
        Me.RCPsychologist.Description = "Referred to psychologist"
        Me.RCPsychologist.Location = New System.Drawing.Point(8, 140)
        Me.RCPsychologist.Name = "RCPsychologist"
        Me.RCPsychologist.Priority = CType(2, Short)
        Me.RCPsychologist.RCtermID = ""
        Me.RCPsychologist.RCtermIDE = "000000"
        Me.RCPsychologist.ReadCode = "8H78."
        Me.RCPsychologist.Size = New System.Drawing.Size(270, 20)
        Me.RCPsychologist.Visibility = True
        '
        'RCPsychiatrist
        '
        Me.RCPsychiatrist.Caption = "Referred to psychiatrist"
        Me.RCPsychiatrist.Description = "Referred to psychiatrist"
        Me.RCPsychiatrist.Location = New System.Drawing.Point(300, 20)
        Me.RCPsychiatrist.Name = "RCPsychiatrist"
        Me.RCPsychiatrist.Priority = CType(2, Short)
        Me.RCPsychiatrist.RCtermID = ""
        Me.RCPsychiatrist.RCtermIDE = "000000"
        Me.RCPsychiatrist.ReadCode = "8H34."
        Me.RCPsychiatrist.Size = New System.Drawing.Size(270, 20)
        Me.RCPsychiatrist.Visibility = True
        '
        'RCCPN
        '
        Me.RCCPN.Caption = "Referred to CPN"
        Me.RCCPN.Description = "Refer to CPN"
        Me.RCCPN.Location = New System.Drawing.Point(300, 44)
        Me.RCCPN.Name = "RCCPN"
        Me.RCCPN.Priority = CType(2, Short)
        Me.RCCPN.RCtermID = "00i6T"
        Me.RCCPN.RCtermIDE = "000000"
        Me.RCCPN.ReadCode = "8H7B."
        Me.RCCPN.Size = New System.Drawing.Size(270, 20)
        Me.RCCPN.Visibility = True
        '
        'RCMHN
        '
        Me.RCMHN.Caption = "Referred to mental health nurse"
        Me.RCMHN.Description = "Referred to mental health nurse"
        Me.RCMHN.Location = New System.Drawing.Point(300, 68)
        Me.RCMHN.Name = "RCMHN"
        Me.RCMHN.Priority = CType(2, Short)
        Me.RCMHN.RCtermID = ""
        Me.RCMHN.RCtermIDE = "000000"
        Me.RCMHN.ReadCode = "8H71."
        Me.RCMHN.Size = New System.Drawing.Size(270, 20)
        Me.RCMHN.Visibility = True
        '
        'RCMHT
        '
        Me.RCMHT.Caption = "Referred to community mental health team"
        Me.RCMHT.Description = "Referred to community mental health team"
        Me.RCMHT.Location = New System.Drawing.Point(300, 92)
        Me.RCMHT.Name = "RCMHT"
        Me.RCMHT.Priority = CType(2, Short)
        Me.RCMHT.RCtermID = ""
        Me.RCMHT.RCtermIDE = "000000"
        Me.RCMHT.ReadCode = "8Hc0."
        Me.RCMHT.Size = New System.Drawing.Size(270, 20)
        Me.RCMHT.Visibility = True
        '
        'RCDayCare
        '
        Me.RCDayCare.Caption = "Referred to psychiatric day care"
        Me.RCDayCare.Description = "Referred to psychiatric day care"
        Me.RCDayCare.Location = New System.Drawing.Point(300, 116)
        Me.RCDayCare.Name = "RCDayCare"
        Me.RCDayCare.Priority = CType(2, Short)
        Me.RCDayCare.RCtermID = ""
        Me.RCDayCare.RCtermIDE = "000000"
        Me.RCDayCare.ReadCode = "8H49."
        Me.RCDayCare.Size = New System.Drawing.Size(270, 20)
        Me.RCDayCare.Visibility = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox1)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Text = "PHQ-9"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.LblQ1)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.LblQ2)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.LblQ3)
        Me.GroupBox1.Controls.Add(Me.Panel3)
        Me.GroupBox1.Controls.Add(Me.LblQ4)
        Me.GroupBox1.Controls.Add(Me.Panel4)
        Me.GroupBox1.Controls.Add(Me.LblQ5)
        Me.GroupBox1.Controls.Add(Me.Panel5)
        Me.GroupBox1.Controls.Add(Me.LblQ6)
        Me.GroupBox1.Controls.Add(Me.Panel6)
        Me.GroupBox1.Controls.Add(Me.LblQ7)
        Me.GroupBox1.Controls.Add(Me.Panel7)
        Me.GroupBox1.Controls.Add(Me.LblQ8)
        Me.GroupBox1.Controls.Add(Me.Panel8)
        Me.GroupBox1.Controls.Add(Me.LblQ9)
        Me.GroupBox1.Controls.Add(Me.Panel9)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.LblResult)
        Me.GroupBox1.Controls.Add(Me.BtnResult)
        Me.GroupBox1.Controls.Add(Me.BtnReset)
        Me.GroupBox1.Controls.Add(Me.CmboPrinters)
        Me.GroupBox1.Controls.Add(Me.BtnPrint)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(594, 460)
        Me.GroupBox1.Text = "PHQ-9 questionnaire"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 18)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(570, 28)
        Me.Label12.Text = "Over the last 2 weeks, how often has the patient been bothered by any of the following problems?"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(330, 46)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 30)
        Me.Label7.Text = "Not at all"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(395, 46)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 30)
        Me.Label8.Text = "Several days"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(460, 46)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 30)
        Me.Label9.Text = "More than half the days"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(525, 46)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 30)
        Me.Label10.Text = "Nearly every day"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblQ1
        '
        Me.LblQ1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LblQ1.Location = New System.Drawing.Point(8, 80)
        Me.LblQ1.Name = "LblQ1"
        Me.LblQ1.Size = New System.Drawing.Size(318, 32)
        Me.LblQ1.Text = "1. Little interest or pleasure in doing things"
        '
        'LblQ2
        '
        Me.LblQ2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LblQ2.Location = New System.Drawing.Point(8, 114)
        Me.LblQ2.Name = "LblQ2"
        Me.LblQ2.Size = New System.Drawing.Size(318, 32)
        Me.LblQ2.Text = "2. Feeling down, depressed, or hopeless"
        '
        'LblQ3
        '
        Me.LblQ3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LblQ3.Location = New System.Drawing.Point(8, 148)
        Me.LblQ3.Name = "LblQ3"
        Me.LblQ3.Size = New System.Drawing.Size(318, 32)
        Me.LblQ3.Text = "3. Trouble falling or staying asleep, or sleeping too much"
        '
        'LblQ4
        '
        Me.LblQ4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LblQ4.Location = New System.Drawing.Point(8, 182)
        Me.LblQ4.Name = "LblQ4"
        Me.LblQ4.Size = New System.Drawing.Size(318, 32)
        Me.LblQ4.Text = "4. Feeling tired or having little energy"
        '
        'LblQ5
        '
        Me.LblQ5.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LblQ5.Location = New System.Drawing.Point(8, 216)
        Me.LblQ5.Name = "LblQ5"
        Me.LblQ5.Size = New System.Drawing.Size(318, 32)
        Me.LblQ5.Text = "5. Poor appetite or overeating"
        '
        'LblQ6
        '
        Me.LblQ6.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LblQ6.Location = New System.Drawing.Point(8, 250)
        Me.LblQ6.Name = "LblQ6"
        Me.LblQ6.Size = New System.Drawing.Size(318, 32)
        Me.LblQ6.Text = "6. Feeling bad about yourself - or that you are a failure or have let yourself or your family down"
        '
        'LblQ7
        '
        Me.LblQ7.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LblQ7.Location = New System.Drawing.Point(8, 284)
        Me.LblQ7.Name = "LblQ7"
        Me.LblQ7.Size = New System.Drawing.Size(318, 32)
        Me.LblQ7.Text = "7. Trouble concentrating on things, such as reading the newspaper or watching television"
        '
        'LblQ8
        '
        Me.LblQ8.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LblQ8.Location = New System.Drawing.Point(8, 318)
        Me.LblQ8.Name = "LblQ8"
        Me.LblQ8.Size = New System.Drawing.Size(318, 32)
        Me.LblQ8.Text = "8. Moving or speaking so slowly that others noticed, or being so fidgety or restless that you moved around a lot more than usual"
        '
        'LblQ9
        '
        Me.LblQ9.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LblQ9.Location = New System.Drawing.Point(8, 352)
        Me.LblQ9.Name = "LblQ9"
        Me.LblQ9.Size = New System.Drawing.Size(318, 32)
        Me.LblQ9.Text = "9. Thoughts that you would be better off dead, or of hurting yourself in some way"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RadioButton1)
        Me.Panel1.Controls.Add(Me.RadioButton2)
        Me.Panel1.Controls.Add(Me.RadioButton3)
        Me.Panel1.Controls.Add(Me.RadioButton4)
        Me.Panel1.Location = New System.Drawing.Point(330, 80)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(256, 30)
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(24, 6)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton1.Tag = "0"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(89, 6)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton2.Tag = "1"
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(154, 6)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton3.Tag = "2"
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(219, 6)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton4.Tag = "3"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.RadioButton8)
        Me.Panel2.Controls.Add(Me.RadioButton7)
        Me.Panel2.Controls.Add(Me.RadioButton6)
        Me.Panel2.Controls.Add(Me.RadioButton5)
        Me.Panel2.Location = New System.Drawing.Point(330, 114)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(256, 30)
        '
        'RadioButton8
        '
        Me.RadioButton8.Location = New System.Drawing.Point(24, 6)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton8.Tag = "0"
        '
        'RadioButton7
        '
        Me.RadioButton7.Location = New System.Drawing.Point(89, 6)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton7.Tag = "1"
        '
        'RadioButton6
        '
        Me.RadioButton6.Location = New System.Drawing.Point(154, 6)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton6.Tag = "2"
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(219, 6)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton5.Tag = "3"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.RadioButton12)
        Me.Panel3.Controls.Add(Me.RadioButton11)
        Me.Panel3.Controls.Add(Me.RadioButton10)
        Me.Panel3.Controls.Add(Me.RadioButton9)
        Me.Panel3.Location = New System.Drawing.Point(330, 148)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(256, 30)
        '
        'RadioButton12
        '
        Me.RadioButton12.Location = New System.Drawing.Point(24, 6)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton12.Tag = "0"
        '
        'RadioButton11
        '
        Me.RadioButton11.Location = New System.Drawing.Point(89, 6)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton11.Tag = "1"
        '
        'RadioButton10
        '
        Me.RadioButton10.Location = New System.Drawing.Point(154, 6)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton10.Tag = "2"
        '
        'RadioButton9
        '
        Me.RadioButton9.Location = New System.Drawing.Point(219, 6)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton9.Tag = "3"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.RadioButton16)
        Me.Panel4.Controls.Add(Me.RadioButton15)
        Me.Panel4.Controls.Add(Me.RadioButton14)
        Me.Panel4.Controls.Add(Me.RadioButton13)
        Me.Panel4.Location = New System.Drawing.Point(330, 182)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(256, 30)
        '
        'RadioButton16
        '
        Me.RadioButton16.Location = New System.Drawing.Point(24, 6)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton16.Tag = "0"
        '
        'RadioButton15
        '
        Me.RadioButton15.Location = New System.Drawing.Point(89, 6)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton15.Tag = "1"
        '
        'RadioButton14
        '
        Me.RadioButton14.Location = New System.Drawing.Point(154, 6)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton14.Tag = "2"
        '
        'RadioButton13
        '
        Me.RadioButton13.Location = New System.Drawing.Point(219, 6)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton13.Tag = "3"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.RadioButton20)
        Me.Panel5.Controls.Add(Me.RadioButton19)
        Me.Panel5.Controls.Add(Me.RadioButton18)
        Me.Panel5.Controls.Add(Me.RadioButton17)
        Me.Panel5.Location = New System.Drawing.Point(330, 216)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(256, 30)
        '
        'RadioButton20
        '
        Me.RadioButton20.Location = New System.Drawing.Point(24, 6)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton20.Tag = "0"
        '
        'RadioButton19
        '
        Me.RadioButton19.Location = New System.Drawing.Point(89, 6)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton19.Tag = "1"
        '
        'RadioButton18
        '
        Me.RadioButton18.Location = New System.Drawing.Point(154, 6)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton18.Tag = "2"
        '
        'RadioButton17
        '
        Me.RadioButton17.Location = New System.Drawing.Point(219, 6)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton17.Tag = "3"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.RadioButton24)
        Me.Panel6.Controls.Add(Me.RadioButton23)
        Me.Panel6.Controls.Add(Me.RadioButton22)
        Me.Panel6.Controls.Add(Me.RadioButton21)
        Me.Panel6.Location = New System.Drawing.Point(330, 250)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(256, 30)
        '
        'RadioButton24
        '
        Me.RadioButton24.Location = New System.Drawing.Point(24, 6)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton24.Tag = "0"
        '
        'RadioButton23
        '
        Me.RadioButton23.Location = New System.Drawing.Point(89, 6)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton23.Tag = "1"
        '
        'RadioButton22
        '
        Me.RadioButton22.Location = New System.Drawing.Point(154, 6)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton22.Tag = "2"
        '
        'RadioButton21
        '
        Me.RadioButton21.Location = New System.Drawing.Point(219, 6)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton21.Tag = "3"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.RadioButton28)
        Me.Panel7.Controls.Add(Me.RadioButton27)
        Me.Panel7.Controls.Add(Me.RadioButton26)
        Me.Panel7.Controls.Add(Me.RadioButton25)
        Me.Panel7.Location = New System.Drawing.Point(330, 284)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(256, 30)
        '
        'RadioButton28
        '
        Me.RadioButton28.Location = New System.Drawing.Point(24, 6)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton28.Tag = "0"
        '
        'RadioButton27
        '
        Me.RadioButton27.Location = New System.Drawing.Point(89, 6)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton27.Tag = "1"
        '
        'RadioButton26
        '
        Me.RadioButton26.Location = New System.Drawing.Point(154, 6)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton26.Tag = "2"
        '
        'RadioButton25
        '
        Me.RadioButton25.Location = New System.Drawing.Point(219, 6)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton25.Tag = "3"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.RadioButton32)
        Me.Panel8.Controls.Add(Me.RadioButton31)
        Me.Panel8.Controls.Add(Me.RadioButton30)
        Me.Panel8.Controls.Add(Me.RadioButton29)
        Me.Panel8.Location = New System.Drawing.Point(330, 318)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(256, 30)
        '
        'RadioButton32
        '
        Me.RadioButton32.Location = New System.Drawing.Point(24, 6)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton32.Tag = "0"
        '
        'RadioButton31
        '
        Me.RadioButton31.Location = New System.Drawing.Point(89, 6)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton31.Tag = "1"
        '
        'RadioButton30
        '
        Me.RadioButton30.Location = New System.Drawing.Point(154, 6)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton30.Tag = "2"
        '
        'RadioButton29
        '
        Me.RadioButton29.Location = New System.Drawing.Point(219, 6)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton29.Tag = "3"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.RadioButton36)
        Me.Panel9.Controls.Add(Me.RadioButton35)
        Me.Panel9.Controls.Add(Me.RadioButton34)
        Me.Panel9.Controls.Add(Me.RadioButton33)
        Me.Panel9.Location = New System.Drawing.Point(330, 352)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(256, 30)
        '
        'RadioButton36
        '
        Me.RadioButton36.Location = New System.Drawing.Point(24, 6)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton36.Tag = "0"
        '
        'RadioButton35
        '
        Me.RadioButton35.Location = New System.Drawing.Point(89, 6)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton35.Tag = "1"
        '
        'RadioButton34
        '
        Me.RadioButton34.Location = New System.Drawing.Point(154, 6)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton34.Tag = "2"
        '
        'RadioButton33
        '
        Me.RadioButton33.Location = New System.Drawing.Point(219, 6)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton33.Tag = "3"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(8, 392)
        Me.Label26.Name = "Label26"
        Me.Label26.Text = "Total score:"
        '
        'LblResult
        '
        Me.LblResult.AutoSize = True
        Me.LblResult.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LblResult.Location = New System.Drawing.Point(80, 392)
        Me.LblResult.Name = "LblResult"
        '
        'BtnResult
        '
        Me.BtnResult.Location = New System.Drawing.Point(8, 420)
        Me.BtnResult.Name = "BtnResult"
        Me.BtnResult.Size = New System.Drawing.Size(90, 24)
        Me.BtnResult.Text = "Record"
        '
        'BtnReset
        '
        Me.BtnReset.Location = New System.Drawing.Point(104, 420)
        Me.BtnReset.Name = "BtnReset"
        Me.BtnReset.Size = New System.Drawing.Size(90, 24)
        Me.BtnReset.Text = "Reset"
        '
        'CmboPrinters
        '
        Me.CmboPrinters.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmboPrinters.Location = New System.Drawing.Point(250, 421)
        Me.CmboPrinters.Name = "CmboPrinters"
        Me.CmboPrinters.Size = New System.Drawing.Size(230, 22)
        '
        'BtnPrint
        '
        Me.BtnPrint.Location = New System.Drawing.Point(490, 420)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(90, 24)
        Me.BtnPrint.Text = "Print"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Histgrid)
        Me.TabPage5.Controls.Add(Me.HistGrid2)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Text = "History"
        '
        'Histgrid
        '
        Me.Histgrid.AllowUserToAddRows = False
        Me.Histgrid.AllowUserToDeleteRows = False
        Me.Histgrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StartDate, New System.Windows.Forms.DataGridViewTextBoxColumn With {.HeaderText = "Description", .Width = 250}, Me.Comments})
        Me.Histgrid.Location = New System.Drawing.Point(8, 8)
        Me.Histgrid.Name = "Histgrid"
        Me.Histgrid.ReadOnly = True
        Me.Histgrid.RowHeadersVisible = False
        Me.Histgrid.RowTemplate.Height = 18
        Me.Histgrid.Size = New System.Drawing.Size(594, 300)
        '
        'StartDate
        '
        Me.StartDate.DefaultCellStyle.Format = "d"
        Me.StartDate.HeaderText = "Date"
        Me.StartDate.Name = "StartDate"
        Me.StartDate.Width = 75
        '
        'Comments
        '
        Me.Comments.HeaderText = "Comments"
        Me.Comments.Name = "Comments"
        Me.Comments.Width = 400
        '
        'HistGrid2
        '
        Me.HistGrid2.AllowUserToAddRows = False
        Me.HistGrid2.AllowUserToDeleteRows = False
        Me.HistGrid2.Columns.Add("PDate", "Date")
        Me.HistGrid2.Columns.Add("DrugName", "Antidepressant")
        Me.HistGrid2.Columns(0).DefaultCellStyle.Format = "d"
        Me.HistGrid2.Columns(0).Width = 75
        Me.HistGrid2.Columns(1).Width = 400
        Me.HistGrid2.Location = New System.Drawing.Point(8, 316)
        Me.HistGrid2.Name = "HistGrid2"
        Me.HistGrid2.ReadOnly = True
        Me.HistGrid2.RowHeadersVisible = False
        Me.HistGrid2.RowTemplate.Height = 18
        Me.HistGrid2.Size = New System.Drawing.Size(594, 200)
        '
        'FrmDepression
        '
        Me.Name = "FrmDepression"
        Me.Text = "Depression"
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents LblEpisodes As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents HistGridX As System.Windows.Forms.DataGridView
    Friend WithEvents SubmitFrame1 As EscroDC.SubmitFrame
    Friend WithEvents RCOffES As EscroDC.RCvalue
    Friend WithEvents LblTrigger As System.Windows.Forms.LinkLabel
    Friend WithEvents RCOnES As EscroDC.RCvalue
    Friend WithEvents SubmitFrame2 As EscroDC.SubmitFrame
    Friend WithEvents RCPHQ As EscroDC.RCvalue
    Friend WithEvents RCDiagnosis As EscroDC.RCvalue
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BtnPHQ9 As System.Windows.Forms.Button
    Friend WithEvents SubmitFrame3 As EscroDC.SubmitFrame
    Friend WithEvents RCManPlan As EscroDC.RCvalue
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PBoxPathways As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SubmitFrame4 As EscroDC.SubmitFrame
    Friend WithEvents RCDrugMisuse As EscroDC.RCvalue
    Friend WithEvents RCRecDrug As EscroDC.RCvalue
    Friend WithEvents RCUnits As EscroDC.RCvalue
    Friend WithEvents RCEdinburgh As EscroDC.RCvalue
    Friend WithEvents RCPostNatal As EscroDC.RCvalue
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SubmitFrame5 As EscroDC.SubmitFrame
    Friend WithEvents RCBook As EscroDC.RCvalue
    Friend WithEvents RCInfo As EscroDC.RCvalue
    Friend WithEvents RCDayCare As EscroDC.RCvalue
    Friend WithEvents RCPsychologist As EscroDC.RCvalue
    Friend WithEvents RCPsychiatrist As EscroDC.RCvalue
    Friend WithEvents RCCounsellor As EscroDC.RCvalue
    Friend WithEvents RCCBT As EscroDC.RCvalue
    Friend WithEvents RCCPN As EscroDC.RCvalue
    Friend WithEvents RCMHT As EscroDC.RCvalue
    Friend WithEvents RCMHN As EscroDC.RCvalue
    Friend WithEvents RCSelfHelp As EscroDC.RCvalue
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LblQ8 As System.Windows.Forms.Label
    Friend WithEvents LblQ6 As System.Windows.Forms.Label
    Friend WithEvents LblQ5 As System.Windows.Forms.Label
    Friend WithEvents LblQ4 As System.Windows.Forms.Label
    Friend WithEvents LblQ3 As System.Windows.Forms.Label
    Friend WithEvents LblQ2 As System.Windows.Forms.Label
    Friend WithEvents LblQ1 As System.Windows.Forms.Label
    Friend WithEvents LblQ9 As System.Windows.Forms.Label
    Friend WithEvents LblQ7 As System.Windows.Forms.Label
    Friend WithEvents LblResult As System.Windows.Forms.Label
    Friend WithEvents BtnResult As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents BtnPrint As System.Windows.Forms.Button
    Friend WithEvents BtnReset As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton33 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton34 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton35 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
End Class
