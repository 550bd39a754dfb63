/*
 * Drives and monitors the X axis of one or two motion-control ICs on one board through the MC8000P
 * wrapper. Main builds the form, and its constructor calls MC_Open. MC_Open reads the device ID
 * and looks it up in gBdInfo through MC_SetBoardInfo, which fills gBoardName, gIcName and gIcCnt.
 * It then resets each IC and loads its drive parameters. Only after that succeeds does the 20 ms
 * timer start polling the error bit, limit bits and logical position. The button handlers check
 * the pulse text against Pulse_Max_Value and then issue a fixed-amount drive or a stop.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;
using System.Text.RegularExpressions;

using Mc8000pWrap;                  // MC8000Pのラッパークラスを使うのに必要


namespace SampleA
{
	/// <summary>
	/// All board state lives in static fields, so any instance of this form reads and writes the
	/// same board number, IC count and last-shown values.
	/// </summary>
	public class Form1 : System.Windows.Forms.Form
	{
		private System.Windows.Forms.Button BTN_DRV_PLS_A;
		private System.Windows.Forms.Button BTN_DRV_MNS_A;
		private System.Windows.Forms.Button BTN_STOP_A;
		private System.Windows.Forms.Button BTN_DRV_PLS_B;
		private System.Windows.Forms.Button BTN_DRV_MNS_B;
		private System.Windows.Forms.Button BTN_STOP_B;
		private System.Windows.Forms.TextBox IDC_EDIT_PULSE_A;
		private System.Windows.Forms.TextBox IDC_EDIT_PULSE_B;
		private System.Windows.Forms.GroupBox GRP_IC_A;
		private System.Windows.Forms.GroupBox GRP_IC_B;
		private System.Windows.Forms.Label LBL_TTL_X_STATUS_A;
		private System.Windows.Forms.Label LBL_TTL_X_STATUS_B;
		private System.Windows.Forms.Label LBL_TTL_XLMT_P_A;
		private System.Windows.Forms.Label LBL_TTL_XLMT_M_A;
		private System.Windows.Forms.Label LBL_TTL_LP_A;
		private System.Windows.Forms.Label LBL_TTL_EDIT_PULSE_A;
		private System.Windows.Forms.Label LBL_TTL_EDIT_PULSE_B;
		private System.Windows.Forms.Label LBL_TTL_LP_B;
		private System.Windows.Forms.Label LBL_TTL_XLMT_M_B;
		private System.Windows.Forms.Label LBL_TTL_XLMT_P_B;
		private System.Windows.Forms.Label LBL_X_STATUS_A;
		private System.Windows.Forms.Label LBL_XLMT_P_A;
		private System.Windows.Forms.Label LBL_LP_A;
		private System.Windows.Forms.Label LBL_XLMT_M_A;
		private System.Windows.Forms.Label LBL_XLMT_M_B;
		private System.Windows.Forms.Label LBL_X_STATUS_B;
		private System.Windows.Forms.Label LBL_XLMT_P_B;
		private System.Windows.Forms.Label LBL_LP_B;
		private System.Windows.Forms.Button BTN_END;
		/// <summary>
		/// Started only after the board opens, and its handler reads hardware registers on every
		/// tick; Dispose disposes it before calling Nmc_Close.
		/// </summary>
		private System.Windows.Forms.Timer timer1;
		private System.ComponentModel.IContainer components;

		// グローバル変数
		static string gBoardName;
		/// <summary>
		/// Filled by Nmc_GetBoardInfo through a ref argument and then used as the key into gBdInfo.
		/// </summary>
		static ushort gDeviceID;
		static int gBoardNo = 0;
		/// <summary>
		/// Replaced by MC_SetBoardInfo on a match and read only by Pulse_Max_Value to choose the
		/// pulse limit.
		/// </summary>
		static int gIcName = 65535;
		/// <summary>
		/// Stays 0 until MC_SetBoardInfo matches a table entry, so the reset loop in MC_Open and
		/// the IC-B polling depend on that lookup running first.
		/// </summary>
		static int gIcCnt = 0;
		/// <summary>
		/// Set only after MC_Open succeeds, so Dispose closes the board only when it was actually
		/// opened, and only once.
		/// </summary>
		static bool m_BdOpenFlg = false;

		/// <summary>
		/// Index 0 is IC-A and index 1 is IC-B. Each holds the last masked value shown, so labels
		/// are rewritten only on change. The starting value of 0 matches the designer's "エラー無し",
		/// "OFF" and "0" labels, so a first tick that reads all zeros leaves them untouched.
		/// </summary>
		static int[] RR0_ErrX = new int[2];
		static int[] RR2_Data = new int[2];
		static int[] LpData   = new int[2];
		
		/// <summary>
		/// Bounds the search in MC_SetBoardInfo. An entry added to gBdInfo beyond this count is
		/// never matched.
		/// </summary>
		const ushort SUPPORT_BD_CNT =3;
		/// <summary>
		/// One row of the device-ID table: the board name for message titles, the IC kind for the
		/// pulse limit, and how many ICs to reset and poll.
		/// </summary>
		struct _BD_INFO
		{
			public ushort	DeviceID;
			public string	BoardName;
			public int		IcName;
			public int		IcCnt;
			public _BD_INFO(ushort	DeviceID,
				            string	BoardName,
							int		IcName,
							int		IcCnt)
			{
				this.DeviceID  = DeviceID;
				this.BoardName = BoardName;
				this.IcName    = IcName;
				this.IcCnt     = IcCnt;
			}
		}
		
		/// <summary>
		/// Maps device IDs to board data. An ID not found here makes MC_Open fail.
		/// </summary>
		_BD_INFO[]	gBdInfo = 
			{ 
				new _BD_INFO(41122, "MC8043P", (int)eIC_NAME.MC8100LA, 1),
				new _BD_INFO(41085, "MC8080P", (int)eIC_NAME.MC8100, 2),
				new _BD_INFO(41168, "MC8082P", (int)eIC_NAME.MC8100, 2),
			};
		
		
		/// <summary>
		/// The constructor either finishes with the board open and the timer running, or closes the
		/// form. Main tells the two cases apart.
		/// </summary>
		public Form1()
		{
			InitializeComponent();
		
			// The second argument is passed as the interrupt flag; this form uses polling only.
			if( MC_Open(gBoardNo, false) )
			{
				m_BdOpenFlg = true;
				
				// タイマ作動開始
				timer1.Start();

				// タイトルにボード番号表示
				this.Text += "　　[ ボード " + gBoardNo.ToString() + " ]";

				// ボードがIC1個仕様ならIC-B入力を無効にする
				if (gIcCnt <= 1)
				{
					// Disabling the group disables every IC-B button and text box in it, so IC 1
					// is never commanded on a one-IC board.
					GRP_IC_B.Enabled = false;
				}
			}
			else
			{
				// No window exists yet at this point. Main checks IsDisposed and skips
				// Application.Run if the form is already disposed.
				Close();
				return;
			}
		}

		/// <summary>
		/// Releases the board before the designer components, because the timer tick would
		/// otherwise keep reading it.
		/// </summary>
		protected override void Dispose( bool disposing )
		{
			// Also runs on the finalizer path (disposing false), so the board is closed even
			// without an explicit Dispose.
			if (m_BdOpenFlg)
			{
				timer1.Dispose();
				MC8000P.Nmc_Close( gBoardNo );
				m_BdOpenFlg = false;
			}

			if( disposing )
			{
				if (components != null) 
				{
					components.Dispose();
				}
			}
			base.Dispose( disposing );
		}

		#region Windows Form Designer generated code
		/// <summary>
		/// デザイナサポートに必要なメソッドです。　
		/// このメソッドの内容をエディタで修正しないでください。
		/// </summary>
		private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
			this.BTN_DRV_PLS_A = new System.Windows.Forms.Button();
			this.BTN_DRV_MNS_A = new System.Windows.Forms.Button();
			this.BTN_STOP_A = new System.Windows.Forms.Button();
			this.BTN_DRV_PLS_B = new System.Windows.Forms.Button();
			this.BTN_DRV_MNS_B = new System.Windows.Forms.Button();
			this.BTN_STOP_B = new System.Windows.Forms.Button();
			this.IDC_EDIT_PULSE_A = new System.Windows.Forms.TextBox();
			this.IDC_EDIT_PULSE_B = new System.Windows.Forms.TextBox();
			this.LBL_TTL_X_STATUS_A = new System.Windows.Forms.Label();
			this.LBL_TTL_XLMT_P_A = new System.Windows.Forms.Label();
			this.LBL_TTL_XLMT_M_A = new System.Windows.Forms.Label();
			this.LBL_TTL_LP_A = new System.Windows.Forms.Label();
			this.LBL_TTL_EDIT_PULSE_A = new System.Windows.Forms.Label();
			this.LBL_TTL_EDIT_PULSE_B = new System.Windows.Forms.Label();
			this.LBL_TTL_LP_B = new System.Windows.Forms.Label();
			this.LBL_TTL_XLMT_M_B = new System.Windows.Forms.Label();
			this.LBL_TTL_XLMT_P_B = new System.Windows.Forms.Label();
			this.LBL_TTL_X_STATUS_B = new System.Windows.Forms.Label();
			this.GRP_IC_A = new System.Windows.Forms.GroupBox();
			this.LBL_XLMT_M_A = new System.Windows.Forms.Label();
			this.LBL_X_STATUS_A = new System.Windows.Forms.Label();
			this.LBL_XLMT_P_A = new System.Windows.Forms.Label();
			this.LBL_LP_A = new System.Windows.Forms.Label();
			this.GRP_IC_B = new System.Windows.Forms.GroupBox();
			this.LBL_XLMT_M_B = new System.Windows.Forms.Label();
			this.LBL_X_STATUS_B = new System.Windows.Forms.Label();
			this.LBL_XLMT_P_B = new System.Windows.Forms.Label();
			this.LBL_LP_B = new System.Windows.Forms.Label();
			this.BTN_END = new System.Windows.Forms.Button();
			this.timer1 = new System.Windows.Forms.Timer(this.components);
			this.GRP_IC_A.SuspendLayout();
			this.GRP_IC_B.SuspendLayout();
			this.SuspendLayout();
			// 
			// BTN_DRV_PLS_A
			// 
			this.BTN_DRV_PLS_A.Font = new System.Drawing.Font("ＭＳ 明朝", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.BTN_DRV_PLS_A.Location = new System.Drawing.Point(40, 216);
			this.BTN_DRV_PLS_A.Name = "BTN_DRV_PLS_A";
			this.BTN_DRV_PLS_A.Size = new System.Drawing.Size(48, 32);
			this.BTN_DRV_PLS_A.TabIndex = 0;
			this.BTN_DRV_PLS_A.Text = "＋";
			this.BTN_DRV_PLS_A.Click += new System.EventHandler(this.BTN_DRV_PLS_A_Click);
			// 
			// BTN_DRV_MNS_A
			// 
			this.BTN_DRV_MNS_A.Font = new System.Drawing.Font("ＭＳ 明朝", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.BTN_DRV_MNS_A.Location = new System.Drawing.Point(120, 216);
			this.BTN_DRV_MNS_A.Name = "BTN_DRV_MNS_A";
			this.BTN_DRV_MNS_A.Size = new System.Drawing.Size(48, 32);
			this.BTN_DRV_MNS_A.TabIndex = 1;
			this.BTN_DRV_MNS_A.Text = "－";
			this.BTN_DRV_MNS_A.Click += new System.EventHandler(this.BTN_DRV_MNS_A_Click);
			// 
			// BTN_STOP_A
			// 
			this.BTN_STOP_A.Font = new System.Drawing.Font("ＭＳ 明朝", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.BTN_STOP_A.Location = new System.Drawing.Point(192, 216);
			this.BTN_STOP_A.Name = "BTN_STOP_A";
			this.BTN_STOP_A.Size = new System.Drawing.Size(48, 32);
			this.BTN_STOP_A.TabIndex = 2;
			this.BTN_STOP_A.Text = "停止";
			this.BTN_STOP_A.Click += new System.EventHandler(this.BTN_STOP_A_Click);
			// 
			// BTN_DRV_PLS_B
			// 
			this.BTN_DRV_PLS_B.Font = new System.Drawing.Font("ＭＳ 明朝", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.BTN_DRV_PLS_B.Location = new System.Drawing.Point(40, 216);
			this.BTN_DRV_PLS_B.Name = "BTN_DRV_PLS_B";
			this.BTN_DRV_PLS_B.Size = new System.Drawing.Size(48, 32);
			this.BTN_DRV_PLS_B.TabIndex = 3;
			this.BTN_DRV_PLS_B.Text = "＋";
			this.BTN_DRV_PLS_B.Click += new System.EventHandler(this.BTN_DRV_PLS_B_Click);
			// 
			// BTN_DRV_MNS_B
			// 
			this.BTN_DRV_MNS_B.Font = new System.Drawing.Font("ＭＳ 明朝", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.BTN_DRV_MNS_B.Location = new System.Drawing.Point(120, 216);
			this.BTN_DRV_MNS_B.Name = "BTN_DRV_MNS_B";
			this.BTN_DRV_MNS_B.Size = new System.Drawing.Size(48, 32);
			this.BTN_DRV_MNS_B.TabIndex = 4;
			this.BTN_DRV_MNS_B.Text = "－";
			this.BTN_DRV_MNS_B.Click += new System.EventHandler(this.BTN_DRV_MNS_B_Click);
			// 
			// BTN_STOP_B
			// 
			this.BTN_STOP_B.Font = new System.Drawing.Font("ＭＳ 明朝", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.BTN_STOP_B.Location = new System.Drawing.Point(200, 216);
			this.BTN_STOP_B.Name = "BTN_STOP_B";
			this.BTN_STOP_B.Size = new System.Drawing.Size(48, 32);
			this.BTN_STOP_B.TabIndex = 5;
			this.BTN_STOP_B.Text = "停止";
			this.BTN_STOP_B.Click += new System.EventHandler(this.BTN_STOP_B_Click);
			// 
			// IDC_EDIT_PULSE_A
			// 
			this.IDC_EDIT_PULSE_A.Font = new System.Drawing.Font("ＭＳ 明朝", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.IDC_EDIT_PULSE_A.Location = new System.Drawing.Point(168, 176);
			this.IDC_EDIT_PULSE_A.Name = "IDC_EDIT_PULSE_A";
			this.IDC_EDIT_PULSE_A.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.IDC_EDIT_PULSE_A.Size = new System.Drawing.Size(104, 23);
			this.IDC_EDIT_PULSE_A.TabIndex = 6;
			this.IDC_EDIT_PULSE_A.Text = "10000";
			this.IDC_EDIT_PULSE_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			// 
			// IDC_EDIT_PULSE_B
			// 
			this.IDC_EDIT_PULSE_B.Font = new System.Drawing.Font("ＭＳ 明朝", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.IDC_EDIT_PULSE_B.Location = new System.Drawing.Point(168, 176);
			this.IDC_EDIT_PULSE_B.Name = "IDC_EDIT_PULSE_B";
			this.IDC_EDIT_PULSE_B.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.IDC_EDIT_PULSE_B.Size = new System.Drawing.Size(104, 23);
			this.IDC_EDIT_PULSE_B.TabIndex = 7;
			this.IDC_EDIT_PULSE_B.Text = "10000";
			this.IDC_EDIT_PULSE_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			// 
			// LBL_TTL_X_STATUS_A
			// 
			this.LBL_TTL_X_STATUS_A.Font = new System.Drawing.Font("ＭＳ ゴシック", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.LBL_TTL_X_STATUS_A.Location = new System.Drawing.Point(16, 32);
			this.LBL_TTL_X_STATUS_A.Name = "LBL_TTL_X_STATUS_A";
			this.LBL_TTL_X_STATUS_A.Size = new System.Drawing.Size(152, 23);
			this.LBL_TTL_X_STATUS_A.TabIndex = 16;
			this.LBL_TTL_X_STATUS_A.Text = "Ｘ軸 ｽﾃｰﾀｽ(RR0, D4)";
			this.LBL_TTL_X_STATUS_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// LBL_TTL_XLMT_P_A
			// 
			this.LBL_TTL_XLMT_P_A.Font = new System.Drawing.Font("ＭＳ ゴシック", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.LBL_TTL_XLMT_P_A.Location = new System.Drawing.Point(16, 72);
			this.LBL_TTL_XLMT_P_A.Name = "LBL_TTL_XLMT_P_A";
			this.LBL_TTL_XLMT_P_A.Size = new System.Drawing.Size(152, 24);
			this.LBL_TTL_XLMT_P_A.TabIndex = 17;
			this.LBL_TTL_XLMT_P_A.Text = "Ｘ軸 HLMT ＋";
			this.LBL_TTL_XLMT_P_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// LBL_TTL_XLMT_M_A
			// 
			this.LBL_TTL_XLMT_M_A.Font = new System.Drawing.Font("ＭＳ ゴシック", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.LBL_TTL_XLMT_M_A.Location = new System.Drawing.Point(16, 104);
			this.LBL_TTL_XLMT_M_A.Name = "LBL_TTL_XLMT_M_A";
			this.LBL_TTL_XLMT_M_A.Size = new System.Drawing.Size(152, 23);
			this.LBL_TTL_XLMT_M_A.TabIndex = 18;
			this.LBL_TTL_XLMT_M_A.Text = "Ｘ軸 HLMT －";
			this.LBL_TTL_XLMT_M_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// LBL_TTL_LP_A
			// 
			this.LBL_TTL_LP_A.Font = new System.Drawing.Font("ＭＳ ゴシック", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.LBL_TTL_LP_A.Location = new System.Drawing.Point(16, 144);
			this.LBL_TTL_LP_A.Name = "LBL_TTL_LP_A";
			this.LBL_TTL_LP_A.Size = new System.Drawing.Size(152, 23);
			this.LBL_TTL_LP_A.TabIndex = 19;
			this.LBL_TTL_LP_A.Text = "Ｘ軸 論理位置カウンタ";
			this.LBL_TTL_LP_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// LBL_TTL_EDIT_PULSE_A
			// 
			this.LBL_TTL_EDIT_PULSE_A.Font = new System.Drawing.Font("ＭＳ ゴシック", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.LBL_TTL_EDIT_PULSE_A.Location = new System.Drawing.Point(16, 176);
			this.LBL_TTL_EDIT_PULSE_A.Name = "LBL_TTL_EDIT_PULSE_A";
			this.LBL_TTL_EDIT_PULSE_A.Size = new System.Drawing.Size(152, 24);
			this.LBL_TTL_EDIT_PULSE_A.TabIndex = 20;
			this.LBL_TTL_EDIT_PULSE_A.Text = "出力パルス数";
			this.LBL_TTL_EDIT_PULSE_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// LBL_TTL_EDIT_PULSE_B
			// 
			this.LBL_TTL_EDIT_PULSE_B.Font = new System.Drawing.Font("ＭＳ ゴシック", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.LBL_TTL_EDIT_PULSE_B.Location = new System.Drawing.Point(16, 176);
			this.LBL_TTL_EDIT_PULSE_B.Name = "LBL_TTL_EDIT_PULSE_B";
			this.LBL_TTL_EDIT_PULSE_B.Size = new System.Drawing.Size(152, 23);
			this.LBL_TTL_EDIT_PULSE_B.TabIndex = 29;
			this.LBL_TTL_EDIT_PULSE_B.Text = "出力パルス数";
			this.LBL_TTL_EDIT_PULSE_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// LBL_TTL_LP_B
			// 
			this.LBL_TTL_LP_B.Font = new System.Drawing.Font("ＭＳ ゴシック", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.LBL_TTL_LP_B.Location = new System.Drawing.Point(16, 144);
			this.LBL_TTL_LP_B.Name = "LBL_TTL_LP_B";
			this.LBL_TTL_LP_B.Size = new System.Drawing.Size(152, 23);
			this.LBL_TTL_LP_B.TabIndex = 28;
			this.LBL_TTL_LP_B.Text = "Ｘ軸 論理位置カウンタ";
			this.LBL_TTL_LP_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// LBL_TTL_XLMT_M_B
			// 
			this.LBL_TTL_XLMT_M_B.Font = new System.Drawing.Font("ＭＳ ゴシック", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.LBL_TTL_XLMT_M_B.Location = new System.Drawing.Point(16, 104);
			this.LBL_TTL_XLMT_M_B.Name = "LBL_TTL_XLMT_M_B";
			this.LBL_TTL_XLMT_M_B.Size = new System.Drawing.Size(152, 23);
			this.LBL_TTL_XLMT_M_B.TabIndex = 27;
			this.LBL_TTL_XLMT_M_B.Text = "Ｘ軸 HLMT －";
			this.LBL_TTL_XLMT_M_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// LBL_TTL_XLMT_P_B
			// 
			this.LBL_TTL_XLMT_P_B.Font = new System.Drawing.Font("ＭＳ ゴシック", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.LBL_TTL_XLMT_P_B.Location = new System.Drawing.Point(16, 72);
			this.LBL_TTL_XLMT_P_B.Name = "LBL_TTL_XLMT_P_B";
			this.LBL_TTL_XLMT_P_B.Size = new System.Drawing.Size(152, 23);
			this.LBL_TTL_XLMT_P_B.TabIndex = 26;
			this.LBL_TTL_XLMT_P_B.Text = "Ｘ軸 HLMT ＋";
			this.LBL_TTL_XLMT_P_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// LBL_TTL_X_STATUS_B
			// 
			this.LBL_TTL_X_STATUS_B.Font = new System.Drawing.Font("ＭＳ ゴシック", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.LBL_TTL_X_STATUS_B.Location = new System.Drawing.Point(16, 32);
			this.LBL_TTL_X_STATUS_B.Name = "LBL_TTL_X_STATUS_B";
			this.LBL_TTL_X_STATUS_B.Size = new System.Drawing.Size(152, 23);
			this.LBL_TTL_X_STATUS_B.TabIndex = 25;
			this.LBL_TTL_X_STATUS_B.Text = "Ｘ軸 ｽﾃｰﾀｽ(RR0, D4)";
			this.LBL_TTL_X_STATUS_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// GRP_IC_A
			// 
			this.GRP_IC_A.Controls.Add(this.LBL_XLMT_M_A);
			this.GRP_IC_A.Controls.Add(this.LBL_X_STATUS_A);
			this.GRP_IC_A.Controls.Add(this.LBL_XLMT_P_A);
			this.GRP_IC_A.Controls.Add(this.LBL_LP_A);
			this.GRP_IC_A.Controls.Add(this.LBL_TTL_EDIT_PULSE_A);
			this.GRP_IC_A.Controls.Add(this.LBL_TTL_X_STATUS_A);
			this.GRP_IC_A.Controls.Add(this.LBL_TTL_XLMT_P_A);
			this.GRP_IC_A.Controls.Add(this.LBL_TTL_XLMT_M_A);
			this.GRP_IC_A.Controls.Add(this.IDC_EDIT_PULSE_A);
			this.GRP_IC_A.Controls.Add(this.LBL_TTL_LP_A);
			this.GRP_IC_A.Controls.Add(this.BTN_DRV_PLS_A);
			this.GRP_IC_A.Controls.Add(this.BTN_DRV_MNS_A);
			this.GRP_IC_A.Controls.Add(this.BTN_STOP_A);
			this.GRP_IC_A.Font = new System.Drawing.Font("ＭＳ ゴシック", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.GRP_IC_A.Location = new System.Drawing.Point(16, 56);
			this.GRP_IC_A.Name = "GRP_IC_A";
			this.GRP_IC_A.Size = new System.Drawing.Size(288, 264);
			this.GRP_IC_A.TabIndex = 30;
			this.GRP_IC_A.TabStop = false;
			this.GRP_IC_A.Text = "IC-A";
			// 
			// LBL_XLMT_M_A
			// 
			this.LBL_XLMT_M_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.LBL_XLMT_M_A.Font = new System.Drawing.Font("ＭＳ ゴシック", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.LBL_XLMT_M_A.Location = new System.Drawing.Point(168, 104);
			this.LBL_XLMT_M_A.Name = "LBL_XLMT_M_A";
			this.LBL_XLMT_M_A.Size = new System.Drawing.Size(48, 24);
			this.LBL_XLMT_M_A.TabIndex = 25;
			this.LBL_XLMT_M_A.Text = "OFF";
			this.LBL_XLMT_M_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// LBL_X_STATUS_A
			// 
			this.LBL_X_STATUS_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.LBL_X_STATUS_A.Font = new System.Drawing.Font("ＭＳ ゴシック", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.LBL_X_STATUS_A.Location = new System.Drawing.Point(168, 32);
			this.LBL_X_STATUS_A.Name = "LBL_X_STATUS_A";
			this.LBL_X_STATUS_A.Size = new System.Drawing.Size(104, 23);
			this.LBL_X_STATUS_A.TabIndex = 21;
			this.LBL_X_STATUS_A.Text = "エラー無し";
			this.LBL_X_STATUS_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// LBL_XLMT_P_A
			// 
			this.LBL_XLMT_P_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.LBL_XLMT_P_A.Font = new System.Drawing.Font("ＭＳ ゴシック", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.LBL_XLMT_P_A.Location = new System.Drawing.Point(168, 72);
			this.LBL_XLMT_P_A.Name = "LBL_XLMT_P_A";
			this.LBL_XLMT_P_A.Size = new System.Drawing.Size(48, 24);
			this.LBL_XLMT_P_A.TabIndex = 22;
			this.LBL_XLMT_P_A.Text = "OFF";
			this.LBL_XLMT_P_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// LBL_LP_A
			// 
			this.LBL_LP_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.LBL_LP_A.Font = new System.Drawing.Font("ＭＳ 明朝", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.LBL_LP_A.Location = new System.Drawing.Point(168, 144);
			this.LBL_LP_A.Name = "LBL_LP_A";
			this.LBL_LP_A.Size = new System.Drawing.Size(104, 23);
			this.LBL_LP_A.TabIndex = 24;
			this.LBL_LP_A.Text = "0";
			this.LBL_LP_A.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			// 
			// GRP_IC_B
			// 
			this.GRP_IC_B.Controls.Add(this.LBL_XLMT_M_B);
			this.GRP_IC_B.Controls.Add(this.LBL_X_STATUS_B);
			this.GRP_IC_B.Controls.Add(this.LBL_XLMT_P_B);
			this.GRP_IC_B.Controls.Add(this.LBL_LP_B);
			this.GRP_IC_B.Controls.Add(this.LBL_TTL_X_STATUS_B);
			this.GRP_IC_B.Controls.Add(this.LBL_TTL_LP_B);
			this.GRP_IC_B.Controls.Add(this.LBL_TTL_EDIT_PULSE_B);
			this.GRP_IC_B.Controls.Add(this.LBL_TTL_XLMT_M_B);
			this.GRP_IC_B.Controls.Add(this.LBL_TTL_XLMT_P_B);
			this.GRP_IC_B.Controls.Add(this.IDC_EDIT_PULSE_B);
			this.GRP_IC_B.Controls.Add(this.BTN_DRV_PLS_B);
			this.GRP_IC_B.Controls.Add(this.BTN_STOP_B);
			this.GRP_IC_B.Controls.Add(this.BTN_DRV_MNS_B);
			this.GRP_IC_B.Font = new System.Drawing.Font("ＭＳ ゴシック", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.GRP_IC_B.Location = new System.Drawing.Point(312, 56);
			this.GRP_IC_B.Name = "GRP_IC_B";
			this.GRP_IC_B.Size = new System.Drawing.Size(288, 264);
			this.GRP_IC_B.TabIndex = 31;
			this.GRP_IC_B.TabStop = false;
			this.GRP_IC_B.Text = "IC-B";
			// 
			// LBL_XLMT_M_B
			// 
			this.LBL_XLMT_M_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.LBL_XLMT_M_B.Font = new System.Drawing.Font("ＭＳ ゴシック", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.LBL_XLMT_M_B.Location = new System.Drawing.Point(168, 104);
			this.LBL_XLMT_M_B.Name = "LBL_XLMT_M_B";
			this.LBL_XLMT_M_B.Size = new System.Drawing.Size(48, 24);
			this.LBL_XLMT_M_B.TabIndex = 33;
			this.LBL_XLMT_M_B.Text = "OFF";
			this.LBL_XLMT_M_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// LBL_X_STATUS_B
			// 
			this.LBL_X_STATUS_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.LBL_X_STATUS_B.Font = new System.Drawing.Font("ＭＳ ゴシック", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.LBL_X_STATUS_B.Location = new System.Drawing.Point(168, 32);
			this.LBL_X_STATUS_B.Name = "LBL_X_STATUS_B";
			this.LBL_X_STATUS_B.Size = new System.Drawing.Size(104, 23);
			this.LBL_X_STATUS_B.TabIndex = 30;
			this.LBL_X_STATUS_B.Text = "エラー無し";
			this.LBL_X_STATUS_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// LBL_XLMT_P_B
			// 
			this.LBL_XLMT_P_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.LBL_XLMT_P_B.Font = new System.Drawing.Font("ＭＳ ゴシック", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.LBL_XLMT_P_B.Location = new System.Drawing.Point(168, 72);
			this.LBL_XLMT_P_B.Name = "LBL_XLMT_P_B";
			this.LBL_XLMT_P_B.Size = new System.Drawing.Size(48, 24);
			this.LBL_XLMT_P_B.TabIndex = 31;
			this.LBL_XLMT_P_B.Text = "OFF";
			this.LBL_XLMT_P_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// LBL_LP_B
			// 
			this.LBL_LP_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.LBL_LP_B.Font = new System.Drawing.Font("ＭＳ 明朝", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.LBL_LP_B.Location = new System.Drawing.Point(168, 144);
			this.LBL_LP_B.Name = "LBL_LP_B";
			this.LBL_LP_B.Size = new System.Drawing.Size(104, 23);
			this.LBL_LP_B.TabIndex = 32;
			this.LBL_LP_B.Text = "0";
			this.LBL_LP_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			// 
			// BTN_END
			// 
			this.BTN_END.Font = new System.Drawing.Font("ＭＳ 明朝", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.BTN_END.Location = new System.Drawing.Point(528, 16);
			this.BTN_END.Name = "BTN_END";
			this.BTN_END.Size = new System.Drawing.Size(72, 32);
			this.BTN_END.TabIndex = 36;
			this.BTN_END.Text = "終了";
			this.BTN_END.Click += new System.EventHandler(this.BTN_END_Click);
			// 
			// timer1
			// 
			this.timer1.Interval = 20;
			this.timer1.Tick += new System.EventHandler(this.timer1_Tick);
			// 
			// Form1
			// 
			this.AutoScaleBaseSize = new System.Drawing.Size(5, 12);
			this.BackColor = System.Drawing.SystemColors.Control;
			this.ClientSize = new System.Drawing.Size(616, 342);
			this.Controls.Add(this.BTN_END);
			this.Controls.Add(this.GRP_IC_B);
			this.Controls.Add(this.GRP_IC_A);
			this.Name = "Form1";
			this.Text = "ＭＣボード  サンプルＡ　　定量ドライブとリミット表示";
			this.Load += new System.EventHandler(this.Form1_Load);
			this.GRP_IC_A.ResumeLayout(false);
			this.GRP_IC_B.ResumeLayout(false);
			this.ResumeLayout(false);

		}
		#endregion

		/// <summary>
		/// The wrapper calls and WinForms both run on this single UI thread; the timer ticks on the
		/// same thread.
		/// </summary>
		[STAThread]
		static void Main() 
		{
			// Constructing the form opens the board as a side effect.
			Form1 form = new Form1();
			if(!form.IsDisposed)
				Application.Run(form);
		}
		//-------------------------------------------------------------------
		// ﾎﾞｰﾄﾞｵｰﾌﾟﾝ
		//-------------------------------------------------------------------
		bool MC_Open(int No, bool IntrptFlg)
		{

			// ボードをオープンする
			if( !MC8000P.Nmc_Open(No, IntrptFlg ) )
			{
				// Nothing is open yet, so no close is needed here.
				MessageBox.Show(this, "ボードをオープンできません！", "エラー");
				return false;
			}

			// デバイスＩＤ読込
			if(!MC8000P.Nmc_GetBoardInfo(No, ref gDeviceID))
			{
				MessageBox.Show(this, "ボード情報取得失敗！", "エラー");
				// The board was opened above, so each later failure closes it before returning
				// false.
				MC8000P.Nmc_Close( No );
				return false;
			}

			// グルーバル変数にボードネームとＩＣ数を格納
			if( !MC_SetBoardInfo(gDeviceID ))
			{
				// Reached when the device ID matches no row within the first SUPPORT_BD_CNT
				// entries of gBdInfo.
				MessageBox.Show(this, "このデバイスＩＤのボード情報はありません。", "エラー");
				MC8000P.Nmc_Close( No );
				return false;
			}

			// ボードリセット
			for (int IcNo = 0; IcNo < gIcCnt; IcNo++ )
			{
				// ICのリセット
				MC8000P.Nmc_Reset( No, IcNo );
				// WR1の設定
				MC8000P.Nmc_WriteReg1( No, IcNo, AXIS.AXIS_X, 0);
				// WR2の設定
				MC8000P.Nmc_WriteReg2( No, IcNo, AXIS.AXIS_X, 0);
				// WR3の設定
				if (gDeviceID == 41085 || gDeviceID == 41168)	// MC8080PまたはMC8082Pなら
				{
					// These two IDs are the table's two-IC entries. Every other board gets WR3 set
					// to zero.
					MC8000P.Nmc_WriteReg3( No, IcNo, AXIS.AXIS_X , 0x4f00);
				}
				else
				{
					MC8000P.Nmc_WriteReg3( No, IcNo, AXIS.AXIS_X , 0x0000);
				}

				// WR4の設定
				MC8000P.Nmc_WriteReg4( No, IcNo, 0x0000 );
				// WR5の設定
				MC8000P.Nmc_WriteReg5( No, IcNo, 0x0000 );
				// 加速カウンタオフセット
				MC8000P.Nmc_AccOfst( No, IcNo, AXIS.AXIS_X , 0x0000 );
				// 範囲の設定
				MC8000P.Nmc_Range( No, IcNo, AXIS.AXIS_X , 800000 );
				// 加加速度 1010
				MC8000P.Nmc_Jerk( No, IcNo, AXIS.AXIS_X , 1010 );
				// 加速度 100
				MC8000P.Nmc_Acc( No, IcNo, AXIS.AXIS_X , 100 );
				// 減速度 100
				MC8000P.Nmc_Dec( No, IcNo, AXIS.AXIS_X , 100 );
				// 初速度の設定 100
				MC8000P.Nmc_StartSpd( No, IcNo, AXIS.AXIS_X , 100 );
				// 駆動速度の設定
				MC8000P.Nmc_Speed (No, IcNo, AXIS.AXIS_X , 1000 );
				// 駆動量
				MC8000P.Nmc_Pulse( No, IcNo, AXIS.AXIS_X , 10000 );
				// CompPの設定
				MC8000P.Nmc_CompP( No, IcNo, AXIS.AXIS_X , 0x0 );
				// CompMの設定
				MC8000P.Nmc_CompM( No, IcNo, AXIS.AXIS_X , 0x0 );
				// LP値の設定
				MC8000P.Nmc_Lp( No, IcNo, AXIS.AXIS_X , 0 );
				// EP値の設定
				MC8000P.Nmc_Ep( No, IcNo, AXIS.AXIS_X , 0 );
			}
			// Every IC in 0..gIcCnt-1 now starts with the logical and real position counters at 0
			// and a default amount of 10000 pulses.
			return true;
		}
		//--------------------------------------------------------------------
		// デバイスＩＤからボード情報を設定
		//--------------------------------------------------------------------
		bool MC_SetBoardInfo(ushort DeviceID)
		{
			// Linear search; the first matching ID wins.
			for( int i=0; i<SUPPORT_BD_CNT; i++)
			{
				if( gBdInfo[i].DeviceID == DeviceID )
				{
					gBoardName = gBdInfo[i].BoardName;
					gIcName    = gBdInfo[i].IcName;
					gIcCnt     = gBdInfo[i].IcCnt;
					// All three globals are written together, so they always describe the same
					// table row.
					return true;
				}
			}
			// On a miss the globals keep their previous values.
			return false;
		}
		
		//-------------------------------------------------------------------
		// タイマ処理（状態表示の更新）
		//-------------------------------------------------------------------
		private void timer1_Tick(object sender, System.EventArgs e)
		{
			// Each IC's three readings follow the same pattern: read, mask, and compare with the
			// cached value, then update the label only when the value differs. This avoids
			// redrawing every 20 ms.
			int w;
			int data;

			// IC-A X軸の表示
			w = MC8000P.Nmc_ReadReg0( gBoardNo, 0 );
			w = w & 0x0010;		// D4を取り出す
			// For example, if the register reads 0x0013, w becomes 0x0010. The label switches to
			// the error text and stays there until D4 reads 0 again.
			if ( RR0_ErrX[0] != w )
			{
				RR0_ErrX[0] = w;
				if (w != 0)
				{
					LBL_X_STATUS_A.Text = "エラー発生！";
				}
				else
				{
					LBL_X_STATUS_A.Text = "エラー無し";
				}
			}

			//リミットセンサーをみて表示
			w = MC8000P.Nmc_ReadReg2( gBoardNo, 0, AXIS.AXIS_X);
			data = w;
			// Only bits 2 and 3 are cached, so changes in other bits of RR2 do not cause a redraw.
			w = w & 0x0C;		// D2、D3取り出す
			if ( RR2_Data[0] != w )
			{
				RR2_Data[0] = w;
				// Bit 2 (0x04) drives the + limit label and bit 3 (0x08) drives the − limit label.
				// Both labels are refreshed whenever either bit changes.
				if ( (data & 0x0004) != 0 )
				{
					LBL_XLMT_P_A.Text = "ON";
				}
				else
				{
					LBL_XLMT_P_A.Text = "OFF";
				}
				
				if ( (data & 0x0008) != 0 )
				{
					LBL_XLMT_M_A.Text = "ON";
				}
				else
				{
					LBL_XLMT_M_A.Text = "OFF";
				}
			}

            // 論理位置ｶｳﾝﾀの読込
            data = MC8000P.Nmc_ReadLp( gBoardNo, 0, AXIS.AXIS_X);
			// The raw signed counter is compared and shown in full, so negative positions display
			// with their sign.
			if ( LpData[0] != data)
			{
				LpData[0] = data;
				LBL_LP_A.Text = data.ToString();
			}
			
			
			// IC-B X軸の表示
			if (gIcCnt >= 2)
			{
				// IC 1 is polled only on two-IC boards, matching the disabled IC-B group on one-IC
				// boards.
				w = MC8000P.Nmc_ReadReg0( gBoardNo, 1 );
				w = w & 0x0010;		// D4を取り出す
				if ( RR0_ErrX[1] != w )
				{
					RR0_ErrX[1] = w;
					if (w != 0)
					{
						LBL_X_STATUS_B.Text = "エラー発生！";
					}
					else
					{
						LBL_X_STATUS_B.Text = "エラー無し";
					}
				}

				//リミットセンサーをみて表示
				w = MC8000P.Nmc_ReadReg2( gBoardNo, 1, AXIS.AXIS_X);
				data = w;
				w = w & 0x0C;		// D2、D3取り出す
				if ( RR2_Data[1] != w )
				{
					RR2_Data[1] = w;
					if ( (data & 0x0004) != 0 )
					{
						LBL_XLMT_P_B.Text = "ON";
					}
					else
					{
						LBL_XLMT_P_B.Text = "OFF";
					}
				
					if ( (data & 0x0008) != 0 )
					{
						LBL_XLMT_M_B.Text = "ON";
					}
					else
					{
						LBL_XLMT_M_B.Text = "OFF";
					}
				}

				// 論理位置ｶｳﾝﾀの読込
				data = MC8000P.Nmc_ReadLp( gBoardNo, 1, AXIS.AXIS_X);
				if ( LpData[1] != data)
				{
					LpData[1] = data;
					LBL_LP_B.Text = data.ToString();
				}
			}
		}

		
		//------AのDRV＋ボタン押下時 ---------------------------------------------------
		private void BTN_DRV_PLS_A_Click(object sender, System.EventArgs e)
		{

		
			// 正規表現パターンを取得
			Regex r = new Regex(@"^[0-9]+$");

			// マッチング作成
			Match m = r.Match(IDC_EDIT_PULSE_A.Text);

			// マッチングチェック
			if( m.Success )
			{
				// エディットコントロールから出力パルスを読込
				try
				{
					// The regex has already limited the text to one or more ASCII digits, so empty
					// or signed input never reaches this parse. For example, "10000" parses to
					// 10000.0 and is sent as 10000.
					double pulse = Double.Parse(IDC_EDIT_PULSE_A.Text);
					// The limit depends on the IC kind stored in gIcName.
					if( pulse < 0 || pulse > Pulse_Max_Value())
					{
						MessageBox.Show(this,
										"出力パルスが範囲外です。出力パルスは、0～" + Pulse_Max_Value().ToString() + "です。",
										gBoardName + " SampleA",
										MessageBoxButtons.OK,
										MessageBoxIcon.Warning);
						// Returns focus to the box so the user can correct the value right away.
						IDC_EDIT_PULSE_A.Focus();
					} 
					else
					{
						//出力パルスを設定します。
						MC8000P.Nmc_Pulse( gBoardNo, 0, AXIS.AXIS_X , (uint)pulse);
						// 駆動のコマンドを出力します。
						MC8000P.Nmc_Command( gBoardNo, 0, AXIS.AXIS_X , CMD.CMD_INC_DRV );
					}
				}
				catch(System.OverflowException)
				{
					// Overflow例外が発生した場合は、出力パルスが設定できる値以上の値が入力されたと判断し、入力エラーの表示を行います。
					MessageBox.Show(this,
									"出力パルスが範囲外です。出力パルスは、0～" + Pulse_Max_Value().ToString() + "です。",
									gBoardName + " SampleA",
									MessageBoxButtons.OK,
									MessageBoxIcon.Warning);
				}
			}
			else
			{
				// Reached for empty text, spaces, signs, decimal points or any other non-digit
				// character.
				MessageBox.Show(this,
								"出力パルスが数値以外です。出力パルスは、0～" + Pulse_Max_Value().ToString() + "です。",
								gBoardName + " SampleA",
								MessageBoxButtons.OK,
								MessageBoxIcon.Warning);
				IDC_EDIT_PULSE_A.Focus();
			}
		}

		//------AのDRVーボタン押下時 ---------------------------------------------------
		private void BTN_DRV_MNS_A_Click(object sender, System.EventArgs e)
		{
			// 正規表現パターンを取得
			Regex r = new Regex(@"^[0-9]+$");

			// マッチング作成
			Match m = r.Match(IDC_EDIT_PULSE_A.Text);

			// マッチングチェック
			if( m.Success )
			{
				// エディットコントロールから出力パルスを読込
				try
				{
					// Same checks as the + handler. The only difference is the drive command at
					// the end, which moves the axis in the opposite direction.
					double pulse = Double.Parse(IDC_EDIT_PULSE_A.Text);
					if( pulse < 0 || pulse > Pulse_Max_Value())
					{
						MessageBox.Show(this,
										"出力パルスが範囲外です。出力パルスは、0～" + Pulse_Max_Value().ToString() + "です。",
										gBoardName + " SampleA",
										MessageBoxButtons.OK,
										MessageBoxIcon.Warning);
						IDC_EDIT_PULSE_A.Focus();
					} 
					else
					{
						//出力パルスを設定します。
						MC8000P.Nmc_Pulse( gBoardNo, 0, AXIS.AXIS_X , (uint)pulse);
						// 駆動のコマンドを出力します。
						MC8000P.Nmc_Command( gBoardNo, 0, AXIS.AXIS_X , CMD.CMD_DEC_DRV );
					}
				}
				catch(System.OverflowException)
				{
					// Overflow例外が発生した場合は、出力パルスが設定できる値以上の値が入力されたと判断し、入力エラーの表示を行います。
					MessageBox.Show(this,
									"出力パルスが範囲外です。出力パルスは、0～" + Pulse_Max_Value().ToString() + "です。",
									gBoardName + " SampleA",
									MessageBoxButtons.OK,
									MessageBoxIcon.Warning);
				}
			}
			else
			{
				MessageBox.Show(this,
								"出力パルスが数値以外です。出力パルスは、0～" + Pulse_Max_Value().ToString() + "です。",
								gBoardName + " SampleA",
								MessageBoxButtons.OK,
								MessageBoxIcon.Warning);
				IDC_EDIT_PULSE_A.Focus();
			}
		}
		
		//------Aの停止ボタン押下した ---------------------------------------------------
		private void BTN_STOP_A_Click(object sender, System.EventArgs e)
		{
			// Sent to IC 0 no matter what state the axis is in.
			MC8000P.Nmc_Command( gBoardNo, 0, AXIS.AXIS_X, CMD.CMD_SD_AND_SMOOTH_STOP );
		}

		//------BのDRV＋ボタン押下時 ---------------------------------------------------
		private void BTN_DRV_PLS_B_Click(object sender, System.EventArgs e)
		{
			// 正規表現パターンを取得
			Regex r = new Regex(@"^[0-9]+$");

			// マッチング作成
			Match m = r.Match(IDC_EDIT_PULSE_B.Text);

			// マッチングチェック
			if( m.Success )
			{
				// エディットコントロールから出力パルスを読込
				try
				{
					// Same checks as the IC-A handlers, but commands go to IC 1.
					double pulse = Double.Parse(IDC_EDIT_PULSE_B.Text);
					if( pulse < 0 || pulse > Pulse_Max_Value())
					{
						MessageBox.Show(this,
										"出力パルスが範囲外です。出力パルスは、0～" + Pulse_Max_Value().ToString() + "です。",
										gBoardName + " SampleA",
										MessageBoxButtons.OK,
										MessageBoxIcon.Warning);
						IDC_EDIT_PULSE_B.Focus();
					} 
					else
					{
						//出力パルスを設定します。
						MC8000P.Nmc_Pulse( gBoardNo, 1, AXIS.AXIS_X , (uint)pulse);
						// 駆動のコマンドを出力します。
						MC8000P.Nmc_Command( gBoardNo, 1, AXIS.AXIS_X , CMD.CMD_INC_DRV );
					}
				}
				catch(System.OverflowException)
				{
					// Overflow例外が発生した場合は、出力パルスが設定できる値以上の値が入力されたと判断し、入力エラーの表示を行います。
					MessageBox.Show(this,
									"出力パルスが範囲外です。出力パルスは、0～" + Pulse_Max_Value().ToString() + "です。",
									gBoardName + " SampleA",
									MessageBoxButtons.OK,
									MessageBoxIcon.Warning);
				}
			}
			else
			{
				MessageBox.Show(this,
								"出力パルスが数値以外です。出力パルスは、0～" + Pulse_Max_Value().ToString() + "です。",
								gBoardName + " SampleA",
								MessageBoxButtons.OK,
								MessageBoxIcon.Warning);
				IDC_EDIT_PULSE_B.Focus();
			}
		}

		//------BのDRVーボタン押下時 ---------------------------------------------------
		private void BTN_DRV_MNS_B_Click(object sender, System.EventArgs e)
		{
			// 正規表現パターンを取得
			Regex r = new Regex(@"^[0-9]+$");

			// マッチング作成
			Match m = r.Match(IDC_EDIT_PULSE_B.Text);

			// マッチングチェック
			if( m.Success )
			{
				// エディットコントロールから出力パルスを読込
				try
				{
					double pulse = Double.Parse(IDC_EDIT_PULSE_B.Text);
					if( pulse < 0 || pulse > Pulse_Max_Value())
					{
						MessageBox.Show(this,
										"出力パルスが範囲外です。出力パルスは、0～" + Pulse_Max_Value().ToString() + "です。",
										gBoardName + " SampleA",
										MessageBoxButtons.OK,
										MessageBoxIcon.Warning);
						IDC_EDIT_PULSE_B.Focus();
					} 
					else
					{
						//出力パルスを設定します。
						MC8000P.Nmc_Pulse( gBoardNo, 1, AXIS.AXIS_X , (uint)pulse);
						// 駆動のコマンドを出力します。
						MC8000P.Nmc_Command( gBoardNo, 1, AXIS.AXIS_X , CMD.CMD_DEC_DRV );
					}
				}
				catch(System.OverflowException)
				{
					// Overflow例外が発生した場合は、出力パルスが設定できる値以上の値が入力されたと判断し、入力エラーの表示を行います。
					MessageBox.Show(this,
									"出力パルスが範囲外です。出力パルスは、0～" + Pulse_Max_Value().ToString() + "です。",
									gBoardName + " SampleA",
									MessageBoxButtons.OK,
									MessageBoxIcon.Warning);
				}
			}
			else
			{
				MessageBox.Show(this,
								"出力パルスが数値以外です。出力パルスは、0～" + Pulse_Max_Value().ToString() + "です。",
								gBoardName + " SampleA",
								MessageBoxButtons.OK,
								MessageBoxIcon.Warning);
				IDC_EDIT_PULSE_B.Focus();
			}
		}
		
		//------Bの停止ボタン押下した ---------------------------------------------------
		private void BTN_STOP_B_Click(object sender, System.EventArgs e)
		{
			// IC 1 counterpart of the IC-A stop.
			MC8000P.Nmc_Command( gBoardNo, 1, AXIS.AXIS_X, CMD.CMD_SD_AND_SMOOTH_STOP );
		}
		

		//------終了コマンド ----------------------------------------------------------
		private void BTN_END_Click(object sender, System.EventArgs e)
		{
			// Closing leads to Dispose, which stops the timer and closes the board.
			Close();
		}

		// 出力パルスの最大値を得る
		private uint Pulse_Max_Value()
		{
			// Maps the IC kind to a MaxValue limit. Any other gIcName value gets uint.MaxValue, so
			// only the uint cast limits the amount.
			uint	pulse;
			switch (gIcName)
			{
				case (int)eIC_NAME.MC8100:
					pulse = (uint)MaxValue.MCX304;
					break;
					
				case (int)eIC_NAME.MC8100LA:
					pulse = (uint)MaxValue.MCX314As;
					break;
					
				default:
					pulse = uint.MaxValue;
					break;
			}
			return pulse;
		}

		/// <summary>
		/// Hooked up in InitializeComponent but empty; all setup happens in the constructor.
		/// </summary>
		private void Form1_Load(object sender, System.EventArgs e)
		{
		}
	}
}
