/*
 * Opens a motion-control board through the MC8000P wrapper, matches its device ID against a small
 * table and initializes every pulse-controller IC on it. The user can then drive the X axis of one
 * or two ICs in the plus or minus direction, or stop it. A 20 ms timer polls each IC's logical
 * position counter and updates its label only when the value changes. A board callback reads each
 * IC's event status and passes the X-axis values to the UI thread, which shows them in a message
 * box. The constructor must open the board before it starts the timer or registers the callback,
 * and Dispose closes the board once, guarded by a flag.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;
using Mc8000pWrap;

namespace SampleB
{
	/// <summary>
	/// Form1 の概要の説明です。
	/// </summary>
	public class Form1 : System.Windows.Forms.Form
	{
		private System.Windows.Forms.Button BTN_END;
		private System.Windows.Forms.GroupBox GRP_IC_A;
		private System.Windows.Forms.Label LBL_LP_A;
		private System.Windows.Forms.Label LBL_TTL_LP_A;
		private System.Windows.Forms.Button BTN_DRV_PLS_A;
		private System.Windows.Forms.Button BTN_DRV_MNS_A;
		private System.Windows.Forms.Button BTN_STOP_A;
		private System.Windows.Forms.GroupBox GRP_IC_B;
		private System.Windows.Forms.Label LBL_LP_B;
		private System.Windows.Forms.Label LBL_TTL_LP_B;
		private System.Windows.Forms.Button BTN_DRV_PLS_B;
		private System.Windows.Forms.Button BTN_DRV_MNS_B;
		private System.Windows.Forms.Button BTN_STOP_B;
		private System.Windows.Forms.Label LBL_VCSAMPLE_DIALOG;
		private System.Windows.Forms.Timer timer1;
		/// <summary>
		/// 必要なデザイナ変数です。
		/// </summary>
		private System.ComponentModel.IContainer components;

		// ***** 外部から参照するデータ *****
		// ボード, デバイスから参照されるデータ
		static private string gBoardName = null;
		/// <summary>
		/// Filled by Nmc_GetBoardInfo through a ref argument, then looked up in gBdInfo and checked
		/// again in MC_Open to choose the register 3 value.
		/// </summary>
		static private ushort gDeviceID;
		/// <summary>
		/// Set only after MC_Open succeeds, so Dispose closes the board and disposes the timer only
		/// when the board was opened.
		/// </summary>
		static private bool gBdOpenFlg = false;

		static private int gBoardNo = 0;
		static private int gIcName = 65535;
		/// <summary>
		/// Stays 0 until MC_SetBoardInfo finds a match, and bounds every per-IC loop; LpData and
		/// the isr arrays hold two entries, so no table entry may exceed 2.
		/// </summary>
		static private int gIcCnt = 0;

		/// <summary>
		/// Indexed by IC number; the timer compares each new read against this value so the label
		/// is rewritten only on change.
		/// </summary>
		static private int[] LpData = new int[2];		// 論理位置カウンタのキャッシュ
		
		/// <summary>
		/// サポートするボードの最大数
		/// </summary>
		private const ushort SUPPORT_BD_CNT = 3;

		/// <summary>
		/// ボード情報テーブル
		/// </summary>
		private _BD_INFO[] gBdInfo = new _BD_INFO[SUPPORT_BD_CNT]
		{
			new _BD_INFO(0xA0A2, "MC8043P", (int)eIC_NAME.MC8100LA, 1),	// MC8043P
			new _BD_INFO(0xA07D, "MC8080P", (int)eIC_NAME.MC8100, 2),	// MC8080P
			new _BD_INFO(0xA0D0, "MC8082P", (int)eIC_NAME.MC8100, 2),	// MC8082P
		};

		// ***** メッセージの遅延実行用のデリゲート *****
		private delegate void MessageDelegate(int[] array);

		// ***** ボード情報テーブルの項目 *****
		private struct _BD_INFO
		{
			/// <summary>
			/// Stored as int but compared with the ushort gDeviceID, so table IDs must fit in 16
			/// bits to match.
			/// </summary>
			public int		DeviceID;
			public string	BoardName;
			public int		IcName;
			public int		IcCnt;

			public _BD_INFO(int DeviceID, string BoardName, int IcName, int IcCnt)
			{
				this.DeviceID  = DeviceID;
				this.BoardName = BoardName;
				this.IcName    = IcName;
				this.IcCnt     = IcCnt;
			}
		}
		public Form1()
		{
			//
			// Windows フォーム デザイナ サポートに必要です。
			//
			InitializeComponent();

			//
			// 設定されたボードをオープンする
			//
			if(MC_Open(gBoardNo, true))
			{
				// The flag is set before the timer starts, so closing the form from here on always
				// releases the board.
				gBdOpenFlg = true;
				timer1.Start();

				// タイトルバーにボード番号を表示
				this.Text += "　　[ ボード " + gBoardNo.ToString() + " ]";

				// A one-IC board disables the IC-B group, so its buttons cannot send commands to
				// IC2.
				if(gIcCnt <= 1)
					GRP_IC_B.Enabled = false;

				// 割込み関数の設定 ISR()
				MC8000P.callback[0] = new MC8000P.UserThread(isr);
				// The board number is passed as the callback parameter too; isr ignores it and
				// reads gBoardNo instead.
				if(MC8000P.Nmc_SetEvent(gBoardNo, MC8000P.callback[0], gBoardNo) == false)
				{
					MessageBox.Show(this, "割り込み関数設定エラー", "MC8000P Sample B", MessageBoxButtons.OK, MessageBoxIcon.Stop);
				}
				else
				{
					// Pending events are read away before drive-end events are enabled, so an
					// earlier event does not trigger the first message.
					MC_ClearRR3(gBoardNo);				// RR3のクリアー
					MC_SetEventMode_DEND(gBoardNo);		// 割込み条件の設定	ドライブ終了
				}
			}
			// オープンに失敗したらウインドを閉じて終了
			else this.Close();
		}

		/// <summary>
		/// 使用されているリソースに後処理を実行します。
		/// </summary>
		protected override void Dispose( bool disposing )
		{
			// このボードを制御しているなら終了に伴って解除が可能とする
			if(gBdOpenFlg == true)
			{
				// The timer is disposed before the board is closed, so no tick reads a closed
				// board.
				timer1.Dispose();
				MC8000P.Nmc_Close(gBoardNo);
				gBdOpenFlg = false;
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

		#region Windows フォーム デザイナで生成されたコード 
		/// <summary>
		/// デザイナ サポートに必要なメソッドです。このメソッドの内容を
		/// コード エディタで変更しないでください。
		/// </summary>
		private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
			this.BTN_END = new System.Windows.Forms.Button();
			this.GRP_IC_A = new System.Windows.Forms.GroupBox();
			this.LBL_LP_A = new System.Windows.Forms.Label();
			this.LBL_TTL_LP_A = new System.Windows.Forms.Label();
			this.BTN_DRV_PLS_A = new System.Windows.Forms.Button();
			this.BTN_DRV_MNS_A = new System.Windows.Forms.Button();
			this.BTN_STOP_A = new System.Windows.Forms.Button();
			this.GRP_IC_B = new System.Windows.Forms.GroupBox();
			this.LBL_LP_B = new System.Windows.Forms.Label();
			this.LBL_TTL_LP_B = new System.Windows.Forms.Label();
			this.BTN_DRV_PLS_B = new System.Windows.Forms.Button();
			this.BTN_DRV_MNS_B = new System.Windows.Forms.Button();
			this.BTN_STOP_B = new System.Windows.Forms.Button();
			this.LBL_VCSAMPLE_DIALOG = new System.Windows.Forms.Label();
			this.timer1 = new System.Windows.Forms.Timer(this.components);
			this.GRP_IC_A.SuspendLayout();
			this.GRP_IC_B.SuspendLayout();
			this.SuspendLayout();
			// 
			// BTN_END
			// 
			this.BTN_END.Font = new System.Drawing.Font("ＭＳ 明朝", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.BTN_END.Location = new System.Drawing.Point(504, 16);
			this.BTN_END.Name = "BTN_END";
			this.BTN_END.Size = new System.Drawing.Size(72, 32);
			this.BTN_END.TabIndex = 41;
			this.BTN_END.Text = "終了";
			this.BTN_END.Click += new System.EventHandler(this.BTN_END_Click);
			// 
			// GRP_IC_A
			// 
			this.GRP_IC_A.Controls.Add(this.LBL_LP_A);
			this.GRP_IC_A.Controls.Add(this.LBL_TTL_LP_A);
			this.GRP_IC_A.Controls.Add(this.BTN_DRV_PLS_A);
			this.GRP_IC_A.Controls.Add(this.BTN_DRV_MNS_A);
			this.GRP_IC_A.Controls.Add(this.BTN_STOP_A);
			this.GRP_IC_A.Font = new System.Drawing.Font("ＭＳ ゴシック", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.GRP_IC_A.Location = new System.Drawing.Point(24, 56);
			this.GRP_IC_A.Name = "GRP_IC_A";
			this.GRP_IC_A.Size = new System.Drawing.Size(272, 176);
			this.GRP_IC_A.TabIndex = 42;
			this.GRP_IC_A.TabStop = false;
			this.GRP_IC_A.Text = "IC-A";
			// 
			// LBL_LP_A
			// 
			this.LBL_LP_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.LBL_LP_A.Font = new System.Drawing.Font("ＭＳ 明朝", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.LBL_LP_A.Location = new System.Drawing.Point(80, 64);
			this.LBL_LP_A.Name = "LBL_LP_A";
			this.LBL_LP_A.Size = new System.Drawing.Size(112, 23);
			this.LBL_LP_A.TabIndex = 24;
			this.LBL_LP_A.Text = "0";
			this.LBL_LP_A.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			// 
			// LBL_TTL_LP_A
			// 
			this.LBL_TTL_LP_A.Font = new System.Drawing.Font("ＭＳ ゴシック", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.LBL_TTL_LP_A.Location = new System.Drawing.Point(48, 32);
			this.LBL_TTL_LP_A.Name = "LBL_TTL_LP_A";
			this.LBL_TTL_LP_A.Size = new System.Drawing.Size(184, 23);
			this.LBL_TTL_LP_A.TabIndex = 19;
			this.LBL_TTL_LP_A.Text = "Ｘ軸 論理位置カウンタ";
			this.LBL_TTL_LP_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// BTN_DRV_PLS_A
			// 
			this.BTN_DRV_PLS_A.Font = new System.Drawing.Font("ＭＳ 明朝", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.BTN_DRV_PLS_A.Location = new System.Drawing.Point(32, 112);
			this.BTN_DRV_PLS_A.Name = "BTN_DRV_PLS_A";
			this.BTN_DRV_PLS_A.Size = new System.Drawing.Size(48, 32);
			this.BTN_DRV_PLS_A.TabIndex = 0;
			this.BTN_DRV_PLS_A.Text = "＋";
			this.BTN_DRV_PLS_A.Click += new System.EventHandler(this.BTN_DRV_PLS_A_Click);
			// 
			// BTN_DRV_MNS_A
			// 
			this.BTN_DRV_MNS_A.Font = new System.Drawing.Font("ＭＳ 明朝", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.BTN_DRV_MNS_A.Location = new System.Drawing.Point(112, 112);
			this.BTN_DRV_MNS_A.Name = "BTN_DRV_MNS_A";
			this.BTN_DRV_MNS_A.Size = new System.Drawing.Size(48, 32);
			this.BTN_DRV_MNS_A.TabIndex = 1;
			this.BTN_DRV_MNS_A.Text = "－";
			this.BTN_DRV_MNS_A.Click += new System.EventHandler(this.BTN_DRV_MNS_A_Click);
			// 
			// BTN_STOP_A
			// 
			this.BTN_STOP_A.Font = new System.Drawing.Font("ＭＳ 明朝", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.BTN_STOP_A.Location = new System.Drawing.Point(192, 112);
			this.BTN_STOP_A.Name = "BTN_STOP_A";
			this.BTN_STOP_A.Size = new System.Drawing.Size(48, 32);
			this.BTN_STOP_A.TabIndex = 2;
			this.BTN_STOP_A.Text = "停止";
			this.BTN_STOP_A.Click += new System.EventHandler(this.BTN_STOP_A_Click);
			// 
			// GRP_IC_B
			// 
			this.GRP_IC_B.Controls.Add(this.LBL_LP_B);
			this.GRP_IC_B.Controls.Add(this.LBL_TTL_LP_B);
			this.GRP_IC_B.Controls.Add(this.BTN_DRV_PLS_B);
			this.GRP_IC_B.Controls.Add(this.BTN_DRV_MNS_B);
			this.GRP_IC_B.Controls.Add(this.BTN_STOP_B);
			this.GRP_IC_B.Font = new System.Drawing.Font("ＭＳ ゴシック", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.GRP_IC_B.Location = new System.Drawing.Point(304, 56);
			this.GRP_IC_B.Name = "GRP_IC_B";
			this.GRP_IC_B.Size = new System.Drawing.Size(272, 176);
			this.GRP_IC_B.TabIndex = 43;
			this.GRP_IC_B.TabStop = false;
			this.GRP_IC_B.Text = "IC-B";
			// 
			// LBL_LP_B
			// 
			this.LBL_LP_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.LBL_LP_B.Font = new System.Drawing.Font("ＭＳ 明朝", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.LBL_LP_B.Location = new System.Drawing.Point(80, 64);
			this.LBL_LP_B.Name = "LBL_LP_B";
			this.LBL_LP_B.Size = new System.Drawing.Size(112, 23);
			this.LBL_LP_B.TabIndex = 24;
			this.LBL_LP_B.Text = "0";
			this.LBL_LP_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			// 
			// LBL_TTL_LP_B
			// 
			this.LBL_TTL_LP_B.Font = new System.Drawing.Font("ＭＳ ゴシック", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.LBL_TTL_LP_B.Location = new System.Drawing.Point(48, 32);
			this.LBL_TTL_LP_B.Name = "LBL_TTL_LP_B";
			this.LBL_TTL_LP_B.Size = new System.Drawing.Size(184, 23);
			this.LBL_TTL_LP_B.TabIndex = 19;
			this.LBL_TTL_LP_B.Text = "Ｙ軸 論理位置カウンタ";
			this.LBL_TTL_LP_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// BTN_DRV_PLS_B
			// 
			this.BTN_DRV_PLS_B.Font = new System.Drawing.Font("ＭＳ 明朝", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.BTN_DRV_PLS_B.Location = new System.Drawing.Point(32, 112);
			this.BTN_DRV_PLS_B.Name = "BTN_DRV_PLS_B";
			this.BTN_DRV_PLS_B.Size = new System.Drawing.Size(48, 32);
			this.BTN_DRV_PLS_B.TabIndex = 0;
			this.BTN_DRV_PLS_B.Text = "＋";
			this.BTN_DRV_PLS_B.Click += new System.EventHandler(this.BTN_DRV_PLS_B_Click);
			// 
			// BTN_DRV_MNS_B
			// 
			this.BTN_DRV_MNS_B.Font = new System.Drawing.Font("ＭＳ 明朝", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.BTN_DRV_MNS_B.Location = new System.Drawing.Point(112, 112);
			this.BTN_DRV_MNS_B.Name = "BTN_DRV_MNS_B";
			this.BTN_DRV_MNS_B.Size = new System.Drawing.Size(48, 32);
			this.BTN_DRV_MNS_B.TabIndex = 1;
			this.BTN_DRV_MNS_B.Text = "－";
			this.BTN_DRV_MNS_B.Click += new System.EventHandler(this.BTN_DRV_MNS_B_Click);
			// 
			// BTN_STOP_B
			// 
			this.BTN_STOP_B.Font = new System.Drawing.Font("ＭＳ 明朝", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.BTN_STOP_B.Location = new System.Drawing.Point(192, 112);
			this.BTN_STOP_B.Name = "BTN_STOP_B";
			this.BTN_STOP_B.Size = new System.Drawing.Size(48, 32);
			this.BTN_STOP_B.TabIndex = 2;
			this.BTN_STOP_B.Text = "停止";
			this.BTN_STOP_B.Click += new System.EventHandler(this.BTN_STOP_B_Click);
			// 
			// LBL_VCSAMPLE_DIALOG
			// 
			this.LBL_VCSAMPLE_DIALOG.Font = new System.Drawing.Font("ＭＳ ゴシック", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.LBL_VCSAMPLE_DIALOG.Location = new System.Drawing.Point(32, 240);
			this.LBL_VCSAMPLE_DIALOG.Name = "LBL_VCSAMPLE_DIALOG";
			this.LBL_VCSAMPLE_DIALOG.Size = new System.Drawing.Size(536, 23);
			this.LBL_VCSAMPLE_DIALOG.TabIndex = 44;
			this.LBL_VCSAMPLE_DIALOG.Text = "ドライブ終了時に割込みが発生します。";
			this.LBL_VCSAMPLE_DIALOG.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// timer1
			// 
			this.timer1.Interval = 20;
			this.timer1.Tick += new System.EventHandler(this.timer1_Tick);
			// 
			// Form1
			// 
			this.AutoScaleBaseSize = new System.Drawing.Size(5, 12);
			this.ClientSize = new System.Drawing.Size(600, 286);
			this.Controls.Add(this.LBL_VCSAMPLE_DIALOG);
			this.Controls.Add(this.GRP_IC_A);
			this.Controls.Add(this.BTN_END);
			this.Controls.Add(this.GRP_IC_B);
			this.Name = "Form1";
			this.Text = "ＭＣボード  サンプルＢ　　割込み確認";
			this.Load += new System.EventHandler(this.Form1_Load);
			this.GRP_IC_A.ResumeLayout(false);
			this.GRP_IC_B.ResumeLayout(false);
			this.ResumeLayout(false);

		}
		#endregion

		/// <summary>
		/// アプリケーションのメイン エントリ ポイントです。
		/// </summary>
		[STAThread]
		static void Main() 
		{
			Form1 form = new Form1();
			// When MC_Open fails, the constructor calls Close before the window handle exists,
			// which disposes the form, so Application.Run is skipped.
			if(!form.IsDisposed)
				Application.Run(form);
		}

		// ***** 指定ボードのオープンとパラメータ初期化 *****
		private bool MC_Open(int No, bool IntrptFlg)
		{
			// ボードのオープン
			if(!MC8000P.Nmc_Open(No, IntrptFlg))
			{
				// Each step runs only if the one before it succeeded; after the board is open,
				// every failure closes it again before returning false.
				MessageBox.Show(this, "ボードをオープンできません！", "エラー");
				return false;
			}
	
			if(!MC8000P.Nmc_GetBoardInfo(No, ref gDeviceID))
			{
				MessageBox.Show(this, "ボード情報取得失敗！", "エラー");
				MC8000P.Nmc_Close(No);
				return false;
			}

			// An unknown device ID leaves gIcCnt at 0, but the board is closed here anyway.
			if(!MC_SetBoardInfo(gDeviceID))	//ボード情報(ボード名, IC数, IC名)を設定
			{
				MessageBox.Show(this, "このデバイスＩＤのボード情報はありません。", "エラー");
				MC8000P.Nmc_Close(No);
				return false;
			}

			// N個のモジュールのパルスコントローラの初期化
			for(int i=(int)IC_NO.IC1; i<gIcCnt; i++)
			{
				MC8000P.Nmc_Reset(No, i);
				MC8000P.Nmc_WriteReg1(No, i, AXIS.ALL, 0x0000);
				// For device IDs 0xA07D and 0xA0D0 register 3 is written with 0x4F00; all other
				// boards get 0x0000.
				MC8000P.Nmc_WriteReg2(No, i, AXIS.ALL, 0x0000);

				// 使用ボードのコントロールレジスタ３の初期化
				if((gDeviceID == 0xA07D) || (gDeviceID == 0xA0D0))	// MC8080P, MC8082P
					MC8000P.Nmc_WriteReg3(No, i, AXIS.ALL, 0x4F00);
				else
					MC8000P.Nmc_WriteReg3(No, i, AXIS.ALL, 0x0000);

				MC8000P.Nmc_WriteReg4(No, i, 0);			// 記憶用レジスタの初期化
				MC8000P.Nmc_WriteReg5(No, i, 0);			// 記憶用レジスタの初期化
				MC8000P.Nmc_AccOfst(No, i, AXIS.ALL, 0);	// [加減速パターン選択]を「台形(0x00)」に設定

				MC8000P.Nmc_Range(No, i, AXIS.ALL, 800000);	// [レンジ]を800000に設定
				MC8000P.Nmc_Jerk(No, i, AXIS.ALL, 1010);		// [加速度制御時間]を1010に設定
				MC8000P.Nmc_Acc(No, i, AXIS.ALL, 100);		// [加速レート]を100に設定
				MC8000P.Nmc_Dec(No, i, AXIS.ALL, 100);		// [減速レート]を100に設定
				MC8000P.Nmc_StartSpd(No, i, AXIS.ALL, 100);	// [始動速度]を100に設定
				MC8000P.Nmc_Speed(No, i, AXIS.ALL, 1000);	// [駆動速度]を1000に設定
				MC8000P.Nmc_Pulse(No, i, AXIS.ALL, 10000);	// [駆動パルス数]を10000に設定

				MC8000P.Nmc_CompP(No, i, AXIS.ALL, 0);	// [＋方向検出位置]を0に設定
				MC8000P.Nmc_CompM(No, i, AXIS.ALL, 0);	// [－方向検出位置]を0に設定
				// LpData also starts at 0, so the labels' initial "0" stays until the counter
				// first differs.
				MC8000P.Nmc_Lp(No, i, AXIS.ALL, 0);		// [論理位置カウンタ]を0に設定
				MC8000P.Nmc_Ep(No, i, AXIS.ALL, 0);		// [実位置カウンタ]を0に設定
			}
			return true;
		}

		/// <summary>
		/// Linear search over the table, where the first matching ID wins; on a miss the board
		/// globals keep their previous values.
		/// </summary>
		private bool MC_SetBoardInfo(ushort DeviceID)
		{
			// テーブルの数だけ探す
			for (int i=0; i<SUPPORT_BD_CNT; i++)
			{
				if(gBdInfo[i].DeviceID == DeviceID)
				{
					// 該当機種情報なら
					gBoardName = gBdInfo[i].BoardName;	//ボード名を取得
					gIcName = gBdInfo[i].IcName;		//取得しているが未使用
					gIcCnt = gBdInfo[i].IcCnt;			//IC数を取得
					return true;
				}
			}
			// 見つからない ＝ サポートしていない機種
			return false;
		}

		// ***** 割込み関数 *****
		private void isr(int param)
		{
			// Each array holds one slot per IC, indexed by IcNo; only the X-axis array is handed
			// to message.
			int [] arrayRr3X = new int[2];
			int [] arrayRr3Y = new int[2];
			int [] arrayRr3Z1 = new int[2];
			int [] arrayRr3Z2 = new int[2];
			int pX, pY, pZ1, pZ2;

			for(int IcNo = (int)IC_NO.IC1; IcNo<gIcCnt; IcNo++)
			{
				// This is the same read MC_ClearRR3 uses to clear RR3, so each callback consumes
				// the pending status of every IC.
				MC8000P.Nmc_ReadEvent(gBoardNo, IcNo, out pX, out pY, out pZ1, out pZ2);
				arrayRr3X[IcNo]  = pX;
				arrayRr3Y[IcNo]  = pY;
				arrayRr3Z1[IcNo] = pZ1;
				arrayRr3Z2[IcNo] = pZ2;
			}
			// Invoke runs message on the form's UI thread and waits for it, so this callback does
			// not return until the message box is closed.
			this.Invoke(new MessageDelegate(message), new object[] {arrayRr3X});
		}

		// ***** メッセージを表示する *****
		private void message(int[] Rr3X)
		{
			// gIcCnt 1 shows IC-A only and 2 shows both; any other count shows nothing.
			if(gIcCnt == 1)
			{
				MessageBox.Show(this, "割込み発生！ ボード番号 = " + gBoardNo.ToString() + "\r\n" +
									"X軸RR3 = 0x" + Rr3X[0].ToString("X4"),
					"C#SampleB", MessageBoxButtons.OK, MessageBoxIcon.Information);
			}
			if(gIcCnt == 2)
			{
				MessageBox.Show(this, "割込み発生！ ボード番号 = " + gBoardNo.ToString() + "\r\n" +
									"X軸RR3 ( IC-A ) = 0x" + Rr3X[0].ToString("X4") + "\r\n" +
									"X軸RR3 ( IC-B ) = 0x" + Rr3X[1].ToString("X4"),
					"C#SampleB", MessageBoxButtons.OK, MessageBoxIcon.Information);
			}
		}

		/// <summary>
		/// With the 20 ms interval this polls about 50 times per second; while a drive runs, the
		/// labels follow the counter.
		/// </summary>
		private void timer1_Tick(object sender, System.EventArgs e)
		{
			int lp;

			lp = MC8000P.Nmc_ReadLp(gBoardNo, (int)IC_NO.IC1, AXIS.X);
			if(LpData[(int)IC_NO.IC1] != lp)
			{
				LpData[(int)IC_NO.IC1] = lp;
				LBL_LP_A.Text = lp.ToString();
			}

			// IC2 is read only when the board has two ICs, which matches the disabled IC-B group
			// on one-IC boards.
			if(gIcCnt >= 2)
			{
				lp = MC8000P.Nmc_ReadLp(gBoardNo, (int)IC_NO.IC2, AXIS.X);
				if(LpData[(int)IC_NO.IC2] != lp)
				{
					LpData[(int)IC_NO.IC2] = lp;
					LBL_LP_B.Text = lp.ToString();
				}
			}
		}

		// ***** RR3のクリアー *****
		private void MC_ClearRR3(int No)
		{
			// The values are discarded; only the read's clearing effect is wanted.
			int Xr3, Yr3, Z1r3, Z2r3;

			for(int i=(int)IC_NO.IC1; i<gIcCnt; i++)
				MC8000P.Nmc_ReadEvent(No, i, out Xr3, out Yr3, out Z1r3, out Z2r3);
		}

		// ***** 割込み条件の設定 *****
		private void MC_SetEventMode_DEND(int No)
		{
			// Writes MR1 with only BIT15 on the X axis, replacing the 0x0000 written in MC_Open; X
			// is the only axis the buttons drive.
			for(int i=(int)IC_NO.IC1; i<gIcCnt; i++)
				MC8000P.Nmc_WriteReg1(No, i, AXIS.X, MR1.BIT15);	// ドライブ終了割込み有効に設定する
		}



		// ***** [＋側駆動]ボタン *****
		//MC8000P.Nmc_Command( 引数1=ボードNo, 引数2=IC No, 引数3=AXIS  , 引数4=命令数, ...)
		//		　		     	 			( 0x00 ～ 0x0F , AXIS.X / AXIS.Y , (CMD) )  
		private void BTN_DRV_PLS_A_Click(object sender, System.EventArgs e)
		{
			// （A）
			MC8000P.Nmc_Command(gBoardNo, (int)IC_NO.IC1, AXIS.X, CMD.DRV_PLS);
		}

		// ***** [－側駆動]ボタン *****
		private void BTN_DRV_MNS_A_Click(object sender, System.EventArgs e)
		{
			// （A）
			MC8000P.Nmc_Command(gBoardNo, (int)IC_NO.IC1, AXIS.X, CMD.DRV_MNS);
		}

		// ***** [停 止]ボタン *****
		private void BTN_STOP_A_Click(object sender, System.EventArgs e)
		{
			// （A）
			MC8000P.Nmc_Command(gBoardNo, (int)IC_NO.IC1, AXIS.X, CMD.STOP);
		}

		// ***** [＋側駆動]ボタン *****
		private void BTN_DRV_PLS_B_Click(object sender, System.EventArgs e)
		{
			// （B）
			MC8000P.Nmc_Command(gBoardNo, (int)IC_NO.IC2, AXIS.X, CMD.DRV_PLS);
		}

		// ***** [－側駆動]ボタン *****
		private void BTN_DRV_MNS_B_Click(object sender, System.EventArgs e)
		{
			// （B）
			MC8000P.Nmc_Command(gBoardNo, (int)IC_NO.IC2, AXIS.X, CMD.DRV_MNS);
		}

		// ***** [停 止]ボタン *****
		private void BTN_STOP_B_Click(object sender, System.EventArgs e)
		{
			// （B）
			MC8000P.Nmc_Command(gBoardNo, (int)IC_NO.IC2, AXIS.X, CMD.STOP);
		}

		// ***** [終了]ボタン *****
		private void BTN_END_Click(object sender, System.EventArgs e)
		{
			// Close leads to Dispose, which closes the board while gBdOpenFlg is set.
			this.Close();
		}

		private void Form1_Load(object sender, System.EventArgs e)
		{
		
		}
	}
}
