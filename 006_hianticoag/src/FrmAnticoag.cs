/*
 * Builds an anticoagulation review form on top of EscroDC.FrmBlank: a tree of four sections picks
 * which single tab page is shown, and RCvalue checkboxes carry the clinical codes to record. When
 * the base class's background worker finishes, Show_History reads the patient's clinical and
 * prescribing history. It fills the full history grid, the per-item GridArray3 summary shown in
 * HistGridX and the INRHist table, and works out whether the enhanced service is currently
 * running. The checkbox handlers then mark related items Pass, Fail or Back against that summary
 * and, on clinical system 1, keep the patient's AnticoagFlag in step with the Enable/Disable
 * buttons. Whichever of cancel, OK or form closing runs first folds the combo box and text box
 * entries into the Extension text of three checkboxes, once only.
 */
using System;
using System.Runtime.CompilerServices;
using System.Diagnostics;
using System.Windows.Forms;
using System.Data;
using System.Drawing;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
namespace hi_anticoag
{
	[DesignerGenerated()]
	public class FrmAnticoag : EscroDC.FrmBlank
	{
		/// <summary>
		/// Up to 41 entries (indices 0 to 40) of date, description and comments, filled newest
		/// first by PopHist during Show_History. A row counts as free while its column 0 compares
		/// equal to an empty string.
		/// </summary>
		private string[,] INRHist = new string[41, 3];
		/// <summary>
		/// Set by Show_History when at least one enhanced-service start entry is not older than the
		/// newest completion entry. The untick paths of RCES_ValueChange and RCESOff_ValueChange
		/// read it before changing AnticoagFlag.
		/// </summary>
		private bool CurrentlyOn = false;
		/// <summary>
		/// Set by Show_History when the newest completion entry is later than the start found for
		/// the current run of start entries, which includes the case of completion entries with no
		/// start entries at all.
		/// </summary>
		private bool Exclude = false;
		private bool LocusGroup = false;
		/// <summary>
		/// True while at least one of the thirteen diagnosis checkboxes is ticked, so
		/// RCDVT_ValueChange grades RCDiagnosis Pass only on the first tick and not on every
		/// further one.
		/// </summary>
		private bool DiagnosisGroup = false;
		/// <summary>
		/// True once RCINR has been graded Pass, so later ValueChange events while it stays ticked
		/// do not regrade it; reset when RCINR is unticked.
		/// </summary>
		private bool INRGroup = false;
		/// <summary>
		/// Guards the extension folding in the cancel, OK and closing overrides so it runs at most
		/// once; without it a toolbar click followed by FormClosing would prefix the same text
		/// twice.
		/// </summary>
		private bool saved = false;
		
		/// <summary>
		/// Keeps the early sentinel date, the same one Show_History uses for missing dates, until
		/// Show_History finds a value in GridArray3 row 2, column 1 and converts it.
		/// </summary>
		private DateTime Started = new DateTime(1801, 01, 01);
		
		/// <summary>
		/// Shown at the end of FrmAnticoag_Load and disposed in
		/// BackgroundWorker1_RunWorkerCompleted, so it stays up from load until the background work
		/// has finished.
		/// </summary>
		private EscroDC.History History = new EscroDC.History();
		
		private System.ComponentModel.IContainer components;
		
		/// <summary>
		/// Initialised with the reference held in FrmNPT.HistArray, so both forms share one list
		/// object; BtnINR_Click adds an entry to it and clears it again.
		/// </summary>
		public static System.Collections.ArrayList HistArray = FrmNPT.HistArray;
		
		[AccessedThroughProperty("HistGridX")]
		private DataGridView _HistGridX;
		
		/// <summary>
		/// Like the other event-wired properties in this class, the setter unhooks the handler from
		/// the old grid before hooking the new one. Assigning the grid in InitializeComponent is
		/// therefore what subscribes HistGridx_CellContentClick, and replacing the grid never
		/// leaves the old one wired.
		/// </summary>
		internal DataGridView HistGridX
		{
			get
			{
				return _HistGridX;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				DataGridViewCellEventHandler CellContentClickDelegate = HistGridx_CellContentClick;
				if (_HistGridX != null)
				{
					_HistGridX.CellContentClick -= CellContentClickDelegate;
				}
				_HistGridX = value;
				if (_HistGridX != null)
				{
					_HistGridX.CellContentClick += CellContentClickDelegate;
				}
			}
		}
		
		[AccessedThroughProperty("Label21")]
		private Label _Label21;
		
		internal Label Label21
		{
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
		
		[AccessedThroughProperty("image")]
		private DataGridViewImageColumn _image;
		
		internal DataGridViewImageColumn image
		{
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
		
		[AccessedThroughProperty("two")]
		private DataGridViewTextBoxColumn _two;
		
		internal DataGridViewTextBoxColumn two
		{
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
		
		[AccessedThroughProperty("three")]
		private DataGridViewTextBoxColumn _three;
		
		internal DataGridViewTextBoxColumn three
		{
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
		
		[AccessedThroughProperty("four")]
		private DataGridViewTextBoxColumn _four;
		
		internal DataGridViewTextBoxColumn four
		{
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
		
		[AccessedThroughProperty("GroupBox1")]
		private GroupBox _GroupBox1;
		
		internal GroupBox GroupBox1
		{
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
		
		[AccessedThroughProperty("RCES")]
		private EscroDC.RCvalue _RCES;
		
		/// <summary>
		/// Assigning RCES wires its ValueChange to RCES_ValueChange, which grades the related
		/// treatment items against the summary rows.
		/// </summary>
		internal EscroDC.RCvalue RCES
		{
			get
			{
				return _RCES;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EscroDC.RCvalue.ValueChangeEventHandler ValueChangeEventHandler = RCES_ValueChange;
				if (_RCES != null)
				{
					_RCES.ValueChange -= ValueChangeEventHandler;
				}
				_RCES = value;
				if (_RCES != null)
				{
					_RCES.ValueChange += ValueChangeEventHandler;
				}
			}
		}
		
		[AccessedThroughProperty("GroupBox2")]
		private GroupBox _GroupBox2;
		
		internal GroupBox GroupBox2
		{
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
		
		[AccessedThroughProperty("RCStarted")]
		private EscroDC.RCvalue _RCStarted;
		
		internal EscroDC.RCvalue RCStarted
		{
			get
			{
				return _RCStarted;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EscroDC.RCvalue.ValueChangeEventHandler ValueChangeEventHandler = RCStarted_ValueChange;
				if (_RCStarted != null)
				{
					_RCStarted.ValueChange -= ValueChangeEventHandler;
				}
				_RCStarted = value;
				if (_RCStarted != null)
				{
					_RCStarted.ValueChange += ValueChangeEventHandler;
				}
			}
		}
		
		[AccessedThroughProperty("LblLocus")]
		private Label _LblLocus;
		
		internal Label LblLocus
		{
			get
			{
				return _LblLocus;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LblLocus = value;
			}
		}
		
		[AccessedThroughProperty("RCINR")]
		private EscroDC.RCvalue _RCINR;
		
		internal EscroDC.RCvalue RCINR
		{
			get
			{
				return _RCINR;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EscroDC.RCvalue.ValueChangeEventHandler ValueChangeEventHandler = RCINR_ValueChange;
				if (_RCINR != null)
				{
					_RCINR.ValueChange -= ValueChangeEventHandler;
				}
				_RCINR = value;
				if (_RCINR != null)
				{
					_RCINR.ValueChange += ValueChangeEventHandler;
				}
			}
		}
		
		[AccessedThroughProperty("RCSharedCare")]
		private EscroDC.RCvalue _RCSharedCare;
		
		internal EscroDC.RCvalue RCSharedCare
		{
			get
			{
				return _RCSharedCare;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCSharedCare = value;
			}
		}
		
		[AccessedThroughProperty("RCPrimaryCare")]
		private EscroDC.RCvalue _RCPrimaryCare;
		
		internal EscroDC.RCvalue RCPrimaryCare
		{
			get
			{
				return _RCPrimaryCare;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCPrimaryCare = value;
			}
		}
		
		[AccessedThroughProperty("RCRecord")]
		private EscroDC.RCvalue _RCRecord;
		
		internal EscroDC.RCvalue RCRecord
		{
			get
			{
				return _RCRecord;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EscroDC.RCvalue.ValueChangeEventHandler ValueChangeEventHandler = RCRecord_ValueChange;
				if (_RCRecord != null)
				{
					_RCRecord.ValueChange -= ValueChangeEventHandler;
				}
				_RCRecord = value;
				if (_RCRecord != null)
				{
					_RCRecord.ValueChange += ValueChangeEventHandler;
				}
			}
		}
		
		/// <summary>
		/// Picking a value here ticks RCINR through CmboINRFrom_SelectedIndexChanged; CmboINRTo has
		/// no handler of its own.
		/// </summary>
		[AccessedThroughProperty("CmboINRFrom")]
		private ComboBox _CmboINRFrom;
		
		internal ComboBox CmboINRFrom
		{
			get
			{
				return _CmboINRFrom;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler SelectedIndexChangedEventHandler = CmboINRFrom_SelectedIndexChanged;
				if (_CmboINRFrom != null)
				{
					_CmboINRFrom.SelectedIndexChanged -= SelectedIndexChangedEventHandler;
				}
				_CmboINRFrom = value;
				if (_CmboINRFrom != null)
				{
					_CmboINRFrom.SelectedIndexChanged += SelectedIndexChangedEventHandler;
				}
			}
		}
		
		[AccessedThroughProperty("Label2")]
		private Label _Label2;
		
		internal Label Label2
		{
			get
			{
				return _Label2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label2 = value;
			}
		}
		
		[AccessedThroughProperty("CmboDuration")]
		private ComboBox _CmboDuration;
		
		internal ComboBox CmboDuration
		{
			get
			{
				return _CmboDuration;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_CmboDuration = value;
			}
		}
		
		[AccessedThroughProperty("CmboINRTo")]
		private ComboBox _CmboINRTo;
		
		internal ComboBox CmboINRTo
		{
			get
			{
				return _CmboINRTo;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_CmboINRTo = value;
			}
		}
		
		[AccessedThroughProperty("RCDuration")]
		private EscroDC.RCvalue _RCDuration;
		
		internal EscroDC.RCvalue RCDuration
		{
			get
			{
				return _RCDuration;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EscroDC.RCvalue.ValueChangeEventHandler ValueChangeEventHandler = RCDuration_ValueChange;
				if (_RCDuration != null)
				{
					_RCDuration.ValueChange -= ValueChangeEventHandler;
				}
				_RCDuration = value;
				if (_RCDuration != null)
				{
					_RCDuration.ValueChange += ValueChangeEventHandler;
				}
			}
		}
		
		[AccessedThroughProperty("GroupBox3")]
		private GroupBox _GroupBox3;
		
		internal GroupBox GroupBox3
		{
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
		
		[AccessedThroughProperty("RCCardioversion")]
		private EscroDC.RCvalue _RCCardioversion;
		
		/// <summary>
		/// This checkbox and the twelve other diagnosis checkboxes, RCReplacement through
		/// RCRecurrentDVT, all hook the single RCDVT_ValueChange handler, which reads all thirteen
		/// values together.
		/// </summary>
		internal EscroDC.RCvalue RCCardioversion
		{
			get
			{
				return _RCCardioversion;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EscroDC.RCvalue.ValueChangeEventHandler ValueChangeEventHandler = RCDVT_ValueChange;
				if (_RCCardioversion != null)
				{
					_RCCardioversion.ValueChange -= ValueChangeEventHandler;
				}
				_RCCardioversion = value;
				if (_RCCardioversion != null)
				{
					_RCCardioversion.ValueChange += ValueChangeEventHandler;
				}
			}
		}
		
		[AccessedThroughProperty("RCReplacement")]
		private EscroDC.RCvalue _RCReplacement;
		
		internal EscroDC.RCvalue RCReplacement
		{
			get
			{
				return _RCReplacement;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EscroDC.RCvalue.ValueChangeEventHandler ValueChangeEventHandler = RCDVT_ValueChange;
				if (_RCReplacement != null)
				{
					_RCReplacement.ValueChange -= ValueChangeEventHandler;
				}
				_RCReplacement = value;
				if (_RCReplacement != null)
				{
					_RCReplacement.ValueChange += ValueChangeEventHandler;
				}
			}
		}
		
		[AccessedThroughProperty("RCValvular")]
		private EscroDC.RCvalue _RCValvular;
		
		internal EscroDC.RCvalue RCValvular
		{
			get
			{
				return _RCValvular;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EscroDC.RCvalue.ValueChangeEventHandler ValueChangeEventHandler = RCDVT_ValueChange;
				if (_RCValvular != null)
				{
					_RCValvular.ValueChange -= ValueChangeEventHandler;
				}
				_RCValvular = value;
				if (_RCValvular != null)
				{
					_RCValvular.ValueChange += ValueChangeEventHandler;
				}
			}
		}
		
		[AccessedThroughProperty("RCCardiomyopathy")]
		private EscroDC.RCvalue _RCCardiomyopathy;
		
		internal EscroDC.RCvalue RCCardiomyopathy
		{
			get
			{
				return _RCCardiomyopathy;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EscroDC.RCvalue.ValueChangeEventHandler ValueChangeEventHandler = RCDVT_ValueChange;
				if (_RCCardiomyopathy != null)
				{
					_RCCardiomyopathy.ValueChange -= ValueChangeEventHandler;
				}
				_RCCardiomyopathy = value;
				if (_RCCardiomyopathy != null)
				{
					_RCCardiomyopathy.ValueChange += ValueChangeEventHandler;
				}
			}
		}
		
		[AccessedThroughProperty("RCAFib")]
		private EscroDC.RCvalue _RCAFib;
		
		internal EscroDC.RCvalue RCAFib
		{
			get
			{
				return _RCAFib;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EscroDC.RCvalue.ValueChangeEventHandler ValueChangeEventHandler = RCDVT_ValueChange;
				if (_RCAFib != null)
				{
					_RCAFib.ValueChange -= ValueChangeEventHandler;
				}
				_RCAFib = value;
				if (_RCAFib != null)
				{
					_RCAFib.ValueChange += ValueChangeEventHandler;
				}
			}
		}
		
		[AccessedThroughProperty("RCAntiphos")]
		private EscroDC.RCvalue _RCAntiphos;
		
		internal EscroDC.RCvalue RCAntiphos
		{
			get
			{
				return _RCAntiphos;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EscroDC.RCvalue.ValueChangeEventHandler ValueChangeEventHandler = RCDVT_ValueChange;
				if (_RCAntiphos != null)
				{
					_RCAntiphos.ValueChange -= ValueChangeEventHandler;
				}
				_RCAntiphos = value;
				if (_RCAntiphos != null)
				{
					_RCAntiphos.ValueChange += ValueChangeEventHandler;
				}
			}
		}
		
		[AccessedThroughProperty("RCOther")]
		private EscroDC.RCvalue _RCOther;
		
		internal EscroDC.RCvalue RCOther
		{
			get
			{
				return _RCOther;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EscroDC.RCvalue.ValueChangeEventHandler ValueChangeEventHandler = RCDVT_ValueChange;
				if (_RCOther != null)
				{
					_RCOther.ValueChange -= ValueChangeEventHandler;
				}
				_RCOther = value;
				if (_RCOther != null)
				{
					_RCOther.ValueChange += ValueChangeEventHandler;
				}
			}
		}
		
		[AccessedThroughProperty("RCMural")]
		private EscroDC.RCvalue _RCMural;
		
		internal EscroDC.RCvalue RCMural
		{
			get
			{
				return _RCMural;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EscroDC.RCvalue.ValueChangeEventHandler ValueChangeEventHandler = RCDVT_ValueChange;
				if (_RCMural != null)
				{
					_RCMural.ValueChange -= ValueChangeEventHandler;
				}
				_RCMural = value;
				if (_RCMural != null)
				{
					_RCMural.ValueChange += ValueChangeEventHandler;
				}
			}
		}
		
		[AccessedThroughProperty("RCEmbolus")]
		private EscroDC.RCvalue _RCEmbolus;
		
		internal EscroDC.RCvalue RCEmbolus
		{
			get
			{
				return _RCEmbolus;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EscroDC.RCvalue.ValueChangeEventHandler ValueChangeEventHandler = RCDVT_ValueChange;
				if (_RCEmbolus != null)
				{
					_RCEmbolus.ValueChange -= ValueChangeEventHandler;
				}
				_RCEmbolus = value;
				if (_RCEmbolus != null)
				{
					_RCEmbolus.ValueChange += ValueChangeEventHandler;
				}
			}
		}
		
		[AccessedThroughProperty("RCEmbolism")]
		private EscroDC.RCvalue _RCEmbolism;
		
		internal EscroDC.RCvalue RCEmbolism
		{
			get
			{
				return _RCEmbolism;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EscroDC.RCvalue.ValueChangeEventHandler ValueChangeEventHandler = RCDVT_ValueChange;
				if (_RCEmbolism != null)
				{
					_RCEmbolism.ValueChange -= ValueChangeEventHandler;
				}
				_RCEmbolism = value;
				if (_RCEmbolism != null)
				{
					_RCEmbolism.ValueChange += ValueChangeEventHandler;
				}
			}
		}
		
		[AccessedThroughProperty("RCDefect")]
		private EscroDC.RCvalue _RCDefect;
		
		internal EscroDC.RCvalue RCDefect
		{
			get
			{
				return _RCDefect;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EscroDC.RCvalue.ValueChangeEventHandler ValueChangeEventHandler = RCDVT_ValueChange;
				if (_RCDefect != null)
				{
					_RCDefect.ValueChange -= ValueChangeEventHandler;
				}
				_RCDefect = value;
				if (_RCDefect != null)
				{
					_RCDefect.ValueChange += ValueChangeEventHandler;
				}
			}
		}
		
		[AccessedThroughProperty("RCDVT")]
		private EscroDC.RCvalue _RCDVT;
		
		internal EscroDC.RCvalue RCDVT
		{
			get
			{
				return _RCDVT;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EscroDC.RCvalue.ValueChangeEventHandler ValueChangeEventHandler = RCDVT_ValueChange;
				if (_RCDVT != null)
				{
					_RCDVT.ValueChange -= ValueChangeEventHandler;
				}
				_RCDVT = value;
				if (_RCDVT != null)
				{
					_RCDVT.ValueChange += ValueChangeEventHandler;
				}
			}
		}
		
		[AccessedThroughProperty("RCRecurrentDVT")]
		private EscroDC.RCvalue _RCRecurrentDVT;
		
		internal EscroDC.RCvalue RCRecurrentDVT
		{
			get
			{
				return _RCRecurrentDVT;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EscroDC.RCvalue.ValueChangeEventHandler ValueChangeEventHandler = RCDVT_ValueChange;
				if (_RCRecurrentDVT != null)
				{
					_RCRecurrentDVT.ValueChange -= ValueChangeEventHandler;
				}
				_RCRecurrentDVT = value;
				if (_RCRecurrentDVT != null)
				{
					_RCRecurrentDVT.ValueChange += ValueChangeEventHandler;
				}
			}
		}
		
		[AccessedThroughProperty("Histgrid")]
		private DataGridView _Histgrid;
		
		internal DataGridView Histgrid
		{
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
		
		[AccessedThroughProperty("StartDate")]
		private DataGridViewTextBoxColumn _StartDate;
		
		internal DataGridViewTextBoxColumn StartDate
		{
			get
			{
				return _StartDate;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_StartDate = value;
			}
		}
		
		[AccessedThroughProperty("Description")]
		private DataGridViewTextBoxColumn _Description;
		
		internal DataGridViewTextBoxColumn Description
		{
			get
			{
				return _Description;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Description = value;
			}
		}
		
		[AccessedThroughProperty("Comments")]
		private DataGridViewTextBoxColumn _Comments;
		
		internal DataGridViewTextBoxColumn Comments
		{
			get
			{
				return _Comments;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Comments = value;
			}
		}
		
		[AccessedThroughProperty("Label8")]
		private Label _Label8;
		
		internal Label Label8
		{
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
		
		[AccessedThroughProperty("TabPage4")]
		private TabPage _TabPage4;
		/// <summary>
		/// Overrides the base tree property only so that NodeMouseClick is moved to
		/// TreeView1_NodeMouseClick whenever the control is assigned.
		/// </summary>
		public override TreeView TreeView1
		{
			get
			{
				return base.TreeView1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				TreeNodeMouseClickEventHandler TreeView1NodeMouseClickEventHandler = TreeView1_NodeMouseClick;
				if (base.TreeView1 != null)
				{
					base.TreeView1.NodeMouseClick -= TreeView1NodeMouseClickEventHandler;
				}
				base.TreeView1 = value;
				if (base.TreeView1 != null)
				{
					base.TreeView1.NodeMouseClick += TreeView1NodeMouseClickEventHandler;
				}
			}
		}
		
		/// <summary>
		/// BtnEnable and BtnDisable are the base class's buttons; these overrides attach
		/// BtnEnable_Click and BtnDisable_Click, which set AnticoagFlag to 1 and 0.
		/// </summary>
		public override Button BtnEnable
		{
			get
			{
				return base.BtnEnable;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler BtnEnableClickEventHandler = BtnEnable_Click;
				if (base.BtnEnable != null)
				{
					base.BtnEnable.Click -= BtnEnableClickEventHandler;
				}
				base.BtnEnable = value;
				if (base.BtnEnable != null)
				{
					base.BtnEnable.Click += BtnEnableClickEventHandler;
				}
			}
		}
		
		public override Button BtnDisable
		{
			get
			{
				return base.BtnDisable;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler BtnDisableClickEventHandler = BtnDisable_Click;
				if (base.BtnDisable != null)
				{
					base.BtnDisable.Click -= BtnDisableClickEventHandler;
				}
				base.BtnDisable = value;
				if (base.BtnDisable != null)
				{
					base.BtnDisable.Click += BtnDisableClickEventHandler;
				}
			}
		}
		
		internal TabPage TabPage4
		{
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
		
		[AccessedThroughProperty("Label3")]
		private Label _Label3;
		
		internal Label Label3
		{
			get
			{
				return _Label3;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label3 = value;
			}
		}
		
		[AccessedThroughProperty("GroupBox8")]
		private GroupBox _GroupBox8;
		
		internal GroupBox GroupBox8
		{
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
		
		[AccessedThroughProperty("RCESOff")]
		private EscroDC.RCvalue _RCESOff;
		
		internal EscroDC.RCvalue RCESOff
		{
			get
			{
				return _RCESOff;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EscroDC.RCvalue.ValueChangeEventHandler ValueChangeEventHandler = RCESOff_ValueChange;
				if (_RCESOff != null)
				{
					_RCESOff.ValueChange -= ValueChangeEventHandler;
				}
				_RCESOff = value;
				if (_RCESOff != null)
				{
					_RCESOff.ValueChange += ValueChangeEventHandler;
				}
			}
		}
		
		[AccessedThroughProperty("RCStopped")]
		private EscroDC.RCvalue _RCStopped;
		
		internal EscroDC.RCvalue RCStopped
		{
			get
			{
				return _RCStopped;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EscroDC.RCvalue.ValueChangeEventHandler ValueChangeEventHandler = RCStopped_ValueChange;
				if (_RCStopped != null)
				{
					_RCStopped.ValueChange -= ValueChangeEventHandler;
				}
				_RCStopped = value;
				if (_RCStopped != null)
				{
					_RCStopped.ValueChange += ValueChangeEventHandler;
				}
			}
		}
		
		[AccessedThroughProperty("GroupBox7")]
		private GroupBox _GroupBox7;
		
		internal GroupBox GroupBox7
		{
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
		
		[AccessedThroughProperty("RCCompliance")]
		private EscroDC.RCvalue _RCCompliance;
		
		internal EscroDC.RCvalue RCCompliance
		{
			get
			{
				return _RCCompliance;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCCompliance = value;
			}
		}
		
		[AccessedThroughProperty("RCSideEffects")]
		private EscroDC.RCvalue _RCSideEffects;
		
		internal EscroDC.RCvalue RCSideEffects
		{
			get
			{
				return _RCSideEffects;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCSideEffects = value;
			}
		}
		
		[AccessedThroughProperty("RCAdverse")]
		private EscroDC.RCvalue _RCAdverse;
		
		internal EscroDC.RCvalue RCAdverse
		{
			get
			{
				return _RCAdverse;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCAdverse = value;
			}
		}
		
		[AccessedThroughProperty("RCHaemorrhage")]
		private EscroDC.RCvalue _RCHaemorrhage;
		
		internal EscroDC.RCvalue RCHaemorrhage
		{
			get
			{
				return _RCHaemorrhage;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCHaemorrhage = value;
			}
		}
		
		[AccessedThroughProperty("GroupBox5")]
		private GroupBox _GroupBox5;
		
		internal GroupBox GroupBox5
		{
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
		
		[AccessedThroughProperty("RCVisit")]
		private EscroDC.RCvalue _RCVisit;
		
		internal EscroDC.RCvalue RCVisit
		{
			get
			{
				return _RCVisit;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCVisit = value;
			}
		}
		
		[AccessedThroughProperty("GroupBox4")]
		private GroupBox _GroupBox4;
		
		internal GroupBox GroupBox4
		{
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
		
		[AccessedThroughProperty("Label4")]
		private Label _Label4;
		
		internal Label Label4
		{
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
		
		[AccessedThroughProperty("RCINRReq")]
		private EscroDC.RCvalue _RCINRReq;
		
		/// <summary>
		/// Unticking RCINRReq clears its text box through RCINRReq_ValueChange; the text typed
		/// there becomes the dose prefix of its Extension when the form is saved or closed.
		/// </summary>
		internal EscroDC.RCvalue RCINRReq
		{
			get
			{
				return _RCINRReq;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EscroDC.RCvalue.ValueChangeEventHandler ValueChangeEventHandler = RCINRReq_ValueChange;
				if (_RCINRReq != null)
				{
					_RCINRReq.ValueChange -= ValueChangeEventHandler;
				}
				_RCINRReq = value;
				if (_RCINRReq != null)
				{
					_RCINRReq.ValueChange += ValueChangeEventHandler;
				}
			}
		}
		
		[AccessedThroughProperty("RCResult")]
		private EscroDC.RCvalue _RCResult;
		
		internal EscroDC.RCvalue RCResult
		{
			get
			{
				return _RCResult;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCResult = value;
			}
		}
		
		[AccessedThroughProperty("BtnINR")]
		private Button _BtnINR;
		
		internal Button BtnINR
		{
			get
			{
				return _BtnINR;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler ClickEventHandler = BtnINR_Click;
				if (_BtnINR != null)
				{
					_BtnINR.Click -= ClickEventHandler;
				}
				_BtnINR = value;
				if (_BtnINR != null)
				{
					_BtnINR.Click += ClickEventHandler;
				}
			}
		}
		
		[AccessedThroughProperty("LblDiagnosis")]
		private Label _LblDiagnosis;
		
		internal Label LblDiagnosis
		{
			get
			{
				return _LblDiagnosis;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_LblDiagnosis = value;
			}
		}
		
		[AccessedThroughProperty("RCDiagnosis")]
		private EscroDC.RCvalue _RCDiagnosis;
		
		/// <summary>
		/// Hidden in the designer and carrying code 9N4Z., this control stands for the diagnosis
		/// group as a whole. RCES_ValueChange reads its Value, and both RCES_ValueChange and
		/// RCDVT_ValueChange change its status.
		/// </summary>
		internal EscroDC.RCvalue RCDiagnosis
		{
			get
			{
				return _RCDiagnosis;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCDiagnosis = value;
			}
		}
		
		[AccessedThroughProperty("RCLocus")]
		private EscroDC.RCvalue _RCLocus;
		
		internal EscroDC.RCvalue RCLocus
		{
			get
			{
				return _RCLocus;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCLocus = value;
			}
		}
		
		[AccessedThroughProperty("RCvalue1")]
		private EscroDC.RCvalue _RCvalue1;
		
		internal EscroDC.RCvalue RCvalue1
		{
			get
			{
				return _RCvalue1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCvalue1 = value;
			}
		}

		[AccessedThroughProperty("RCINRResult")]
		private EscroDC.RCvalue _RCINRResult;
		
		internal EscroDC.RCvalue RCINRResult
		{
			get
			{
				return _RCINRResult;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCINRResult = value;
			}
		}

		[AccessedThroughProperty("GroupBox9")]
		private GroupBox _GroupBox9;
		
		internal GroupBox GroupBox9
		{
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
		
		[AccessedThroughProperty("LblWarfarinInfo")]
		private LinkLabel _LblWarfarinInfo;
		
		internal LinkLabel LblWarfarinInfo
		{
			get
			{
				return _LblWarfarinInfo;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				LinkLabelLinkClickedEventHandler LinkClickedEventHandler = this.LblWarfarinInfo_LinkClicked;
				if (_LblWarfarinInfo != null)
				{
					_LblWarfarinInfo.LinkClicked -= LinkClickedEventHandler;
				}
				_LblWarfarinInfo = value;
				if (_LblWarfarinInfo != null)
				{
					_LblWarfarinInfo.LinkClicked += LinkClickedEventHandler;
				}
			}
		}
		
		[AccessedThroughProperty("RCRecordUpdated")]
		private EscroDC.RCvalue _RCRecordUpdated;
		
		internal EscroDC.RCvalue RCRecordUpdated
		{
			get
			{
				return _RCRecordUpdated;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCRecordUpdated = value;
			}
		}
		
		[AccessedThroughProperty("RCAdviceDose")]
		private EscroDC.RCvalue _RCAdviceDose;
		
		internal EscroDC.RCvalue RCAdviceDose
		{
			get
			{
				return _RCAdviceDose;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_RCAdviceDose = value;
			}
		}
		
		/// <summary>
		/// Runs on Load, before the history is read. It builds the section tree, shows only the
		/// Summary tab, sets the version label, sets the button state from the patient flag, labels
		/// the summary rows and shows History.
		/// </summary>
		private void FrmAnticoag_Load(object sender, EventArgs e)
		{
			// When the shared abort flag is already set, the form closes at once and none of the
			// setup below runs.
			if (EscroDC.Main.AbortFlag)
			{
				this.Close();
				return;
			}
			Text = "(Anticoagulation) " + EscroDC.Main.PatientName;
			// With the tree's default backslash separator, these nodes give FullPath values such
			// as Summary\Enhanced Service. TreeView1_NodeMouseClick switches on exactly these
			// strings, so renaming a node means changing its case there too.
			TreeView1.Nodes.Add("Root", "Summary");
			TreeView1.Nodes.Find("Root", true)[0].Nodes.Add("ES", "Enhanced Service");
			TreeView1.Nodes.Find("Root", true)[0].Nodes.Add("Treatment", "Treatment Monitoring/Stopped");
			TreeView1.Nodes.Find("Root", true)[0].Nodes.Add("History", "History");
			TreeView1.ExpandAll();
			// Clinical systems 1 and 2 pick different version strings; for any other value the
			// label keeps whatever the base class set.
			if (EscroDC.Main.ClinicalSystem == 1)
			{
				LblVersion.Text = "Version " + HiGVersion;
			}
			if (EscroDC.Main.ClinicalSystem == 2)
			{
				LblVersion.Text = "Version " + HiVVersion;
			}
			// The tab control holds one page at a time; every navigation path in this class clears
			// the pages and adds only the chosen one.
			TabControl1.TabPages.Clear();
			TabControl1.Controls.Add(TabPage1);
			RTFnotes.Rtf = hi_anticoag.My.Resources.Resources.StrRtfSummary;
			// AnticoagFlag is read only on clinical system 1. A value of 1 shows Disable, while a
			// value of 0 or an empty flag shows Enable.
			if (EscroDC.Main.ClinicalSystem == 1)
			{
				if (Conversions.ToDouble(EscroDC.gpasscode.GetPatientFlag(p, "AnticoagFlag")) == 1)
				{
					BtnEnable.Visible = false;
					BtnDisable.Visible = true;
				}
				if (Conversions.ToDouble(EscroDC.gpasscode.GetPatientFlag(p, "AnticoagFlag")) == 0 | Strings.Len(EscroDC.gpasscode.GetPatientFlag(p, "AnticoagFlag")) == 0)
				{
					BtnEnable.Visible = true;
					BtnDisable.Visible = false;
				}
			}
			// Row 0 is the header. Rows 1 to 10 are labelled here, and Show_History fills column 1
			// (date) and column 2 (comments). HistGridX shows rows 0 to 10, and the indices checked
			// in RCES_ValueChange refer to these rows.
			GridArray3[0, 0] = "Data";
			GridArray3[0, 1] = "Date";
			GridArray3[0, 2] = "Comments";
			GridArray3[1, 0] = "Anticoag - enhanced service";
			GridArray3[2, 0] = "Warfarin therapy started";
			GridArray3[3, 0] = "Prescription";
			GridArray3[4, 0] = "Duration";
			GridArray3[5, 0] = "Diagnosis";
			GridArray3[6, 0] = "Target INR";
			GridArray3[7, 0] = "Anticoag therapy discussed";
			GridArray3[8, 0] = "Locus of care";
			GridArray3[9, 0] = "Warfarin therapy stopped";
			GridArray3[10, 0] = "Anticoag - enhanced service complete";
			History.Show();
		}
		
		
		/// <summary>
		/// Maps the clicked node's full path to one tab page and one RTF help text. The History
		/// page blanks the help text, and any path not listed leaves the view unchanged.
		/// </summary>
		private void TreeView1_NodeMouseClick(object sender, TreeNodeMouseClickEventArgs e)
		{
			Process Process = new Process();
			ProcessStartInfo ProcessStartInfo = new ProcessStartInfo(GetDefaultBrowser());
			ProcessStartInfo.WindowStyle = ProcessWindowStyle.Normal;
			
			string NodeText = e.Node.FullPath;
			switch (NodeText)
			{
				case "Summary":
					TabControl1.TabPages.Clear();
					TabControl1.Controls.Add(TabPage1);
					RTFnotes.Rtf = hi_anticoag.My.Resources.Resources.StrRtfSummary;
					break;
				case "Summary\\Enhanced Service":
					TabControl1.TabPages.Clear();
					TabControl1.Controls.Add(TabPage2);
					RTFnotes.Rtf = hi_anticoag.My.Resources.Resources.StrRtfES;
					break;
				case "Summary\\Treatment Monitoring/Stopped":
					TabControl1.TabPages.Clear();
					TabControl1.Controls.Add(TabPage4);
					RTFnotes.Rtf = hi_anticoag.My.Resources.Resources.StrRtfMonitoring;
					break;
				case "Summary\\History":
					TabControl1.TabPages.Clear();
					TabControl1.Controls.Add(TabPage3);
					RTFnotes.Rtf = "";
					break;
			}
		}
		
		
		/// <summary>
		/// Sends a click on a summary row to the tab where that item is entered. Rows 0 (the
		/// header) and 3 (Prescription) go to the summary page, rows 1, 2 and 4 to 8 go to the
		/// enhanced service page, and rows 9 and 10 go to the monitoring page. The row numbers
		/// follow the GridArray3 labels set in FrmAnticoag_Load, so reordering those labels means
		/// changing this switch too.
		/// </summary>
		private void HistGridx_CellContentClick(object sender, DataGridViewCellEventArgs e)
		{
			int RowIndex = e.RowIndex;
			
			switch (RowIndex)
			{
				case 0:
					TabControl1.TabPages.Clear();
					TabControl1.Controls.Add(TabPage1);
					RTFnotes.Rtf = hi_anticoag.My.Resources.Resources.StrRtfSummary;
					break;
				case 1:
					TabControl1.TabPages.Clear();
					TabControl1.Controls.Add(TabPage2);
					RTFnotes.Rtf = hi_anticoag.My.Resources.Resources.StrRtfES;
					break;
				case 2:
					TabControl1.TabPages.Clear();
					TabControl1.Controls.Add(TabPage2);
					RTFnotes.Rtf = hi_anticoag.My.Resources.Resources.StrRtfES;
					break;
				case 3:
					TabControl1.TabPages.Clear();
					TabControl1.Controls.Add(TabPage1);
					RTFnotes.Rtf = hi_anticoag.My.Resources.Resources.StrRtfSummary;
					break;
				case 4:
					TabControl1.TabPages.Clear();
					TabControl1.Controls.Add(TabPage2);
					RTFnotes.Rtf = hi_anticoag.My.Resources.Resources.StrRtfES;
					break;
				case 5:
					//"Diagnosis"
					TabControl1.TabPages.Clear();
					TabControl1.Controls.Add(TabPage2);
					RTFnotes.Rtf = hi_anticoag.My.Resources.Resources.StrRtfES;
					break;
				case 6:
					//"Target INR"
					TabControl1.TabPages.Clear();
					TabControl1.Controls.Add(TabPage2);
					RTFnotes.Rtf = hi_anticoag.My.Resources.Resources.StrRtfES;
					break;
				case 7:
					//"Anticoag therapy discussed"
					TabControl1.TabPages.Clear();
					TabControl1.Controls.Add(TabPage2);
					RTFnotes.Rtf = hi_anticoag.My.Resources.Resources.StrRtfES;
					break;
				case 8:
					//"Locus of care"
					TabControl1.TabPages.Clear();
					TabControl1.Controls.Add(TabPage2);
					RTFnotes.Rtf = hi_anticoag.My.Resources.Resources.StrRtfES;
					break;
				case 9:
					//"Warfarin therapy stopped"
					TabControl1.TabPages.Clear();
					TabControl1.Controls.Add(TabPage4);
					RTFnotes.Rtf = hi_anticoag.My.Resources.Resources.StrRtfMonitoring;
					break;
				case 10:
					//"Anticoag - enhanced service complete"
					TabControl1.TabPages.Clear();
					TabControl1.Controls.Add(TabPage4);
					RTFnotes.Rtf = hi_anticoag.My.Resources.Resources.StrRtfMonitoring;
					break;
			}
		}
		
		/// <summary>
		/// Called from BackgroundWorker1_RunWorkerCompleted. It walks the coded history once,
		/// newest first, to fill Histgrid, INRHist and the GridArray3 summary. It then takes the
		/// newest prescription under chapter 020802, derives CurrentlyOn and Exclude from the
		/// enhanced-service start and completion codes, and finally copies GridArray3 rows 0 to 10
		/// into HistGridX.
		/// </summary>
		private void Show_History()
		{
			DataRow[] row;
			// A code handled in the switch below or passed to PopArray3 is only ever seen if it is
			// also in this list. Sorting by startdate descending makes every later step see
			// entries newest first.
			row = EscroDC.Main.ClinicalHistory.Select("readcode in('9k23.','8CAu.','67P3.','42QE.','9k2..','66Q6.','66QZ.','66Q7.','936..','66P7.','66P8.','G801D','7L1H1','79142','N006.','G5730','G55z.','G54z5','G82z.','G401.','D30z.','G30A.','8BG7.','4130.','41C..','8HLT.','G8y0.','66Q3.','TJ421','8B39.','66Q5.','9k20.')", "startdate desc");
			EscroDC.ReadCodeEvent myRcEvent = new EscroDC.ReadCodeEvent();
			short indexer = 0;
			int indexer2 = 0;
			object inrHistory;
			// Every row is loaded into the one reused myRcEvent, so each field is reset to a
			// default first; without the reset, a null column would keep the previous row's value.
			for (Int16 i = 0; i <= row.GetUpperBound(0); i++)
			{
				myRcEvent.StartDate = new DateTime(1801, 01, 01);
				myRcEvent.DateRecorded = new DateTime(1801, 01, 01);
				myRcEvent.ReadCode = "";
				myRcEvent.ReadCodeDescription = "";
				myRcEvent.ReadCodeMeaningExtension = "";
				if (!Information.IsDBNull(row[i]["StartDate"]))
				{
					myRcEvent.StartDate = Convert.ToDateTime(row[i]["StartDate"]);
				}
				if (!Information.IsDBNull(row[i]["DateRecorded"]))
				{
					myRcEvent.DateRecorded = Convert.ToDateTime(row[i]["DateRecorded"]);
				}
				if (!Information.IsDBNull(row[i]["ReadCode"]))
				{
					myRcEvent.ReadCode = Convert.ToString(row[i]["ReadCode"]);
				}
				if (!Information.IsDBNull(row[i]["ReadCodeDescription"]))
				{
					myRcEvent.ReadCodeDescription = Convert.ToString(row[i]["ReadCodeDescription"]);
				}
				if (!Information.IsDBNull(row[i]["ReadCodeMeaningExtension"]))
				{
					myRcEvent.ReadCodeMeaningExtension = Convert.ToString(row[i]["ReadCodeMeaningExtension"]);
				}
				// A start date before 1901, which includes the 1801 default left by a null
				// StartDate, is replaced by DateRecorded. For example, a null StartDate with a
				// DateRecorded of D ends with StartDate D.
				if (DateTime.Compare(myRcEvent.StartDate, new DateTime(1901, 1, 1)) < 0)
				{
					myRcEvent.StartDate = myRcEvent.DateRecorded;
				}
				// Codes shorter than five characters become ZZZZZ so that Substring(0, 5) below
				// cannot throw. ZZZZZ matches no case, so such rows add nothing to Histgrid, but
				// they still pass through the PopArray3 calls.
				if (Strings.Len(myRcEvent.ReadCode) < 5)
				{
					myRcEvent.ReadCode = "ZZZZZ";
				}
				// Every listed code adds the same three-column row to Histgrid, and the cases only
				// group the codes. Codes 42QE., 9k23. and 8CAu. also go into INRHist through
				// PopHist, which takes the array as a ref object; that is why it is copied out to
				// inrHistory and cast back afterwards.
				switch (myRcEvent.ReadCode.Substring(0, 5))
				{
					case "9k2..":
						Histgrid.Rows.Add(new object[] {myRcEvent.StartDate, myRcEvent.ReadCodeDescription, myRcEvent.ReadCodeMeaningExtension});
						break;
					case "9k20.":
						Histgrid.Rows.Add(new object[] {myRcEvent.StartDate, myRcEvent.ReadCodeDescription, myRcEvent.ReadCodeMeaningExtension});
						break;
					case "66Q6.":
					case "66QZ.":
					case "66Q7.":
					case "936..":
					case "66P7.":
					case "66P8.":
					case "67P3.":
						Histgrid.Rows.Add(new object[] {myRcEvent.StartDate, myRcEvent.ReadCodeDescription, myRcEvent.ReadCodeMeaningExtension});
						break;
					case "G801D":
					case "7L1H1":
					case "79142":
					case "N006.":
					case "G5730":
					case "G55z.":
					case "G54z5":
					case "G82z.":
					case "G401.":
					case "D30z.":
					case "G30A.":
					case "8BG7.":
						Histgrid.Rows.Add(new object[] {myRcEvent.StartDate, myRcEvent.ReadCodeDescription, myRcEvent.ReadCodeMeaningExtension});
						break;
					case "4130.":
					case "41C..":
						Histgrid.Rows.Add(new object[] {myRcEvent.StartDate, myRcEvent.ReadCodeDescription, myRcEvent.ReadCodeMeaningExtension});
						break;
					case "8HLT.":
						Histgrid.Rows.Add(new object[] {myRcEvent.StartDate, myRcEvent.ReadCodeDescription, myRcEvent.ReadCodeMeaningExtension});
						break;
					case "G8y0.":
					case "66Q3.":
					case "TJ421":
					case "8B39.":
						Histgrid.Rows.Add(new object[] {myRcEvent.StartDate, myRcEvent.ReadCodeDescription, myRcEvent.ReadCodeMeaningExtension});
						break;
					case "66Q5.":
						Histgrid.Rows.Add(new object[] {myRcEvent.StartDate, myRcEvent.ReadCodeDescription, myRcEvent.ReadCodeMeaningExtension});
						break;
					case "42QE.":
						inrHistory = INRHist;
						PopHist(ref inrHistory, myRcEvent.StartDate, myRcEvent.ReadCodeDescription, myRcEvent.ReadCodeMeaningExtension);
						INRHist = (string[,])inrHistory;
						Histgrid.Rows.Add(new object[] {myRcEvent.StartDate, myRcEvent.ReadCodeDescription, myRcEvent.ReadCodeMeaningExtension});
						break;
					case "9k23.":
					case "8CAu.":
						inrHistory = INRHist;
						PopHist(ref inrHistory, myRcEvent.StartDate, myRcEvent.ReadCodeDescription, myRcEvent.ReadCodeMeaningExtension);
						INRHist = (string[,])inrHistory;
						Histgrid.Rows.Add(new object[] {myRcEvent.StartDate, myRcEvent.ReadCodeDescription, myRcEvent.ReadCodeMeaningExtension});
						break;
				}
				// The header cells are rewritten on each pass. PopArray3 is then called for
				// summary rows 1, 2, 4, 5 (twice) and 6 to 10 with this event. Row 3 is not
				// touched here; it is filled from prescriptions further down.
				GridArray3[0, 0] = "Data";
				GridArray3[0, 1] = "Date";
				GridArray3[0, 2] = "Comments";
				//Enhanced service
				indexer = 1;
				string specValueReadCode = myRcEvent.ReadCode;
				string specValueReadCodeText = "Anticoag - enhanced service";
				DateTime specValueDate = myRcEvent.StartDate;
				string specValueExtension = myRcEvent.ReadCodeMeaningExtension;
				string specValueFirstReadCode = "9k2..";
				string specValueSecondReadCode = "";
				string specValueThirdReadCode = "";
				string specValueFourthReadCode = "";
				string specValueFifthReadCode = "";
				string specValueSixthReadCode = "";
				string specValueSeventhReadCode = "";
				string specValueEighth = "";
				// PopArray3 reads its arguments by position: row index, the event's code, the row
				// label, the date, the extension or description, then up to eight codes to look
				// for, padded with empty strings. The same locals are reused in alternating roles
				// from call to call, so read each call by position rather than by variable name.
				PopArray3(ref indexer, ref specValueReadCode, ref specValueReadCodeText, ref specValueDate, ref specValueExtension, ref specValueFirstReadCode, ref specValueSecondReadCode, ref specValueThirdReadCode, ref specValueFourthReadCode, ref specValueFifthReadCode, ref specValueSixthReadCode, ref specValueSeventhReadCode, ref specValueEighth);
				//Warfarin therapy started
				indexer = 2;
				specValueEighth = myRcEvent.ReadCode;
				specValueSeventhReadCode = "Warfarin therapy started";
				specValueDate = myRcEvent.StartDate;
				specValueSixthReadCode = myRcEvent.ReadCodeMeaningExtension;
				specValueFifthReadCode = "66Q6.";
				specValueFourthReadCode = "";
				specValueThirdReadCode = "";
				specValueSecondReadCode = "";
				specValueFirstReadCode = "";
				specValueExtension = "";
				specValueReadCodeText = "";
				specValueReadCode = "";
				PopArray3(ref indexer, ref specValueEighth, ref specValueSeventhReadCode, ref specValueDate, ref specValueSixthReadCode, ref specValueFifthReadCode, ref specValueFourthReadCode, ref specValueThirdReadCode, ref specValueSecondReadCode, ref specValueFirstReadCode, ref specValueExtension, ref specValueReadCodeText, ref specValueReadCode);
				//Duration
				indexer = 4;
				specValueReadCode = myRcEvent.ReadCode;
				specValueReadCodeText = "Duration";
				specValueDate = myRcEvent.StartDate;
				specValueExtension = myRcEvent.ReadCodeMeaningExtension;
				specValueFirstReadCode = "66QZ.";
				specValueSecondReadCode = "";
				specValueThirdReadCode = "";
				specValueFourthReadCode = "";
				specValueFifthReadCode = "";
				specValueSixthReadCode = "";
				specValueSeventhReadCode = "";
				specValueEighth = "";
				PopArray3(ref indexer, ref specValueReadCode, ref specValueReadCodeText, ref specValueDate, ref specValueExtension, ref specValueFirstReadCode, ref specValueSecondReadCode, ref specValueThirdReadCode, ref specValueFourthReadCode, ref specValueFifthReadCode, ref specValueSixthReadCode, ref specValueSeventhReadCode, ref specValueEighth);
				//Diagnosis
				indexer = 5;
				specValueEighth = myRcEvent.ReadCode;
				specValueSeventhReadCode = "Diagnosis";
				specValueDate = myRcEvent.StartDate;
				// For Diagnosis, and later Locus of care, the event's description goes in the
				// extension position instead of the meaning extension.
				specValueSixthReadCode = myRcEvent.ReadCodeDescription;
				specValueFifthReadCode = "G801D";
				specValueFourthReadCode = "7L1H1";
				specValueThirdReadCode = "79142";
				specValueSecondReadCode = "N006.";
				specValueFirstReadCode = "G5730";
				specValueExtension = "G55z.";
				specValueReadCodeText = "G54z5";
				specValueReadCode = "G82z.";
				// Row 5 takes two calls because its codes do not fit in one list of eight.
				PopArray3(ref indexer, ref specValueEighth, ref specValueSeventhReadCode, ref specValueDate, ref specValueSixthReadCode, ref specValueFifthReadCode, ref specValueFourthReadCode, ref specValueThirdReadCode, ref specValueSecondReadCode, ref specValueFirstReadCode, ref specValueExtension, ref specValueReadCodeText, ref specValueReadCode);
				indexer = 5;
				specValueReadCode = myRcEvent.ReadCode;
				specValueReadCodeText = "Diagnosis";
				specValueDate = myRcEvent.StartDate;
				specValueExtension = myRcEvent.ReadCodeDescription;
				specValueFirstReadCode = "G401.";
				specValueSecondReadCode = "D30z.";
				specValueThirdReadCode = "G30A.";
				specValueFourthReadCode = "8BG7.";
				specValueFifthReadCode = "G573.";
				specValueSixthReadCode = "";
				specValueSeventhReadCode = "";
				specValueEighth = "";
				PopArray3(ref indexer, ref specValueReadCode, ref specValueReadCodeText, ref specValueDate, ref specValueExtension, ref specValueFirstReadCode, ref specValueSecondReadCode, ref specValueThirdReadCode, ref specValueFourthReadCode, ref specValueFifthReadCode, ref specValueSixthReadCode, ref specValueSeventhReadCode, ref specValueEighth);
				indexer = 6;
				specValueEighth = myRcEvent.ReadCode;
				specValueSeventhReadCode = "Target INR";
				specValueDate = myRcEvent.StartDate;
				specValueSixthReadCode = myRcEvent.ReadCodeMeaningExtension;
				specValueFifthReadCode = "66Q7.";
				specValueFourthReadCode = "";
				specValueThirdReadCode = "";
				specValueSecondReadCode = "";
				specValueFirstReadCode = "";
				specValueExtension = "";
				specValueReadCodeText = "";
				specValueReadCode = "";
				PopArray3(ref indexer, ref specValueEighth, ref specValueSeventhReadCode, ref specValueDate, ref specValueSixthReadCode, ref specValueFifthReadCode, ref specValueFourthReadCode, ref specValueThirdReadCode, ref specValueSecondReadCode, ref specValueFirstReadCode, ref specValueExtension, ref specValueReadCodeText, ref specValueReadCode);
				//Anticoag therapy discussed
				indexer = 7;
				specValueReadCode = myRcEvent.ReadCode;
				specValueReadCodeText = "Anticoag therapy discussed";
				specValueDate = myRcEvent.StartDate;
				specValueExtension = myRcEvent.ReadCodeMeaningExtension;
				specValueFirstReadCode = "67P3.";
				specValueSecondReadCode = "";
				specValueThirdReadCode = "";
				specValueFourthReadCode = "";
				specValueFifthReadCode = "";
				specValueSixthReadCode = "";
				specValueSeventhReadCode = "";
				specValueEighth = "";
				PopArray3(ref indexer, ref specValueReadCode, ref specValueReadCodeText, ref specValueDate, ref specValueExtension, ref specValueFirstReadCode, ref specValueSecondReadCode, ref specValueThirdReadCode, ref specValueFourthReadCode, ref specValueFifthReadCode, ref specValueSixthReadCode, ref specValueSeventhReadCode, ref specValueEighth);
				//Locus of care
				indexer = 8;
				specValueEighth = myRcEvent.ReadCode;
				specValueSeventhReadCode = "Locus of care";
				specValueDate = myRcEvent.StartDate;
				specValueSixthReadCode = myRcEvent.ReadCodeDescription;
				specValueFifthReadCode = "66P7.";
				specValueFourthReadCode = "66P8.";
				specValueThirdReadCode = "";
				specValueSecondReadCode = "";
				specValueFirstReadCode = "";
				specValueExtension = "";
				specValueReadCodeText = "";
				specValueReadCode = "";
				
				PopArray3(ref indexer, ref specValueEighth, ref specValueSeventhReadCode, ref specValueDate, ref specValueSixthReadCode, ref specValueFifthReadCode, ref specValueFourthReadCode, ref specValueThirdReadCode, ref specValueSecondReadCode, ref specValueFirstReadCode, ref specValueExtension, ref specValueReadCodeText, ref specValueReadCode);
				indexer = 9;
				specValueReadCode = myRcEvent.ReadCode;
				specValueReadCodeText = "Warfarin therapy stopped";
				specValueDate = myRcEvent.StartDate;
				specValueExtension = myRcEvent.ReadCodeMeaningExtension;
				specValueFirstReadCode = "66Q5.";
				specValueSecondReadCode = "";
				specValueThirdReadCode = "";
				specValueFourthReadCode = "";
				specValueFifthReadCode = "";
				specValueSixthReadCode = "";
				specValueSeventhReadCode = "";
				specValueEighth = "";
				PopArray3(ref indexer, ref specValueReadCode, ref specValueReadCodeText, ref specValueDate, ref specValueExtension, ref specValueFirstReadCode, ref specValueSecondReadCode, ref specValueThirdReadCode, ref specValueFourthReadCode, ref specValueFifthReadCode, ref specValueSixthReadCode, ref specValueSeventhReadCode, ref specValueEighth);
				indexer = 10;
				specValueEighth = myRcEvent.ReadCode;
				specValueSeventhReadCode = "Anticoag - enhanced service complete";
				specValueDate = myRcEvent.StartDate;
				specValueSixthReadCode = myRcEvent.ReadCodeMeaningExtension;
				specValueFifthReadCode = "9k20.";
				specValueFourthReadCode = "";
				specValueThirdReadCode = "";
				specValueSecondReadCode = "";
				specValueFirstReadCode = "";
				specValueExtension = "";
				specValueReadCodeText = "";
				specValueReadCode = "";
				PopArray3(ref indexer, ref specValueEighth, ref specValueSeventhReadCode, ref specValueDate, ref specValueSixthReadCode, ref specValueFifthReadCode, ref specValueFourthReadCode, ref specValueThirdReadCode, ref specValueSecondReadCode, ref specValueFirstReadCode, ref specValueExtension, ref specValueReadCodeText, ref specValueReadCode);
			}
			// Only chapters starting with 02 are fetched, newest first, so the first row whose
			// chapter starts with 020802 is the latest such prescription. Once warfEvent is
			// non-empty, later rows cannot replace it.
			row = EscroDC.Main.PrescribingHistory.Select("BNFChapter like '02%'", "date desc");
			EscroDC.PrescribingEvent myPrEvent = new EscroDC.PrescribingEvent();
			string warfEvent = "";
			DateTime lastPrescribed = new DateTime(1801, 1, 1);
			
			indexer2 = row.GetUpperBound(0);
			for (indexer = 0; indexer <= indexer2; indexer++)
			{
				myPrEvent.PDate = new DateTime(1801, 01, 01);
				myPrEvent.BNFChapter = "";
				myPrEvent.DrugName = "";
				if (!Information.IsDBNull(row[indexer]["Date"]))
				{
					myPrEvent.PDate = Convert.ToDateTime(row[indexer]["date"]);
				}
				if (!Information.IsDBNull(row[indexer]["BNFChapter"]))
				{
					myPrEvent.BNFChapter = Convert.ToString(row[indexer]["BNFChapter"]);
				}
				if (!Information.IsDBNull(row[indexer]["DrugName"]))
				{
					myPrEvent.DrugName = Convert.ToString(row[indexer]["DrugName"]);
				}
				
				if (myPrEvent.BNFChapter.StartsWith("020802") && Strings.Len(warfEvent) == 0)
				{
					warfEvent = myPrEvent.DrugName;
					lastPrescribed = myPrEvent.PDate;
				}
			}
			
			base.RCChecks();
			// CurrentlyOn and Exclude come from start code 9k2.. and completion code 9k20., and
			// only the newest completion date is used. Start rows are read newest first, and the
			// loop stops at the first one older than that completion. Example: starts on days 30
			// and 10 with a completion on day 20. Day 30 sets CurrentlyOn and a startDate of 30,
			// day 10 breaks the loop, and 20 > 30 is false, so Exclude stays false.
			row = EscroDC.Main.ClinicalHistory.Select("readcode = '9k2..'", "startdate desc");
			DataRow[] row2 = EscroDC.Main.ClinicalHistory.Select("readcode = '9k20.'", "startdate desc");
			Exclude = false;
			CurrentlyOn = false;
			DateTime stopDate = DateTime.MinValue;
			DateTime startDate = DateTime.MinValue;
			
			// With no completion rows, stopDate stays MinValue, so no start row can be older than
			// it and every start row counts.
			if (row2.Length > 0)
			{
				stopDate = Dated(row2[0]);
			}
			
			foreach (DataRow dr in row)
			{
				DateTime time = Dated(dr);
				if (DateTime.Compare(time, stopDate) < 0)
				{
					break;
				}
				CurrentlyOn = true;
				
				// startDate keeps the earliest date in the unbroken run; the MinValue test lets
				// the first row set it.
				if (DateTime.Compare(time, startDate) < 0 | DateTime.Compare(startDate, DateTime.MinValue) == 0)
				{
					startDate = time;
				}
			}
			
			// With completion rows but no start rows, startDate is still MinValue, so Exclude
			// becomes true. With neither kind of row, both dates are MinValue and Exclude stays
			// false.
			if (DateTime.Compare(stopDate, startDate) > 0)
			{
				Exclude = true;
			}
			// Only a non-empty date in the Warfarin therapy started row is converted; otherwise
			// Started keeps its sentinel.
			if (Strings.Len(GridArray3[2, 1]) > 0)
			{
				Started = Convert.ToDateTime(GridArray3[2, 1]);
			}
			// The Prescription row gets a date and drug name only when a matching prescription was
			// found and its date is a real one, not the 1801 default.
			if (Strings.Len(warfEvent) > 0 & DateTime.Compare(lastPrescribed, new DateTime(1801, 1, 1)) != 0)
			{
				GridArray3[3, 1] = Convert.ToString(lastPrescribed);
				GridArray3[3, 2] = warfEvent;
			}
			
			// Eleven rows, one for each GridArray3 row 0 to 10. The header row 0 is shaded
			// LightSteelBlue.
			for (indexer = 0; indexer <= 10; indexer++)
			{
				// HistGridX does not allow user-added rows, so these eleven rows are its whole
				// content.
				HistGridX.Rows.Add();
			}
			// Grid column 0 is the image column, so GridArray3 columns 0, 1 and 2 go to cells 1, 2
			// and 3. Moving CurrentCell for every write leaves the selection on row 10, cell 3
			// when the loop ends.
			for (indexer = 0; indexer <= 10; indexer++)
			{
				HistGridX.CurrentCell = HistGridX.Rows[0].Cells[0];
				HistGridX.CurrentCell.Style.BackColor = Color.LightSteelBlue;
				HistGridX.CurrentCell = HistGridX.Rows[0].Cells[1];
				HistGridX.CurrentCell.Style.BackColor = Color.LightSteelBlue;
				HistGridX.CurrentCell = HistGridX.Rows[0].Cells[2];
				HistGridX.CurrentCell.Style.BackColor = Color.LightSteelBlue;
				HistGridX.CurrentCell = HistGridX.Rows[0].Cells[3];
				HistGridX.CurrentCell.Style.BackColor = Color.LightSteelBlue;
				
				HistGridX.CurrentCell = HistGridX.Rows[indexer].Cells[1];
				HistGridX.CurrentCell.Value = GridArray3[indexer, 0];
				HistGridX.CurrentCell = HistGridX.Rows[indexer].Cells[2];
				HistGridX.CurrentCell.Value = GridArray3[indexer, 1];
				HistGridX.CurrentCell = HistGridX.Rows[indexer].Cells[3];
				HistGridX.CurrentCell.Value = GridArray3[indexer, 2];
			}
		}
		
		/// <summary>
		/// Writes one entry into the first free row of a 41-row array passed as object, using VB
		/// late binding for the index reads and writes. A row is free when its column 0 compares
		/// equal to an empty string, and the VB runtime comparison treats a null slot that way too.
		/// Example: with rows 0 and 1 used, the entry goes to row 2. The search stops after index
		/// 40, so once all 41 rows are used, further entries are dropped without an error.
		/// </summary>
		private void PopHist(ref object Name, DateTime rcdate, string rcdescription, string rccomments)
		{
			int count = 0;
			
			do
			{
				if (Operators.ConditionalCompareObjectEqual(NewLateBinding.LateIndexGet(Name, new object[] {count, 0}, null), "", false))
				{
					NewLateBinding.LateIndexSet(Name, new object[] {count, 0, rcdate}, null);
					NewLateBinding.LateIndexSet(Name, new object[] {count, 1, rcdescription}, null);
					NewLateBinding.LateIndexSet(Name, new object[] {count, 2, rccomments}, null);
					return;
				}
				else
				{
					count++;
				}
			}
			while (count <= 40);
		}
		
		/// <summary>
		/// Reads the executing assembly's file version and joins its four parts with dots; for
		/// example, parts 2, 1, 0 and 15 give 2.1.0.15.
		/// </summary>
		public string version()
		{
			FileVersionInfo aVersion = FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly().Location);
			string tmpVersion = Conversions.ToString(aVersion.FileMajorPart) + "." + Conversions.ToString(aVersion.FileMinorPart) + "." + Conversions.ToString(aVersion.FileBuildPart) + "." + Conversions.ToString(aVersion.FilePrivatePart);
			return tmpVersion;
		}


		#region Form Overrides


		#region toolbar button cancel
		/// <summary>
		/// On cancel, and before the base handler runs, the entry controls are folded into
		/// Extension text unless an earlier path has already done so. Example: a range of 2.0 to
		/// 3.0 with a null Extension makes RCINR's Extension 2.0 to 3.0 followed by a space,
		/// because a null string joins as empty.
		/// </summary>
		public override void ToolStripButton6_Click(object sender, EventArgs e)
		{
			if (!saved)
			{
				//checkbox text
				if (RCINR.Value == 1 && Strings.Len(CmboINRFrom.Text) > 0 & Strings.Len(CmboINRTo.Text) > 0)
				{
					RCINR.Extension = CmboINRFrom.Text + " to " + CmboINRTo.Text + " " + RCINR.Extension;
				}
				// The duration number comes from RCDuration's own text box and the unit from
				// CmboDuration. For example, 6 and Months give Planned duration - 6 Months in
				// front of the old Extension. The text box is emptied once its text has been
				// moved.
				if (RCDuration.Value == 1 && Strings.Len(CmboDuration.Text) > 0)
				{
					RCDuration.Extension = "Planned duration - " + RCDuration.vTextBox.Text + " " + CmboDuration.Text + " " + RCDuration.Extension;
					RCDuration.vTextBox.Text = "";
				}
				if (RCINRReq.Value == 1 && Strings.Len(RCINRReq.vTextBox.Text) > 0)
				{
					// A value of 5 in the text box gives Current warfarin dose - 5mg in front of
					// the old Extension; the box is then emptied.
					RCINRReq.Extension = "Current warfarin dose - " + RCINRReq.vTextBox.Text + "mg " + RCINRReq.Extension;
					RCINRReq.vTextBox.Text = "";
				}
				saved = true;
			}
			base.ToolStripButton6_Click(sender, e);
		}
		#endregion

		#region toolbar button ok
		/// <summary>
		/// Applies the same folding as the cancel override, behind the same saved flag, and then
		/// runs the base OK handler.
		/// </summary>
		public override void ToolStripButton7_Click(object sender, EventArgs e)
		{
			if (!saved)
			{
				//checkbox text
				if (RCINR.Value == 1 && Strings.Len(CmboINRFrom.Text) > 0 & Strings.Len(CmboINRTo.Text) > 0)
				{
					RCINR.Extension = CmboINRFrom.Text + " to " + CmboINRTo.Text + " " + RCINR.Extension;
				}
				if (RCDuration.Value == 1 && Strings.Len(CmboDuration.Text) > 0)
				{
					RCDuration.Extension = "Planned duration - " + RCDuration.vTextBox.Text + " " + CmboDuration.Text + " " + RCDuration.Extension;
					RCDuration.vTextBox.Text = "";
				}
				if (RCINRReq.Value == 1 && Strings.Len(RCINRReq.vTextBox.Text) > 0)
				{
					RCINRReq.Extension = "Current warfarin dose - " + RCINRReq.vTextBox.Text + "mg " + RCINRReq.Extension;
					RCINRReq.vTextBox.Text = "";
				}
				saved = true;
			}
			base.ToolStripButton7_Click(sender, e);
		}
		#endregion


		#region form closing
		/// <summary>
		/// Closing repeats the folding only if neither toolbar button has already done it, so
		/// across the three paths each Extension is prefixed at most once.
		/// </summary>
		public override void FrmBlank_FormClosing(object sender, FormClosingEventArgs e)
		{
			if (!saved)
			{
				//checkbox text
				if (RCINR.Value == 1 && Strings.Len(CmboINRFrom.Text) > 0 & Strings.Len(CmboINRTo.Text) > 0)
				{
					RCINR.Extension = CmboINRFrom.Text + " to " + CmboINRTo.Text + " " + RCINR.Extension;
				}
				if (RCDuration.Value == 1 && Strings.Len(CmboDuration.Text) > 0)
				{
					RCDuration.Extension = "Planned duration - " + RCDuration.vTextBox.Text + " " + CmboDuration.Text + " " + RCDuration.Extension;
					RCDuration.vTextBox.Text = "";
				}
				if (RCINRReq.Value == 1 && Strings.Len(RCINRReq.vTextBox.Text) > 0)
				{
					RCINRReq.Extension = "Current warfarin dose - " + RCINRReq.vTextBox.Text + "mg " + RCINRReq.Extension;
					RCINRReq.vTextBox.Text = "";
				}
				saved = true;
			}
			base.FrmBlank_FormClosing(sender, e);
		}
		#endregion

		#endregion

		
		/// <summary>
		/// Puts INRHist into the shared HistArray only while the modal FrmHistGrid is open and
		/// clears the list once it closes. The dialog is disposed here because ShowDialog leaves
		/// the form undisposed.
		/// </summary>
		private void BtnINR_Click(object sender, EventArgs e)
		{
			var HistForm = new FrmHistGrid();
			HistArray.Add(INRHist);
			HistForm.ShowDialog();
			HistArray.Clear();
			HistForm.Dispose();
		}


		#region Form Constructor
		/// <summary>
		/// Load is hooked before InitializeComponent, and the property setters that run inside
		/// InitializeComponent hook the control events. The two EscroDC.Main flags are set on every
		/// construction, before the form loads.
		/// </summary>
		public FrmAnticoag()
		{
			Load += FrmAnticoag_Load;
			
			//This call is required by the Windows Form Designer.
			InitializeComponent();
			
			//Add any initialization after the InitializeComponent() call
			
			
			
			EscroDC.Main.CareValues = true;
			EscroDC.Main.Prescriptions = true;
		}
		
		#endregion
		
		
		#region Child Form Code
		/// <summary>
		/// Ticking RCES marks it Pass and grades each required item: Fail when its checkbox is
		/// unticked and its GridArray3 row has no date, otherwise Pass. The rows checked are 2
		/// (started), 4 (duration), 5 (diagnosis), 6 (target) and 7 (discussed). Example: RCINR is
		/// unticked but row 6 holds a date from history, so RCINR gets Pass.
		/// </summary>
		private void RCES_ValueChange()
		{
			// Any ValueChange raised before FormLoaded is true is ignored, as in every checkbox
			// handler below, so nothing is graded while the form is still being set up.
			if (!FormLoaded)
			{
				return;
			}
			if (RCES.Value == 1)
			{
				GetStatus(RCES, LblDefault);
				ChangeStatus("Pass", RCES, LblDefault);
				
				if (RCStarted.Value == 0 & Strings.Len(GridArray3[2, 1]) == 0)
				{
					GetStatus(RCStarted, LblDefault);
					ChangeStatus("Fail", RCStarted, LblDefault);
				}
				else
				{
					GetStatus(RCStarted, LblDefault);
					ChangeStatus("Pass", RCStarted, LblDefault);
				}
				
				if (RCDuration.Value == 0 & Strings.Len(GridArray3[4, 1]) == 0)
				{
					GetStatus(RCDuration, LblDefault);
					ChangeStatus("Fail", RCDuration, LblDefault);
				}
				else
				{
					GetStatus(RCDuration, LblDefault);
					ChangeStatus("Pass", RCDuration, LblDefault);
				}
				
				if (RCDiagnosis.Value == 0 & Strings.Len(GridArray3[5, 1]) == 0)
				{
					GetStatus(RCDiagnosis, LblDefault);
					ChangeStatus("Fail", RCDiagnosis, LblDefault);
				}
				else
				{
					GetStatus(RCDiagnosis, LblDefault);
					ChangeStatus("Pass", RCDiagnosis, LblDefault);
				}
				
				if (RCINR.Value == 0 & Strings.Len(GridArray3[6, 1]) == 0)
				{
					GetStatus(RCINR, LblDefault);
					ChangeStatus("Fail", RCINR, LblDefault);
				}
				else
				{
					GetStatus(RCINR, LblDefault);
					ChangeStatus("Pass", RCINR, LblDefault);
				}
				
				
				if (RCRecord.Value == 0 & Strings.Len(GridArray3[7, 1]) == 0)
				{
					GetStatus(RCRecord, LblDefault);
					ChangeStatus("Fail", RCRecord, LblDefault);
				}
				else
				{
					GetStatus(RCRecord, LblDefault);
					ChangeStatus("Pass", RCRecord, LblDefault);
				}
				
				// On clinical system 1, the flag is set to 1 and the buttons swap only when
				// SetPatientFlag returns true; if it throws, a message box is shown instead.
				if (EscroDC.Main.ClinicalSystem == 1)
				{
					try
					{
						if (EscroDC.gpasscode.SetPatientFlag(p, "AnticoagFlag", "1"))
						{
							BtnEnable.Visible = false;
							BtnDisable.Visible = true;
						}
					}
					catch (Exception ex)
					{
						Interaction.MsgBox("Unable to set popup", MsgBoxStyle.OkOnly, null);
					}
				}
			}
			
			// Unticking RCES returns all six controls to Back. The flag is cleared only when
			// Show_History did not find the service running, so a record that shows an active
			// service keeps its flag.
			if (RCES.Value == 0)
			{
				ChangeStatus("Back", RCES, LblDefault);
				ChangeStatus("Back", RCStarted, LblDefault);
				ChangeStatus("Back", RCDuration, LblDefault);
				ChangeStatus("Back", RCDiagnosis, LblDefault);
				ChangeStatus("Back", RCINR, LblDefault);
				
				ChangeStatus("Back", RCRecord, LblDefault);
				
				if (EscroDC.Main.ClinicalSystem == 1 & CurrentlyOn == false)
				{
					try
					{
						if (EscroDC.gpasscode.SetPatientFlag(p, "AnticoagFlag", "0"))
						{
							BtnEnable.Visible = true;
							BtnDisable.Visible = false;
						}
					}
					catch (Exception ex)
					{
						Interaction.MsgBox("Unable to set popup", MsgBoxStyle.OkOnly, null);
					}
				}
			}
		}
		
		/// <summary>
		/// Grades RCStarted Pass when ticked and Back when unticked.
		/// </summary>
		private void RCStarted_ValueChange()
		{
			if (!FormLoaded)
			{
				return;
			}
			
			if (RCStarted.Value == 1)
			{
				GetStatus(RCStarted, LblDefault);
				ChangeStatus("Pass", RCStarted, LblDefault);
			}
			
			if (RCStarted.Value == 0)
			{
				ChangeStatus("Back", RCStarted, LblDefault);
			}
		}
		
		/// <summary>
		/// Unticking also empties the duration number and unit, so a later re-tick starts blank.
		/// </summary>
		private void RCDuration_ValueChange()
		{
			if (!FormLoaded)
			{
				return;
			}
			
			if (RCDuration.Value == 1)
			{
				GetStatus(RCDuration, LblDefault);
				ChangeStatus("Pass", RCDuration, LblDefault);
			}
			
			if (RCDuration.Value == 0)
			{
				ChangeStatus("Back", RCDuration, LblDefault);
				RCDuration.vTextBox.Text = "";
				CmboDuration.Text = "";
			}
		}
		
		/// <summary>
		/// Unticking clears both range combos and resets INRGroup, so the next tick grades RCINR
		/// Pass again.
		/// </summary>
		private void RCINR_ValueChange()
		{
			if (!FormLoaded)
			{
				return;
			}
			if (RCINR.Value == 1 && !INRGroup)
			{
				GetStatus(RCINR, LblDefault);
				ChangeStatus("Pass", RCINR, LblDefault);
				INRGroup = true;
			}
			if (RCINR.Value == 0)
			{
				ChangeStatus("Back", RCINR, LblDefault);
				CmboINRFrom.Text = "";
				CmboINRTo.Text = "";
				INRGroup = false;
			}
		}
		
		private void RCRecord_ValueChange()
		{
			if (!FormLoaded)
			{
				return;
			}
			
			if (RCRecord.Value == 1)
			{
				GetStatus(RCRecord, LblDefault);
				ChangeStatus("Pass", RCRecord, LblDefault);
			}
			
			if (RCRecord.Value == 0)
			{
				ChangeStatus("Back", RCRecord, LblDefault);
			}
		}
		
		/// <summary>
		/// Grades RCStopped Pass when ticked and Back when unticked.
		/// </summary>
		private void RCStopped_ValueChange()
		{
			if (!FormLoaded)
			{
				return;
			}
			
			if (RCStopped.Value == 1)
			{
				GetStatus(RCStopped, LblDefault);
				ChangeStatus("Pass", RCStopped, LblDefault);
			}
			
			if (RCStopped.Value == 0)
			{
				ChangeStatus("Back", RCStopped, LblDefault);
			}
		}
		
		/// <summary>
		/// Mirrors RCES_ValueChange with the flag values reversed. Ticking completion marks it Pass
		/// and, on clinical system 1, clears the flag. Unticking sets the flag back to 1 only when
		/// Show_History found the service running.
		/// </summary>
		private void RCESOff_ValueChange()
		{
			if (!FormLoaded)
			{
				return;
			}
			
			if (RCESOff.Value == 1)
			{
				GetStatus(RCESOff, LblDefault);
				ChangeStatus("Pass", RCESOff, LblDefault);
				if (EscroDC.Main.ClinicalSystem == 1)
				{
					try
					{
						if (EscroDC.gpasscode.SetPatientFlag(p, "AnticoagFlag", "0"))
						{
							BtnEnable.Visible = true;
							BtnDisable.Visible = false;
						}
					}
					catch (Exception ex)
					{
						Interaction.MsgBox("Unable to set popup", MsgBoxStyle.OkOnly, null);
					}
				}
			}
			
			if (RCESOff.Value == 0)
			{
				ChangeStatus("Back", RCESOff, LblDefault);
				if (EscroDC.Main.ClinicalSystem == 1 & CurrentlyOn == true)
				{
					try
					{
						if (EscroDC.gpasscode.SetPatientFlag(p, "AnticoagFlag", "1"))
						{
							BtnEnable.Visible = false;
							BtnDisable.Visible = true;
						}
					}
					catch (Exception ex)
					{
						Interaction.MsgBox("Unable to set popup", MsgBoxStyle.OkOnly, null);
					}
				}
			}
		}
		
		/// <summary>
		/// Shared by all thirteen diagnosis checkboxes. When any of them is ticked and
		/// DiagnosisGroup is false, RCDiagnosis is graded Pass once. When all thirteen are
		/// unticked, RCDiagnosis goes Back and the group resets. Ticking a second box while the
		/// group is set changes nothing.
		/// </summary>
		private void RCDVT_ValueChange()
		{
			if (!FormLoaded)
			{
				return;
			}
			// By C# precedence, the whole | chain is evaluated before && !DiagnosisGroup, so the
			// group flag gates the entire test.
			if (RCDVT.Value == 1 | RCRecurrentDVT.Value == 1 | RCDefect.Value == 1 | RCEmbolism.Value == 1 | RCEmbolus.Value == 1 | RCMural.Value == 1 | RCOther.Value == 1 | RCAntiphos.Value == 1 | RCAFib.Value == 1 | RCCardiomyopathy.Value == 1 | RCValvular.Value == 1 | RCReplacement.Value == 1 | RCCardioversion.Value == 1 && !DiagnosisGroup)
			{
				GetStatus(RCDiagnosis, LblDefault);
				ChangeStatus("Pass", RCDiagnosis, LblDefault);
				DiagnosisGroup = true;
			}
			if (RCDVT.Value == 0 & RCRecurrentDVT.Value == 0 & RCDefect.Value == 0 & RCEmbolism.Value == 0 & RCEmbolus.Value == 0 & RCMural.Value == 0 & RCOther.Value == 0 & RCAntiphos.Value == 0 & RCAFib.Value == 0 & RCCardiomyopathy.Value == 0 & RCValvular.Value == 0 & RCReplacement.Value == 0 & RCCardioversion.Value == 0)
			{
				ChangeStatus("Back", RCDiagnosis, LblDefault);
				DiagnosisGroup = false;
			}
		}

		
		/// <summary>
		/// Makes no status change; unticking only empties the dose box, so an old dose is not
		/// reused later.
		/// </summary>
		private void RCINRReq_ValueChange()
		{
			if (FormLoaded && RCINRReq.Value == 0)
			{
				RCINRReq.vTextBox.Text = "";
			}
		}
		
		/// <summary>
		/// Sets AnticoagFlag to 1 and swaps the buttons only when SetPatientFlag reports success.
		/// If the call throws, a message box is shown and the buttons stay as they were. Unlike the
		/// load code, this does not check the clinical system.
		/// </summary>
		private void BtnEnable_Click(object sender, EventArgs e)
		{
			try
			{
				if (EscroDC.gpasscode.SetPatientFlag(p, "AnticoagFlag", "1"))
				{
					BtnEnable.Visible = false;
					BtnDisable.Visible = true;
				}
			}
			catch (Exception ex)
			{
				Interaction.MsgBox("Unable to set popup", MsgBoxStyle.OkOnly, null);
			}
		}
		
		/// <summary>
		/// Sets AnticoagFlag to 0, with the same success check and the same message box on an
		/// exception as BtnEnable_Click.
		/// </summary>
		private void BtnDisable_Click(object sender, EventArgs e)
		{
			try
			{
				if (EscroDC.gpasscode.SetPatientFlag(p, "AnticoagFlag", "0"))
				{
					BtnEnable.Visible = true;
					BtnDisable.Visible = false;
				}
			}
			catch (Exception ex)
			{
				Interaction.MsgBox("Unable to set popup", MsgBoxStyle.OkOnly, null);
			}
		}
		
		/// <summary>
		/// Choosing a non-empty value ticks RCINR, which the save folding needs before it will
		/// include the range. Choosing the blank item leaves RCINR as it is.
		/// </summary>
		private void CmboINRFrom_SelectedIndexChanged(object sender, EventArgs e)
		{
			if (Strings.Len(CmboINRFrom.Text) > 0)
			{
				RCINR.Value = 1;
			}
		}
		
		/// <summary>
		/// Runs when the base class's background worker completes. It builds the grids and summary,
		/// runs SetHighlight and disposes the History object shown at load. Tooltips are then set
		/// on every combo and on every RCvalue except those with code 9N4Z.; in the designer, those
		/// are the hidden RCLocus, RCDiagnosis and RCvalue1.
		/// </summary>
		public override void BackgroundWorker1_RunWorkerCompleted(object sender, System.ComponentModel.RunWorkerCompletedEventArgs e)
		{
			Show_History();
			SetHighlight();
			History.Dispose();
			foreach (EscroDC.RCvalue RCItem in EscroDC.FrmBlank.RcCollection)
			{
				if (string.Compare(RCItem.ReadCode, "9N4Z.") != 0)
				{
					base.ToolTipText(RCItem);
				}
			}
			foreach (EscroDC.RcCombo RCCombo in EscroDC.FrmBlank.ComboCollection)
			{
				base.ToolTipText(RCCombo);
			}
		}
		
		/// <summary>
		/// Opens a fixed document address in the default browser by passing it as the browser's
		/// argument, waits until the browser is idle and then brings its main window forward. Any
		/// exception in these steps is ignored, and the Process object is disposed either way.
		/// </summary>
		private void LblWarfarinInfo_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
		{
			Process Process = new Process();
			ProcessStartInfo ProcessStartInfo = new ProcessStartInfo(GetDefaultBrowser());
			ProcessStartInfo.WindowStyle = ProcessWindowStyle.Normal;
			try
			{
				ProcessStartInfo.Arguments = "http://www.knowledge.scot.nhs.uk/media/CLT/ResourceUploads/1011883/Warfarin%20generic%20patient%20information%20leaflet%2011%20v2%20June%2011.doc";
				Process.StartInfo = ProcessStartInfo;
				Process.Start();
				Process.WaitForInputIdle();
				SetForegroundWindow(Process.MainWindowHandle);
			}
			catch
			{
			}
			Process.Dispose();
		}
		#endregion
		
		#region Designer
		/// <summary>
		/// Disposes the designer container, when there is one, only on explicit disposal, then lets
		/// the base class release its own resources.
		/// </summary>
		[DebuggerNonUserCode()]
		protected override void Dispose(bool disposing)
		{
			if (disposing && components != null)
			{
				components.Dispose();
			}
			base.Dispose(disposing);
		}
		
		/// <summary>
		/// Builds the controls. Each assignment to an event-wired property goes through the setters
		/// above, which is what hooks the handlers. RCLocus, RCDiagnosis and RCvalue1 all carry
		/// code 9N4Z. and are not visible, which is why the tooltip loop skips that code.
		/// </summary>
		[DebuggerStepThrough()]
		private void InitializeComponent()
		{
			DataGridViewCellStyle DataGridViewCellStyle1 = new DataGridViewCellStyle();
			DataGridViewCellStyle DataGridViewCellStyle2 = new DataGridViewCellStyle();
			DataGridViewCellStyle DataGridViewCellStyle3 = new DataGridViewCellStyle();
			DataGridViewCellStyle DataGridViewCellStyle4 = new DataGridViewCellStyle();
			DataGridViewCellStyle DataGridViewCellStyle5 = new DataGridViewCellStyle();
			DataGridViewCellStyle DataGridViewCellStyle6 = new DataGridViewCellStyle();
			this.HistGridX = new DataGridView();
			this.image = new DataGridViewImageColumn();
			this.two = new DataGridViewTextBoxColumn();
			this.three = new DataGridViewTextBoxColumn();
			this.four = new DataGridViewTextBoxColumn();
			this.Label21 = new Label();
			this.GroupBox1 = new GroupBox();
			this.RCES = new EscroDC.RCvalue();
			this.GroupBox2 = new GroupBox();
			this.LblLocus = new Label();
			this.RCLocus = new EscroDC.RCvalue();
			this.RCDuration = new EscroDC.RCvalue();
			this.Label2 = new Label();
			this.CmboDuration = new ComboBox();
			this.CmboINRTo = new ComboBox();
			this.CmboINRFrom = new ComboBox();
			this.RCINR = new EscroDC.RCvalue();
			this.RCSharedCare = new EscroDC.RCvalue();
			this.RCPrimaryCare = new EscroDC.RCvalue();
			this.RCRecord = new EscroDC.RCvalue();
			this.RCStarted = new EscroDC.RCvalue();
			this.GroupBox3 = new GroupBox();
			this.LblDiagnosis = new Label();
			this.RCDiagnosis = new EscroDC.RCvalue();
			this.RCRecurrentDVT = new EscroDC.RCvalue();
			this.RCCardioversion = new EscroDC.RCvalue();
			this.RCReplacement = new EscroDC.RCvalue();
			this.RCValvular = new EscroDC.RCvalue();
			this.RCCardiomyopathy = new EscroDC.RCvalue();
			this.RCAFib = new EscroDC.RCvalue();
			this.RCAntiphos = new EscroDC.RCvalue();
			this.RCOther = new EscroDC.RCvalue();
			this.RCMural = new EscroDC.RCvalue();
			this.RCEmbolus = new EscroDC.RCvalue();
			this.RCEmbolism = new EscroDC.RCvalue();
			this.RCDefect = new EscroDC.RCvalue();
			this.RCDVT = new EscroDC.RCvalue();
			this.Histgrid = new DataGridView();
			this.StartDate = new DataGridViewTextBoxColumn();
			this.Description = new DataGridViewTextBoxColumn();
			this.Comments = new DataGridViewTextBoxColumn();
			this.Label8 = new Label();
			this.Label3 = new Label();
			this.TabPage4 = new TabPage();
			this.GroupBox9 = new GroupBox();
			this.LblWarfarinInfo = new LinkLabel();
			this.RCRecordUpdated = new EscroDC.RCvalue();
			this.RCAdviceDose = new EscroDC.RCvalue();
			this.GroupBox8 = new GroupBox();
			this.RCESOff = new EscroDC.RCvalue();
			this.RCStopped = new EscroDC.RCvalue();
			this.GroupBox7 = new GroupBox();
			this.RCCompliance = new EscroDC.RCvalue();
			this.RCSideEffects = new EscroDC.RCvalue();
			this.RCAdverse = new EscroDC.RCvalue();
			this.RCHaemorrhage = new EscroDC.RCvalue();
			this.GroupBox5 = new GroupBox();
			this.RCVisit = new EscroDC.RCvalue();
			this.GroupBox4 = new GroupBox();
			this.RCINRResult = new EscroDC.RCvalue();
			this.Label4 = new Label();
			this.RCINRReq = new EscroDC.RCvalue();
			this.RCResult = new EscroDC.RCvalue();
			this.BtnINR = new Button();
			this.RCvalue1 = new EscroDC.RCvalue();
			((System.ComponentModel.ISupportInitialize)this.Combo1).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.Combo2).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.Frame1).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.Label22).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.Label23).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.Picture5).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.Picture6).BeginInit();
			this.SplitContainer1.Panel1.SuspendLayout();
			this.SplitContainer1.Panel2.SuspendLayout();
			this.SplitContainer1.SuspendLayout();
			this.TabControl1.SuspendLayout();
			this.TabPage1.SuspendLayout();
			this.TabPage2.SuspendLayout();
			this.TabPage3.SuspendLayout();
			this.GroupBox17.SuspendLayout();
			this.GroupBox18.SuspendLayout();
			this.GroupBox6.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.HistGridX).BeginInit();
			this.GroupBox1.SuspendLayout();
			this.GroupBox2.SuspendLayout();
			this.GroupBox3.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.Histgrid).BeginInit();
			this.TabPage4.SuspendLayout();
			this.GroupBox9.SuspendLayout();
			this.GroupBox8.SuspendLayout();
			this.GroupBox7.SuspendLayout();
			this.GroupBox5.SuspendLayout();
			this.GroupBox4.SuspendLayout();
			this.SuspendLayout();
			//
			// TreeView1
			//
			this.TreeView1.LineColor = Color.Black;
			//
			// TabControl1
			//
			this.TabControl1.Controls.Add(this.TabPage4);
			this.TabControl1.Controls.SetChildIndex(this.TabPage4, 0);
			this.TabControl1.Controls.SetChildIndex(this.TabPage2, 0);
			this.TabControl1.Controls.SetChildIndex(this.TabPage3, 0);
			this.TabControl1.Controls.SetChildIndex(this.TabPage1, 0);
			//
			// TabPage1
			//
			this.TabPage1.Controls.Add(this.HistGridX);
			this.TabPage1.Controls.Add(this.Label21);
			this.TabPage1.Controls.Add(this.RCvalue1);
			this.TabPage1.Controls.SetChildIndex(this.RCvalue1, 0);
			this.TabPage1.Controls.SetChildIndex(this.LblDefault, 0);
			this.TabPage1.Controls.SetChildIndex(this.Label21, 0);
			this.TabPage1.Controls.SetChildIndex(this.HistGridX, 0);
			//
			// TabPage2
			//
			this.TabPage2.Controls.Add(this.GroupBox3);
			this.TabPage2.Controls.Add(this.GroupBox2);
			this.TabPage2.Controls.Add(this.GroupBox1);
			//
			// TabPage3
			//
			this.TabPage3.Controls.Add(this.Histgrid);
			this.TabPage3.Controls.Add(this.Label8);
			this.TabPage3.Text = "History";
			this.TabPage3.Controls.SetChildIndex(this.GroupBox6, 0);
			this.TabPage3.Controls.SetChildIndex(this.Label8, 0);
			this.TabPage3.Controls.SetChildIndex(this.Histgrid, 0);
			//
			// CBoxClinician, CBoxConsult
			//
			this.CBoxClinician.Size = new Size(157, 22);
			this.CBoxConsult.Size = new Size(157, 22);
			//
			// HistGridX
			//
			this.HistGridX.AllowUserToAddRows = false;
			this.HistGridX.AllowUserToDeleteRows = false;
			this.HistGridX.AllowUserToResizeRows = false;
			this.HistGridX.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
			this.HistGridX.ColumnHeadersVisible = false;
			this.HistGridX.Columns.AddRange(new DataGridViewColumn[] {this.image, this.two, this.three, this.four});
			this.HistGridX.EditMode = DataGridViewEditMode.EditProgrammatically;
			this.HistGridX.Location = new Point(16, 31);
			this.HistGridX.MultiSelect = false;
			this.HistGridX.Name = "HistGridX";
			this.HistGridX.ReadOnly = true;
			this.HistGridX.RowHeadersVisible = false;
			this.HistGridX.RowTemplate.Height = 18;
			this.HistGridX.SelectionMode = DataGridViewSelectionMode.FullRowSelect;
			this.HistGridX.Size = new Size(582, 200);
			this.HistGridX.TabIndex = 79;
			//
			// image
			//
			DataGridViewCellStyle1.Alignment = DataGridViewContentAlignment.MiddleCenter;
			DataGridViewCellStyle1.BackColor = Color.AliceBlue;
			DataGridViewCellStyle1.NullValue = "System.Drawing.Bitmap";
			DataGridViewCellStyle1.SelectionBackColor = SystemColors.ActiveCaption;
			this.image.DefaultCellStyle = DataGridViewCellStyle1;
			this.image.FillWeight = 75F;
			this.image.HeaderText = "";
			this.image.Image = hi_anticoag.My.Resources.Resources._14x14__2_;
			this.image.Name = "image";
			this.image.ReadOnly = true;
			this.image.Width = 20;
			//
			// two
			//
			DataGridViewCellStyle2.BackColor = Color.AliceBlue;
			DataGridViewCellStyle2.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			DataGridViewCellStyle2.SelectionBackColor = SystemColors.ActiveCaption;
			this.two.DefaultCellStyle = DataGridViewCellStyle2;
			this.two.HeaderText = "Data";
			this.two.Name = "two";
			this.two.ReadOnly = true;
			this.two.Width = 180;
			//
			// three
			//
			DataGridViewCellStyle3.BackColor = Color.AliceBlue;
			DataGridViewCellStyle3.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			DataGridViewCellStyle3.SelectionBackColor = SystemColors.ActiveCaption;
			this.three.DefaultCellStyle = DataGridViewCellStyle3;
			this.three.HeaderText = "Date";
			this.three.Name = "three";
			this.three.ReadOnly = true;
			this.three.Width = 70;
			//
			// four
			//
			DataGridViewCellStyle4.BackColor = Color.AliceBlue;
			DataGridViewCellStyle4.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			DataGridViewCellStyle4.SelectionBackColor = SystemColors.ActiveCaption;
			this.four.DefaultCellStyle = DataGridViewCellStyle4;
			this.four.HeaderText = "Comments";
			this.four.Name = "four";
			this.four.ReadOnly = true;
			this.four.Width = 600;
			//
			// Label21
			//
			this.Label21.AutoSize = true;
			this.Label21.Font = new Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, (byte)0);
			this.Label21.Location = new Point(16, 16);
			this.Label21.Name = "Label21";
			this.Label21.Size = new Size(126, 14);
			this.Label21.TabIndex = 80;
			this.Label21.Text = "Payment related data:";
			//
			// GroupBox1
			//
			this.GroupBox1.Controls.Add(this.RCES);
			this.GroupBox1.ForeColor = SystemColors.ControlText;
			this.GroupBox1.Location = new Point(16, 16);
			this.GroupBox1.Name = "GroupBox1";
			this.GroupBox1.Size = new Size(582, 55);
			this.GroupBox1.TabIndex = 0;
			this.GroupBox1.TabStop = false;
			this.GroupBox1.Text = "Enhanced Service";
			//
			// RCES
			//
			this.RCES.BackColor = Color.Transparent;
			this.RCES.Caption = "Anticoag - enhanced service commenced";
			this.RCES.Description = "Anticoag monitoring – enhanced service admin";
			this.RCES.EpisodeType = null;
			this.RCES.EpisodeTypeFlag = false;
			this.RCES.Extension = null;
			this.RCES.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCES.HiddenExt = "";
			this.RCES.LabelStatus = null;
			this.RCES.Location = new Point(6, 25);
			this.RCES.Name = "RCES";
			this.RCES.Priority = 2;
			this.RCES.QualifierType = null;
			this.RCES.QualifierValue = null;
			this.RCES.RCtermID = "YanNb";
			this.RCES.RCtermIDE = "000000";
			this.RCES.ReadCode = "9k2..";
			this.RCES.SetToolTip = null;
			this.RCES.Size = new Size(262, 20);
			this.RCES.StartDate = new DateTime(0);
			this.RCES.TabIndex = 0;
			this.RCES.Units = null;
			this.RCES.Value = 0;
			this.RCES.Visibility = true;
			this.RCES.vText = "";
			this.RCES.vTextStatus = true;
			//
			// GroupBox2
			//
			this.GroupBox2.Controls.Add(this.LblLocus);
			this.GroupBox2.Controls.Add(this.RCLocus);
			this.GroupBox2.Controls.Add(this.RCDuration);
			this.GroupBox2.Controls.Add(this.Label2);
			this.GroupBox2.Controls.Add(this.CmboDuration);
			this.GroupBox2.Controls.Add(this.CmboINRTo);
			this.GroupBox2.Controls.Add(this.CmboINRFrom);
			this.GroupBox2.Controls.Add(this.RCINR);
			this.GroupBox2.Controls.Add(this.RCSharedCare);
			this.GroupBox2.Controls.Add(this.RCPrimaryCare);
			this.GroupBox2.Controls.Add(this.RCRecord);
			this.GroupBox2.Controls.Add(this.RCStarted);
			this.GroupBox2.ForeColor = SystemColors.ControlText;
			this.GroupBox2.Location = new Point(16, 83);
			this.GroupBox2.Name = "GroupBox2";
			this.GroupBox2.Size = new Size(582, 144);
			this.GroupBox2.TabIndex = 1;
			this.GroupBox2.TabStop = false;
			this.GroupBox2.Text = "Treatment Started";
			//
			// LblLocus
			//
			this.LblLocus.AutoSize = true;
			this.LblLocus.Location = new Point(23, 88);
			this.LblLocus.Name = "LblLocus";
			this.LblLocus.Size = new Size(76, 14);
			this.LblLocus.TabIndex = 6;
			this.LblLocus.Text = "Locus of Care";
			//
			// RCLocus
			//
			this.RCLocus.BackColor = Color.Transparent;
			this.RCLocus.Caption = "Locus of care";
			this.RCLocus.Description = null;
			this.RCLocus.EpisodeType = null;
			this.RCLocus.EpisodeTypeFlag = false;
			this.RCLocus.Extension = null;
			this.RCLocus.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCLocus.HiddenExt = "";
			this.RCLocus.LabelStatus = null;
			this.RCLocus.Location = new Point(6, 85);
			this.RCLocus.Name = "RCLocus";
			this.RCLocus.Priority = 0;
			this.RCLocus.QualifierType = null;
			this.RCLocus.QualifierValue = null;
			this.RCLocus.RCtermID = "000000";
			this.RCLocus.RCtermIDE = "000000";
			this.RCLocus.ReadCode = "9N4Z.";
			this.RCLocus.SetToolTip = null;
			this.RCLocus.Size = new Size(53, 20);
			this.RCLocus.StartDate = new DateTime(0);
			this.RCLocus.TabIndex = 15;
			this.RCLocus.Units = null;
			this.RCLocus.Value = 0;
			this.RCLocus.Visibility = true;
			this.RCLocus.Visible = false;
			this.RCLocus.vText = "";
			this.RCLocus.vTextStatus = true;
			//
			// RCDuration
			//
			this.RCDuration.BackColor = Color.Transparent;
			this.RCDuration.Caption = "Duration";
			this.RCDuration.Description = "Warfarin monitoring NOS";
			this.RCDuration.EpisodeType = null;
			this.RCDuration.EpisodeTypeFlag = false;
			this.RCDuration.Extension = null;
			this.RCDuration.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCDuration.HiddenExt = "";
			this.RCDuration.LabelStatus = null;
			this.RCDuration.Location = new Point(225, 52);
			this.RCDuration.Name = "RCDuration";
			this.RCDuration.Priority = 2;
			this.RCDuration.QualifierType = null;
			this.RCDuration.QualifierValue = null;
			this.RCDuration.RCtermID = "00edM";
			this.RCDuration.RCtermIDE = "000000";
			this.RCDuration.ReadCode = "66QZ.";
			this.RCDuration.SetToolTip = null;
			this.RCDuration.Size = new Size(141, 20);
			this.RCDuration.StartDate = new DateTime(0);
			this.RCDuration.TabIndex = 11;
			this.RCDuration.Units = null;
			this.RCDuration.Value = 0;
			this.RCDuration.Visibility = true;
			this.RCDuration.vText = "";
			this.RCDuration.vTextStatus = false;
			//
			// Label2
			//
			this.Label2.AutoSize = true;
			this.Label2.Location = new Point(411, 28);
			this.Label2.Name = "Label2";
			this.Label2.Size = new Size(19, 14);
			this.Label2.TabIndex = 10;
			this.Label2.Text = "To";
			//
			// CmboDuration
			//
			this.CmboDuration.DropDownStyle = ComboBoxStyle.DropDownList;
			this.CmboDuration.FormattingEnabled = true;
			this.CmboDuration.Items.AddRange(new object[] {"", "Weeks", "Months", "Years", "Unknown", "Lifelong"});
			this.CmboDuration.Location = new Point(373, 50);
			this.CmboDuration.Name = "CmboDuration";
			this.CmboDuration.Size = new Size(125, 22);
			this.CmboDuration.TabIndex = 9;
			//
			// CmboINRTo
			//
			this.CmboINRTo.DropDownStyle = ComboBoxStyle.DropDownList;
			this.CmboINRTo.FormattingEnabled = true;
			this.CmboINRTo.Items.AddRange(new object[] {"", "1.0", "1.5", "2.0", "2.5", "3.0", "3.5", "4.0", "4.5", "5.0"});
			this.CmboINRTo.Location = new Point(434, 23);
			this.CmboINRTo.Name = "CmboINRTo";
			this.CmboINRTo.Size = new Size(64, 22);
			this.CmboINRTo.TabIndex = 8;
			//
			// CmboINRFrom
			//
			this.CmboINRFrom.DropDownStyle = ComboBoxStyle.DropDownList;
			this.CmboINRFrom.FormattingEnabled = true;
			this.CmboINRFrom.Items.AddRange(new object[] {"", "1.0", "1.5", "2.0", "2.5", "3.0", "3.5", "4.0", "4.5", "5.0"});
			this.CmboINRFrom.Location = new Point(342, 23);
			this.CmboINRFrom.Name = "CmboINRFrom";
			this.CmboINRFrom.Size = new Size(64, 22);
			this.CmboINRFrom.TabIndex = 7;
			//
			// RCINR
			//
			this.RCINR.BackColor = Color.Transparent;
			this.RCINR.Caption = "Target INR";
			this.RCINR.Description = "Target INR";
			this.RCINR.EpisodeType = null;
			this.RCINR.EpisodeTypeFlag = false;
			this.RCINR.Extension = null;
			this.RCINR.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCINR.HiddenExt = "";
			this.RCINR.LabelStatus = null;
			this.RCINR.Location = new Point(225, 25);
			this.RCINR.Name = "RCINR";
			this.RCINR.Priority = 2;
			this.RCINR.QualifierType = null;
			this.RCINR.QualifierValue = null;
			this.RCINR.RCtermID = "Yakov";
			this.RCINR.RCtermIDE = "000000";
			this.RCINR.ReadCode = "66Q7.";
			this.RCINR.SetToolTip = null;
			this.RCINR.Size = new Size(112, 20);
			this.RCINR.StartDate = new DateTime(0);
			this.RCINR.TabIndex = 4;
			this.RCINR.Units = null;
			this.RCINR.Value = 0;
			this.RCINR.Visibility = true;
			this.RCINR.vText = "";
			this.RCINR.vTextStatus = true;
			//
			// RCSharedCare
			//
			this.RCSharedCare.BackColor = Color.Transparent;
			this.RCSharedCare.Caption = "Drug monitoring - shared care";
			this.RCSharedCare.Description = "High risk drug monitoring – shared care";
			this.RCSharedCare.EpisodeType = null;
			this.RCSharedCare.EpisodeTypeFlag = false;
			this.RCSharedCare.Extension = null;
			this.RCSharedCare.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCSharedCare.HiddenExt = "";
			this.RCSharedCare.LabelStatus = null;
			this.RCSharedCare.Location = new Point(350, 111);
			this.RCSharedCare.Name = "RCSharedCare";
			this.RCSharedCare.Priority = 2;
			this.RCSharedCare.QualifierType = null;
			this.RCSharedCare.QualifierValue = null;
			this.RCSharedCare.RCtermID = "Yao8r";
			this.RCSharedCare.RCtermIDE = "000000";
			this.RCSharedCare.ReadCode = "66P8.";
			this.RCSharedCare.SetToolTip = null;
			this.RCSharedCare.Size = new Size(210, 20);
			this.RCSharedCare.StartDate = new DateTime(0);
			this.RCSharedCare.TabIndex = 3;
			this.RCSharedCare.Units = null;
			this.RCSharedCare.Value = 0;
			this.RCSharedCare.Visibility = true;
			this.RCSharedCare.vText = "";
			this.RCSharedCare.vTextStatus = true;
			//
			// RCPrimaryCare
			//
			this.RCPrimaryCare.BackColor = Color.Transparent;
			this.RCPrimaryCare.Caption = "Drug monitoring - primary care";
			this.RCPrimaryCare.Description = "High risk drug monitoring – primary care";
			this.RCPrimaryCare.EpisodeType = null;
			this.RCPrimaryCare.EpisodeTypeFlag = false;
			this.RCPrimaryCare.Extension = null;
			this.RCPrimaryCare.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCPrimaryCare.HiddenExt = "";
			this.RCPrimaryCare.LabelStatus = null;
			this.RCPrimaryCare.Location = new Point(8, 111);
			this.RCPrimaryCare.Name = "RCPrimaryCare";
			this.RCPrimaryCare.Priority = 2;
			this.RCPrimaryCare.QualifierType = null;
			this.RCPrimaryCare.QualifierValue = null;
			this.RCPrimaryCare.RCtermID = "Yao8p";
			this.RCPrimaryCare.RCtermIDE = "000000";
			this.RCPrimaryCare.ReadCode = "66P7.";
			this.RCPrimaryCare.SetToolTip = null;
			this.RCPrimaryCare.Size = new Size(208, 20);
			this.RCPrimaryCare.StartDate = new DateTime(0);
			this.RCPrimaryCare.TabIndex = 2;
			this.RCPrimaryCare.Units = null;
			this.RCPrimaryCare.Value = 0;
			this.RCPrimaryCare.Visibility = true;
			this.RCPrimaryCare.vText = "";
			this.RCPrimaryCare.vTextStatus = true;
			//
			// RCRecord
			//
			this.RCRecord.BackColor = Color.Transparent;
			this.RCRecord.Caption = "Anticoag therapy discussed";
			this.RCRecord.Description = "Anticoagulation therapy discussed";
			this.RCRecord.EpisodeType = null;
			this.RCRecord.EpisodeTypeFlag = false;
			this.RCRecord.Extension = null;
			this.RCRecord.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCRecord.HiddenExt = "";
			this.RCRecord.LabelStatus = null;
			this.RCRecord.Location = new Point(8, 51);
			this.RCRecord.Name = "RCRecord";
			this.RCRecord.Priority = 2;
			this.RCRecord.QualifierType = null;
			this.RCRecord.QualifierValue = null;
			this.RCRecord.RCtermID = "YamOb";
			this.RCRecord.RCtermIDE = "000000";
			this.RCRecord.ReadCode = "67P3.";
			this.RCRecord.SetToolTip = null;
			this.RCRecord.Size = new Size(199, 20);
			this.RCRecord.StartDate = new DateTime(0);
			this.RCRecord.TabIndex = 1;
			this.RCRecord.Units = null;
			this.RCRecord.Value = 0;
			this.RCRecord.Visibility = true;
			this.RCRecord.vText = "";
			this.RCRecord.vTextStatus = true;
			//
			// RCStarted
			//
			this.RCStarted.BackColor = Color.Transparent;
			this.RCStarted.Caption = "Warfarin therapy started";
			this.RCStarted.Description = "Warfarin therapy started";
			this.RCStarted.EpisodeType = null;
			this.RCStarted.EpisodeTypeFlag = false;
			this.RCStarted.Extension = "";
			this.RCStarted.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCStarted.HiddenExt = "";
			this.RCStarted.LabelStatus = null;
			this.RCStarted.Location = new Point(6, 25);
			this.RCStarted.Name = "RCStarted";
			this.RCStarted.Priority = 2;
			this.RCStarted.QualifierType = null;
			this.RCStarted.QualifierValue = null;
			this.RCStarted.RCtermID = "00edL";
			this.RCStarted.RCtermIDE = "000000";
			this.RCStarted.ReadCode = "66Q6.";
			this.RCStarted.SetToolTip = null;
			this.RCStarted.Size = new Size(201, 20);
			this.RCStarted.StartDate = new DateTime(0);
			this.RCStarted.TabIndex = 0;
			this.RCStarted.Units = null;
			this.RCStarted.Value = 0;
			this.RCStarted.Visibility = true;
			this.RCStarted.vText = "";
			this.RCStarted.vTextStatus = true;
			//
			// GroupBox3
			//
			this.GroupBox3.Controls.Add(this.LblDiagnosis);
			this.GroupBox3.Controls.Add(this.RCDiagnosis);
			this.GroupBox3.Controls.Add(this.RCRecurrentDVT);
			this.GroupBox3.Controls.Add(this.RCCardioversion);
			this.GroupBox3.Controls.Add(this.RCReplacement);
			this.GroupBox3.Controls.Add(this.RCValvular);
			this.GroupBox3.Controls.Add(this.RCCardiomyopathy);
			this.GroupBox3.Controls.Add(this.RCAFib);
			this.GroupBox3.Controls.Add(this.RCAntiphos);
			this.GroupBox3.Controls.Add(this.RCOther);
			this.GroupBox3.Controls.Add(this.RCMural);
			this.GroupBox3.Controls.Add(this.RCEmbolus);
			this.GroupBox3.Controls.Add(this.RCEmbolism);
			this.GroupBox3.Controls.Add(this.RCDefect);
			this.GroupBox3.Controls.Add(this.RCDVT);
			this.GroupBox3.ForeColor = SystemColors.ControlText;
			this.GroupBox3.Location = new Point(16, 238);
			this.GroupBox3.Name = "GroupBox3";
			this.GroupBox3.Size = new Size(582, 225);
			this.GroupBox3.TabIndex = 2;
			this.GroupBox3.TabStop = false;
			//
			// LblDiagnosis
			//
			this.LblDiagnosis.AutoSize = true;
			this.LblDiagnosis.Location = new Point(22, 16);
			this.LblDiagnosis.Name = "LblDiagnosis";
			this.LblDiagnosis.Size = new Size(54, 14);
			this.LblDiagnosis.TabIndex = 15;
			this.LblDiagnosis.Text = "Diagnosis";
			//
			// RCDiagnosis
			//
			this.RCDiagnosis.BackColor = Color.Transparent;
			this.RCDiagnosis.Caption = "Diagnosis";
			this.RCDiagnosis.Description = null;
			this.RCDiagnosis.EpisodeType = null;
			this.RCDiagnosis.EpisodeTypeFlag = false;
			this.RCDiagnosis.Extension = null;
			this.RCDiagnosis.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCDiagnosis.HiddenExt = "";
			this.RCDiagnosis.LabelStatus = null;
			this.RCDiagnosis.Location = new Point(6, 13);
			this.RCDiagnosis.Name = "RCDiagnosis";
			this.RCDiagnosis.Priority = 0;
			this.RCDiagnosis.QualifierType = null;
			this.RCDiagnosis.QualifierValue = null;
			this.RCDiagnosis.RCtermID = "000000";
			this.RCDiagnosis.RCtermIDE = "000000";
			this.RCDiagnosis.ReadCode = "9N4Z.";
			this.RCDiagnosis.SetToolTip = null;
			this.RCDiagnosis.Size = new Size(53, 20);
			this.RCDiagnosis.StartDate = new DateTime(0);
			this.RCDiagnosis.TabIndex = 14;
			this.RCDiagnosis.Units = null;
			this.RCDiagnosis.Value = 0;
			this.RCDiagnosis.Visibility = true;
			this.RCDiagnosis.Visible = false;
			this.RCDiagnosis.vText = "";
			this.RCDiagnosis.vTextStatus = true;
			//
			// RCRecurrentDVT
			//
			this.RCRecurrentDVT.BackColor = Color.Transparent;
			this.RCRecurrentDVT.Caption = "Recurrent DVT";
			this.RCRecurrentDVT.Description = "Deep vein thromb lower limb";
			this.RCRecurrentDVT.EpisodeType = null;
			this.RCRecurrentDVT.EpisodeTypeFlag = false;
			this.RCRecurrentDVT.Extension = "";
			this.RCRecurrentDVT.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCRecurrentDVT.HiddenExt = "Recurrent DVT";
			this.RCRecurrentDVT.LabelStatus = null;
			this.RCRecurrentDVT.Location = new Point(6, 64);
			this.RCRecurrentDVT.Name = "RCRecurrentDVT";
			this.RCRecurrentDVT.Priority = 2;
			this.RCRecurrentDVT.QualifierType = null;
			this.RCRecurrentDVT.QualifierValue = null;
			this.RCRecurrentDVT.RCtermID = "Y20L6";
			this.RCRecurrentDVT.RCtermIDE = "000000";
			this.RCRecurrentDVT.ReadCode = "G801D";
			this.RCRecurrentDVT.SetToolTip = null;
			this.RCRecurrentDVT.Size = new Size(236, 20);
			this.RCRecurrentDVT.StartDate = new DateTime(0);
			this.RCRecurrentDVT.TabIndex = 13;
			this.RCRecurrentDVT.Units = null;
			this.RCRecurrentDVT.Value = 0;
			this.RCRecurrentDVT.Visibility = true;
			this.RCRecurrentDVT.vText = "";
			this.RCRecurrentDVT.vTextStatus = true;
			//
			// RCCardioversion
			//
			this.RCCardioversion.BackColor = Color.Transparent;
			this.RCCardioversion.Caption = "External cardioversion ";
			this.RCCardioversion.Description = "External cardioversion NEC";
			this.RCCardioversion.EpisodeType = null;
			this.RCCardioversion.EpisodeTypeFlag = false;
			this.RCCardioversion.Extension = null;
			this.RCCardioversion.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCCardioversion.HiddenExt = "";
			this.RCCardioversion.LabelStatus = null;
			this.RCCardioversion.Location = new Point(324, 168);
			this.RCCardioversion.Name = "RCCardioversion";
			this.RCCardioversion.Priority = 2;
			this.RCCardioversion.QualifierType = null;
			this.RCCardioversion.QualifierValue = null;
			this.RCCardioversion.RCtermID = "00hD5";
			this.RCCardioversion.RCtermIDE = "000000";
			this.RCCardioversion.ReadCode = "7L1H1";
			this.RCCardioversion.SetToolTip = null;
			this.RCCardioversion.Size = new Size(236, 20);
			this.RCCardioversion.StartDate = new DateTime(0);
			this.RCCardioversion.TabIndex = 12;
			this.RCCardioversion.Units = null;
			this.RCCardioversion.Value = 0;
			this.RCCardioversion.Visibility = true;
			this.RCCardioversion.vText = "";
			this.RCCardioversion.vTextStatus = true;
			//
			// RCReplacement
			//
			this.RCReplacement.BackColor = Color.Transparent;
			this.RCReplacement.Caption = "Replacement heart valve ";
			this.RCReplacement.Description = "Prosthet repl heart valve NEC";
			this.RCReplacement.EpisodeType = null;
			this.RCReplacement.EpisodeTypeFlag = false;
			this.RCReplacement.Extension = null;
			this.RCReplacement.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCReplacement.HiddenExt = "";
			this.RCReplacement.LabelStatus = null;
			this.RCReplacement.Location = new Point(324, 142);
			this.RCReplacement.Name = "RCReplacement";
			this.RCReplacement.Priority = 2;
			this.RCReplacement.QualifierType = null;
			this.RCReplacement.QualifierValue = null;
			this.RCReplacement.RCtermID = "00fkj";
			this.RCReplacement.RCtermIDE = "000000";
			this.RCReplacement.ReadCode = "79142";
			this.RCReplacement.SetToolTip = null;
			this.RCReplacement.Size = new Size(236, 20);
			this.RCReplacement.StartDate = new DateTime(0);
			this.RCReplacement.TabIndex = 11;
			this.RCReplacement.Units = null;
			this.RCReplacement.Value = 0;
			this.RCReplacement.Visibility = true;
			this.RCReplacement.vText = "";
			this.RCReplacement.vTextStatus = true;
			//
			// RCValvular
			//
			this.RCValvular.BackColor = Color.Transparent;
			this.RCValvular.Caption = "Valvular heart disease";
			this.RCValvular.Description = "Valvular Heart Disease";
			this.RCValvular.EpisodeType = null;
			this.RCValvular.EpisodeTypeFlag = false;
			this.RCValvular.Extension = null;
			this.RCValvular.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCValvular.HiddenExt = "";
			this.RCValvular.LabelStatus = null;
			this.RCValvular.Location = new Point(324, 116);
			this.RCValvular.Name = "RCValvular";
			this.RCValvular.Priority = 2;
			this.RCValvular.QualifierType = null;
			this.RCValvular.QualifierValue = null;
			this.RCValvular.RCtermID = "00lTu";
			this.RCValvular.RCtermIDE = "000000";
			this.RCValvular.ReadCode = "G54z5";
			this.RCValvular.SetToolTip = null;
			this.RCValvular.Size = new Size(236, 20);
			this.RCValvular.StartDate = new DateTime(0);
			this.RCValvular.TabIndex = 10;
			this.RCValvular.Units = null;
			this.RCValvular.Value = 0;
			this.RCValvular.Visibility = true;
			this.RCValvular.vText = "";
			this.RCValvular.vTextStatus = true;
			//
			// RCCardiomyopathy
			//
			this.RCCardiomyopathy.BackColor = Color.Transparent;
			this.RCCardiomyopathy.Caption = "Cardiomyopathy";
			this.RCCardiomyopathy.Description = "Cardiomyopathy NOS";
			this.RCCardiomyopathy.EpisodeType = null;
			this.RCCardiomyopathy.EpisodeTypeFlag = false;
			this.RCCardiomyopathy.Extension = null;
			this.RCCardiomyopathy.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCCardiomyopathy.HiddenExt = "";
			this.RCCardiomyopathy.LabelStatus = null;
			this.RCCardiomyopathy.Location = new Point(324, 90);
			this.RCCardiomyopathy.Name = "RCCardiomyopathy";
			this.RCCardiomyopathy.Priority = 2;
			this.RCCardiomyopathy.QualifierType = null;
			this.RCCardiomyopathy.QualifierValue = null;
			this.RCCardiomyopathy.RCtermID = "00lUQ";
			this.RCCardiomyopathy.RCtermIDE = "000000";
			this.RCCardiomyopathy.ReadCode = "G55z.";
			this.RCCardiomyopathy.SetToolTip = null;
			this.RCCardiomyopathy.Size = new Size(236, 20);
			this.RCCardiomyopathy.StartDate = new DateTime(0);
			this.RCCardiomyopathy.TabIndex = 9;
			this.RCCardiomyopathy.Units = null;
			this.RCCardiomyopathy.Value = 0;
			this.RCCardiomyopathy.Visibility = true;
			this.RCCardiomyopathy.vText = "";
			this.RCCardiomyopathy.vTextStatus = true;
			//
			// RCAFib
			//
			this.RCAFib.BackColor = Color.Transparent;
			this.RCAFib.Caption = "Atrial fibrillation";
			this.RCAFib.Description = "Atrial fibrillation";
			this.RCAFib.EpisodeType = null;
			this.RCAFib.EpisodeTypeFlag = false;
			this.RCAFib.Extension = null;
			this.RCAFib.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCAFib.HiddenExt = "";
			this.RCAFib.LabelStatus = null;
			this.RCAFib.Location = new Point(324, 64);
			this.RCAFib.Name = "RCAFib";
			this.RCAFib.Priority = 2;
			this.RCAFib.QualifierType = null;
			this.RCAFib.QualifierValue = null;
			this.RCAFib.RCtermID = "00lVN";
			this.RCAFib.RCtermIDE = "000000";
			this.RCAFib.ReadCode = "G5730";
			this.RCAFib.SetToolTip = null;
			this.RCAFib.Size = new Size(236, 20);
			this.RCAFib.StartDate = new DateTime(0);
			this.RCAFib.TabIndex = 8;
			this.RCAFib.Units = null;
			this.RCAFib.Value = 0;
			this.RCAFib.Visibility = true;
			this.RCAFib.vText = "";
			this.RCAFib.vTextStatus = true;
			//
			// RCAntiphos
			//
			this.RCAntiphos.BackColor = Color.Transparent;
			this.RCAntiphos.Caption = "Antiphospholipid syndrome";
			this.RCAntiphos.Description = "Antiphospholipid syndrome";
			this.RCAntiphos.EpisodeType = null;
			this.RCAntiphos.EpisodeTypeFlag = false;
			this.RCAntiphos.Extension = null;
			this.RCAntiphos.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCAntiphos.HiddenExt = "";
			this.RCAntiphos.LabelStatus = null;
			this.RCAntiphos.Location = new Point(324, 38);
			this.RCAntiphos.Name = "RCAntiphos";
			this.RCAntiphos.Priority = 2;
			this.RCAntiphos.QualifierType = null;
			this.RCAntiphos.QualifierValue = null;
			this.RCAntiphos.RCtermID = "00nPQ";
			this.RCAntiphos.RCtermIDE = "000000";
			this.RCAntiphos.ReadCode = "N006.";
			this.RCAntiphos.SetToolTip = null;
			this.RCAntiphos.Size = new Size(236, 20);
			this.RCAntiphos.StartDate = new DateTime(0);
			this.RCAntiphos.TabIndex = 7;
			this.RCAntiphos.Units = null;
			this.RCAntiphos.Value = 0;
			this.RCAntiphos.Visibility = true;
			this.RCAntiphos.vText = "";
			this.RCAntiphos.vTextStatus = true;
			//
			// RCOther
			//
			this.RCOther.BackColor = Color.Transparent;
			this.RCOther.Caption = "Warfarin indicated for other reason";
			this.RCOther.Description = "Warfarin indicated";
			this.RCOther.EpisodeType = null;
			this.RCOther.EpisodeTypeFlag = false;
			this.RCOther.Extension = null;
			this.RCOther.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCOther.HiddenExt = "";
			this.RCOther.LabelStatus = null;
			this.RCOther.Location = new Point(8, 194);
			this.RCOther.Name = "RCOther";
			this.RCOther.Priority = 2;
			this.RCOther.QualifierType = null;
			this.RCOther.QualifierValue = null;
			this.RCOther.RCtermID = "Yaklk";
			this.RCOther.RCtermIDE = "000000";
			this.RCOther.ReadCode = "8BG7.";
			this.RCOther.SetToolTip = null;
			this.RCOther.Size = new Size(236, 20);
			this.RCOther.StartDate = new DateTime(0);
			this.RCOther.TabIndex = 6;
			this.RCOther.Units = null;
			this.RCOther.Value = 0;
			this.RCOther.Visibility = true;
			this.RCOther.vText = "";
			this.RCOther.vTextStatus = true;
			//
			// RCMural
			//
			this.RCMural.BackColor = Color.Transparent;
			this.RCMural.Caption = "Mural thrombosis";
			this.RCMural.Description = "Mural thrombosis";
			this.RCMural.EpisodeType = null;
			this.RCMural.EpisodeTypeFlag = false;
			this.RCMural.Extension = null;
			this.RCMural.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCMural.HiddenExt = "";
			this.RCMural.LabelStatus = null;
			this.RCMural.Location = new Point(6, 168);
			this.RCMural.Name = "RCMural";
			this.RCMural.Priority = 2;
			this.RCMural.QualifierType = null;
			this.RCMural.QualifierValue = null;
			this.RCMural.RCtermID = "00trZ";
			this.RCMural.RCtermIDE = "000000";
			this.RCMural.ReadCode = "G30A.";
			this.RCMural.SetToolTip = null;
			this.RCMural.Size = new Size(236, 20);
			this.RCMural.StartDate = new DateTime(0);
			this.RCMural.TabIndex = 5;
			this.RCMural.Units = null;
			this.RCMural.Value = 0;
			this.RCMural.Visibility = true;
			this.RCMural.vText = "";
			this.RCMural.vTextStatus = true;
			//
			// RCEmbolus
			//
			this.RCEmbolus.BackColor = Color.Transparent;
			this.RCEmbolus.Caption = "Embolus/thrombosis ";
			this.RCEmbolus.Description = "Embolus/thrombosis NOS";
			this.RCEmbolus.EpisodeType = null;
			this.RCEmbolus.EpisodeTypeFlag = false;
			this.RCEmbolus.Extension = null;
			this.RCEmbolus.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCEmbolus.HiddenExt = "";
			this.RCEmbolus.LabelStatus = null;
			this.RCEmbolus.Location = new Point(6, 142);
			this.RCEmbolus.Name = "RCEmbolus";
			this.RCEmbolus.Priority = 2;
			this.RCEmbolus.QualifierType = null;
			this.RCEmbolus.QualifierValue = null;
			this.RCEmbolus.RCtermID = "00lbq";
			this.RCEmbolus.RCtermIDE = "000000";
			this.RCEmbolus.ReadCode = "G82z.";
			this.RCEmbolus.SetToolTip = null;
			this.RCEmbolus.Size = new Size(236, 20);
			this.RCEmbolus.StartDate = new DateTime(0);
			this.RCEmbolus.TabIndex = 4;
			this.RCEmbolus.Units = null;
			this.RCEmbolus.Value = 0;
			this.RCEmbolus.Visibility = true;
			this.RCEmbolus.vText = "";
			this.RCEmbolus.vTextStatus = true;
			//
			// RCEmbolism
			//
			this.RCEmbolism.BackColor = Color.Transparent;
			this.RCEmbolism.Caption = "Pulmonary embolism";
			this.RCEmbolism.Description = "Pulmonary embolism";
			this.RCEmbolism.EpisodeType = null;
			this.RCEmbolism.EpisodeTypeFlag = false;
			this.RCEmbolism.Extension = null;
			this.RCEmbolism.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCEmbolism.HiddenExt = "";
			this.RCEmbolism.LabelStatus = null;
			this.RCEmbolism.Location = new Point(6, 116);
			this.RCEmbolism.Name = "RCEmbolism";
			this.RCEmbolism.Priority = 2;
			this.RCEmbolism.QualifierType = null;
			this.RCEmbolism.QualifierValue = null;
			this.RCEmbolism.RCtermID = "00lRd";
			this.RCEmbolism.RCtermIDE = "000000";
			this.RCEmbolism.ReadCode = "G401.";
			this.RCEmbolism.SetToolTip = null;
			this.RCEmbolism.Size = new Size(236, 20);
			this.RCEmbolism.StartDate = new DateTime(0);
			this.RCEmbolism.TabIndex = 3;
			this.RCEmbolism.Units = null;
			this.RCEmbolism.Value = 0;
			this.RCEmbolism.Visibility = true;
			this.RCEmbolism.vText = "";
			this.RCEmbolism.vTextStatus = true;
			//
			// RCDefect
			//
			this.RCDefect.BackColor = Color.Transparent;
			this.RCDefect.Caption = "Coagulation defect ";
			this.RCDefect.Description = "Coagulation defect NOS";
			this.RCDefect.EpisodeType = null;
			this.RCDefect.EpisodeTypeFlag = false;
			this.RCDefect.Extension = null;
			this.RCDefect.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCDefect.HiddenExt = "";
			this.RCDefect.LabelStatus = null;
			this.RCDefect.Location = new Point(6, 90);
			this.RCDefect.Name = "RCDefect";
			this.RCDefect.Priority = 2;
			this.RCDefect.QualifierType = null;
			this.RCDefect.QualifierValue = null;
			this.RCDefect.RCtermID = "00kMC";
			this.RCDefect.RCtermIDE = "000000";
			this.RCDefect.ReadCode = "D30z.";
			this.RCDefect.SetToolTip = null;
			this.RCDefect.Size = new Size(236, 20);
			this.RCDefect.StartDate = new DateTime(0);
			this.RCDefect.TabIndex = 2;
			this.RCDefect.Units = null;
			this.RCDefect.Value = 0;
			this.RCDefect.Visibility = true;
			this.RCDefect.vText = "";
			this.RCDefect.vTextStatus = true;
			//
			// RCDVT
			//
			this.RCDVT.BackColor = Color.Transparent;
			this.RCDVT.Caption = "Deep vein thromb lower limb";
			this.RCDVT.Description = "Deep vein thromb lower limb";
			this.RCDVT.EpisodeType = null;
			this.RCDVT.EpisodeTypeFlag = false;
			this.RCDVT.Extension = null;
			this.RCDVT.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCDVT.HiddenExt = "";
			this.RCDVT.LabelStatus = null;
			this.RCDVT.Location = new Point(6, 38);
			this.RCDVT.Name = "RCDVT";
			this.RCDVT.Priority = 2;
			this.RCDVT.QualifierType = null;
			this.RCDVT.QualifierValue = null;
			this.RCDVT.RCtermID = "Y20L6";
			this.RCDVT.RCtermIDE = "000000";
			this.RCDVT.ReadCode = "G801D";
			this.RCDVT.SetToolTip = null;
			this.RCDVT.Size = new Size(236, 20);
			this.RCDVT.StartDate = new DateTime(0);
			this.RCDVT.TabIndex = 0;
			this.RCDVT.Units = null;
			this.RCDVT.Value = 0;
			this.RCDVT.Visibility = true;
			this.RCDVT.vText = "";
			this.RCDVT.vTextStatus = true;
			//
			// Histgrid
			//
			this.Histgrid.AllowUserToAddRows = false;
			this.Histgrid.AllowUserToDeleteRows = false;
			DataGridViewCellStyle5.Alignment = DataGridViewContentAlignment.MiddleLeft;
			DataGridViewCellStyle5.BackColor = Color.LightSteelBlue;
			DataGridViewCellStyle5.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			DataGridViewCellStyle5.ForeColor = SystemColors.WindowText;
			DataGridViewCellStyle5.SelectionBackColor = SystemColors.Highlight;
			DataGridViewCellStyle5.SelectionForeColor = SystemColors.HighlightText;
			DataGridViewCellStyle5.WrapMode = DataGridViewTriState.True;
			this.Histgrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5;
			this.Histgrid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
			this.Histgrid.Columns.AddRange(new DataGridViewColumn[] {this.StartDate, this.Description, this.Comments});
			this.Histgrid.Location = new Point(16, 33);
			this.Histgrid.Name = "Histgrid";
			this.Histgrid.ReadOnly = true;
			this.Histgrid.RowTemplate.Height = 18;
			this.Histgrid.ShowEditingIcon = false;
			this.Histgrid.Size = new Size(584, 314);
			this.Histgrid.TabIndex = 84;
			//
			// StartDate
			//
			DataGridViewCellStyle6.Format = "d";
			DataGridViewCellStyle6.NullValue = null;
			this.StartDate.DefaultCellStyle = DataGridViewCellStyle6;
			this.StartDate.HeaderText = "Date";
			this.StartDate.Name = "StartDate";
			this.StartDate.ReadOnly = true;
			this.StartDate.Width = 75;
			//
			// Description
			//
			this.Description.HeaderText = "Description";
			this.Description.Name = "Description";
			this.Description.ReadOnly = true;
			this.Description.Width = 275;
			//
			// Comments
			//
			this.Comments.HeaderText = "Comments";
			this.Comments.Name = "Comments";
			this.Comments.ReadOnly = true;
			this.Comments.Width = 600;
			//
			// Label8
			//
			this.Label8.AutoSize = true;
			this.Label8.Font = new Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, (byte)0);
			this.Label8.Location = new Point(16, 16);
			this.Label8.Name = "Label8";
			this.Label8.Size = new Size(136, 14);
			this.Label8.TabIndex = 83;
			this.Label8.Text = "All anticoagulation data:";
			//
			// Label3
			//
			this.Label3.AutoSize = true;
			this.Label3.Location = new Point(231, 28);
			this.Label3.Name = "Label3";
			this.Label3.Size = new Size(198, 14);
			this.Label3.TabIndex = 2;
			//
			// TabPage4
			//
			this.TabPage4.Controls.Add(this.GroupBox9);
			this.TabPage4.Controls.Add(this.GroupBox8);
			this.TabPage4.Controls.Add(this.GroupBox7);
			this.TabPage4.Controls.Add(this.GroupBox5);
			this.TabPage4.Controls.Add(this.GroupBox4);
			this.TabPage4.Location = new Point(4, 22);
			this.TabPage4.Name = "TabPage4";
			this.TabPage4.Padding = new Padding(3);
			this.TabPage4.Size = new Size(615, 580);
			this.TabPage4.TabIndex = 3;
			this.TabPage4.Text = "Treatment Monitoring/Stopped";
			this.TabPage4.UseVisualStyleBackColor = true;
			//
			// GroupBox9
			//
			this.GroupBox9.Controls.Add(this.LblWarfarinInfo);
			this.GroupBox9.Controls.Add(this.RCRecordUpdated);
			this.GroupBox9.Controls.Add(this.RCAdviceDose);
			this.GroupBox9.ForeColor = SystemColors.ControlText;
			this.GroupBox9.Location = new Point(16, 359);
			this.GroupBox9.Name = "GroupBox9";
			this.GroupBox9.Size = new Size(582, 81);
			this.GroupBox9.TabIndex = 39;
			this.GroupBox9.TabStop = false;
			this.GroupBox9.Text = "Patient Safety";
			//
			// LblWarfarinInfo
			//
			this.LblWarfarinInfo.AutoSize = true;
			this.LblWarfarinInfo.Location = new Point(22, 52);
			this.LblWarfarinInfo.Name = "LblWarfarinInfo";
			this.LblWarfarinInfo.Size = new Size(136, 14);
			this.LblWarfarinInfo.TabIndex = 3;
			this.LblWarfarinInfo.TabStop = true;
			this.LblWarfarinInfo.Text = "Warfarin Information Sheet";
			//
			// RCRecordUpdated
			//
			this.RCRecordUpdated.BackColor = Color.Transparent;
			this.RCRecordUpdated.Caption = "Patient held anticoag therapy record updated";
			this.RCRecordUpdated.Description = "Patient held anticoag therapy record updated - ES admin";
			this.RCRecordUpdated.EpisodeType = null;
			this.RCRecordUpdated.EpisodeTypeFlag = false;
			this.RCRecordUpdated.Extension = null;
			this.RCRecordUpdated.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCRecordUpdated.HiddenExt = "";
			this.RCRecordUpdated.LabelStatus = null;
			this.RCRecordUpdated.Location = new Point(280, 25);
			this.RCRecordUpdated.Name = "RCRecordUpdated";
			this.RCRecordUpdated.Priority = 2;
			this.RCRecordUpdated.QualifierType = null;
			this.RCRecordUpdated.QualifierValue = null;
			this.RCRecordUpdated.RCtermID = "YanOP";
			this.RCRecordUpdated.RCtermIDE = "000000";
			this.RCRecordUpdated.ReadCode = "9k23.";
			this.RCRecordUpdated.SetToolTip = null;
			this.RCRecordUpdated.Size = new Size(280, 20);
			this.RCRecordUpdated.StartDate = new DateTime(0);
			this.RCRecordUpdated.TabIndex = 2;
			this.RCRecordUpdated.Units = null;
			this.RCRecordUpdated.Value = 0;
			this.RCRecordUpdated.Visibility = true;
			this.RCRecordUpdated.vText = "";
			this.RCRecordUpdated.vTextStatus = true;
			//
			// RCAdviceDose
			//
			this.RCAdviceDose.BackColor = Color.Transparent;
			this.RCAdviceDose.Caption = "Patient advised of anticoag dose";
			this.RCAdviceDose.Description = "Patient advised of anticoagulation dose";
			this.RCAdviceDose.EpisodeType = null;
			this.RCAdviceDose.EpisodeTypeFlag = false;
			this.RCAdviceDose.Extension = null;
			this.RCAdviceDose.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCAdviceDose.HiddenExt = "";
			this.RCAdviceDose.LabelStatus = null;
			this.RCAdviceDose.Location = new Point(6, 25);
			this.RCAdviceDose.Name = "RCAdviceDose";
			this.RCAdviceDose.Priority = 2;
			this.RCAdviceDose.QualifierType = null;
			this.RCAdviceDose.QualifierValue = null;
			this.RCAdviceDose.RCtermID = "00edK";
			this.RCAdviceDose.RCtermIDE = "000000";
			this.RCAdviceDose.ReadCode = "8CAu.";
			this.RCAdviceDose.SetToolTip = null;
			this.RCAdviceDose.Size = new Size(228, 20);
			this.RCAdviceDose.StartDate = new DateTime(0);
			this.RCAdviceDose.TabIndex = 0;
			this.RCAdviceDose.Units = null;
			this.RCAdviceDose.Value = 0;
			this.RCAdviceDose.Visibility = true;
			this.RCAdviceDose.vText = "";
			this.RCAdviceDose.vTextStatus = true;
			//
			// GroupBox8
			//
			this.GroupBox8.Controls.Add(this.RCESOff);
			this.GroupBox8.Controls.Add(this.RCStopped);
			this.GroupBox8.ForeColor = SystemColors.ControlText;
			this.GroupBox8.Location = new Point(16, 292);
			this.GroupBox8.Name = "GroupBox8";
			this.GroupBox8.Size = new Size(582, 58);
			this.GroupBox8.TabIndex = 38;
			this.GroupBox8.TabStop = false;
			this.GroupBox8.Text = "Treatment Stopped";
			//
			// RCESOff
			//
			this.RCESOff.BackColor = Color.Transparent;
			this.RCESOff.Caption = "Anticoag - enhanced service completed";
			this.RCESOff.Description = "Anticoag monitoring– enhanced serv compl";
			this.RCESOff.EpisodeType = null;
			this.RCESOff.EpisodeTypeFlag = false;
			this.RCESOff.Extension = null;
			this.RCESOff.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCESOff.HiddenExt = "";
			this.RCESOff.LabelStatus = null;
			this.RCESOff.Location = new Point(304, 25);
			this.RCESOff.Name = "RCESOff";
			this.RCESOff.Priority = 2;
			this.RCESOff.QualifierType = null;
			this.RCESOff.QualifierValue = null;
			this.RCESOff.RCtermID = "YanOP";
			this.RCESOff.RCtermIDE = "000000";
			this.RCESOff.ReadCode = "9k20.";
			this.RCESOff.SetToolTip = null;
			this.RCESOff.Size = new Size(256, 20);
			this.RCESOff.StartDate = new DateTime(0);
			this.RCESOff.TabIndex = 2;
			this.RCESOff.Units = null;
			this.RCESOff.Value = 0;
			this.RCESOff.Visibility = true;
			this.RCESOff.vText = "";
			this.RCESOff.vTextStatus = true;
			//
			// RCStopped
			//
			this.RCStopped.BackColor = Color.Transparent;
			this.RCStopped.Caption = "Warfarin stopped";
			this.RCStopped.Description = "Warfarin therapy stopped";
			this.RCStopped.EpisodeType = null;
			this.RCStopped.EpisodeTypeFlag = false;
			this.RCStopped.Extension = null;
			this.RCStopped.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCStopped.HiddenExt = "";
			this.RCStopped.LabelStatus = null;
			this.RCStopped.Location = new Point(6, 25);
			this.RCStopped.Name = "RCStopped";
			this.RCStopped.Priority = 2;
			this.RCStopped.QualifierType = null;
			this.RCStopped.QualifierValue = null;
			this.RCStopped.RCtermID = "00edK";
			this.RCStopped.RCtermIDE = "000000";
			this.RCStopped.ReadCode = "66Q5.";
			this.RCStopped.SetToolTip = null;
			this.RCStopped.Size = new Size(201, 20);
			this.RCStopped.StartDate = new DateTime(0);
			this.RCStopped.TabIndex = 0;
			this.RCStopped.Units = null;
			this.RCStopped.Value = 0;
			this.RCStopped.Visibility = true;
			this.RCStopped.vText = "";
			this.RCStopped.vTextStatus = true;
			//
			// GroupBox7
			//
			this.GroupBox7.Controls.Add(this.RCCompliance);
			this.GroupBox7.Controls.Add(this.RCSideEffects);
			this.GroupBox7.Controls.Add(this.RCAdverse);
			this.GroupBox7.Controls.Add(this.RCHaemorrhage);
			this.GroupBox7.ForeColor = SystemColors.ControlText;
			this.GroupBox7.Location = new Point(16, 202);
			this.GroupBox7.Name = "GroupBox7";
			this.GroupBox7.Size = new Size(582, 81);
			this.GroupBox7.TabIndex = 37;
			this.GroupBox7.TabStop = false;
			this.GroupBox7.Text = "Complications";
			//
			// RCCompliance
			//
			this.RCCompliance.BackColor = Color.Transparent;
			this.RCCompliance.Caption = "Poor compliance";
			this.RCCompliance.Description = "Poor compliance";
			this.RCCompliance.EpisodeType = null;
			this.RCCompliance.EpisodeTypeFlag = false;
			this.RCCompliance.Extension = null;
			this.RCCompliance.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCCompliance.HiddenExt = "";
			this.RCCompliance.LabelStatus = null;
			this.RCCompliance.Location = new Point(359, 51);
			this.RCCompliance.Name = "RCCompliance";
			this.RCCompliance.Priority = 2;
			this.RCCompliance.QualifierType = null;
			this.RCCompliance.QualifierValue = null;
			this.RCCompliance.RCtermID = "13hvO";
			this.RCCompliance.RCtermIDE = "8B39-3";
			this.RCCompliance.ReadCode = "8B39.13";
			this.RCCompliance.SetToolTip = null;
			this.RCCompliance.Size = new Size(201, 20);
			this.RCCompliance.StartDate = new DateTime(0);
			this.RCCompliance.TabIndex = 3;
			this.RCCompliance.Units = null;
			this.RCCompliance.Value = 0;
			this.RCCompliance.Visibility = true;
			this.RCCompliance.vText = "";
			this.RCCompliance.vTextStatus = true;
			//
			// RCSideEffects
			//
			this.RCSideEffects.BackColor = Color.Transparent;
			this.RCSideEffects.Caption = "Warfarin side effects";
			this.RCSideEffects.Description = "Warfarin side effects";
			this.RCSideEffects.EpisodeType = null;
			this.RCSideEffects.EpisodeTypeFlag = false;
			this.RCSideEffects.Extension = null;
			this.RCSideEffects.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCSideEffects.HiddenExt = "";
			this.RCSideEffects.LabelStatus = null;
			this.RCSideEffects.Location = new Point(359, 25);
			this.RCSideEffects.Name = "RCSideEffects";
			this.RCSideEffects.Priority = 2;
			this.RCSideEffects.QualifierType = null;
			this.RCSideEffects.QualifierValue = null;
			this.RCSideEffects.RCtermID = "00edI";
			this.RCSideEffects.RCtermIDE = "000000";
			this.RCSideEffects.ReadCode = "66Q3.";
			this.RCSideEffects.SetToolTip = null;
			this.RCSideEffects.Size = new Size(201, 20);
			this.RCSideEffects.StartDate = new DateTime(0);
			this.RCSideEffects.TabIndex = 2;
			this.RCSideEffects.Units = null;
			this.RCSideEffects.Value = 0;
			this.RCSideEffects.Visibility = true;
			this.RCSideEffects.vText = "";
			this.RCSideEffects.vTextStatus = true;
			//
			// RCAdverse
			//
			this.RCAdverse.BackColor = Color.Transparent;
			this.RCAdverse.Caption = "Adverse reaction to warfarin";
			this.RCAdverse.Description = "AR - warfarin sodium";
			this.RCAdverse.EpisodeType = null;
			this.RCAdverse.EpisodeTypeFlag = false;
			this.RCAdverse.Extension = null;
			this.RCAdverse.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCAdverse.HiddenExt = "";
			this.RCAdverse.LabelStatus = null;
			this.RCAdverse.Location = new Point(6, 51);
			this.RCAdverse.Name = "RCAdverse";
			this.RCAdverse.Priority = 2;
			this.RCAdverse.QualifierType = null;
			this.RCAdverse.QualifierValue = null;
			this.RCAdverse.RCtermID = "00sAL";
			this.RCAdverse.RCtermIDE = "000000";
			this.RCAdverse.ReadCode = "TJ421";
			this.RCAdverse.SetToolTip = null;
			this.RCAdverse.Size = new Size(201, 20);
			this.RCAdverse.StartDate = new DateTime(0);
			this.RCAdverse.TabIndex = 1;
			this.RCAdverse.Units = null;
			this.RCAdverse.Value = 0;
			this.RCAdverse.Visibility = true;
			this.RCAdverse.vText = "";
			this.RCAdverse.vTextStatus = true;
			//
			// RCHaemorrhage
			//
			this.RCHaemorrhage.BackColor = Color.Transparent;
			this.RCHaemorrhage.Caption = "Haemorrhage";
			this.RCHaemorrhage.Description = "Haemorrhage NOS";
			this.RCHaemorrhage.EpisodeType = null;
			this.RCHaemorrhage.EpisodeTypeFlag = false;
			this.RCHaemorrhage.Extension = null;
			this.RCHaemorrhage.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCHaemorrhage.HiddenExt = "";
			this.RCHaemorrhage.LabelStatus = null;
			this.RCHaemorrhage.Location = new Point(6, 25);
			this.RCHaemorrhage.Name = "RCHaemorrhage";
			this.RCHaemorrhage.Priority = 2;
			this.RCHaemorrhage.QualifierType = null;
			this.RCHaemorrhage.QualifierValue = null;
			this.RCHaemorrhage.RCtermID = "00ldG";
			this.RCHaemorrhage.RCtermIDE = "000000";
			this.RCHaemorrhage.ReadCode = "G8y0.";
			this.RCHaemorrhage.SetToolTip = null;
			this.RCHaemorrhage.Size = new Size(201, 20);
			this.RCHaemorrhage.StartDate = new DateTime(0);
			this.RCHaemorrhage.TabIndex = 0;
			this.RCHaemorrhage.Units = null;
			this.RCHaemorrhage.Value = 0;
			this.RCHaemorrhage.Visibility = true;
			this.RCHaemorrhage.vText = "";
			this.RCHaemorrhage.vTextStatus = true;
			//
			// GroupBox5
			//
			this.GroupBox5.Controls.Add(this.RCVisit);
			this.GroupBox5.ForeColor = SystemColors.ControlText;
			this.GroupBox5.Location = new Point(16, 136);
			this.GroupBox5.Name = "GroupBox5";
			this.GroupBox5.Size = new Size(582, 57);
			this.GroupBox5.TabIndex = 36;
			this.GroupBox5.TabStop = false;
			this.GroupBox5.Text = "Domiciliary Visits";
			//
			// RCVisit
			//
			this.RCVisit.BackColor = Color.Transparent;
			this.RCVisit.Caption = "Domiciliary visit done";
			this.RCVisit.Description = "Phlebotomy D.V. done";
			this.RCVisit.EpisodeType = null;
			this.RCVisit.EpisodeTypeFlag = false;
			this.RCVisit.Extension = null;
			this.RCVisit.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCVisit.HiddenExt = "";
			this.RCVisit.LabelStatus = null;
			this.RCVisit.Location = new Point(6, 25);
			this.RCVisit.Name = "RCVisit";
			this.RCVisit.Priority = 2;
			this.RCVisit.QualifierType = null;
			this.RCVisit.QualifierValue = null;
			this.RCVisit.RCtermID = "YapPl";
			this.RCVisit.RCtermIDE = "000000";
			this.RCVisit.ReadCode = "8HLT.";
			this.RCVisit.SetToolTip = null;
			this.RCVisit.Size = new Size(197, 20);
			this.RCVisit.StartDate = new DateTime(0);
			this.RCVisit.TabIndex = 1;
			this.RCVisit.Units = null;
			this.RCVisit.Value = 0;
			this.RCVisit.Visibility = true;
			this.RCVisit.vText = "";
			this.RCVisit.vTextStatus = true;
			//
			// GroupBox4
			//
			this.GroupBox4.Controls.Add(this.RCINRResult);
			this.GroupBox4.Controls.Add(this.Label4);
			this.GroupBox4.Controls.Add(this.RCINRReq);
			this.GroupBox4.Controls.Add(this.RCResult);
			this.GroupBox4.Controls.Add(this.BtnINR);
			this.GroupBox4.ForeColor = SystemColors.ControlText;
			this.GroupBox4.Location = new Point(16, 16);
			this.GroupBox4.Name = "GroupBox4";
			this.GroupBox4.Size = new Size(582, 111);
			this.GroupBox4.TabIndex = 35;
			this.GroupBox4.TabStop = false;
			this.GroupBox4.Text = "Monitoring";
			//
			// RCINRResult
			//
			this.RCINRResult.BackColor = Color.Transparent;
			this.RCINRResult.Caption = "International normalised ratio";
			this.RCINRResult.Description = "International normalised ratio";
			this.RCINRResult.EpisodeType = null;
			this.RCINRResult.EpisodeTypeFlag = false;
			this.RCINRResult.Extension = null;
			this.RCINRResult.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCINRResult.HiddenExt = "";
			this.RCINRResult.LabelStatus = null;
			this.RCINRResult.Location = new Point(6, 53);
			this.RCINRResult.Name = "RCINRResult";
			this.RCINRResult.Priority = 2;
			this.RCINRResult.QualifierType = "N/A";
			this.RCINRResult.QualifierValue = null;
			this.RCINRResult.RCtermID = "00dVF";
			this.RCINRResult.RCtermIDE = "000000";
			this.RCINRResult.ReadCode = "42QE.";
			this.RCINRResult.SetToolTip = null;
			this.RCINRResult.Size = new Size(239, 20);
			this.RCINRResult.StartDate = new DateTime(0);
			this.RCINRResult.TabIndex = 5;
			this.RCINRResult.Units = "MEA151";
			this.RCINRResult.Value = 0;
			this.RCINRResult.Visibility = true;
			this.RCINRResult.vText = "";
			this.RCINRResult.vTextStatus = false;
			//
			// Label4
			//
			this.Label4.AutoSize = true;
			this.Label4.Location = new Point(252, 30);
			this.Label4.Name = "Label4";
			this.Label4.Size = new Size(178, 14);
			this.Label4.TabIndex = 4;
			this.Label4.Text = "(Enter current warfarin dose in mg)";
			//
			// RCINRReq
			//
			this.RCINRReq.BackColor = Color.Transparent;
			this.RCINRReq.Caption = "INR requested";
			this.RCINRReq.Description = "INR requested";
			this.RCINRReq.EpisodeType = null;
			this.RCINRReq.EpisodeTypeFlag = false;
			this.RCINRReq.Extension = null;
			this.RCINRReq.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCINRReq.HiddenExt = "";
			this.RCINRReq.LabelStatus = null;
			this.RCINRReq.Location = new Point(6, 27);
			this.RCINRReq.Name = "RCINRReq";
			this.RCINRReq.Priority = 2;
			this.RCINRReq.QualifierType = "N/A";
			this.RCINRReq.QualifierValue = null;
			this.RCINRReq.RCtermID = "YanK0";
			this.RCINRReq.RCtermIDE = "000000";
			this.RCINRReq.ReadCode = "4130.";
			this.RCINRReq.SetToolTip = null;
			this.RCINRReq.Size = new Size(239, 20);
			this.RCINRReq.StartDate = new DateTime(0);
			this.RCINRReq.TabIndex = 0;
			this.RCINRReq.Units = null;
			this.RCINRReq.Value = 0;
			this.RCINRReq.Visibility = true;
			this.RCINRReq.vText = "";
			this.RCINRReq.vTextStatus = false;
			//
			// RCResult
			//
			this.RCResult.BackColor = Color.Transparent;
			this.RCResult.Caption = "Patient informed of result";
			this.RCResult.Description = "Patient informed - test result";
			this.RCResult.EpisodeType = null;
			this.RCResult.EpisodeTypeFlag = false;
			this.RCResult.Extension = null;
			this.RCResult.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCResult.HiddenExt = "";
			this.RCResult.LabelStatus = null;
			this.RCResult.Location = new Point(6, 79);
			this.RCResult.Name = "RCResult";
			this.RCResult.Priority = 2;
			this.RCResult.QualifierType = null;
			this.RCResult.QualifierValue = null;
			this.RCResult.RCtermID = "00dRj";
			this.RCResult.RCtermIDE = "000000";
			this.RCResult.ReadCode = "41C..";
			this.RCResult.SetToolTip = null;
			this.RCResult.Size = new Size(197, 20);
			this.RCResult.StartDate = new DateTime(0);
			this.RCResult.TabIndex = 1;
			this.RCResult.Units = null;
			this.RCResult.Value = 0;
			this.RCResult.Visibility = true;
			this.RCResult.vText = "";
			this.RCResult.vTextStatus = true;
			//
			// BtnINR
			//
			this.BtnINR.Location = new Point(449, 24);
			this.BtnINR.Name = "BtnINR";
			this.BtnINR.Size = new Size(111, 23);
			this.BtnINR.TabIndex = 3;
			this.BtnINR.Text = "View INR Results";
			this.BtnINR.UseVisualStyleBackColor = true;
			//
			// RCvalue1
			//
			this.RCvalue1.BackColor = Color.Transparent;
			this.RCvalue1.Caption = "Check1";
			this.RCvalue1.Description = null;
			this.RCvalue1.EpisodeType = null;
			this.RCvalue1.EpisodeTypeFlag = false;
			this.RCvalue1.Extension = null;
			this.RCvalue1.Font = new Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, (byte)0);
			this.RCvalue1.HiddenExt = "";
			this.RCvalue1.LabelStatus = null;
			this.RCvalue1.Location = new Point(168, 172);
			this.RCvalue1.Name = "RCvalue1";
			this.RCvalue1.Priority = 0;
			this.RCvalue1.QualifierType = null;
			this.RCvalue1.QualifierValue = null;
			this.RCvalue1.RCtermID = "000000";
			this.RCvalue1.RCtermIDE = "000000";
			this.RCvalue1.ReadCode = "9N4Z.";
			this.RCvalue1.SetToolTip = null;
			this.RCvalue1.Size = new Size(81, 20);
			this.RCvalue1.StartDate = new DateTime(0);
			this.RCvalue1.TabIndex = 81;
			this.RCvalue1.Units = null;
			this.RCvalue1.Value = 0;
			this.RCvalue1.Visibility = false;
			this.RCvalue1.Visible = false;
			this.RCvalue1.vText = "";
			this.RCvalue1.vTextStatus = true;
			//
			// FrmAnticoag
			//
			this.AutoScaleDimensions = new SizeF(6F, 14F);
			this.AutoScaleMode = AutoScaleMode.Font;
			this.ClientSize = new Size(831, 653);
			this.Location = new Point(0, 0);
			this.Name = "FrmAnticoag";
			this.Text = "Anticoagulation";
			((System.ComponentModel.ISupportInitialize)this.Combo1).EndInit();
			((System.ComponentModel.ISupportInitialize)this.Combo2).EndInit();
			((System.ComponentModel.ISupportInitialize)this.Frame1).EndInit();
			((System.ComponentModel.ISupportInitialize)this.Label22).EndInit();
			((System.ComponentModel.ISupportInitialize)this.Label23).EndInit();
			((System.ComponentModel.ISupportInitialize)this.Picture5).EndInit();
			((System.ComponentModel.ISupportInitialize)this.Picture6).EndInit();
			this.SplitContainer1.Panel1.ResumeLayout(false);
			this.SplitContainer1.Panel2.ResumeLayout(false);
			this.SplitContainer1.ResumeLayout(false);
			this.TabControl1.ResumeLayout(false);
			this.TabPage1.ResumeLayout(false);
			this.TabPage1.PerformLayout();
			this.TabPage2.ResumeLayout(false);
			this.TabPage3.ResumeLayout(false);
			this.TabPage3.PerformLayout();
			this.GroupBox17.ResumeLayout(false);
			this.GroupBox18.ResumeLayout(false);
			this.GroupBox6.ResumeLayout(false);
			this.GroupBox6.PerformLayout();
			((System.ComponentModel.ISupportInitialize)this.HistGridX).EndInit();
			this.GroupBox1.ResumeLayout(false);
			this.GroupBox2.ResumeLayout(false);
			this.GroupBox2.PerformLayout();
			this.GroupBox3.ResumeLayout(false);
			this.GroupBox3.PerformLayout();
			((System.ComponentModel.ISupportInitialize)this.Histgrid).EndInit();
			this.TabPage4.ResumeLayout(false);
			this.GroupBox9.ResumeLayout(false);
			this.GroupBox9.PerformLayout();
			this.GroupBox8.ResumeLayout(false);
			this.GroupBox7.ResumeLayout(false);
			this.GroupBox5.ResumeLayout(false);
			this.GroupBox4.ResumeLayout(false);
			this.GroupBox4.PerformLayout();
			this.ResumeLayout(false);
			this.PerformLayout();
		}
		#endregion
	}
}
