namespace garbevia
{
	using System;
	using System.Runtime.CompilerServices;
	using System.Windows.Forms;
	using Microsoft.VisualBasic;
	using Microsoft.VisualBasic.CompilerServices;
	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
	public partial class FrmMS : TalrivikDC.FrmBlank
	{
		public FrmMS()
		{
			Load += FrmMS_Load;
			Year = DateAndTime.Today.Date.AddYears(-1);
			Screening = new DateTime(1800, (short)1, (short)1);
			VisTest = new DateTime(1800, (short)1, (short)1);
			CarePlan = new DateTime(1800, (short)1, (short)1);
			FollowUp = new DateTime(1800, (short)1, (short)1);
			MedReview = new DateTime(1800, (short)1, (short)1);
			Diagnosis = new DateTime(1800, (short)1, (short)1);
			dates = false;
			saved = false;

			History = new TalrivikDC.History();

			//This call is required by the designer.
			InitializeComponent();

			//Add any initialization after the InitializeComponent() call
			TalrivikDC.Main.Prescriptions = true;
		}

		//Form overrides dispose to clean up the component list.
		[System.Diagnostics.DebuggerNonUserCode()]
		protected override void Dispose(bool disposing)
		{
			try
			{
				if (disposing && components != null)
				{
					components.Dispose();
				}
			}
			finally
			{
				base.Dispose(disposing);
			}
		}

		//Required by the Windows Form Designer
		private System.ComponentModel.IContainer components;

		[System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle1 = new System.Windows.Forms.DataGridViewCellStyle();
			System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle2 = new System.Windows.Forms.DataGridViewCellStyle();
			System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle3 = new System.Windows.Forms.DataGridViewCellStyle();
			System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle4 = new System.Windows.Forms.DataGridViewCellStyle();
			System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle5 = new System.Windows.Forms.DataGridViewCellStyle();
			System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle6 = new System.Windows.Forms.DataGridViewCellStyle();
			HistGridX = new System.Windows.Forms.DataGridView();
			image = new System.Windows.Forms.DataGridViewImageColumn();
			two = new System.Windows.Forms.DataGridViewTextBoxColumn();
			three = new System.Windows.Forms.DataGridViewTextBoxColumn();
			four = new System.Windows.Forms.DataGridViewTextBoxColumn();
			Label21 = new System.Windows.Forms.Label();
			Histgrid = new System.Windows.Forms.DataGridView();
			StartDate = new System.Windows.Forms.DataGridViewTextBoxColumn();
			Description = new System.Windows.Forms.DataGridViewTextBoxColumn();
			Comments = new System.Windows.Forms.DataGridViewTextBoxColumn();
			Label8 = new System.Windows.Forms.Label();
			GroupBox1 = new System.Windows.Forms.GroupBox();
			RCES = new TalrivikDC.RCvalue();
			GroupBox2 = new System.Windows.Forms.GroupBox();
			RCDepScreening = new TalrivikDC.RCvalue();
			GroupBox3 = new System.Windows.Forms.GroupBox();
			RCVisLoss = new TalrivikDC.RCvalue();
			RCVisSymptom = new TalrivikDC.RCvalue();
			RCVisTest = new TalrivikDC.RCvalue();
			GroupBox4 = new System.Windows.Forms.GroupBox();
			RCMedReview = new TalrivikDC.RCvalue();
			GroupBox5 = new System.Windows.Forms.GroupBox();
			Label4 = new System.Windows.Forms.Label();
			RCCarePlan = new TalrivikDC.RCvalue();
			GroupBox7 = new System.Windows.Forms.GroupBox();
			RCFollowup = new TalrivikDC.RCvalue();
			TabPage4 = new System.Windows.Forms.TabPage();
			GroupBox13 = new System.Windows.Forms.GroupBox();
			RCControl = new TalrivikDC.RCvalue();
			RCTired = new TalrivikDC.RCvalue();
			RCConvulsion = new TalrivikDC.RCvalue();
			RCCoordination = new TalrivikDC.RCvalue();
			RCSpeech = new TalrivikDC.RCvalue();
			RCMotor = new TalrivikDC.RCvalue();
			RCUrine = new TalrivikDC.RCvalue();
			RCSense = new TalrivikDC.RCvalue();
			RCPara = new TalrivikDC.RCvalue();
			RCPain = new TalrivikDC.RCvalue();
			RCFaeces = new TalrivikDC.RCvalue();
			RCPower = new TalrivikDC.RCvalue();
			RCRigid = new TalrivikDC.RCvalue();
			GroupBox12 = new System.Windows.Forms.GroupBox();
			RCMRIScan = new TalrivikDC.RCvalue();
			RCCatScan = new TalrivikDC.RCvalue();
			RCEvoked = new TalrivikDC.RCvalue();
			RCSpinal = new TalrivikDC.RCvalue();
			GroupBox11 = new System.Windows.Forms.GroupBox();
			RCMS = new TalrivikDC.RCvalue();
			GroupBox8 = new System.Windows.Forms.GroupBox();
			Label1 = new System.Windows.Forms.Label();
			RCAssessment = new TalrivikDC.RCvalue();
			GroupBox9 = new System.Windows.Forms.GroupBox();
			DTPickerHosp = new System.Windows.Forms.DateTimePicker();
			RCHosp = new TalrivikDC.RCvalue();
			RCSocial = new TalrivikDC.RCvalue();
			RCDisorder = new TalrivikDC.RCvalue();
			RCNOK = new TalrivikDC.RCvalue();
			RCCarer = new TalrivikDC.RCvalue();
			RCNurse = new TalrivikDC.RCvalue();
			RCvConsultant = new TalrivikDC.RCvalue();
			GroupBox10 = new System.Windows.Forms.GroupBox();
			RCPulse = new TalrivikDC.RCvalue();
			RCBeta = new TalrivikDC.RCvalue();
			RCSteroid = new TalrivikDC.RCvalue();
			BtnScripts = new System.Windows.Forms.Button();
			((System.ComponentModel.ISupportInitialize)Combo1).BeginInit();
			((System.ComponentModel.ISupportInitialize)Combo2).BeginInit();
			((System.ComponentModel.ISupportInitialize)Frame1).BeginInit();
			((System.ComponentModel.ISupportInitialize)Label22).BeginInit();
			((System.ComponentModel.ISupportInitialize)Label23).BeginInit();
			((System.ComponentModel.ISupportInitialize)Picture5).BeginInit();
			((System.ComponentModel.ISupportInitialize)Picture6).BeginInit();
			SplitContainer1.Panel1.SuspendLayout();
			SplitContainer1.Panel2.SuspendLayout();
			SplitContainer1.SuspendLayout();
			TabControl1.SuspendLayout();
			TabPage1.SuspendLayout();
			TabPage2.SuspendLayout();
			TabPage3.SuspendLayout();
			GroupBox17.SuspendLayout();
			GroupBox18.SuspendLayout();
			GroupBox6.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)HistGridX).BeginInit();
			((System.ComponentModel.ISupportInitialize)Histgrid).BeginInit();
			GroupBox1.SuspendLayout();
			GroupBox2.SuspendLayout();
			GroupBox3.SuspendLayout();
			GroupBox4.SuspendLayout();
			GroupBox5.SuspendLayout();
			GroupBox7.SuspendLayout();
			TabPage4.SuspendLayout();
			GroupBox13.SuspendLayout();
			GroupBox12.SuspendLayout();
			GroupBox11.SuspendLayout();
			GroupBox8.SuspendLayout();
			GroupBox9.SuspendLayout();
			GroupBox10.SuspendLayout();
			SuspendLayout();
			//
			//TreeView1
			//
			TreeView1.LineColor = System.Drawing.Color.Black;
			//
			//TabControl1
			//
			TabControl1.Controls.Add(TabPage4);
			TabControl1.Controls.SetChildIndex(TabPage4, 0);
			TabControl1.Controls.SetChildIndex(TabPage2, 0);
			TabControl1.Controls.SetChildIndex(TabPage3, 0);
			TabControl1.Controls.SetChildIndex(TabPage1, 0);
			//
			//TabPage1
			//
			TabPage1.Controls.Add(HistGridX);
			TabPage1.Controls.Add(Label21);
			TabPage1.Controls.Add(Histgrid);
			TabPage1.Controls.Add(Label8);
			TabPage1.Controls.SetChildIndex(LblDefault, 0);
			TabPage1.Controls.SetChildIndex(Label8, 0);
			TabPage1.Controls.SetChildIndex(Histgrid, 0);
			TabPage1.Controls.SetChildIndex(Label21, 0);
			TabPage1.Controls.SetChildIndex(HistGridX, 0);
			//
			//TabPage2
			//
			TabPage2.Controls.Add(GroupBox7);
			TabPage2.Controls.Add(GroupBox5);
			TabPage2.Controls.Add(GroupBox4);
			TabPage2.Controls.Add(GroupBox3);
			TabPage2.Controls.Add(GroupBox2);
			TabPage2.Controls.Add(GroupBox1);
			//
			//TabPage3
			//
			TabPage3.Controls.Add(BtnScripts);
			TabPage3.Controls.Add(GroupBox10);
			TabPage3.Controls.Add(GroupBox9);
			TabPage3.Controls.Add(GroupBox8);
			TabPage3.Text = "Related Care and Liaisons";
			TabPage3.Controls.SetChildIndex(GroupBox6, 0);
			TabPage3.Controls.SetChildIndex(GroupBox8, 0);
			TabPage3.Controls.SetChildIndex(GroupBox9, 0);
			TabPage3.Controls.SetChildIndex(GroupBox10, 0);
			TabPage3.Controls.SetChildIndex(BtnScripts, 0);
			//
			//CBoxClinician
			//
			CBoxClinician.Size = new System.Drawing.Size(157, 22);
			//
			//CBoxConsult
			//
			CBoxConsult.Size = new System.Drawing.Size(157, 22);
			//
			//HistGridX
			//
			HistGridX.AllowUserToAddRows = false;
			HistGridX.AllowUserToDeleteRows = false;
			HistGridX.AllowUserToResizeRows = false;
			HistGridX.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
			HistGridX.ColumnHeadersVisible = false;
			HistGridX.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { image, two, three, four });
			HistGridX.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically;
			HistGridX.Location = new System.Drawing.Point(16, 33);
			HistGridX.MultiSelect = false;
			HistGridX.Name = "HistGridX";
			HistGridX.ReadOnly = true;
			HistGridX.RowHeadersVisible = false;
			HistGridX.RowTemplate.Height = 18;
			HistGridX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
			HistGridX.Size = new System.Drawing.Size(582, 165);
			HistGridX.TabIndex = 91;
			//
			//image
			//
			DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter;
			DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue;
			DataGridViewCellStyle1.NullValue = "System.Drawing.Bitmap";
			DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption;
			image.DefaultCellStyle = DataGridViewCellStyle1;
			image.FillWeight = 75F;
			image.HeaderText = "";
			image.Image = garbevia.My.Resources.Resources._14x14__2_;
			image.Name = "image";
			image.ReadOnly = true;
			image.Width = 20;
			//
			//two
			//
			DataGridViewCellStyle2.BackColor = System.Drawing.Color.AliceBlue;
			DataGridViewCellStyle2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption;
			two.DefaultCellStyle = DataGridViewCellStyle2;
			two.HeaderText = "Data";
			two.Name = "two";
			two.ReadOnly = true;
			two.Width = 180;
			//
			//three
			//
			DataGridViewCellStyle3.BackColor = System.Drawing.Color.AliceBlue;
			DataGridViewCellStyle3.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption;
			three.DefaultCellStyle = DataGridViewCellStyle3;
			three.HeaderText = "Date";
			three.Name = "three";
			three.ReadOnly = true;
			three.Width = 70;
			//
			//four
			//
			DataGridViewCellStyle4.BackColor = System.Drawing.Color.AliceBlue;
			DataGridViewCellStyle4.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption;
			four.DefaultCellStyle = DataGridViewCellStyle4;
			four.HeaderText = "Comments";
			four.Name = "four";
			four.ReadOnly = true;
			four.Width = 600;
			//
			//Label21
			//
			Label21.AutoSize = true;
			Label21.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (byte)0);
			Label21.Location = new System.Drawing.Point(16, 16);
			Label21.Name = "Label21";
			Label21.Size = new System.Drawing.Size(126, 14);
			Label21.TabIndex = 92;
			Label21.Text = "Payment related data:";
			//
			//Histgrid
			//
			Histgrid.AllowUserToAddRows = false;
			Histgrid.AllowUserToDeleteRows = false;
			DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
			DataGridViewCellStyle5.BackColor = System.Drawing.Color.LightSteelBlue;
			DataGridViewCellStyle5.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText;
			DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight;
			DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
			DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.True;
			Histgrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5;
			Histgrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
			Histgrid.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { StartDate, Description, Comments });
			Histgrid.Location = new System.Drawing.Point(16, 226);
			Histgrid.Name = "Histgrid";
			Histgrid.ReadOnly = true;
			Histgrid.RowTemplate.Height = 18;
			Histgrid.ShowEditingIcon = false;
			Histgrid.Size = new System.Drawing.Size(584, 240);
			Histgrid.TabIndex = 90;
			//
			//StartDate
			//
			DataGridViewCellStyle6.Format = "d";
			DataGridViewCellStyle6.NullValue = null;
			StartDate.DefaultCellStyle = DataGridViewCellStyle6;
			StartDate.HeaderText = "Date";
			StartDate.Name = "StartDate";
			StartDate.ReadOnly = true;
			StartDate.Width = 75;
			//
			//Description
			//
			Description.HeaderText = "Description";
			Description.Name = "Description";
			Description.ReadOnly = true;
			Description.Width = 275;
			//
			//Comments
			//
			Comments.HeaderText = "Comments";
			Comments.Name = "Comments";
			Comments.ReadOnly = true;
			Comments.Width = 600;
			//
			//Label8
			//
			Label8.AutoSize = true;
			Label8.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (byte)0);
			Label8.Location = new System.Drawing.Point(16, 210);
			Label8.Name = "Label8";
			Label8.Size = new System.Drawing.Size(70, 14);
			Label8.TabIndex = 89;
			Label8.Text = "All MS data:";
			//
			//GroupBox1
			//
			GroupBox1.Controls.Add(RCES);
			GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText;
			GroupBox1.Location = new System.Drawing.Point(16, 16);
			GroupBox1.Name = "GroupBox1";
			GroupBox1.Size = new System.Drawing.Size(582, 52);
			GroupBox1.TabIndex = 0;
			GroupBox1.TabStop = false;
			GroupBox1.Text = "Enhanced Service Claims";
			//
			//RCES
			//
			RCES.BackColor = System.Drawing.Color.Transparent;
			RCES.Caption = "MS - enhanced service commenced";
			RCES.Description = "Specialised serv for pats with M.S. – enh serv";
			RCES.Extension = null;
			RCES.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCES.HiddenExt = "";
			RCES.LabelStatus = null;
			RCES.Location = new System.Drawing.Point(6, 22);
			RCES.Name = "RCES";
			RCES.Priority = 2;
			RCES.QualifierType = null;
			RCES.QualifierValue = null;
			RCES.RCtermID = "YanOC";
			RCES.RCtermIDE = "000000";
			RCES.ReadCode = "9kG..";
			RCES.SetToolTip = null;
			RCES.Size = new System.Drawing.Size(236, 20);
			RCES.StartDate = new System.DateTime(0L);
			RCES.TabIndex = 0;
			RCES.Value = 0;
			RCES.Visibility = true;
			RCES.vText = "";
			RCES.vTextStatus = true;
			//
			//GroupBox2
			//
			GroupBox2.Controls.Add(RCDepScreening);
			GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText;
			GroupBox2.Location = new System.Drawing.Point(16, 78);
			GroupBox2.Name = "GroupBox2";
			GroupBox2.Size = new System.Drawing.Size(582, 52);
			GroupBox2.TabIndex = 1;
			GroupBox2.TabStop = false;
			GroupBox2.Text = "Screening for Depression";
			//
			//RCDepScreening
			//
			RCDepScreening.BackColor = System.Drawing.Color.Transparent;
			RCDepScreening.Caption = "Depression screen completed";
			RCDepScreening.Description = "Depression screen completed";
			RCDepScreening.Extension = null;
			RCDepScreening.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCDepScreening.HiddenExt = "";
			RCDepScreening.LabelStatus = null;
			RCDepScreening.Location = new System.Drawing.Point(6, 22);
			RCDepScreening.Name = "RCDepScreening";
			RCDepScreening.Priority = 2;
			RCDepScreening.QualifierType = null;
			RCDepScreening.QualifierValue = null;
			RCDepScreening.RCtermID = "YaoNB";
			RCDepScreening.RCtermIDE = "000000";
			RCDepScreening.ReadCode = "6896.";
			RCDepScreening.SetToolTip = null;
			RCDepScreening.Size = new System.Drawing.Size(236, 20);
			RCDepScreening.StartDate = new System.DateTime(0L);
			RCDepScreening.TabIndex = 0;
			RCDepScreening.Value = 0;
			RCDepScreening.Visibility = true;
			RCDepScreening.vText = "";
			RCDepScreening.vTextStatus = true;
			//
			//GroupBox3
			//
			GroupBox3.Controls.Add(RCVisLoss);
			GroupBox3.Controls.Add(RCVisSymptom);
			GroupBox3.Controls.Add(RCVisTest);
			GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText;
			GroupBox3.Location = new System.Drawing.Point(16, 140);
			GroupBox3.Name = "GroupBox3";
			GroupBox3.Size = new System.Drawing.Size(582, 78);
			GroupBox3.TabIndex = 2;
			GroupBox3.TabStop = false;
			GroupBox3.Text = "Visual Testing";
			//
			//RCVisLoss
			//
			RCVisLoss.BackColor = System.Drawing.Color.Transparent;
			RCVisLoss.Caption = "Loss of vision";
			RCVisLoss.Description = "Loss of vision";
			RCVisLoss.Extension = null;
			RCVisLoss.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCVisLoss.HiddenExt = "";
			RCVisLoss.LabelStatus = null;
			RCVisLoss.Location = new System.Drawing.Point(379, 48);
			RCVisLoss.Name = "RCVisLoss";
			RCVisLoss.Priority = 2;
			RCVisLoss.QualifierType = null;
			RCVisLoss.QualifierValue = null;
			RCVisLoss.RCtermID = "00ccq";
			RCVisLoss.RCtermIDE = "000000";
			RCVisLoss.ReadCode = "1B75.";
			RCVisLoss.SetToolTip = null;
			RCVisLoss.Size = new System.Drawing.Size(178, 20);
			RCVisLoss.StartDate = new System.DateTime(0L);
			RCVisLoss.TabIndex = 2;
			RCVisLoss.Value = 0;
			RCVisLoss.Visibility = true;
			RCVisLoss.vText = "";
			RCVisLoss.vTextStatus = true;
			//
			//RCVisSymptom
			//
			RCVisSymptom.BackColor = System.Drawing.Color.Transparent;
			RCVisSymptom.Caption = "Visual symptom";
			RCVisSymptom.Description = "Visual symptom NOS";
			RCVisSymptom.Extension = null;
			RCVisSymptom.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCVisSymptom.HiddenExt = "";
			RCVisSymptom.LabelStatus = null;
			RCVisSymptom.Location = new System.Drawing.Point(379, 22);
			RCVisSymptom.Name = "RCVisSymptom";
			RCVisSymptom.Priority = 2;
			RCVisSymptom.QualifierType = null;
			RCVisSymptom.QualifierValue = null;
			RCVisSymptom.RCtermID = "00ccs";
			RCVisSymptom.RCtermIDE = "000000";
			RCVisSymptom.ReadCode = "1B7Z.";
			RCVisSymptom.SetToolTip = null;
			RCVisSymptom.Size = new System.Drawing.Size(178, 20);
			RCVisSymptom.StartDate = new System.DateTime(0L);
			RCVisSymptom.TabIndex = 1;
			RCVisSymptom.Value = 0;
			RCVisSymptom.Visibility = true;
			RCVisSymptom.vText = "";
			RCVisSymptom.vTextStatus = true;
			//
			//RCVisTest
			//
			RCVisTest.BackColor = System.Drawing.Color.Transparent;
			RCVisTest.Caption = "Visual testing done";
			RCVisTest.Description = "Visual testing done";
			RCVisTest.Extension = null;
			RCVisTest.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCVisTest.HiddenExt = "";
			RCVisTest.LabelStatus = null;
			RCVisTest.Location = new System.Drawing.Point(6, 22);
			RCVisTest.Name = "RCVisTest";
			RCVisTest.Priority = 2;
			RCVisTest.QualifierType = null;
			RCVisTest.QualifierValue = null;
			RCVisTest.RCtermID = "00dDr";
			RCVisTest.RCtermIDE = "000000";
			RCVisTest.ReadCode = "3122.";
			RCVisTest.SetToolTip = null;
			RCVisTest.Size = new System.Drawing.Size(236, 20);
			RCVisTest.StartDate = new System.DateTime(0L);
			RCVisTest.TabIndex = 0;
			RCVisTest.Value = 0;
			RCVisTest.Visibility = true;
			RCVisTest.vText = "";
			RCVisTest.vTextStatus = true;
			//
			//GroupBox4
			//
			GroupBox4.Controls.Add(RCMedReview);
			GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText;
			GroupBox4.Location = new System.Drawing.Point(16, 228);
			GroupBox4.Name = "GroupBox4";
			GroupBox4.Size = new System.Drawing.Size(582, 52);
			GroupBox4.TabIndex = 3;
			GroupBox4.TabStop = false;
			GroupBox4.Text = "Medication Review";
			//
			//RCMedReview
			//
			RCMedReview.BackColor = System.Drawing.Color.Transparent;
			RCMedReview.Caption = "Repeat medication review";
			RCMedReview.Description = "Medication review done";
			RCMedReview.Extension = null;
			RCMedReview.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCMedReview.HiddenExt = "";
			RCMedReview.LabelStatus = null;
			RCMedReview.Location = new System.Drawing.Point(6, 22);
			RCMedReview.Name = "RCMedReview";
			RCMedReview.Priority = 2;
			RCMedReview.QualifierType = null;
			RCMedReview.QualifierValue = null;
			RCMedReview.RCtermID = "Yag9Z";
			RCMedReview.RCtermIDE = "000000";
			RCMedReview.ReadCode = "8B3V.";
			RCMedReview.SetToolTip = null;
			RCMedReview.Size = new System.Drawing.Size(236, 20);
			RCMedReview.StartDate = new System.DateTime(0L);
			RCMedReview.TabIndex = 0;
			RCMedReview.Value = 0;
			RCMedReview.Visibility = true;
			RCMedReview.vText = "";
			RCMedReview.vTextStatus = true;
			//
			//GroupBox5
			//
			GroupBox5.Controls.Add(Label4);
			GroupBox5.Controls.Add(RCCarePlan);
			GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText;
			GroupBox5.Location = new System.Drawing.Point(16, 290);
			GroupBox5.Name = "GroupBox5";
			GroupBox5.Size = new System.Drawing.Size(582, 52);
			GroupBox5.TabIndex = 4;
			GroupBox5.TabStop = false;
			GroupBox5.Text = "Care Plan";
			//
			//Label4
			//
			Label4.AutoSize = true;
			Label4.ForeColor = System.Drawing.Color.RoyalBlue;
			Label4.Location = new System.Drawing.Point(245, 25);
			Label4.Name = "Label4";
			Label4.Size = new System.Drawing.Size(244, 14);
			Label4.TabIndex = 12;
			Label4.Text = "- Click on the 'i' button to add care plan comments";
			//
			//RCCarePlan
			//
			RCCarePlan.BackColor = System.Drawing.Color.Transparent;
			RCCarePlan.Caption = "Multiple Sclerosis care plan agreed";
			RCCarePlan.Description = "Multiple sclerosis care plan agreed";
			RCCarePlan.Extension = null;
			RCCarePlan.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCCarePlan.HiddenExt = "";
			RCCarePlan.LabelStatus = null;
			RCCarePlan.Location = new System.Drawing.Point(6, 22);
			RCCarePlan.Name = "RCCarePlan";
			RCCarePlan.Priority = 2;
			RCCarePlan.QualifierType = null;
			RCCarePlan.QualifierValue = null;
			RCCarePlan.RCtermID = "Yao5R";
			RCCarePlan.RCtermIDE = "000000";
			RCCarePlan.ReadCode = "8CS1.";
			RCCarePlan.SetToolTip = null;
			RCCarePlan.Size = new System.Drawing.Size(236, 20);
			RCCarePlan.StartDate = new System.DateTime(0L);
			RCCarePlan.TabIndex = 0;
			RCCarePlan.Value = 0;
			RCCarePlan.Visibility = true;
			RCCarePlan.vText = "";
			RCCarePlan.vTextStatus = true;
			//
			//GroupBox7
			//
			GroupBox7.Controls.Add(RCFollowup);
			GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText;
			GroupBox7.Location = new System.Drawing.Point(16, 352);
			GroupBox7.Name = "GroupBox7";
			GroupBox7.Size = new System.Drawing.Size(582, 52);
			GroupBox7.TabIndex = 5;
			GroupBox7.TabStop = false;
			GroupBox7.Text = "Follow-up";
			//
			//RCFollowup
			//
			RCFollowup.BackColor = System.Drawing.Color.Transparent;
			RCFollowup.Caption = "Follow up arranged";
			RCFollowup.Description = "Follow up arranged";
			RCFollowup.Extension = null;
			RCFollowup.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCFollowup.HiddenExt = "";
			RCFollowup.LabelStatus = null;
			RCFollowup.Location = new System.Drawing.Point(6, 22);
			RCFollowup.Name = "RCFollowup";
			RCFollowup.Priority = 2;
			RCFollowup.QualifierType = null;
			RCFollowup.QualifierValue = null;
			RCFollowup.RCtermID = "00i6w";
			RCFollowup.RCtermIDE = "000000";
			RCFollowup.ReadCode = "8H8..";
			RCFollowup.SetToolTip = null;
			RCFollowup.Size = new System.Drawing.Size(236, 20);
			RCFollowup.StartDate = new System.DateTime(0L);
			RCFollowup.TabIndex = 0;
			RCFollowup.Value = 0;
			RCFollowup.Visibility = true;
			RCFollowup.vText = "";
			RCFollowup.vTextStatus = true;
			//
			//TabPage4
			//
			TabPage4.Controls.Add(GroupBox13);
			TabPage4.Controls.Add(GroupBox12);
			TabPage4.Controls.Add(GroupBox11);
			TabPage4.Location = new System.Drawing.Point(4, 22);
			TabPage4.Name = "TabPage4";
			TabPage4.Padding = new System.Windows.Forms.Padding(3);
			TabPage4.Size = new System.Drawing.Size(615, 580);
			TabPage4.TabIndex = 3;
			TabPage4.Text = "Diagnosis and Investigations";
			TabPage4.UseVisualStyleBackColor = true;
			//
			//GroupBox13
			//
			GroupBox13.Controls.Add(RCControl);
			GroupBox13.Controls.Add(RCTired);
			GroupBox13.Controls.Add(RCConvulsion);
			GroupBox13.Controls.Add(RCCoordination);
			GroupBox13.Controls.Add(RCSpeech);
			GroupBox13.Controls.Add(RCMotor);
			GroupBox13.Controls.Add(RCUrine);
			GroupBox13.Controls.Add(RCSense);
			GroupBox13.Controls.Add(RCPara);
			GroupBox13.Controls.Add(RCPain);
			GroupBox13.Controls.Add(RCFaeces);
			GroupBox13.Controls.Add(RCPower);
			GroupBox13.Controls.Add(RCRigid);
			GroupBox13.ForeColor = System.Drawing.SystemColors.ControlText;
			GroupBox13.Location = new System.Drawing.Point(16, 179);
			GroupBox13.Name = "GroupBox13";
			GroupBox13.Size = new System.Drawing.Size(582, 213);
			GroupBox13.TabIndex = 61;
			GroupBox13.TabStop = false;
			GroupBox13.Text = "Physical Symptoms";
			//
			//RCControl
			//
			RCControl.BackColor = System.Drawing.Color.Transparent;
			RCControl.Caption = "Micturition control";
			RCControl.Description = "Micturition control NOS";
			RCControl.Extension = null;
			RCControl.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCControl.HiddenExt = "";
			RCControl.LabelStatus = null;
			RCControl.Location = new System.Drawing.Point(6, 180);
			RCControl.Name = "RCControl";
			RCControl.Priority = 2;
			RCControl.QualifierType = null;
			RCControl.QualifierValue = null;
			RCControl.RCtermID = "00caM";
			RCControl.RCtermIDE = "000000";
			RCControl.ReadCode = "1A2Z.";
			RCControl.SetToolTip = null;
			RCControl.Size = new System.Drawing.Size(203, 20);
			RCControl.StartDate = new System.DateTime(0L);
			RCControl.TabIndex = 12;
			RCControl.Value = 0;
			RCControl.Visibility = true;
			RCControl.vText = "";
			RCControl.vTextStatus = true;
			//
			//RCTired
			//
			RCTired.BackColor = System.Drawing.Color.Transparent;
			RCTired.Caption = "Tiredness symptom";
			RCTired.Description = "Tiredness symptom";
			RCTired.Extension = null;
			RCTired.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCTired.HiddenExt = "";
			RCTired.LabelStatus = null;
			RCTired.Location = new System.Drawing.Point(343, 154);
			RCTired.Name = "RCTired";
			RCTired.Priority = 2;
			RCTired.QualifierType = null;
			RCTired.QualifierValue = null;
			RCTired.RCtermID = "00cW2";
			RCTired.RCtermIDE = "000000";
			RCTired.ReadCode = "168..";
			RCTired.SetToolTip = null;
			RCTired.Size = new System.Drawing.Size(203, 20);
			RCTired.StartDate = new System.DateTime(0L);
			RCTired.TabIndex = 11;
			RCTired.Value = 0;
			RCTired.Visibility = true;
			RCTired.vText = "";
			RCTired.vTextStatus = true;
			//
			//RCConvulsion
			//
			RCConvulsion.BackColor = System.Drawing.Color.Transparent;
			RCConvulsion.Caption = "Had a convulsion";
			RCConvulsion.Description = "Had a convulsion";
			RCConvulsion.Extension = null;
			RCConvulsion.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCConvulsion.HiddenExt = "";
			RCConvulsion.LabelStatus = null;
			RCConvulsion.Location = new System.Drawing.Point(343, 128);
			RCConvulsion.Name = "RCConvulsion";
			RCConvulsion.Priority = 2;
			RCConvulsion.QualifierType = null;
			RCConvulsion.QualifierValue = null;
			RCConvulsion.RCtermID = "00ccf";
			RCConvulsion.RCtermIDE = "000000";
			RCConvulsion.ReadCode = "1B64.";
			RCConvulsion.SetToolTip = null;
			RCConvulsion.Size = new System.Drawing.Size(203, 20);
			RCConvulsion.StartDate = new System.DateTime(0L);
			RCConvulsion.TabIndex = 10;
			RCConvulsion.Value = 0;
			RCConvulsion.Visibility = true;
			RCConvulsion.vText = "";
			RCConvulsion.vTextStatus = true;
			//
			//RCCoordination
			//
			RCCoordination.BackColor = System.Drawing.Color.Transparent;
			RCCoordination.Caption = "In-coordination symptom";
			RCCoordination.Description = "Incoordination symptom NOS";
			RCCoordination.Extension = null;
			RCCoordination.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCCoordination.HiddenExt = "";
			RCCoordination.LabelStatus = null;
			RCCoordination.Location = new System.Drawing.Point(343, 102);
			RCCoordination.Name = "RCCoordination";
			RCCoordination.Priority = 2;
			RCCoordination.QualifierType = null;
			RCCoordination.QualifierValue = null;
			RCCoordination.RCtermID = "00cca";
			RCCoordination.RCtermIDE = "000000";
			RCCoordination.ReadCode = "1B5Z.";
			RCCoordination.SetToolTip = null;
			RCCoordination.Size = new System.Drawing.Size(203, 20);
			RCCoordination.StartDate = new System.DateTime(0L);
			RCCoordination.TabIndex = 9;
			RCCoordination.Value = 0;
			RCCoordination.Visibility = true;
			RCCoordination.vText = "";
			RCCoordination.vTextStatus = true;
			//
			//RCSpeech
			//
			RCSpeech.BackColor = System.Drawing.Color.Transparent;
			RCSpeech.Caption = "Speech problem";
			RCSpeech.Description = "Speech problem NOS";
			RCSpeech.Extension = null;
			RCSpeech.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCSpeech.HiddenExt = "";
			RCSpeech.LabelStatus = null;
			RCSpeech.Location = new System.Drawing.Point(343, 76);
			RCSpeech.Name = "RCSpeech";
			RCSpeech.Priority = 2;
			RCSpeech.QualifierType = null;
			RCSpeech.QualifierValue = null;
			RCSpeech.RCtermID = "00cd7";
			RCSpeech.RCtermIDE = "000000";
			RCSpeech.ReadCode = "1B9Z.";
			RCSpeech.SetToolTip = null;
			RCSpeech.Size = new System.Drawing.Size(203, 20);
			RCSpeech.StartDate = new System.DateTime(0L);
			RCSpeech.TabIndex = 8;
			RCSpeech.Value = 0;
			RCSpeech.Visibility = true;
			RCSpeech.vText = "";
			RCSpeech.vTextStatus = true;
			//
			//RCMotor
			//
			RCMotor.BackColor = System.Drawing.Color.Transparent;
			RCMotor.Caption = "Motor symptom";
			RCMotor.Description = "Motor Symptom NOS";
			RCMotor.Extension = null;
			RCMotor.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCMotor.HiddenExt = "";
			RCMotor.LabelStatus = null;
			RCMotor.Location = new System.Drawing.Point(343, 50);
			RCMotor.Name = "RCMotor";
			RCMotor.Priority = 2;
			RCMotor.QualifierType = null;
			RCMotor.QualifierValue = null;
			RCMotor.RCtermID = "00ccL";
			RCMotor.RCtermIDE = "000000";
			RCMotor.ReadCode = "1B3Z.";
			RCMotor.SetToolTip = null;
			RCMotor.Size = new System.Drawing.Size(203, 20);
			RCMotor.StartDate = new System.DateTime(0L);
			RCMotor.TabIndex = 7;
			RCMotor.Value = 0;
			RCMotor.Visibility = true;
			RCMotor.vText = "";
			RCMotor.vTextStatus = true;
			//
			//RCUrine
			//
			RCUrine.BackColor = System.Drawing.Color.Transparent;
			RCUrine.Caption = "Incontinence of urine";
			RCUrine.Description = "Incontinence of urine";
			RCUrine.Extension = null;
			RCUrine.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCUrine.HiddenExt = "";
			RCUrine.LabelStatus = null;
			RCUrine.Location = new System.Drawing.Point(6, 154);
			RCUrine.Name = "RCUrine";
			RCUrine.Priority = 2;
			RCUrine.QualifierType = null;
			RCUrine.QualifierValue = null;
			RCUrine.RCtermID = "00caI";
			RCUrine.RCtermIDE = "000000";
			RCUrine.ReadCode = "1A23.";
			RCUrine.SetToolTip = null;
			RCUrine.Size = new System.Drawing.Size(203, 20);
			RCUrine.StartDate = new System.DateTime(0L);
			RCUrine.TabIndex = 6;
			RCUrine.Value = 0;
			RCUrine.Visibility = true;
			RCUrine.vText = "";
			RCUrine.vTextStatus = true;
			//
			//RCSense
			//
			RCSense.BackColor = System.Drawing.Color.Transparent;
			RCSense.Caption = "Sensory symptom";
			RCSense.Description = "Sensory Symptom NOS";
			RCSense.Extension = null;
			RCSense.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCSense.HiddenExt = "";
			RCSense.LabelStatus = null;
			RCSense.Location = new System.Drawing.Point(6, 128);
			RCSense.Name = "RCSense";
			RCSense.Priority = 2;
			RCSense.QualifierType = null;
			RCSense.QualifierValue = null;
			RCSense.RCtermID = "00ccU";
			RCSense.RCtermIDE = "000000";
			RCSense.ReadCode = "1B4Z.";
			RCSense.SetToolTip = null;
			RCSense.Size = new System.Drawing.Size(203, 20);
			RCSense.StartDate = new System.DateTime(0L);
			RCSense.TabIndex = 5;
			RCSense.Value = 0;
			RCSense.Visibility = true;
			RCSense.vText = "";
			RCSense.vTextStatus = true;
			//
			//RCPara
			//
			RCPara.BackColor = System.Drawing.Color.Transparent;
			RCPara.Caption = "C/O paraesthesia";
			RCPara.Description = "C/O paraesthesia";
			RCPara.Extension = null;
			RCPara.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCPara.HiddenExt = "";
			RCPara.LabelStatus = null;
			RCPara.Location = new System.Drawing.Point(6, 102);
			RCPara.Name = "RCPara";
			RCPara.Priority = 2;
			RCPara.QualifierType = null;
			RCPara.QualifierValue = null;
			RCPara.RCtermID = "00tj9";
			RCPara.RCtermIDE = "000000";
			RCPara.ReadCode = "1B46.";
			RCPara.SetToolTip = null;
			RCPara.Size = new System.Drawing.Size(203, 20);
			RCPara.StartDate = new System.DateTime(0L);
			RCPara.TabIndex = 4;
			RCPara.Value = 0;
			RCPara.Visibility = true;
			RCPara.vText = "";
			RCPara.vTextStatus = true;
			//
			//RCPain
			//
			RCPain.BackColor = System.Drawing.Color.Transparent;
			RCPain.Caption = "C/O a pain";
			RCPain.Description = "C/O a pain";
			RCPain.Extension = null;
			RCPain.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCPain.HiddenExt = "";
			RCPain.LabelStatus = null;
			RCPain.Location = new System.Drawing.Point(6, 76);
			RCPain.Name = "RCPain";
			RCPain.Priority = 2;
			RCPain.QualifierType = null;
			RCPain.QualifierValue = null;
			RCPain.RCtermID = "00ceu";
			RCPain.RCtermIDE = "000000";
			RCPain.ReadCode = "1D13.";
			RCPain.SetToolTip = null;
			RCPain.Size = new System.Drawing.Size(203, 20);
			RCPain.StartDate = new System.DateTime(0L);
			RCPain.TabIndex = 3;
			RCPain.Value = 0;
			RCPain.Visibility = true;
			RCPain.vText = "";
			RCPain.vTextStatus = true;
			//
			//RCFaeces
			//
			RCFaeces.BackColor = System.Drawing.Color.Transparent;
			RCFaeces.Caption = "Incontinent of faeces";
			RCFaeces.Description = "Incontinent of faeces";
			RCFaeces.Extension = null;
			RCFaeces.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCFaeces.HiddenExt = "";
			RCFaeces.LabelStatus = null;
			RCFaeces.Location = new System.Drawing.Point(343, 24);
			RCFaeces.Name = "RCFaeces";
			RCFaeces.Priority = 2;
			RCFaeces.QualifierType = null;
			RCFaeces.QualifierValue = null;
			RCFaeces.RCtermID = "00cZo";
			RCFaeces.RCtermIDE = "000000";
			RCFaeces.ReadCode = "19E3.";
			RCFaeces.SetToolTip = null;
			RCFaeces.Size = new System.Drawing.Size(203, 20);
			RCFaeces.StartDate = new System.DateTime(0L);
			RCFaeces.TabIndex = 2;
			RCFaeces.Value = 0;
			RCFaeces.Visibility = true;
			RCFaeces.vText = "";
			RCFaeces.vTextStatus = true;
			//
			//RCPower
			//
			RCPower.BackColor = System.Drawing.Color.Transparent;
			RCPower.Caption = "Loss of power in limb";
			RCPower.Description = "Loss of power in limb";
			RCPower.Extension = null;
			RCPower.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCPower.HiddenExt = "";
			RCPower.LabelStatus = null;
			RCPower.Location = new System.Drawing.Point(6, 50);
			RCPower.Name = "RCPower";
			RCPower.Priority = 2;
			RCPower.QualifierType = null;
			RCPower.QualifierValue = null;
			RCPower.RCtermID = "YalQY";
			RCPower.RCtermIDE = "000000";
			RCPower.ReadCode = "1B37.";
			RCPower.SetToolTip = null;
			RCPower.Size = new System.Drawing.Size(203, 20);
			RCPower.StartDate = new System.DateTime(0L);
			RCPower.TabIndex = 1;
			RCPower.Value = 0;
			RCPower.Visibility = true;
			RCPower.vText = "";
			RCPower.vTextStatus = true;
			//
			//RCRigid
			//
			RCRigid.BackColor = System.Drawing.Color.Transparent;
			RCRigid.Caption = "Attacks of rigidity";
			RCRigid.Description = "Attacks of rigidity";
			RCRigid.Extension = null;
			RCRigid.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCRigid.HiddenExt = "";
			RCRigid.LabelStatus = null;
			RCRigid.Location = new System.Drawing.Point(6, 24);
			RCRigid.Name = "RCRigid";
			RCRigid.Priority = 2;
			RCRigid.QualifierType = null;
			RCRigid.QualifierValue = null;
			RCRigid.RCtermID = "00txD";
			RCRigid.RCtermIDE = "000000";
			RCRigid.ReadCode = "1B35.";
			RCRigid.SetToolTip = null;
			RCRigid.Size = new System.Drawing.Size(203, 20);
			RCRigid.StartDate = new System.DateTime(0L);
			RCRigid.TabIndex = 0;
			RCRigid.Value = 0;
			RCRigid.Visibility = true;
			RCRigid.vText = "";
			RCRigid.vTextStatus = true;
			//
			//GroupBox12
			//
			GroupBox12.Controls.Add(RCMRIScan);
			GroupBox12.Controls.Add(RCCatScan);
			GroupBox12.Controls.Add(RCEvoked);
			GroupBox12.Controls.Add(RCSpinal);
			GroupBox12.ForeColor = System.Drawing.SystemColors.ControlText;
			GroupBox12.Location = new System.Drawing.Point(16, 84);
			GroupBox12.Name = "GroupBox12";
			GroupBox12.Size = new System.Drawing.Size(582, 83);
			GroupBox12.TabIndex = 60;
			GroupBox12.TabStop = false;
			GroupBox12.Text = "Investigations";
			//
			//RCMRIScan
			//
			RCMRIScan.BackColor = System.Drawing.Color.Transparent;
			RCMRIScan.Caption = "MRI Scan";
			RCMRIScan.Description = "Magnetic resonance imaging";
			RCMRIScan.Extension = null;
			RCMRIScan.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCMRIScan.HiddenExt = "";
			RCMRIScan.LabelStatus = null;
			RCMRIScan.Location = new System.Drawing.Point(343, 50);
			RCMRIScan.Name = "RCMRIScan";
			RCMRIScan.Priority = 2;
			RCMRIScan.QualifierType = "N/A";
			RCMRIScan.QualifierValue = null;
			RCMRIScan.RCtermID = "12eBS";
			RCMRIScan.RCtermIDE = "000000";
			RCMRIScan.ReadCode = "569..";
			RCMRIScan.SetToolTip = null;
			RCMRIScan.Size = new System.Drawing.Size(203, 20);
			RCMRIScan.StartDate = new System.DateTime(0L);
			RCMRIScan.TabIndex = 3;
			RCMRIScan.Value = 0;
			RCMRIScan.Visibility = true;
			RCMRIScan.vText = "";
			RCMRIScan.vTextStatus = true;
			//
			//RCCatScan
			//
			RCCatScan.BackColor = System.Drawing.Color.Transparent;
			RCCatScan.Caption = "CAT Scan";
			RCCatScan.Description = "CAT Scan";
			RCCatScan.Extension = null;
			RCCatScan.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCCatScan.HiddenExt = "";
			RCCatScan.LabelStatus = null;
			RCCatScan.Location = new System.Drawing.Point(343, 24);
			RCCatScan.Name = "RCCatScan";
			RCCatScan.Priority = 2;
			RCCatScan.QualifierType = "N/A";
			RCCatScan.QualifierValue = null;
			RCCatScan.RCtermID = "11eBB";
			RCCatScan.RCtermIDE = "000000";
			RCCatScan.ReadCode = "567..";
			RCCatScan.SetToolTip = null;
			RCCatScan.Size = new System.Drawing.Size(203, 20);
			RCCatScan.StartDate = new System.DateTime(0L);
			RCCatScan.TabIndex = 2;
			RCCatScan.Value = 0;
			RCCatScan.Visibility = true;
			RCCatScan.vText = "";
			RCCatScan.vTextStatus = true;
			//
			//RCEvoked
			//
			RCEvoked.BackColor = System.Drawing.Color.Transparent;
			RCEvoked.Caption = "Evoked potential recording";
			RCEvoked.Description = "Evoked potential recording";
			RCEvoked.Extension = null;
			RCEvoked.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCEvoked.HiddenExt = "";
			RCEvoked.LabelStatus = null;
			RCEvoked.Location = new System.Drawing.Point(6, 50);
			RCEvoked.Name = "RCEvoked";
			RCEvoked.Priority = 2;
			RCEvoked.QualifierType = null;
			RCEvoked.QualifierValue = null;
			RCEvoked.RCtermID = "00etY";
			RCEvoked.RCtermIDE = "000000";
			RCEvoked.ReadCode = "70653";
			RCEvoked.SetToolTip = null;
			RCEvoked.Size = new System.Drawing.Size(203, 20);
			RCEvoked.StartDate = new System.DateTime(0L);
			RCEvoked.TabIndex = 1;
			RCEvoked.Value = 0;
			RCEvoked.Visibility = true;
			RCEvoked.vText = "";
			RCEvoked.vTextStatus = true;
			//
			//RCSpinal
			//
			RCSpinal.BackColor = System.Drawing.Color.Transparent;
			RCSpinal.Caption = "Diagnostic spinal puncture";
			RCSpinal.Description = "Diagnostic spinal puncture";
			RCSpinal.Extension = null;
			RCSpinal.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCSpinal.HiddenExt = "";
			RCSpinal.LabelStatus = null;
			RCSpinal.Location = new System.Drawing.Point(6, 24);
			RCSpinal.Name = "RCSpinal";
			RCSpinal.Priority = 2;
			RCSpinal.QualifierType = null;
			RCSpinal.QualifierValue = null;
			RCSpinal.RCtermID = "00eqf";
			RCSpinal.RCtermIDE = "000000";
			RCSpinal.ReadCode = "7047.";
			RCSpinal.SetToolTip = null;
			RCSpinal.Size = new System.Drawing.Size(203, 20);
			RCSpinal.StartDate = new System.DateTime(0L);
			RCSpinal.TabIndex = 0;
			RCSpinal.Value = 0;
			RCSpinal.Visibility = true;
			RCSpinal.vText = "";
			RCSpinal.vTextStatus = true;
			//
			//GroupBox11
			//
			GroupBox11.Controls.Add(RCMS);
			GroupBox11.ForeColor = System.Drawing.SystemColors.ControlText;
			GroupBox11.Location = new System.Drawing.Point(16, 16);
			GroupBox11.Name = "GroupBox11";
			GroupBox11.Size = new System.Drawing.Size(582, 56);
			GroupBox11.TabIndex = 59;
			GroupBox11.TabStop = false;
			GroupBox11.Text = "Diagnosis";
			//
			//RCMS
			//
			RCMS.BackColor = System.Drawing.Color.Transparent;
			RCMS.Caption = "Multiple Sclerosis";
			RCMS.Description = "Multiple Sclerosis";
			RCMS.Extension = null;
			RCMS.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCMS.HiddenExt = "";
			RCMS.LabelStatus = null;
			RCMS.Location = new System.Drawing.Point(6, 24);
			RCMS.Name = "RCMS";
			RCMS.Priority = 2;
			RCMS.QualifierType = null;
			RCMS.QualifierValue = null;
			RCMS.RCtermID = "00kox";
			RCMS.RCtermIDE = "000000";
			RCMS.ReadCode = "F20..";
			RCMS.SetToolTip = null;
			RCMS.Size = new System.Drawing.Size(203, 20);
			RCMS.StartDate = new System.DateTime(0L);
			RCMS.TabIndex = 0;
			RCMS.Value = 0;
			RCMS.Visibility = true;
			RCMS.vText = "";
			RCMS.vTextStatus = true;
			//
			//GroupBox8
			//
			GroupBox8.Controls.Add(Label1);
			GroupBox8.Controls.Add(RCAssessment);
			GroupBox8.ForeColor = System.Drawing.SystemColors.ControlText;
			GroupBox8.Location = new System.Drawing.Point(16, 16);
			GroupBox8.Name = "GroupBox8";
			GroupBox8.Size = new System.Drawing.Size(582, 56);
			GroupBox8.TabIndex = 56;
			GroupBox8.TabStop = false;
			GroupBox8.Text = "Annual Review";
			//
			//Label1
			//
			Label1.AutoSize = true;
			Label1.ForeColor = System.Drawing.Color.RoyalBlue;
			Label1.Location = new System.Drawing.Point(245, 27);
			Label1.Name = "Label1";
			Label1.Size = new System.Drawing.Size(196, 14);
			Label1.TabIndex = 12;
			Label1.Text = "- Click on the 'i' button to add comments";
			//
			//RCAssessment
			//
			RCAssessment.BackColor = System.Drawing.Color.Transparent;
			RCAssessment.Caption = "Multi-disciplinary assessment";
			RCAssessment.Description = "Multidisciplinary assessment";
			RCAssessment.Extension = null;
			RCAssessment.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCAssessment.HiddenExt = "";
			RCAssessment.LabelStatus = null;
			RCAssessment.Location = new System.Drawing.Point(6, 24);
			RCAssessment.Name = "RCAssessment";
			RCAssessment.Priority = 2;
			RCAssessment.QualifierType = null;
			RCAssessment.QualifierValue = null;
			RCAssessment.RCtermID = "00tjw";
			RCAssessment.RCtermIDE = "000000";
			RCAssessment.ReadCode = "3876.";
			RCAssessment.SetToolTip = null;
			RCAssessment.Size = new System.Drawing.Size(236, 20);
			RCAssessment.StartDate = new System.DateTime(0L);
			RCAssessment.TabIndex = 0;
			RCAssessment.Value = 0;
			RCAssessment.Visibility = true;
			RCAssessment.vText = "";
			RCAssessment.vTextStatus = true;
			//
			//GroupBox9
			//
			GroupBox9.Controls.Add(DTPickerHosp);
			GroupBox9.Controls.Add(RCHosp);
			GroupBox9.Controls.Add(RCSocial);
			GroupBox9.Controls.Add(RCDisorder);
			GroupBox9.Controls.Add(RCNOK);
			GroupBox9.Controls.Add(RCCarer);
			GroupBox9.Controls.Add(RCNurse);
			GroupBox9.Controls.Add(RCvConsultant);
			GroupBox9.ForeColor = System.Drawing.SystemColors.ControlText;
			GroupBox9.Location = new System.Drawing.Point(16, 83);
			GroupBox9.Name = "GroupBox9";
			GroupBox9.Size = new System.Drawing.Size(582, 144);
			GroupBox9.TabIndex = 57;
			GroupBox9.TabStop = false;
			GroupBox9.Text = "Liaisons with other Agencies";
			//
			//DTPickerHosp
			//
			DTPickerHosp.Location = new System.Drawing.Point(247, 112);
			DTPickerHosp.Name = "DTPickerHosp";
			DTPickerHosp.Size = new System.Drawing.Size(126, 20);
			DTPickerHosp.TabIndex = 7;
			//
			//RCHosp
			//
			RCHosp.BackColor = System.Drawing.Color.Transparent;
			RCHosp.Caption = "Date of last hospital appointment";
			RCHosp.Description = "Out-patients last attended";
			RCHosp.Extension = null;
			RCHosp.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCHosp.HiddenExt = "";
			RCHosp.LabelStatus = null;
			RCHosp.Location = new System.Drawing.Point(6, 112);
			RCHosp.Name = "RCHosp";
			RCHosp.Priority = 2;
			RCHosp.QualifierType = null;
			RCHosp.QualifierValue = null;
			RCHosp.RCtermID = "00eXs";
			RCHosp.RCtermIDE = "000000";
			RCHosp.ReadCode = "6612.";
			RCHosp.SetToolTip = null;
			RCHosp.Size = new System.Drawing.Size(236, 20);
			RCHosp.StartDate = new System.DateTime(0L);
			RCHosp.TabIndex = 6;
			RCHosp.Value = 0;
			RCHosp.Visibility = true;
			RCHosp.vText = "";
			RCHosp.vTextStatus = true;
			//
			//RCSocial
			//
			RCSocial.BackColor = System.Drawing.Color.Transparent;
			RCSocial.Caption = "Refer to social worker";
			RCSocial.Description = "Refer to social worker";
			RCSocial.Extension = null;
			RCSocial.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCSocial.HiddenExt = "";
			RCSocial.LabelStatus = null;
			RCSocial.Location = new System.Drawing.Point(309, 76);
			RCSocial.Name = "RCSocial";
			RCSocial.Priority = 2;
			RCSocial.QualifierType = null;
			RCSocial.QualifierValue = null;
			RCSocial.RCtermID = "00i6N";
			RCSocial.RCtermIDE = "000000";
			RCSocial.ReadCode = "8H75.";
			RCSocial.SetToolTip = null;
			RCSocial.Size = new System.Drawing.Size(236, 20);
			RCSocial.StartDate = new System.DateTime(0L);
			RCSocial.TabIndex = 5;
			RCSocial.Value = 0;
			RCSocial.Visibility = true;
			RCSocial.vText = "";
			RCSocial.vTextStatus = true;
			//
			//RCDisorder
			//
			RCDisorder.BackColor = System.Drawing.Color.Transparent;
			RCDisorder.Caption = "Discussion about disorder";
			RCDisorder.Description = "Discussion about disorder";
			RCDisorder.Extension = null;
			RCDisorder.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCDisorder.HiddenExt = "";
			RCDisorder.LabelStatus = null;
			RCDisorder.Location = new System.Drawing.Point(309, 50);
			RCDisorder.Name = "RCDisorder";
			RCDisorder.Priority = 2;
			RCDisorder.QualifierType = null;
			RCDisorder.QualifierValue = null;
			RCDisorder.RCtermID = "YMEFQ";
			RCDisorder.RCtermIDE = "000000";
			RCDisorder.ReadCode = "8CL..";
			RCDisorder.SetToolTip = null;
			RCDisorder.Size = new System.Drawing.Size(236, 20);
			RCDisorder.StartDate = new System.DateTime(0L);
			RCDisorder.TabIndex = 4;
			RCDisorder.Value = 0;
			RCDisorder.Visibility = true;
			RCDisorder.vText = "";
			RCDisorder.vTextStatus = true;
			//
			//RCNOK
			//
			RCNOK.BackColor = System.Drawing.Color.Transparent;
			RCNOK.Caption = "Discussed with next of kin";
			RCNOK.Description = "Discussed with next of kin";
			RCNOK.Extension = null;
			RCNOK.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCNOK.HiddenExt = "";
			RCNOK.LabelStatus = null;
			RCNOK.Location = new System.Drawing.Point(309, 24);
			RCNOK.Name = "RCNOK";
			RCNOK.Priority = 2;
			RCNOK.QualifierType = null;
			RCNOK.QualifierValue = null;
			RCNOK.RCtermID = "YalRd";
			RCNOK.RCtermIDE = "000000";
			RCNOK.ReadCode = "671D.";
			RCNOK.SetToolTip = null;
			RCNOK.Size = new System.Drawing.Size(236, 20);
			RCNOK.StartDate = new System.DateTime(0L);
			RCNOK.TabIndex = 3;
			RCNOK.Value = 0;
			RCNOK.Visibility = true;
			RCNOK.vText = "";
			RCNOK.vTextStatus = true;
			//
			//RCCarer
			//
			RCCarer.BackColor = System.Drawing.Color.Transparent;
			RCCarer.Caption = "Discussed with carer";
			RCCarer.Description = "Discussed with carer";
			RCCarer.Extension = null;
			RCCarer.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCCarer.HiddenExt = "";
			RCCarer.LabelStatus = null;
			RCCarer.Location = new System.Drawing.Point(6, 76);
			RCCarer.Name = "RCCarer";
			RCCarer.Priority = 2;
			RCCarer.QualifierType = null;
			RCCarer.QualifierValue = null;
			RCCarer.RCtermID = "YalRe";
			RCCarer.RCtermIDE = "000000";
			RCCarer.ReadCode = "671E.";
			RCCarer.SetToolTip = null;
			RCCarer.Size = new System.Drawing.Size(236, 20);
			RCCarer.StartDate = new System.DateTime(0L);
			RCCarer.TabIndex = 2;
			RCCarer.Value = 0;
			RCCarer.Visibility = true;
			RCCarer.vText = "";
			RCCarer.vTextStatus = true;
			//
			//RCNurse
			//
			RCNurse.BackColor = System.Drawing.Color.Transparent;
			RCNurse.Caption = "Discussed with district nurse";
			RCNurse.Description = "Discussed with district nurse";
			RCNurse.Extension = null;
			RCNurse.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCNurse.HiddenExt = "";
			RCNurse.LabelStatus = null;
			RCNurse.Location = new System.Drawing.Point(6, 50);
			RCNurse.Name = "RCNurse";
			RCNurse.Priority = 2;
			RCNurse.QualifierType = null;
			RCNurse.QualifierValue = null;
			RCNurse.RCtermID = "Yal9e";
			RCNurse.RCtermIDE = "000000";
			RCNurse.ReadCode = "671A.";
			RCNurse.SetToolTip = null;
			RCNurse.Size = new System.Drawing.Size(236, 20);
			RCNurse.StartDate = new System.DateTime(0L);
			RCNurse.TabIndex = 1;
			RCNurse.Value = 0;
			RCNurse.Visibility = true;
			RCNurse.vText = "";
			RCNurse.vTextStatus = true;
			//
			//RCvConsultant
			//
			RCvConsultant.BackColor = System.Drawing.Color.Transparent;
			RCvConsultant.Caption = "Discussed with consultant";
			RCvConsultant.Description = "Discussed with consultant";
			RCvConsultant.Extension = null;
			RCvConsultant.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCvConsultant.HiddenExt = "";
			RCvConsultant.LabelStatus = null;
			RCvConsultant.Location = new System.Drawing.Point(6, 24);
			RCvConsultant.Name = "RCvConsultant";
			RCvConsultant.Priority = 2;
			RCvConsultant.QualifierType = null;
			RCvConsultant.QualifierValue = null;
			RCvConsultant.RCtermID = "Yal9d";
			RCvConsultant.RCtermIDE = "000000";
			RCvConsultant.ReadCode = "6719.";
			RCvConsultant.SetToolTip = null;
			RCvConsultant.Size = new System.Drawing.Size(236, 20);
			RCvConsultant.StartDate = new System.DateTime(0L);
			RCvConsultant.TabIndex = 0;
			RCvConsultant.Value = 0;
			RCvConsultant.Visibility = true;
			RCvConsultant.vText = "";
			RCvConsultant.vTextStatus = true;
			//
			//GroupBox10
			//
			GroupBox10.Controls.Add(RCPulse);
			GroupBox10.Controls.Add(RCBeta);
			GroupBox10.Controls.Add(RCSteroid);
			GroupBox10.ForeColor = System.Drawing.SystemColors.ControlText;
			GroupBox10.Location = new System.Drawing.Point(16, 238);
			GroupBox10.Name = "GroupBox10";
			GroupBox10.Size = new System.Drawing.Size(582, 83);
			GroupBox10.TabIndex = 58;
			GroupBox10.TabStop = false;
			GroupBox10.Text = "Steroid Therapy and Beta-Interferon";
			//
			//RCPulse
			//
			RCPulse.BackColor = System.Drawing.Color.Transparent;
			RCPulse.Caption = "Methylprednisolone pulse therapy";
			RCPulse.Description = "Methylprednisolone pulse therapy";
			RCPulse.Extension = null;
			RCPulse.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCPulse.HiddenExt = "";
			RCPulse.LabelStatus = null;
			RCPulse.Location = new System.Drawing.Point(309, 24);
			RCPulse.Name = "RCPulse";
			RCPulse.Priority = 2;
			RCPulse.QualifierType = null;
			RCPulse.QualifierValue = null;
			RCPulse.RCtermID = "00toQ";
			RCPulse.RCtermIDE = "000000";
			RCPulse.ReadCode = "7L103";
			RCPulse.SetToolTip = null;
			RCPulse.Size = new System.Drawing.Size(236, 20);
			RCPulse.StartDate = new System.DateTime(0L);
			RCPulse.TabIndex = 2;
			RCPulse.Value = 0;
			RCPulse.Visibility = true;
			RCPulse.vText = "";
			RCPulse.vTextStatus = true;
			//
			//RCBeta
			//
			RCBeta.BackColor = System.Drawing.Color.Transparent;
			RCBeta.Caption = "Beta-Interferon given";
			RCBeta.Description = "Medication given";
			RCBeta.Extension = "";
			RCBeta.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCBeta.HiddenExt = "Beta-Interferon given";
			RCBeta.LabelStatus = null;
			RCBeta.Location = new System.Drawing.Point(6, 50);
			RCBeta.Name = "RCBeta";
			RCBeta.Priority = 2;
			RCBeta.QualifierType = null;
			RCBeta.QualifierValue = null;
			RCBeta.RCtermID = "00huw";
			RCBeta.RCtermIDE = "000000";
			RCBeta.ReadCode = "8B311";
			RCBeta.SetToolTip = null;
			RCBeta.Size = new System.Drawing.Size(236, 20);
			RCBeta.StartDate = new System.DateTime(0L);
			RCBeta.TabIndex = 1;
			RCBeta.Value = 0;
			RCBeta.Visibility = true;
			RCBeta.vText = "";
			RCBeta.vTextStatus = true;
			//
			//RCSteroid
			//
			RCSteroid.BackColor = System.Drawing.Color.Transparent;
			RCSteroid.Caption = "H/O: steroid therapy";
			RCSteroid.Description = "H/O: steroid therapy";
			RCSteroid.Extension = null;
			RCSteroid.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)0);
			RCSteroid.HiddenExt = "";
			RCSteroid.LabelStatus = null;
			RCSteroid.Location = new System.Drawing.Point(6, 24);
			RCSteroid.Name = "RCSteroid";
			RCSteroid.Priority = 2;
			RCSteroid.QualifierType = null;
			RCSteroid.QualifierValue = null;
			RCSteroid.RCtermID = "00cSV";
			RCSteroid.RCtermIDE = "000000";
			RCSteroid.ReadCode = "14P2.";
			RCSteroid.SetToolTip = null;
			RCSteroid.Size = new System.Drawing.Size(236, 20);
			RCSteroid.StartDate = new System.DateTime(0L);
			RCSteroid.TabIndex = 0;
			RCSteroid.Value = 0;
			RCSteroid.Visibility = true;
			RCSteroid.vText = "";
			RCSteroid.vTextStatus = true;
			//
			//BtnScripts
			//
			BtnScripts.Location = new System.Drawing.Point(244, 332);
			BtnScripts.Name = "BtnScripts";
			BtnScripts.Size = new System.Drawing.Size(126, 24);
			BtnScripts.TabIndex = 59;
			BtnScripts.Text = "View Scripts";
			BtnScripts.UseVisualStyleBackColor = true;
			//
			//FrmMS
			//
			AutoScaleDimensions = new System.Drawing.SizeF(6F, 14F);
			AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			ClientSize = new System.Drawing.Size(831, 653);
			Location = new System.Drawing.Point(0, 0);
			Name = "FrmMS";
			Text = "Multiple Sclerosis";
			((System.ComponentModel.ISupportInitialize)Combo1).EndInit();
			((System.ComponentModel.ISupportInitialize)Combo2).EndInit();
			((System.ComponentModel.ISupportInitialize)Frame1).EndInit();
			((System.ComponentModel.ISupportInitialize)Label22).EndInit();
			((System.ComponentModel.ISupportInitialize)Label23).EndInit();
			((System.ComponentModel.ISupportInitialize)Picture5).EndInit();
			((System.ComponentModel.ISupportInitialize)Picture6).EndInit();
			SplitContainer1.Panel1.ResumeLayout(false);
			SplitContainer1.Panel2.ResumeLayout(false);
			SplitContainer1.ResumeLayout(false);
			TabControl1.ResumeLayout(false);
			TabPage1.ResumeLayout(false);
			TabPage1.PerformLayout();
			TabPage2.ResumeLayout(false);
			TabPage3.ResumeLayout(false);
			GroupBox17.ResumeLayout(false);
			GroupBox18.ResumeLayout(false);
			GroupBox6.ResumeLayout(false);
			GroupBox6.PerformLayout();
			((System.ComponentModel.ISupportInitialize)HistGridX).EndInit();
			((System.ComponentModel.ISupportInitialize)Histgrid).EndInit();
			GroupBox1.ResumeLayout(false);
			GroupBox2.ResumeLayout(false);
			GroupBox3.ResumeLayout(false);
			GroupBox4.ResumeLayout(false);
			GroupBox5.ResumeLayout(false);
			GroupBox5.PerformLayout();
			GroupBox7.ResumeLayout(false);
			TabPage4.ResumeLayout(false);
			GroupBox13.ResumeLayout(false);
			GroupBox12.ResumeLayout(false);
			GroupBox11.ResumeLayout(false);
			GroupBox8.ResumeLayout(false);
			GroupBox8.PerformLayout();
			GroupBox9.ResumeLayout(false);
			GroupBox10.ResumeLayout(false);
			ResumeLayout(false);
			PerformLayout();
		}

		private System.Windows.Forms.DataGridView _HistGridX;
		internal virtual System.Windows.Forms.DataGridView HistGridX
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _HistGridX;
			}
			[System.Diagnostics.DebuggerNonUserCode(), MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				DataGridViewCellEventHandler value1 = HistGridx_CellContentClick;
				if (_HistGridX != null)
				{
					_HistGridX.CellContentClick -= value1;
				}
				_HistGridX = value;
				if (_HistGridX != null)
				{
					_HistGridX.CellContentClick += value1;
				}
			}
		}
		private System.Windows.Forms.Label _Label21;
		internal virtual System.Windows.Forms.Label Label21
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Label21;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label21 = value;
			}
		}
		private System.Windows.Forms.DataGridView _Histgrid;
		internal virtual System.Windows.Forms.DataGridView Histgrid
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Histgrid;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Histgrid = value;
			}
		}
		public static System.Collections.ArrayList HistArray = FrmNPT.HistArray;
		private System.Windows.Forms.DataGridViewTextBoxColumn _StartDate;
		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn StartDate
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _StartDate;
			}
			[System.Diagnostics.DebuggerNonUserCode(), MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_StartDate = value;
			}
		}
		private System.Windows.Forms.DataGridViewTextBoxColumn _Description;
		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn Description
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Description;
			}
			[System.Diagnostics.DebuggerNonUserCode(), MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Description = value;
			}
		}
		private System.Windows.Forms.DataGridViewTextBoxColumn _Comments;
		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn Comments
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Comments;
			}
			[System.Diagnostics.DebuggerNonUserCode(), MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Comments = value;
			}
		}
		private System.Windows.Forms.Label _Label8;
		internal virtual System.Windows.Forms.Label Label8
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Label8;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label8 = value;
			}
		}
		private System.Windows.Forms.GroupBox _GroupBox1;
		internal virtual System.Windows.Forms.GroupBox GroupBox1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _GroupBox1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_GroupBox1 = value;
			}
		}
		private TalrivikDC.RCvalue _RCES;
		internal virtual TalrivikDC.RCvalue RCES
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCES;
			}
			[System.Diagnostics.DebuggerNonUserCode(), MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				TalrivikDC.RCvalue.ValueChangeEventHandler value1 = RCES_ValueChange;
				if (_RCES != null)
				{
					_RCES.ValueChange -= value1;
				}
				_RCES = value;
				if (_RCES != null)
				{
					_RCES.ValueChange += value1;
				}
			}
		}
		private System.Windows.Forms.GroupBox _GroupBox3;
		internal virtual System.Windows.Forms.GroupBox GroupBox3
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _GroupBox3;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_GroupBox3 = value;
			}
		}
		private TalrivikDC.RCvalue _RCVisLoss;
		internal virtual TalrivikDC.RCvalue RCVisLoss
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCVisLoss;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCVisLoss = value;
			}
		}
		private TalrivikDC.RCvalue _RCVisSymptom;
		internal virtual TalrivikDC.RCvalue RCVisSymptom
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCVisSymptom;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCVisSymptom = value;
			}
		}
		private TalrivikDC.RCvalue _RCVisTest;
		internal virtual TalrivikDC.RCvalue RCVisTest
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCVisTest;
			}
			[System.Diagnostics.DebuggerNonUserCode(), MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				TalrivikDC.RCvalue.ValueChangeEventHandler value1 = RCVisTest_ValueChange;
				if (_RCVisTest != null)
				{
					_RCVisTest.ValueChange -= value1;
				}
				_RCVisTest = value;
				if (_RCVisTest != null)
				{
					_RCVisTest.ValueChange += value1;
				}
			}
		}
		private System.Windows.Forms.GroupBox _GroupBox2;
		internal virtual System.Windows.Forms.GroupBox GroupBox2
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _GroupBox2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_GroupBox2 = value;
			}
		}
		private TalrivikDC.RCvalue _RCDepScreening;
		internal virtual TalrivikDC.RCvalue RCDepScreening
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCDepScreening;
			}
			[System.Diagnostics.DebuggerNonUserCode(), MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				TalrivikDC.RCvalue.ValueChangeEventHandler value1 = RCDepScreening_ValueChange;
				if (_RCDepScreening != null)
				{
					_RCDepScreening.ValueChange -= value1;
				}
				_RCDepScreening = value;
				if (_RCDepScreening != null)
				{
					_RCDepScreening.ValueChange += value1;
				}
			}
		}
		private System.Windows.Forms.GroupBox _GroupBox5;
		internal virtual System.Windows.Forms.GroupBox GroupBox5
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _GroupBox5;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_GroupBox5 = value;
			}
		}
		private TalrivikDC.RCvalue _RCCarePlan;
		internal virtual TalrivikDC.RCvalue RCCarePlan
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCCarePlan;
			}
			[System.Diagnostics.DebuggerNonUserCode(), MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				TalrivikDC.RCvalue.ValueChangeEventHandler value1 = RCCarePlan_ValueChange;
				if (_RCCarePlan != null)
				{
					_RCCarePlan.ValueChange -= value1;
				}
				_RCCarePlan = value;
				if (_RCCarePlan != null)
				{
					_RCCarePlan.ValueChange += value1;
				}
			}
		}
		private System.Windows.Forms.GroupBox _GroupBox4;
		internal virtual System.Windows.Forms.GroupBox GroupBox4
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _GroupBox4;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_GroupBox4 = value;
			}
		}
		private TalrivikDC.RCvalue _RCMedReview;
		internal virtual TalrivikDC.RCvalue RCMedReview
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCMedReview;
			}
			[System.Diagnostics.DebuggerNonUserCode(), MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				TalrivikDC.RCvalue.ValueChangeEventHandler value1 = RCMedReview_ValueChange;
				if (_RCMedReview != null)
				{
					_RCMedReview.ValueChange -= value1;
				}
				_RCMedReview = value;
				if (_RCMedReview != null)
				{
					_RCMedReview.ValueChange += value1;
				}
			}
		}
		private System.Windows.Forms.Label _Label4;
		internal virtual System.Windows.Forms.Label Label4
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Label4;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label4 = value;
			}
		}
		private System.Windows.Forms.GroupBox _GroupBox7;
		internal virtual System.Windows.Forms.GroupBox GroupBox7
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _GroupBox7;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_GroupBox7 = value;
			}
		}
		private TalrivikDC.RCvalue _RCFollowup;
		internal virtual TalrivikDC.RCvalue RCFollowup
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCFollowup;
			}
			[System.Diagnostics.DebuggerNonUserCode(), MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				TalrivikDC.RCvalue.ValueChangeEventHandler value1 = RCFollowup_ValueChange;
				if (_RCFollowup != null)
				{
					_RCFollowup.ValueChange -= value1;
				}
				_RCFollowup = value;
				if (_RCFollowup != null)
				{
					_RCFollowup.ValueChange += value1;
				}
			}
		}
		private System.Windows.Forms.TabPage _TabPage4;
		internal virtual System.Windows.Forms.TabPage TabPage4
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _TabPage4;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_TabPage4 = value;
			}
		}
		private System.Windows.Forms.GroupBox _GroupBox8;
		internal virtual System.Windows.Forms.GroupBox GroupBox8
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _GroupBox8;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_GroupBox8 = value;
			}
		}
		private System.Windows.Forms.Label _Label1;
		internal virtual System.Windows.Forms.Label Label1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Label1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label1 = value;
			}
		}
		private TalrivikDC.RCvalue _RCAssessment;
		internal virtual TalrivikDC.RCvalue RCAssessment
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCAssessment;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCAssessment = value;
			}
		}
		private System.Windows.Forms.DataGridViewImageColumn _image;
		internal virtual System.Windows.Forms.DataGridViewImageColumn image
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _image;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_image = value;
			}
		}
		private System.Windows.Forms.DataGridViewTextBoxColumn _two;
		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn two
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _two;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_two = value;
			}
		}
		private System.Windows.Forms.DataGridViewTextBoxColumn _three;
		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn three
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _three;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_three = value;
			}
		}
		private System.Windows.Forms.DataGridViewTextBoxColumn _four;
		internal virtual System.Windows.Forms.DataGridViewTextBoxColumn four
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _four;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_four = value;
			}
		}
		private System.Windows.Forms.GroupBox _GroupBox9;
		internal virtual System.Windows.Forms.GroupBox GroupBox9
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _GroupBox9;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_GroupBox9 = value;
			}
		}
		private System.Windows.Forms.DateTimePicker _DTPickerHosp;
		internal virtual System.Windows.Forms.DateTimePicker DTPickerHosp
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DTPickerHosp;
			}
			[System.Diagnostics.DebuggerNonUserCode(), MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value1 = new EventHandler(DTPickerHosp_ValueChanged);
				if (_DTPickerHosp != null)
				{
					_DTPickerHosp.ValueChanged -= value1;
				}
				_DTPickerHosp = value;
				if (_DTPickerHosp != null)
				{
					_DTPickerHosp.ValueChanged += value1;
				}
			}
		}
		private TalrivikDC.RCvalue _RCHosp;
		internal virtual TalrivikDC.RCvalue RCHosp
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCHosp;
			}
			[System.Diagnostics.DebuggerNonUserCode(), MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				TalrivikDC.RCvalue.ValueChangeEventHandler value1 = RCHosp_ValueChange;
				if (_RCHosp != null)
				{
					_RCHosp.ValueChange -= value1;
				}
				_RCHosp = value;
				if (_RCHosp != null)
				{
					_RCHosp.ValueChange += value1;
				}
			}
		}
		private TalrivikDC.RCvalue _RCSocial;
		internal virtual TalrivikDC.RCvalue RCSocial
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCSocial;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCSocial = value;
			}
		}
		private TalrivikDC.RCvalue _RCDisorder;
		internal virtual TalrivikDC.RCvalue RCDisorder
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCDisorder;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCDisorder = value;
			}
		}
		private TalrivikDC.RCvalue _RCNOK;
		internal virtual TalrivikDC.RCvalue RCNOK
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCNOK;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCNOK = value;
			}
		}
		private TalrivikDC.RCvalue _RCCarer;
		internal virtual TalrivikDC.RCvalue RCCarer
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCCarer;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCCarer = value;
			}
		}
		private TalrivikDC.RCvalue _RCNurse;
		internal virtual TalrivikDC.RCvalue RCNurse
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCNurse;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCNurse = value;
			}
		}
		private TalrivikDC.RCvalue _RCvConsultant;
		internal virtual TalrivikDC.RCvalue RCvConsultant
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCvConsultant;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCvConsultant = value;
			}
		}
		private System.Windows.Forms.GroupBox _GroupBox10;
		internal virtual System.Windows.Forms.GroupBox GroupBox10
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _GroupBox10;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_GroupBox10 = value;
			}
		}
		private TalrivikDC.RCvalue _RCBeta;
		internal virtual TalrivikDC.RCvalue RCBeta
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCBeta;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCBeta = value;
			}
		}
		private TalrivikDC.RCvalue _RCSteroid;
		internal virtual TalrivikDC.RCvalue RCSteroid
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCSteroid;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCSteroid = value;
			}
		}
		private TalrivikDC.RCvalue _RCPulse;
		internal virtual TalrivikDC.RCvalue RCPulse
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCPulse;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCPulse = value;
			}
		}
		private System.Windows.Forms.GroupBox _GroupBox13;
		internal virtual System.Windows.Forms.GroupBox GroupBox13
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _GroupBox13;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_GroupBox13 = value;
			}
		}
		private TalrivikDC.RCvalue _RCControl;
		internal virtual TalrivikDC.RCvalue RCControl
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCControl;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCControl = value;
			}
		}
		private TalrivikDC.RCvalue _RCTired;
		internal virtual TalrivikDC.RCvalue RCTired
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCTired;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCTired = value;
			}
		}
		private TalrivikDC.RCvalue _RCConvulsion;
		internal virtual TalrivikDC.RCvalue RCConvulsion
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCConvulsion;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCConvulsion = value;
			}
		}
		private TalrivikDC.RCvalue _RCCoordination;
		internal virtual TalrivikDC.RCvalue RCCoordination
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCCoordination;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCCoordination = value;
			}
		}
		private TalrivikDC.RCvalue _RCSpeech;
		internal virtual TalrivikDC.RCvalue RCSpeech
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCSpeech;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCSpeech = value;
			}
		}
		private TalrivikDC.RCvalue _RCMotor;
		internal virtual TalrivikDC.RCvalue RCMotor
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCMotor;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCMotor = value;
			}
		}
		private TalrivikDC.RCvalue _RCUrine;
		internal virtual TalrivikDC.RCvalue RCUrine
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCUrine;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCUrine = value;
			}
		}
		private TalrivikDC.RCvalue _RCSense;
		internal virtual TalrivikDC.RCvalue RCSense
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCSense;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCSense = value;
			}
		}
		private TalrivikDC.RCvalue _RCPara;
		internal virtual TalrivikDC.RCvalue RCPara
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCPara;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCPara = value;
			}
		}
		private TalrivikDC.RCvalue _RCPain;
		internal virtual TalrivikDC.RCvalue RCPain
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCPain;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCPain = value;
			}
		}
		private TalrivikDC.RCvalue _RCFaeces;
		internal virtual TalrivikDC.RCvalue RCFaeces
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCFaeces;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCFaeces = value;
			}
		}
		private TalrivikDC.RCvalue _RCPower;
		internal virtual TalrivikDC.RCvalue RCPower
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCPower;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCPower = value;
			}
		}
		private TalrivikDC.RCvalue _RCRigid;
		internal virtual TalrivikDC.RCvalue RCRigid
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCRigid;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCRigid = value;
			}
		}
		private System.Windows.Forms.GroupBox _GroupBox12;
		internal virtual System.Windows.Forms.GroupBox GroupBox12
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _GroupBox12;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_GroupBox12 = value;
			}
		}
		private TalrivikDC.RCvalue _RCMRIScan;
		internal virtual TalrivikDC.RCvalue RCMRIScan
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCMRIScan;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCMRIScan = value;
			}
		}
		private TalrivikDC.RCvalue _RCCatScan;
		internal virtual TalrivikDC.RCvalue RCCatScan
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCCatScan;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCCatScan = value;
			}
		}
		private TalrivikDC.RCvalue _RCEvoked;
		internal virtual TalrivikDC.RCvalue RCEvoked
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCEvoked;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCEvoked = value;
			}
		}
		private TalrivikDC.RCvalue _RCSpinal;
		internal virtual TalrivikDC.RCvalue RCSpinal
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCSpinal;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCSpinal = value;
			}
		}
		private System.Windows.Forms.GroupBox _GroupBox11;
		internal virtual System.Windows.Forms.GroupBox GroupBox11
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _GroupBox11;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_GroupBox11 = value;
			}
		}
		private TalrivikDC.RCvalue _RCMS;
		internal virtual TalrivikDC.RCvalue RCMS
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RCMS;
			}
			[System.Diagnostics.DebuggerNonUserCode(), MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				TalrivikDC.RCvalue.ValueChangeEventHandler value1 = RCMS_ValueChange;
				if (_RCMS != null)
				{
					_RCMS.ValueChange -= value1;
				}
				_RCMS = value;
				if (_RCMS != null)
				{
					_RCMS.ValueChange += value1;
				}
			}
		}
		private System.Windows.Forms.Button _BtnScripts;
		internal virtual System.Windows.Forms.Button BtnScripts
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _BtnScripts;
			}
			[System.Diagnostics.DebuggerNonUserCode(), MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value1 = BtnScripts_Click;
				if (_BtnScripts != null)
				{
					_BtnScripts.Click -= value1;
				}
				_BtnScripts = value;
				if (_BtnScripts != null)
				{
					_BtnScripts.Click += value1;
				}
			}
		}

		public override System.Windows.Forms.TreeView TreeView1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return base.TreeView1;
			}
			[System.Diagnostics.DebuggerNonUserCode(), MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				System.Windows.Forms.TreeNodeMouseClickEventHandler value1 = TreeView1_NodeMouseClick;
				if (base.TreeView1 != null)
				{
					base.TreeView1.NodeMouseClick -= value1;
				}
				base.TreeView1 = value;
				if (base.TreeView1 != null)
				{
					base.TreeView1.NodeMouseClick += value1;
				}
			}
		}
		public override System.Windows.Forms.Button BtnEnable
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return base.BtnEnable;
			}
			[System.Diagnostics.DebuggerNonUserCode(), MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				System.EventHandler value1 = BtnEnable_Click;
				if (base.BtnEnable != null)
				{
					base.BtnEnable.Click -= value1;
				}
				base.BtnEnable = value;
				if (base.BtnEnable != null)
				{
					base.BtnEnable.Click += value1;
				}
			}
		}
		public override System.Windows.Forms.Button BtnDisable
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return base.BtnDisable;
			}
			[System.Diagnostics.DebuggerNonUserCode(), MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				System.EventHandler value1 = BtnDisable_Click;
				if (base.BtnDisable != null)
				{
					base.BtnDisable.Click -= value1;
				}
				base.BtnDisable = value;
				if (base.BtnDisable != null)
				{
					base.BtnDisable.Click += value1;
				}
			}
		}
	}
}
