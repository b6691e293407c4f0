/*
 * Runs the Multiple Sclerosis review form. On load it builds the navigation tree and shows the
 * summary tab. It sets the enable/disable buttons from the patient's "MSFlag", labels the summary
 * rows and shows a History window. When the base class's background worker completes, Show_History
 * filters the clinical history by a fixed set of read codes, fills Histgrid and passes every row
 * to PopArray3 to fill GridArray3's summary slots. It also collects prescriptions into ScriptHist,
 * then copies GridArray3 into HistGridX and parses its dates into the fields below. The RC
 * ValueChange handlers then mark items pass or fail against Year. On save or close, the hospital
 * picker date is prepended to RCHosp's extension once.
 */
namespace garbevia
{
	using System;
	using System.Diagnostics;
	using System.Drawing;
	using System.Windows.Forms;
	using Microsoft.VisualBasic;
	using Microsoft.VisualBasic.CompilerServices;
	public partial class FrmMS : TalrivikDC.FrmBlank
	{
		/// <summary>
		/// Cut-off set in the constructor to today minus one year; in RCES_ValueChange a recorded
		/// date earlier than this counts as overdue, so a screening dated thirteen months back
		/// fails while one dated six months back passes.
		/// </summary>
		DateTime Year;
		/// <summary>
		/// These six dates (and Diagnosis below) start at the constructor's 1800 placeholder and
		/// are replaced in Show_History only when the matching GridArray3 row has a non-empty date
		/// in column 1.
		/// </summary>
		DateTime Screening;
		DateTime VisTest;
		DateTime CarePlan;
		DateTime FollowUp;
		DateTime MedReview;
		DateTime Diagnosis;
		/// <summary>
		/// Set only while setdateslocal or RCHosp_ValueChange moves the picker.
		/// DTPickerHosp_ValueChanged reads it so that a date pushed in by code does not tick RCHosp
		/// as if the user had picked it.
		/// </summary>
		bool dates;
		/// <summary>
		/// Prescription history of 41 rows (indexes 0 to 40) by 3 columns, filled by PopHist and
		/// handed to FrmHistGrid by BtnScripts_Click.
		/// </summary>
		string[,] ScriptHist = new string[(40 + 1), 3];
		/// <summary>
		/// Makes the hospital-date prefix in the two toolstrip handlers and FormClosing run at most
		/// once, so saving and then closing does not prefix the extension twice.
		/// </summary>
		bool saved;
		/// <summary>
		/// Created in the constructor, shown at the end of load and disposed when the background
		/// worker completes.
		/// </summary>
		TalrivikDC.History History;

		private void FrmMS_Load(object sender, EventArgs e)
		{
			// An abort set elsewhere closes the form before any tree, tab or flag work is done.
			if (TalrivikDC.Main.AbortFlag)
			{
				Close();
				return;
			}

			Text = "(Multiple Sclerosis) " + TalrivikDC.Main.PatientName;

			// Each child's display text becomes part of e.Node.FullPath, which
			// TreeView1_NodeMouseClick matches literally, so renaming a node's text means changing
			// the matching case there too.
			TreeView1.Nodes.Add("Root", "Summary");
			TreeView1.Nodes.Find("Root", true)[0].Nodes.Add("Diagnosis", "Diagnosis and Investigations");
			TreeView1.Nodes.Find("Root", true)[0].Nodes.Add("ES", "Enhanced Service");
			TreeView1.Nodes.Find("Root", true)[0].Nodes.Add("Liaisons", "Related Care and Liaisons");
			TreeView1.Nodes.Find("Root", true)[0].Nodes.Add("Docs", "Documentation");
			TreeView1.Nodes.Find("Docs", true)[0].Nodes.Add("Screening", "Depression Screening Info");
			TreeView1.ExpandAll();


			// Only clinical systems 1 and 2 set a version string; any other value leaves the label
			// as designed.
			if (TalrivikDC.Main.ClinicalSystem == 1)
			{
				LblVersion.Text = "Version " + TalrivikDC.FrmBlank.HiGVersion;
			}
			if (TalrivikDC.Main.ClinicalSystem == 2)
			{
				LblVersion.Text = "Version " + TalrivikDC.FrmBlank.HiVVersion;
			}

			// The form shows one tab page at a time: navigation clears TabPages and adds back the
			// single page wanted.
			TabControl1.TabPages.Clear();
			TabControl1.Controls.Add(TabPage1);
			RTFnotes.Rtf = garbevia.My.Resources.Resources.StrRtfSummary;

			// The flag is read only under clinical system 1. Val turns "1" into 1.0, which shows
			// Disable; "0", "" or non-numeric text gives 0.0, which shows Enable. Any other number
			// leaves both buttons as designed.
			if (TalrivikDC.Main.ClinicalSystem == 1)
			{
				if (Microsoft.VisualBasic.Conversion.Val(TalrivikDC.gpasscode.GetPatientFlag(TalrivikDC.FrmBlank.p, "MSFlag")) == 1.0)
				{
					BtnEnable.Visible = false;
					BtnDisable.Visible = true;
				}
				if (Microsoft.VisualBasic.Conversion.Val(TalrivikDC.gpasscode.GetPatientFlag(TalrivikDC.FrmBlank.p, "MSFlag")) == 0.0 | TalrivikDC.gpasscode.GetPatientFlag(TalrivikDC.FrmBlank.p, "MSFlag") == "")
				{
					BtnEnable.Visible = true;
					BtnDisable.Visible = false;
				}
			}

			// Row 0 is the header and rows 1 to 7 are the summary items. Show_History later reads
			// column 1 of rows 2 to 7 as dates, and HistGridX_CellContentClick maps the same row
			// numbers to tabs.
			GridArray3[0, 0] = "Data";
			GridArray3[0, 1] = "Date";
			GridArray3[0, 2] = "Comments";
			GridArray3[1, 0] = "M.S. - enhanced service";
			GridArray3[2, 0] = "Diagnosis";
			GridArray3[3, 0] = "Depression screening";
			GridArray3[4, 0] = "Visual testing done";
			GridArray3[5, 0] = "MS care plan agreed";
			GridArray3[6, 0] = "Follow-up arranged";
			GridArray3[7, 0] = "Medication review";

			History.Show();
		}

		private void TreeView1_NodeMouseClick(object sender, TreeNodeMouseClickEventArgs e)
		{
			// A process object is created on every click and disposed at the end, even when the
			// click only switches tabs and never starts it.
			System.Diagnostics.Process reference = new System.Diagnostics.Process();
			ProcessStartInfo processStartInfo = new ProcessStartInfo(GetDefaultBrowser());
			processStartInfo.WindowStyle = ProcessWindowStyle.Normal;

			// FullPath joins node texts with the tree's path separator, a backslash by default,
			// which is why the cases below contain escaped backslashes.
			var full_node_path = e.Node.FullPath;
			switch (full_node_path)
			{
				// Each page case swaps in one tab page and loads the matching RTF text into
				// RTFnotes.
				case "Summary":
					TabControl1.TabPages.Clear();
					TabControl1.Controls.Add(TabPage1);
					RTFnotes.Rtf = garbevia.My.Resources.Resources.StrRtfSummary;
					break;
				case "Summary\\Diagnosis and Investigations":
					TabControl1.TabPages.Clear();
					TabControl1.Controls.Add(TabPage4);
					RTFnotes.Rtf = garbevia.My.Resources.Resources.StrRtfDiagnosis;
					break;
				case "Summary\\Enhanced Service":
					TabControl1.TabPages.Clear();
					TabControl1.Controls.Add(TabPage2);
					RTFnotes.Rtf = garbevia.My.Resources.Resources.StrRtfES;
					break;
				case "Summary\\Related Care and Liaisons":
					TabControl1.TabPages.Clear();
					TabControl1.Controls.Add(TabPage3);
					RTFnotes.Rtf = garbevia.My.Resources.Resources.StrRtfAssessment;
					break;
				case "Summary\\Documentation\\Depression Screening Info":
					// Starts the browser on the document, waits until it is idle and brings its
					// main window forward. Any failure, such as no browser found, is swallowed, so
					// the click does nothing visible.
					try
					{
						processStartInfo.Arguments = "http://docs.example/documentation/dep_screening.pdf";
						reference.StartInfo = processStartInfo;
						reference.Start();
						reference.WaitForInputIdle();
						TalrivikDC.FrmBlank.SetForegroundWindow(reference.MainWindowHandle);
					}
					catch
					{
					}
					break;
			}
			reference.Dispose();
		}

		private void HistGridx_CellContentClick(object sender, DataGridViewCellEventArgs e)
		{
			
			// Row numbers follow GridArray3's layout: row 0 (header) shows the summary, row 2
			// (Diagnosis) shows the diagnosis page, and rows 1 and 3 to 7 show the enhanced
			// service page. Any other index, such as -1 for the hidden header, matches no case and
			// does nothing.
			var row = e.RowIndex;
			switch (row)
			{
				case 0: 
					TabControl1.TabPages.Clear();
					TabControl1.Controls.Add(TabPage1);
					RTFnotes.Rtf = garbevia.My.Resources.Resources.StrRtfSummary;
					break;
				case 1: 
					TabControl1.TabPages.Clear();
					TabControl1.Controls.Add(TabPage2);
					RTFnotes.Rtf = garbevia.My.Resources.Resources.StrRtfES;
					break;
				case 2: 
					TabControl1.TabPages.Clear();
					TabControl1.Controls.Add(TabPage4);
					RTFnotes.Rtf = garbevia.My.Resources.Resources.StrRtfDiagnosis;
					break;
				case 3: 
					TabControl1.TabPages.Clear();
					TabControl1.Controls.Add(TabPage2);
					RTFnotes.Rtf = garbevia.My.Resources.Resources.StrRtfES;
					break;
				case 4: 
					TabControl1.TabPages.Clear();
					TabControl1.Controls.Add(TabPage2);
					RTFnotes.Rtf = garbevia.My.Resources.Resources.StrRtfES;
					break;
				case 5: 
					TabControl1.TabPages.Clear();
					TabControl1.Controls.Add(TabPage2);
					RTFnotes.Rtf = garbevia.My.Resources.Resources.StrRtfES;
					break;
				case 6: 
					TabControl1.TabPages.Clear();
					TabControl1.Controls.Add(TabPage2);
					RTFnotes.Rtf = garbevia.My.Resources.Resources.StrRtfES;
					break;
				case 7: 
					TabControl1.TabPages.Clear();
					TabControl1.Controls.Add(TabPage2);
					RTFnotes.Rtf = garbevia.My.Resources.Resources.StrRtfES;
					break;
			}
		}

		void Show_History()
		{

			// DataTable Select syntax: exact matches on the listed codes (the same codes the RC
			// controls carry) plus any code starting "2B6" or "2B7", newest start date first. An
			// empty result gives an upper bound of -1, so the loop is skipped.
			var CHILD_ARRAY = TalrivikDC.Main.ClinicalHistory.Select("readcode in('9kG..','F20..','7047.','70653','567..','569..','1B35.','1B37.','1D13.','1B3Z.','1B46.','1B4Z.','1A23.','1A2Z.','19E3.','1B9Z.','1B5Z.','1B64.','168..','6896.','8CS1.','3122.','1B75.','1B7Z.','8B3V.','8H8..','3876.','6719.','671A.','8CL..','671D.','671E.','8H75.','6612.','14P2.','8B311','7L103')or readcode like '2B6%' or readcode like '2B7%'", "startdate desc");

			// One event object is reused for every row, so each field is reset at the top of the
			// loop; otherwise a null column would keep the previous row's value.
			TalrivikDC.ReadCodeEvent RepRow = new TalrivikDC.ReadCodeEvent();

			// The upper bound is cast to short in a checked context, so more than 32768 matching
			// rows would throw OverflowException rather than wrap.
			var loopTo = checked((short)CHILD_ARRAY.GetUpperBound(0));
			for (short i = 0; i <= loopTo; i++)
			{
				RepRow.StartDate = new DateTime(1800, 1, 1);
				RepRow.DateRecorded = new DateTime(1800, 1, 1);
				RepRow.ReadCode = "";
				RepRow.ReadCodeDescription = "";
				RepRow.ReadCodeMeaningExtension = "";

				if (Information.IsDBNull(CHILD_ARRAY[i]["StartDate"]) == false)
					RepRow.StartDate = Conversions.ToDate(CHILD_ARRAY[i]["StartDate"]);
				if (Information.IsDBNull(CHILD_ARRAY[i]["DateRecorded"]) == false)
					RepRow.DateRecorded = Conversions.ToDate(CHILD_ARRAY[i]["DateRecorded"]);
				if (Information.IsDBNull(CHILD_ARRAY[i]["ReadCode"]) == false)
					RepRow.ReadCode = Conversions.ToString(CHILD_ARRAY[i]["ReadCode"]);
				if (Information.IsDBNull(CHILD_ARRAY[i]["ReadCodeDescription"]) == false)
					RepRow.ReadCodeDescription = Conversions.ToString(CHILD_ARRAY[i]["ReadCodeDescription"]);
				if (Information.IsDBNull(CHILD_ARRAY[i]["ReadCodeMeaningExtension"]) == false)
					RepRow.ReadCodeMeaningExtension = Conversions.ToString(CHILD_ARRAY[i]["ReadCodeMeaningExtension"]);

				// A start date before 1900, which includes the 1800 default left by a null
				// StartDate, falls back to DateRecorded.
				if (DateTime.Compare(RepRow.StartDate, new DateTime(1900, 1, 1)) < 0)
				{
					RepRow.StartDate = RepRow.DateRecorded;
				}

				// Codes shorter than five characters are replaced so the Substring(0, 5) below
				// cannot throw; "ZZZZZ" matches no case, so such rows are left out of Histgrid.
				if (RepRow.ReadCode.Length < 5)
				{
					RepRow.ReadCode = "ZZZZZ";
				}

				// Every branch adds the same date, description and extension to Histgrid; the
				// groups only mirror the form's sections, and a code matching none of them is
				// skipped.
				switch (RepRow.ReadCode.Substring(0, 5))
				{
					case "9kG..":
						{
							Histgrid.Rows.Add(RepRow.StartDate, RepRow.ReadCodeDescription, RepRow.ReadCodeMeaningExtension);
							break;
						}
					case "F20..":
						{
							Histgrid.Rows.Add(RepRow.StartDate, RepRow.ReadCodeDescription, RepRow.ReadCodeMeaningExtension);
							break;
						}
					case "6896.": case "3122.": case "1B75.": case "1B7Z.": case "8B3V.": case "8CS1.": case "8H8..":
						{
							Histgrid.Rows.Add(RepRow.StartDate, RepRow.ReadCodeDescription, RepRow.ReadCodeMeaningExtension);
							break;
						}
					// This pattern case catches the "2B6"/"2B7" prefix matches from the filter;
					// the exact-code cases above it are tested first.
					case var code when code.Substring(0, 3) == "2B6" | code.Substring(0, 3) == "2B7":
						{
							Histgrid.Rows.Add(RepRow.StartDate, RepRow.ReadCodeDescription, RepRow.ReadCodeMeaningExtension);
							break;
						}
					case "7047.": case "70653": case "567..": case "569..":
						{
							Histgrid.Rows.Add(RepRow.StartDate, RepRow.ReadCodeDescription, RepRow.ReadCodeMeaningExtension);
							break;
						}
					case "1B35.": case "1B37.": case "1D13.": case "1B3Z.": case "1B46.": case "1B4Z.": case "1A23.": case "1A2Z.": case "19E3.": case "1B9Z.": case "1B5Z.": case "1B64.": case "168..":
						{
							Histgrid.Rows.Add(RepRow.StartDate, RepRow.ReadCodeDescription, RepRow.ReadCodeMeaningExtension);
							break;
						}
					case "3876.":
						{
							Histgrid.Rows.Add(RepRow.StartDate, RepRow.ReadCodeDescription, RepRow.ReadCodeMeaningExtension);
							break;
						}
					case "6719.": case "671A.": case "8CL..": case "671D.": case "671E.": case "8H75.": case "6612.":
						{
							Histgrid.Rows.Add(RepRow.StartDate, RepRow.ReadCodeDescription, RepRow.ReadCodeMeaningExtension);
							break;
						}
					case "14P2.": case "8B311": case "7L103":
						{
							Histgrid.Rows.Add(RepRow.StartDate, RepRow.ReadCodeDescription, RepRow.ReadCodeMeaningExtension);
							break;
						}
				}

				// Each history row is offered to every summary slot in turn through PopArray3,
				// together with that slot's target code; which slot, if any, takes the row is
				// decided inside PopArray3. The header cells are rewritten on every pass.
				GridArray3[0, 0] = "Data";
				GridArray3[0, 1] = "Date";
				GridArray3[0, 2] = "Comments";
				short Row = 1;
				string Data = RepRow.ReadCode;
				string Name = "M.S.- enhanced service";
				var date = RepRow.StartDate;
				string RCextension = RepRow.ReadCodeMeaningExtension;
				string readcode = "9kG..";
				string Code1 = "";
				string Code2 = "";
				string Code3 = "";
				string Code4 = "";
				string Code5 = "";
				string Code6 = "";
				string Code7 = "";
				base.PopArray3(ref Row, ref Data, ref Name, ref date, ref RCextension, ref readcode, ref Code1, ref Code2, ref Code3, ref Code4, ref Code5, ref Code6, ref Code7);

				short Row_Counter = 2;
				string _Data = RepRow.ReadCode;
				string _Name = "Diagnosis";
				var _date = RepRow.StartDate;
				string _RCextension = RepRow.ReadCodeMeaningExtension;
				string _readcode = "F20..";
				string _Code1 = "";
				string _Code2 = "";
				string _Code3 = "";
				string _Code4 = "";
				string _Code5 = "";
				string _Code6 = "";
				string _Code7 = "";
				PopArray3(ref Row_Counter, ref _Data, ref _Name, ref _date, ref _RCextension, ref _readcode, ref _Code1, ref _Code2, ref _Code3, ref _Code4, ref _Code5, ref _Code6, ref _Code7);
				Row_Counter = 3;
				string _Data1 = RepRow.ReadCode;
				string _Name1 = "Depression screening";
				var _date1 = RepRow.StartDate;
				string _RCextension1 = RepRow.ReadCodeMeaningExtension;
				string _readcode1 = "6896.";
				string _Code1_1 = "";
				string _Code2_1 = "";
				string _Code3_1 = "";
				string _Code4_1 = "";
				string _Code5_1 = "";
				string _Code6_1 = "";
				string _Code7_1 = "";
				PopArray3(ref Row_Counter, ref _Data1, ref _Name1, ref _date1, ref _RCextension1, ref _readcode1, ref _Code1_1, ref _Code2_1, ref _Code3_1, ref _Code4_1, ref _Code5_1, ref _Code6_1, ref _Code7_1);
				// Slot 4 is offered the row twice, once for the "2B7" prefix with "3122." as an
				// extra code and once for "2B6". Unlike the other slots, it passes the description
				// rather than the meaning extension as the comment.
				Row_Counter = 4;
				string _Data2 = RepRow.ReadCode;
				string _readcode2 = "2B7";
				string _Name2 = "Visual testing done";
				var _date2 = RepRow.StartDate;
				string _RCextension2 = RepRow.ReadCodeDescription;
				string _Code1_2 = "3122.";
				string _Code2_2 = "";
				string _Code3_2 = "";
				string _Code4_2 = "";
				string _Code5_2 = "";
				string _Code6_2 = "";
				string _Code7_2 = "";
				PopArray3(ref Row_Counter, ref _Data2, ref _Name2, ref _date2, ref _RCextension2, ref _readcode2, ref _Code1_2, ref _Code2_2, ref _Code3_2, ref _Code4_2, ref _Code5_2, ref _Code6_2, ref _Code7_2);
				Row_Counter = 4;
				string _Data3 = RepRow.ReadCode;
				string _Name3 = "Visual testing done";
				var _date3 = RepRow.StartDate;
				string _RCextension3 = RepRow.ReadCodeDescription;
				string _readcode3 = "2B6";
				string _Code1_3 = "";
				string _Code2_3 = "";
				string _Code3_3 = "";
				string _Code4_3 = "";
				string _Code5_3 = "";
				string _Code6_3 = "";
				string _Code7_3 = "";
				PopArray3(ref Row_Counter, ref _Data3, ref _Name3, ref _date3, ref _RCextension3, ref _readcode3, ref _Code1_3, ref _Code2_3, ref _Code3_3, ref _Code4_3, ref _Code5_3, ref _Code6_3, ref _Code7_3);
				Row_Counter = 5;
				string _Data4 = RepRow.ReadCode;
				string _Name4 = "MS care plan agreed";
				var _date4 = RepRow.StartDate;
				string _RCextension4 = RepRow.ReadCodeMeaningExtension;
				string _readcode4 = "8CS1.";
				string _Code1_4 = "";
				string _Code2_4 = "";
				string _Code3_4 = "";
				string _Code4_4 = "";
				string _Code5_4 = "";
				string _Code6_4 = "";
				string _Code7_4 = "";
				PopArray3(ref Row_Counter, ref _Data4, ref _Name4, ref _date4, ref _RCextension4, ref _readcode4, ref _Code1_4, ref _Code2_4, ref _Code3_4, ref _Code4_4, ref _Code5_4, ref _Code6_4, ref _Code7_4);
				Row_Counter = 6;
				string _Data5 = RepRow.ReadCode;
				string _Name5 = "Follow-up arranged";
				var _date5 = RepRow.StartDate;
				string _RCextension5 = RepRow.ReadCodeMeaningExtension;
				string _readcode5 = "8H8..";
				string _Code1_5 = "";
				string _Code2_5 = "";
				string _Code3_5 = "";
				string _Code4_5 = "";
				string _Code5_5 = "";
				string _Code6_5 = "";
				string _Code7_5 = "";
				PopArray3(ref Row_Counter, ref _Data5, ref _Name5, ref _date5, ref _RCextension5, ref _readcode5, ref _Code1_5, ref _Code2_5, ref _Code3_5, ref _Code4_5, ref _Code5_5, ref _Code6_5, ref _Code7_5);
				Row_Counter = 7;
				string _Data6 = RepRow.ReadCode;
				string _Name6 = "Medication review";
				var _date6 = RepRow.StartDate;
				string _RCextension6 = RepRow.ReadCodeMeaningExtension;
				string _readcode6 = "8B3V.";
				string _Code1_6 = "";
				string _Code2_6 = "";
				string _Code3_6 = "";
				string _Code4_6 = "";
				string _Code5_6 = "";
				string _Code6_6 = "";
				string _Code7_6 = "";
				PopArray3(ref Row_Counter, ref _Data6, ref _Name6, ref _date6, ref _RCextension6, ref _readcode6, ref _Code1_6, ref _Code2_6, ref _Code3_6, ref _Code4_6, ref _Code5_6, ref _Code6_6, ref _Code7_6);
				Row_Counter = 8;
				string _Data7 = RepRow.ReadCode;
				string _Name7 = "Multi-disciplinary assessment";
				var _date7 = RepRow.StartDate;
				string _RCextension7 = RepRow.ReadCodeMeaningExtension;
				string _readcode7 = "3876.";
				string _Code1_7 = "";
				string _Code2_7 = "";
				string _Code3_7 = "";
				string _Code4_7 = "";
				string _Code5_7 = "";
				string _Code6_7 = "";
				string _Code7_7 = "";
				PopArray3(ref Row_Counter, ref _Data7, ref _Name7, ref _date7, ref _RCextension7, ref _readcode7, ref _Code1_7, ref _Code2_7, ref _Code3_7, ref _Code4_7, ref _Code5_7, ref _Code6_7, ref _Code7_7);
			}
			// Prescriptions are taken unfiltered and in table order. Each row goes to PopHist with
			// its drug name as the description and an empty comment.
			CHILD_ARRAY = TalrivikDC.Main.PrescribingHistory.Select();
			TalrivikDC.PrescribingEvent PresRow = new TalrivikDC.PrescribingEvent();

			var loopTo1 = CHILD_ARRAY.GetUpperBound(0);
			for (int i = 0; i <= loopTo1; i++)
			{
				PresRow.PDate = new DateTime(1800, 1, 1);
				PresRow.BNFChapter = "";
				PresRow.DrugName = "";

				if (Information.IsDBNull(CHILD_ARRAY[i]["Date"]) == false)
					PresRow.PDate = Conversions.ToDate(CHILD_ARRAY[i]["Date"]);
				if (Information.IsDBNull(CHILD_ARRAY[i]["BNFChapter"]) == false)
					PresRow.BNFChapter = Conversions.ToString(CHILD_ARRAY[i]["BNFChapter"]);
				if (Information.IsDBNull(CHILD_ARRAY[i]["DrugName"]) == false)
					PresRow.DrugName = Conversions.ToString(CHILD_ARRAY[i]["DrugName"]);

				PopHist(ScriptHist, PresRow.PDate, PresRow.DrugName, "");
			}

			// After RCChecks, each summary date string is parsed into its field. Rows 2 to 7 map
			// to Diagnosis, Screening, VisTest, CarePlan, FollowUp and MedReview, and text that is
			// not a date makes Conversions.ToDate throw.
			RCChecks();
			if (GridArray3[2, 1] != "")
			{
				Diagnosis = Conversions.ToDate(GridArray3[2, 1]);
			}
			if (GridArray3[3, 1] != "")
			{
				Screening = Conversions.ToDate(GridArray3[3, 1]);
			}
			if (GridArray3[4, 1] != "")
			{
				VisTest = Conversions.ToDate(GridArray3[4, 1]);
			}
			if (GridArray3[5, 1] != "")
			{
				CarePlan = Conversions.ToDate(GridArray3[5, 1]);
			}
			if (GridArray3[6, 1] != "")
			{
				FollowUp = Conversions.ToDate(GridArray3[6, 1]);
			}
			if (GridArray3[7, 1] != "")
			{
				MedReview = Conversions.ToDate(GridArray3[7, 1]);
			}
			// Adds eight rows, indexes 0 to 7, to match GridArray3's header plus seven items.
			short x = 0;
			do
			{
				HistGridX.Rows.Add();
				x = checked((short)unchecked(x + 1));
			}
			while (x <= 7);

			x = 0;
			// Each pass re-tints header row 0 and copies GridArray3 row x into cells 1 to 3. Cell
			// 0 is the image column and keeps its default picture. Setting CurrentCell moves the
			// selection, which ends on row 7, cell 3.
			do
			{
				var _with1 = HistGridX;
				_with1.CurrentCell = _with1.Rows[0].Cells[0];
				_with1.CurrentCell.Style.BackColor = Color.LightSteelBlue;
				_with1.CurrentCell = _with1.Rows[0].Cells[1];
				_with1.CurrentCell.Style.BackColor = Color.LightSteelBlue;
				_with1.CurrentCell = _with1.Rows[0].Cells[2];
				_with1.CurrentCell.Style.BackColor = Color.LightSteelBlue;
				_with1.CurrentCell = _with1.Rows[0].Cells[3];
				_with1.CurrentCell.Style.BackColor = Color.LightSteelBlue;
				_with1.CurrentCell = _with1.Rows[x].Cells[1];
				_with1.CurrentCell.Value = GridArray3[x, 0];
				_with1.CurrentCell = _with1.Rows[x].Cells[2];
				_with1.CurrentCell.Value = GridArray3[x, 1];
				_with1.CurrentCell = _with1.Rows[x].Cells[3];
				_with1.CurrentCell.Value = GridArray3[x, 2];
				x = checked((short)unchecked(x + 1));
			}
			while (x <= 7);
		}

		/// <summary>
		/// Name is typed as object and indexed by late binding, so any two-dimensional array can be
		/// passed. The entry goes into the first of rows 0 to 40 whose column 0 compares equal to
		/// "" under VB rules; when no row qualifies, the entry is silently dropped.
		/// </summary>
		void PopHist(object Name, DateTime rcdate, string rcdescription, string rccomments)
		{
			for (int i = 0; i <= 40; i++)
			{
				if (Operators.ConditionalCompareObjectEqual(NewLateBinding.LateIndexGet(Name, new object[] { i, 0 }, null), "", false))
				{
					NewLateBinding.LateIndexSet(Name, new object[] { i, 0, rcdate }, null);
					NewLateBinding.LateIndexSet(Name, new object[] { i, 1, rcdescription }, null);
					NewLateBinding.LateIndexSet(Name, new object[] { i, 2, rccomments }, null);
					return;
				}
			}
		}


		public string version()
		{
			// Builds "major.minor.build.private" from the file version of the assembly containing
			// this form.
			System.Diagnostics.FileVersionInfo oFileVersionInfo = System.Diagnostics.FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly().Location);
			return Conversions.ToString(oFileVersionInfo.FileMajorPart) + "." + Conversions.ToString(oFileVersionInfo.FileMinorPart) + "." + Conversions.ToString(oFileVersionInfo.FileBuildPart) + "." + Conversions.ToString(oFileVersionInfo.FilePrivatePart);
		}

		public override void ToolStripButton6_Click(object sender, EventArgs e)
		{
			// When the hospital item is ticked, the picker's date text is put in front of any
			// existing extension before the base save runs. For example, an extension "clinic"
			// becomes the date, a space, then "clinic"; a blank extension leaves the date followed
			// by a space.
			if (!saved)
			{
				if (RCHosp.Value == 1)
				{
					RCHosp.Extension = Conversions.ToString(DTPickerHosp.Value.Date) + " " + RCHosp.Extension;
				}

				saved = true;
			}
			base.ToolStripButton6_Click(sender, e);
		}

		public override void ToolStripButton7_Click(object sender, EventArgs e)
		{
			// Same once-only hospital-date prefix as ToolStripButton6_Click, before the base
			// handler.
			if (!saved)
			{
				if (RCHosp.Value == 1)
				{
					RCHosp.Extension = Conversions.ToString(DTPickerHosp.Value.Date) + " " + RCHosp.Extension;
				}

				saved = true;
			}
			base.ToolStripButton7_Click(sender, e);
		}

		public override void FrmBlank_FormClosing(object sender, FormClosingEventArgs e)
		{
			// Same once-only prefix on closing; it is skipped when a save button already applied
			// it.
			if (!saved)
			{
				if (RCHosp.Value == 1)
				{
					RCHosp.Extension = Conversions.ToString(DTPickerHosp.Value.Date) + " " + RCHosp.Extension;
				}

				saved = true;
			}
			base.FrmBlank_FormClosing(sender, e);
		}

		private void BtnScripts_Click(object sender, EventArgs e)
		{
			// ScriptHist reaches FrmHistGrid through the shared static HistArray (the same list
			// object as FrmNPT.HistArray). The list is cleared after the modal dialog returns, so
			// the next opening starts with only one array.
			FrmHistGrid frmHistGrid = new FrmHistGrid();
			HistArray.Add(ScriptHist);
			frmHistGrid.ShowDialog();
			HistArray.Clear();
			frmHistGrid.Dispose();
		}

		private void RCES_ValueChange()
		{
			// Ignores changes made before FormLoaded, such as values set while the form is still
			// being filled.
			if (FormLoaded)
			{
				// Ticking the enhanced service marks it Pass and re-evaluates six items. Diagnosis
				// fails only when unticked with no recorded date. Each of the other five fails
				// when unticked and its date is missing or earlier than Year; otherwise it passes.
				// For example, an unticked care plan recorded eighteen months ago fails, while a
				// ticked one always passes.
				if (RCES.Value == 1)
				{
					GetStatus(RCES, LblDefault);
					ChangeStatus("Pass", RCES, LblDefault);
					if (RCMS.Value == 0 & GridArray3[2, 1] == "")
					{
						GetStatus(RCMS, LblDefault);
						ChangeStatus("Fail", RCMS, LblDefault);
					}
					else
					{
						GetStatus(RCMS, LblDefault);
						ChangeStatus("Pass", RCMS, LblDefault);
					}
					if (RCDepScreening.Value == 0 & (GridArray3[3, 1] == "" | DateTime.Compare(Screening, Year) < 0))
					{
						GetStatus(RCDepScreening, LblDefault);
						ChangeStatus("Fail", RCDepScreening, LblDefault);
					}
					else
					{
						GetStatus(RCDepScreening, LblDefault);
						ChangeStatus("Pass", RCDepScreening, LblDefault);
					}
					if (RCVisTest.Value == 0 & (GridArray3[4, 1] == "" | DateTime.Compare(VisTest, Year) < 0))
					{
						GetStatus(RCVisTest, LblDefault);
						ChangeStatus("Fail", RCVisTest, LblDefault);
					}
					else
					{
						GetStatus(RCVisTest, LblDefault);
						ChangeStatus("Pass", RCVisTest, LblDefault);
					}
					if (RCCarePlan.Value == 0 & (GridArray3[5, 1] == "" | DateTime.Compare(CarePlan, Year) < 0))
					{
						GetStatus(RCCarePlan, LblDefault);
						ChangeStatus("Fail", RCCarePlan, LblDefault);
					}
					else
					{
						GetStatus(RCCarePlan, LblDefault);
						ChangeStatus("Pass", RCCarePlan, LblDefault);
					}



					if (RCFollowup.Value == 0 & (GridArray3[6, 1] == "" | DateTime.Compare(FollowUp, Year) < 0))
					{
						GetStatus(RCFollowup, LblDefault);
						ChangeStatus("Fail", RCFollowup, LblDefault);
					}
					else
					{
						GetStatus(RCFollowup, LblDefault);
						ChangeStatus("Pass", RCFollowup, LblDefault);
					}
					if (RCMedReview.Value == 0 & (GridArray3[7, 1] == "" | DateTime.Compare(MedReview, Year) < 0))
					{
						GetStatus(RCMedReview, LblDefault);
						ChangeStatus("Fail", RCMedReview, LblDefault);
					}
					else
					{
						GetStatus(RCMedReview, LblDefault);
						ChangeStatus("Pass", RCMedReview, LblDefault);
					}
					// Under clinical system 1 the patient flag is set to "1", and the buttons swap
					// only when SetPatientFlag returns true; an exception only shows a message.
					if (TalrivikDC.Main.ClinicalSystem == 1)
					{
						try
						{
							if (TalrivikDC.gpasscode.SetPatientFlag(TalrivikDC.FrmBlank.p, "MSFlag", "1"))
							{
								BtnEnable.Visible = false;
								BtnDisable.Visible = true;
							}
						}
						catch
						{
							Interaction.MsgBox("Unable to set popup", MsgBoxStyle.OkOnly);
						}
					}
				}
				// Unticking resets the enhanced service and all six dependent items to "Back" and
				// clears the flag to "0".
				if (RCES.Value == 0)
				{
					ChangeStatus("Back", RCES, LblDefault);
					ChangeStatus("Back", RCMS, LblDefault);
					ChangeStatus("Back", RCDepScreening, LblDefault);
					ChangeStatus("Back", RCVisTest, LblDefault);
					ChangeStatus("Back", RCCarePlan, LblDefault);
					ChangeStatus("Back", RCFollowup, LblDefault);
					ChangeStatus("Back", RCMedReview, LblDefault);
					if (TalrivikDC.Main.ClinicalSystem == 1)
					{
						try
						{
							if (TalrivikDC.gpasscode.SetPatientFlag(TalrivikDC.FrmBlank.p, "MSFlag", "0"))
							{
								BtnEnable.Visible = true;
								BtnDisable.Visible = false;
							}
						}
						catch
						{
							Interaction.MsgBox("Unable to set popup", MsgBoxStyle.OkOnly);
						}
					}
				}
			}
		}

		private void BtnEnable_Click(object sender, EventArgs e)
		{
			// A false return from SetPatientFlag leaves both buttons as they are; only a true
			// return swaps which one is visible.
			try
			{
				if (TalrivikDC.gpasscode.SetPatientFlag(TalrivikDC.FrmBlank.p, "MSFlag", "1"))
				{
					BtnEnable.Visible = false;
					BtnDisable.Visible = true;
				}
			}
			catch
			{
				Interaction.MsgBox("Unable to set popup", MsgBoxStyle.OkOnly);
			}
		}

		private void BtnDisable_Click(object sender, EventArgs e)
		{
			// Mirror of BtnEnable_Click, writing "0" and swapping the buttons back.
			try
			{
				if (TalrivikDC.gpasscode.SetPatientFlag(TalrivikDC.FrmBlank.p, "MSFlag", "0"))
				{
					BtnEnable.Visible = true;
					BtnDisable.Visible = false;
				}
			}
			catch
			{
				Interaction.MsgBox("Unable to set popup", MsgBoxStyle.OkOnly);
			}
		}

		public override void setdateslocal()
		{
			// Loads the consultation date into the hospital picker without ticking RCHosp.
			dates = true;
			DTPickerHosp.Value = TalrivikDC.Main.DateConsult;
			dates = false;
		}

		private void RCHosp_ValueChange()
		{
			// Unticking the hospital item puts the picker back to the consultation date, under the
			// same dates guard as setdateslocal so the move does not tick RCHosp again.
			if (FormLoaded & RCHosp.Value == 0)
			{
				dates = true;
				DTPickerHosp.Value = TalrivikDC.Main.DateConsult;
				dates = false;
			}
		}

		private void DTPickerHosp_ValueChanged(object sender, EventArgs e)
		{
			if (FormLoaded)
			{
				if (dates == false)
				{
					// A user change to the picker ticks RCHosp. This raises RCHosp_ValueChange,
					// which acts only on value 0, so there is no loop.
					RCHosp.Value = 1;
				}
			}
		}
		/// <summary>
		/// These handlers all follow one pattern: after load, ticking calls GetStatus then marks
		/// the item as passed, unticking marks it "back", and other values change nothing.
		/// </summary>
		private void RCDepScreening_ValueChange()
		{
			if (FormLoaded)
			{
				if (RCDepScreening.Value == 1)
				{
					GetStatus(RCDepScreening, LblDefault);
					ChangeStatus("pass", RCDepScreening, LblDefault);
				}
				if (RCDepScreening.Value == 0)
				{
					ChangeStatus("back", RCDepScreening, LblDefault);
				}
			}
		}

		private void RCMS_ValueChange()
		{
			if (FormLoaded)
			{
				if (RCMS.Value == 1)
				{
					GetStatus(RCMS, LblDefault);
					ChangeStatus("pass", RCMS, LblDefault);
				}
				if (RCMS.Value == 0)
				{
					ChangeStatus("back", RCMS, LblDefault);
				}
			}
		}

		private void RCCarePlan_ValueChange()
		{
			if (FormLoaded)
			{
				if (RCCarePlan.Value == 1)
				{
					GetStatus(RCCarePlan, LblDefault);
					ChangeStatus("pass", RCCarePlan, LblDefault);
				}
				if (RCCarePlan.Value == 0)
				{
					ChangeStatus("back", RCCarePlan, LblDefault);
				}
			}
		}

		private void RCFollowup_ValueChange()
		{
			if (FormLoaded)
			{
				if (RCFollowup.Value == 1)
				{
					GetStatus(RCFollowup, LblDefault);
					ChangeStatus("pass", RCFollowup, LblDefault);
				}
				if (RCFollowup.Value == 0)
				{
					ChangeStatus("back", RCFollowup, LblDefault);
				}
			}
		}

		private void RCMedReview_ValueChange()
		{
			if (FormLoaded)
			{
				if (RCMedReview.Value == 1)
				{
					GetStatus(RCMedReview, LblDefault);
					ChangeStatus("pass", RCMedReview, LblDefault);
				}
				if (RCMedReview.Value == 0)
				{
					ChangeStatus("back", RCMedReview, LblDefault);
				}
			}
		}

		private void RCVisTest_ValueChange()
		{
			if (FormLoaded)
			{
				if (RCVisTest.Value == 1)
				{
					GetStatus(RCVisTest, LblDefault);
					ChangeStatus("pass", RCVisTest, LblDefault);
				}
				if (RCVisTest.Value == 0)
				{
					ChangeStatus("back", RCVisTest, LblDefault);
				}
			}
		}

		public override void BackgroundWorker1_RunWorkerCompleted(object sender, System.ComponentModel.RunWorkerCompletedEventArgs e)
		{
			// Order matters here: the history must fill GridArray3 and the date fields before
			// highlighting runs. The History window is then disposed. Tooltips go on every shared
			// RCvalue except those with code "9N4Z.", and on every shared combo.
			Show_History();
			base.SetHighlight();
			History.Dispose();

			foreach (TalrivikDC.RCvalue RC in TalrivikDC.FrmBlank.RcCollection)
			{
				if (RC.ReadCode != "9N4Z.")
				{
					base.ToolTipText(RC);
				}
			}

			foreach (TalrivikDC.RcCombo Combo in TalrivikDC.FrmBlank.ComboCollection)
				base.ToolTipText(Combo);
		}
	}
}
