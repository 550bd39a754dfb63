/*
 * Drives a motion-control board through the MC8000P wrapper: it opens board 0, looks up its device
 * ID in a small table, resets and programs every IC on it, and then lets buttons run fixed BP and
 * continuous interpolation demos on IC gIcNo. A 10 ms timer polls status registers, logical
 * positions and speeds of IC 0 and repaints a label only when its value changes. Each demo button
 * first sets the shared static BG_Flg. Plain buttons run the blocking Exec call on a new thread.
 * BG buttons call the _BG variant on the UI thread with the window handle, and the later result
 * arrives as window message 0x0401 or 0x0402. All results, from the return value or from the
 * message, are marshalled to the UI thread with Invoke and shown by one of four status switch
 * methods.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;
using Mc8000pWrap;

namespace SampleF
{
	/// <summary>
	/// Form1 の概要の説明です。
	/// </summary>
	public class Form1 : System.Windows.Forms.Form
	{
		/// <summary> 必要なデザイナ変数です。</summary>
		private System.Windows.Forms.Label label35;
		private System.Windows.Forms.Label label34;
		private System.Windows.Forms.Label label33;
		private System.Windows.Forms.Label label32;
		private System.Windows.Forms.Label label25;
		private System.Windows.Forms.Label label24;
		private System.Windows.Forms.Label label23;
		private System.Windows.Forms.Label label22;
		private System.Windows.Forms.Label label2;
		private System.Windows.Forms.Label label1;
		private System.Windows.Forms.GroupBox m_Group2;
		private System.Windows.Forms.Label label40;
		private System.Windows.Forms.Label label39;
		private System.Windows.Forms.GroupBox m_Group1;
		/// <summary>
		/// Per-axis display labels: the RR1 and RR2 labels show 16-bit patterns built by
		/// ChgStrFromInt, while the LP and SPD labels show plain decimal numbers; timer1_Tick
		/// rewrites each only when the value read differs from its cached Tmp_ copy.
		/// </summary>
		private System.Windows.Forms.Label IDC_STC_SPD_X;
		private System.Windows.Forms.Label IDC_STATIC_X_LP;
		private System.Windows.Forms.Label IDC_STATIC_X_RR2;
		private System.Windows.Forms.Label IDC_STATIC_X_RR1;
		private System.Windows.Forms.Button IDC_2BP_BG1;
		private System.Windows.Forms.Button IDC_2BP;
		private System.Windows.Forms.Label label3;
		private System.Windows.Forms.Label label4;
		private System.Windows.Forms.Label label5;
		private System.Windows.Forms.Label label10;
		private System.Windows.Forms.Label label11;
		private System.Windows.Forms.Label label12;
		private System.Windows.Forms.Label label13;
		private System.Windows.Forms.Label label18;
		private System.Windows.Forms.Label label19;
		private System.Windows.Forms.Label label20;
		private System.Windows.Forms.Label label21;
		private System.Windows.Forms.Label label30;
		private System.Windows.Forms.Label label38;
		private System.Windows.Forms.Button IDC_IP_STOP;
		private System.Windows.Forms.Button IDC_LP_CLR;
		private System.Windows.Forms.Button IDC_2CIP_1;
		private System.Windows.Forms.Button IDC_2CIP_BG1;
		private System.Windows.Forms.Button IDC_2CIP_2;
		private System.Windows.Forms.Button IDC_2CIP_BG2;
		private System.Windows.Forms.Button IDC_3CIP;
		private System.Windows.Forms.Button IDC_3CIP_BG;
		private System.Windows.Forms.Button IDC_3BP;
		private System.Windows.Forms.Button IDC_2BP_2;
		private System.Windows.Forms.Button IDC_2BP_BG2;
		private System.Windows.Forms.Button IDC_3BP_BG;
		private System.Windows.Forms.CheckBox IDC_CHK_BD_DISP;
		private System.Windows.Forms.Label IDC_STC_SPD_Y;
		private System.Windows.Forms.Label IDC_STATIC_Y_LP;
		private System.Windows.Forms.Label IDC_STATIC_Y_RR2;
		private System.Windows.Forms.Label IDC_STATIC_Y_RR1;
		private System.Windows.Forms.Label IDC_STC_SPD_Z;
		private System.Windows.Forms.Label IDC_STATIC_Z_LP;
		private System.Windows.Forms.Label IDC_STATIC_Z_RR2;
		private System.Windows.Forms.Label IDC_STATIC_Z_RR1;
		private System.Windows.Forms.Label IDC_STC_SPD_U;
		private System.Windows.Forms.Label IDC_STATIC_U_LP;
		private System.Windows.Forms.Label IDC_STATIC_U_RR2;
		private System.Windows.Forms.Label IDC_STATIC_U_RR1;
		/// <summary>
		/// These three labels show register values read from IC 0 without an axis argument, unlike
		/// the per-axis rows above.
		/// </summary>
		private System.Windows.Forms.Label IDC_STATIC_RR4;
		private System.Windows.Forms.Label IDC_STATIC_RR0;
		private System.Windows.Forms.Label IDC_STATIC_RR5;
		/// <summary>
		/// Ticks every 10 ms once the constructor starts it, and it is started only when the board
		/// opened, so the polling never runs against a board that failed to open.
		/// </summary>
		private System.Windows.Forms.Timer timer1;
		private System.ComponentModel.IContainer components;

		/// <summary>
		/// Board number passed to every wrapper call in this form; it is never changed, so the form
		/// only ever drives board 0.
		/// </summary>
		private static int gBoardNo = 0;			// ボード番号
		private static string gBoardName;			// ボード名称
		private static ushort gDeviceID;			// デバイスＩＤ
		/// <summary>
		/// Overwritten by MC_SetBoardInfo when the device ID is found; the constructor compares it
		/// with the IC type of the first table row to decide whether to warn.
		/// </summary>
		private static int gIcName = 0xFFFF;		// ＩＣ名称 [1:MC8043P , 0：MC8080P/MC8082P]
		/// <summary>
		/// Upper bound of the per-IC init loop in MC_Open; it stays 0, so no IC would be
		/// initialised, until MC_SetBoardInfo copies the count from the matching table row.
		/// </summary>
		private static int gIcCnt = 0;				// １枚のボードに搭載するＩＣ数 
		/// <summary>
		/// Every interpolation routine, the stop button and the counter-clear button target this
		/// IC, while timer1_Tick reads IC 0 literally; both are 0 as long as this value is not
		/// changed.
		/// </summary>
		private static int gIcNo = 0;				// アクセスＩＣ番号 [0〜]
		/// <summary>
		/// Set by the constructor from the result of MC_Open and read by Dispose, so Nmc_Close is
		/// only called for a board that was actually opened.
		/// </summary>
		private static bool gBdOpenFlg;		// ボードオープンフラグ [false:オープン失敗 , true:オープン成功]

		//--------------------------------------------------
		// 定数 #define
		//--------------------------------------------------
		const ushort SUPPORT_BD_CNT		= 3;			// MC8000P Wrapperがサポートするボード数

		// 補間実行スレッド
		static System.Threading.Thread thread;

		// ボード情報 構造体
		private struct _BD_INFO
		{
			/// <summary>
			/// Compared against the ushort ID returned by Nmc_GetBoardInfo; the ushort is widened
			/// to int, so the table values must be stored as their unsigned 16-bit numbers.
			/// </summary>
			public int DeviceID;			// デバイスＩＤ番号
			public string BoardName;		// ボード名称
			public int IcName;				// ＩＣ名称
			public int IcCnt;				// ボードに搭載しているＩＣの個数

			/// <summary>
			/// Copies the four values as given; no check is made that IcCnt is positive or that the
			/// name is non-empty.
			/// </summary>
			public _BD_INFO( int DeviceID, string BoardName, int IcName, int IcCnt)
			{
				this.DeviceID	= DeviceID;
				this.BoardName	= BoardName;
				this.IcName		= IcName;
				this.IcCnt		= IcCnt;
			}
		};

		// ボード情報 テーブル
		_BD_INFO[] gBdInfo = {
								new _BD_INFO( 0xa0a2, "MC8043P",  (int)eIC_NAME.MC8100LA, 1 ),
								new _BD_INFO( 0xa07d, "MC8080P",  (int)eIC_NAME.MC8100, 2 ),
								new _BD_INFO( 0xa0d0, "MC8082P",  (int)eIC_NAME.MC8100, 2 )	};

		//--------------------------------------------------
		// ＢＧ補間処理用パラメータ
		//--------------------------------------------------
		private static bool BG_Flg = false;

		//--------------------------------------------------
		// ３連続補間　連続セグメント数管理
		//--------------------------------------------------
		static int[]  gHokanNextSeg = new int[2];		// 次の実行セグメント
		/// <summary>
		/// Element 0 is cleared by timer1_Tick whenever RR0 of IC 0 has bit 4 or bit 5 set; only
		/// index 0 is touched in this form.
		/// </summary>
		static bool[] gHokanExecFlg = new bool[2];		// 単位補間 実行フラグ 
		static bool[,] gHokanIntSeg = new bool[2,10];	// 補間完了フラグ 
		static bool[,] gHokanIntSeg_Last = new bool[2,10];
		//現在値バッファ
		static int Tmp_Rr0 = 0;
		/// <summary>
		/// Cache of the last value shown for each register, counter and speed. Starting at 0
		/// matches the designer text: "0" for LP and SPD, and the all-○ pattern, which is
		/// ChgStrFromInt(0), for register labels, so a first read of 0 needs no repaint.
		/// </summary>
		static int Tmp_Rr4 = 0;
		static int Tmp_Rr5 = 0;
		static int Tmp_xRr1 = 0;
		static int Tmp_yRr1 = 0;
		static int Tmp_zRr1 = 0;
		static int Tmp_uRr1 = 0;
		static int Tmp_xRr2 = 0;
		static int Tmp_yRr2 = 0;
		static int Tmp_zRr2 = 0;
		static int Tmp_uRr2 = 0;
		static int Tmp_xLp = 0;
		static int Tmp_yLp = 0;
		static int Tmp_zLp = 0;
		static int Tmp_uLp = 0;
		static int Tmp_xSpd = 0;
		static int Tmp_ySpd = 0;
		static int Tmp_zSpd = 0;
		static int Tmp_uSpd = 0;

		/// <summary>
		/// Opens and initialises the board before the form is shown; on failure it closes itself so
		/// Main can skip Application.Run.
		/// </summary>
		public Form1()
		{
			//
			// Windows フォーム デザイナ サポートに必要です。
			//
			InitializeComponent();

			// ボードオープン
			if (MC_Open(gBoardNo, false) == true)
			{
				// The flag is set before the timer starts so that Dispose, which may run at any
				// later point, knows it must close the board.
				gBdOpenFlg = true;
				timer1.Start();
				//--------------------------------------------------
				// このボードには補間機能がありません。
				//--------------------------------------------------
				if (gIcName != (int)eIC_NAME.MC8100LA)
				{
					// Only a warning: the form keeps running and all buttons stay enabled even
					// when the IC type does not match the first table row.
					MessageBox.Show(this, "このボードは " + gBoardName + " です。補間機能がありません。" + "\r\n"
							+ "サンプルプログラムを終了して下さい。",
							"注意", MessageBoxButtons.OK, MessageBoxIcon.Warning);
				}
				//--------------------------------------------------
				// ボード名称を表示
				//--------------------------------------------------
				Text += "　　[ ボード " + gBoardNo.ToString() + " ] " + gBoardName;
			}
			else
			{
				// Leaving the flag false makes Dispose skip Nmc_Close, which MC_Open has already
				// called on its own failure paths after a successful open.
				gBdOpenFlg = false;
				// Main checks IsDisposed right after construction and does not call
				// Application.Run when this branch was taken.
				Close();
			}
		}

		/// <summary>
		/// 使用されているリソースに後処理を実行します。
		/// </summary>
		protected override void Dispose(bool disposing)
		{
			// The timer is disposed before the board is closed, so no further tick can poll
			// registers of a closed board.
			if(gBdOpenFlg == true)
			{
				timer1.Dispose();
				MC8000P.Nmc_Close(gBoardNo);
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
			this.IDC_IP_STOP = new System.Windows.Forms.Button();
			this.label35 = new System.Windows.Forms.Label();
			this.label34 = new System.Windows.Forms.Label();
			this.label33 = new System.Windows.Forms.Label();
			this.label32 = new System.Windows.Forms.Label();
			this.label25 = new System.Windows.Forms.Label();
			this.label24 = new System.Windows.Forms.Label();
			this.IDC_LP_CLR = new System.Windows.Forms.Button();
			this.label23 = new System.Windows.Forms.Label();
			this.label22 = new System.Windows.Forms.Label();
			this.IDC_STC_SPD_X = new System.Windows.Forms.Label();
			this.IDC_STATIC_X_LP = new System.Windows.Forms.Label();
			this.IDC_STATIC_X_RR2 = new System.Windows.Forms.Label();
			this.IDC_STATIC_X_RR1 = new System.Windows.Forms.Label();
			this.label2 = new System.Windows.Forms.Label();
			this.label1 = new System.Windows.Forms.Label();
			this.m_Group2 = new System.Windows.Forms.GroupBox();
			this.label40 = new System.Windows.Forms.Label();
			this.label39 = new System.Windows.Forms.Label();
			this.IDC_2CIP_1 = new System.Windows.Forms.Button();
			this.IDC_2CIP_BG1 = new System.Windows.Forms.Button();
			this.IDC_2CIP_2 = new System.Windows.Forms.Button();
			this.IDC_2CIP_BG2 = new System.Windows.Forms.Button();
			this.IDC_3CIP = new System.Windows.Forms.Button();
			this.IDC_3CIP_BG = new System.Windows.Forms.Button();
			this.m_Group1 = new System.Windows.Forms.GroupBox();
			this.IDC_2BP_BG1 = new System.Windows.Forms.Button();
			this.IDC_3BP = new System.Windows.Forms.Button();
			this.IDC_2BP_2 = new System.Windows.Forms.Button();
			this.IDC_2BP = new System.Windows.Forms.Button();
			this.IDC_2BP_BG2 = new System.Windows.Forms.Button();
			this.IDC_3BP_BG = new System.Windows.Forms.Button();
			this.IDC_CHK_BD_DISP = new System.Windows.Forms.CheckBox();
			this.label3 = new System.Windows.Forms.Label();
			this.label4 = new System.Windows.Forms.Label();
			this.label5 = new System.Windows.Forms.Label();
			this.IDC_STC_SPD_Y = new System.Windows.Forms.Label();
			this.IDC_STATIC_Y_LP = new System.Windows.Forms.Label();
			this.IDC_STATIC_Y_RR2 = new System.Windows.Forms.Label();
			this.IDC_STATIC_Y_RR1 = new System.Windows.Forms.Label();
			this.label10 = new System.Windows.Forms.Label();
			this.label11 = new System.Windows.Forms.Label();
			this.label12 = new System.Windows.Forms.Label();
			this.label13 = new System.Windows.Forms.Label();
			this.IDC_STC_SPD_Z = new System.Windows.Forms.Label();
			this.IDC_STATIC_Z_LP = new System.Windows.Forms.Label();
			this.IDC_STATIC_Z_RR2 = new System.Windows.Forms.Label();
			this.IDC_STATIC_Z_RR1 = new System.Windows.Forms.Label();
			this.label18 = new System.Windows.Forms.Label();
			this.label19 = new System.Windows.Forms.Label();
			this.label20 = new System.Windows.Forms.Label();
			this.label21 = new System.Windows.Forms.Label();
			this.IDC_STC_SPD_U = new System.Windows.Forms.Label();
			this.IDC_STATIC_U_LP = new System.Windows.Forms.Label();
			this.IDC_STATIC_U_RR2 = new System.Windows.Forms.Label();
			this.IDC_STATIC_U_RR1 = new System.Windows.Forms.Label();
			this.label30 = new System.Windows.Forms.Label();
			this.IDC_STATIC_RR4 = new System.Windows.Forms.Label();
			this.IDC_STATIC_RR0 = new System.Windows.Forms.Label();
			this.IDC_STATIC_RR5 = new System.Windows.Forms.Label();
			this.label38 = new System.Windows.Forms.Label();
			this.timer1 = new System.Windows.Forms.Timer(this.components);
			this.m_Group2.SuspendLayout();
			this.m_Group1.SuspendLayout();
			this.SuspendLayout();
			// 
			// IDC_IP_STOP
			// 
			this.IDC_IP_STOP.Location = new System.Drawing.Point(24, 428);
			this.IDC_IP_STOP.Name = "IDC_IP_STOP";
			this.IDC_IP_STOP.Size = new System.Drawing.Size(125, 28);
			this.IDC_IP_STOP.TabIndex = 88;
			this.IDC_IP_STOP.TabStop = false;
			this.IDC_IP_STOP.Text = "補間中断";
			this.IDC_IP_STOP.Click += new System.EventHandler(this.IDC_IP_STOP_Click);
			// 
			// label35
			// 
			this.label35.Location = new System.Drawing.Point(356, 392);
			this.label35.Name = "label35";
			this.label35.Size = new System.Drawing.Size(32, 16);
			this.label35.TabIndex = 84;
			this.label35.Text = "RR5";
			this.label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// label34
			// 
			this.label34.Location = new System.Drawing.Point(356, 372);
			this.label34.Name = "label34";
			this.label34.Size = new System.Drawing.Size(32, 16);
			this.label34.TabIndex = 83;
			this.label34.Text = "RR4";
			this.label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// label33
			// 
			this.label33.Location = new System.Drawing.Point(356, 352);
			this.label33.Name = "label33";
			this.label33.Size = new System.Drawing.Size(32, 16);
			this.label33.TabIndex = 82;
			this.label33.Text = "RR0";
			this.label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// label32
			// 
			this.label32.Location = new System.Drawing.Point(408, 424);
			this.label32.Name = "label32";
			this.label32.Size = new System.Drawing.Size(272, 16);
			this.label32.TabIndex = 81;
			this.label32.Text = "注 ： BGは補間処理をバックグラウンドで実行します。";
			// 
			// label25
			// 
			this.label25.Location = new System.Drawing.Point(356, 104);
			this.label25.Name = "label25";
			this.label25.Size = new System.Drawing.Size(32, 16);
			this.label25.TabIndex = 74;
			this.label25.Text = "RR2";
			this.label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// label24
			// 
			this.label24.Location = new System.Drawing.Point(356, 84);
			this.label24.Name = "label24";
			this.label24.Size = new System.Drawing.Size(32, 16);
			this.label24.TabIndex = 73;
			this.label24.Text = "RR1";
			this.label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// IDC_LP_CLR
			// 
			this.IDC_LP_CLR.Location = new System.Drawing.Point(160, 428);
			this.IDC_LP_CLR.Name = "IDC_LP_CLR";
			this.IDC_LP_CLR.Size = new System.Drawing.Size(125, 28);
			this.IDC_LP_CLR.TabIndex = 72;
			this.IDC_LP_CLR.TabStop = false;
			this.IDC_LP_CLR.Text = "論理位置カウンタクリア";
			this.IDC_LP_CLR.Click += new System.EventHandler(this.IDC_LP_CLR_Click);
			// 
			// label23
			// 
			this.label23.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.label23.Location = new System.Drawing.Point(628, 40);
			this.label23.Name = "label23";
			this.label23.Size = new System.Drawing.Size(64, 16);
			this.label23.TabIndex = 71;
			this.label23.Text = "現在速度";
			this.label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// label22
			// 
			this.label22.Location = new System.Drawing.Point(404, 64);
			this.label22.Name = "label22";
			this.label22.Size = new System.Drawing.Size(84, 16);
			this.label22.TabIndex = 70;
			this.label22.Text = "論理位置ｶｳﾝﾀ";
			this.label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// IDC_STC_SPD_X
			// 
			this.IDC_STC_SPD_X.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STC_SPD_X.Location = new System.Drawing.Point(620, 64);
			this.IDC_STC_SPD_X.Name = "IDC_STC_SPD_X";
			this.IDC_STC_SPD_X.Size = new System.Drawing.Size(80, 16);
			this.IDC_STC_SPD_X.TabIndex = 57;
			this.IDC_STC_SPD_X.Text = "0";
			this.IDC_STC_SPD_X.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			// 
			// IDC_STATIC_X_LP
			// 
			this.IDC_STATIC_X_LP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STATIC_X_LP.Location = new System.Drawing.Point(492, 64);
			this.IDC_STATIC_X_LP.Name = "IDC_STATIC_X_LP";
			this.IDC_STATIC_X_LP.Size = new System.Drawing.Size(108, 16);
			this.IDC_STATIC_X_LP.TabIndex = 56;
			this.IDC_STATIC_X_LP.Text = "0";
			this.IDC_STATIC_X_LP.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			// 
			// IDC_STATIC_X_RR2
			// 
			this.IDC_STATIC_X_RR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STATIC_X_RR2.Location = new System.Drawing.Point(388, 104);
			this.IDC_STATIC_X_RR2.Name = "IDC_STATIC_X_RR2";
			this.IDC_STATIC_X_RR2.Size = new System.Drawing.Size(212, 15);
			this.IDC_STATIC_X_RR2.TabIndex = 55;
			this.IDC_STATIC_X_RR2.Text = "○○○○○○○○　○○○○○○○○";
			this.IDC_STATIC_X_RR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// IDC_STATIC_X_RR1
			// 
			this.IDC_STATIC_X_RR1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STATIC_X_RR1.Location = new System.Drawing.Point(388, 84);
			this.IDC_STATIC_X_RR1.Name = "IDC_STATIC_X_RR1";
			this.IDC_STATIC_X_RR1.Size = new System.Drawing.Size(212, 15);
			this.IDC_STATIC_X_RR1.TabIndex = 54;
			this.IDC_STATIC_X_RR1.Text = "○○○○○○○○　○○○○○○○○";
			this.IDC_STATIC_X_RR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// label2
			// 
			this.label2.Font = new System.Drawing.Font("MS UI Gothic", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.label2.Location = new System.Drawing.Point(312, 92);
			this.label2.Name = "label2";
			this.label2.Size = new System.Drawing.Size(36, 20);
			this.label2.TabIndex = 50;
			this.label2.Text = "X軸";
			this.label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// label1
			// 
			this.label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.label1.Location = new System.Drawing.Point(20, 12);
			this.label1.Name = "label1";
			this.label1.Size = new System.Drawing.Size(272, 24);
			this.label1.TabIndex = 49;
			this.label1.Text = "補間関数 実行 ";
			this.label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_Group2
			// 
			this.m_Group2.Controls.Add(this.label40);
			this.m_Group2.Controls.Add(this.label39);
			this.m_Group2.Controls.Add(this.IDC_2CIP_1);
			this.m_Group2.Controls.Add(this.IDC_2CIP_BG1);
			this.m_Group2.Controls.Add(this.IDC_2CIP_2);
			this.m_Group2.Controls.Add(this.IDC_2CIP_BG2);
			this.m_Group2.Controls.Add(this.IDC_3CIP);
			this.m_Group2.Controls.Add(this.IDC_3CIP_BG);
			this.m_Group2.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.m_Group2.Location = new System.Drawing.Point(20, 204);
			this.m_Group2.Name = "m_Group2";
			this.m_Group2.Size = new System.Drawing.Size(272, 204);
			this.m_Group2.TabIndex = 48;
			this.m_Group2.TabStop = false;
			this.m_Group2.Text = "連続補間";
			// 
			// label40
			// 
			this.label40.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.label40.Location = new System.Drawing.Point(16, 96);
			this.label40.Name = "label40";
			this.label40.Size = new System.Drawing.Size(104, 16);
			this.label40.TabIndex = 13;
			this.label40.Text = "■速度変更無し";
			// 
			// label39
			// 
			this.label39.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.label39.Location = new System.Drawing.Point(16, 32);
			this.label39.Name = "label39";
			this.label39.Size = new System.Drawing.Size(104, 16);
			this.label39.TabIndex = 12;
			this.label39.Text = "■速度変更有り";
			// 
			// IDC_2CIP_1
			// 
			this.IDC_2CIP_1.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.IDC_2CIP_1.Location = new System.Drawing.Point(24, 52);
			this.IDC_2CIP_1.Name = "IDC_2CIP_1";
			this.IDC_2CIP_1.Size = new System.Drawing.Size(104, 28);
			this.IDC_2CIP_1.TabIndex = 2;
			this.IDC_2CIP_1.TabStop = false;
			this.IDC_2CIP_1.Text = "2軸①";
			this.IDC_2CIP_1.Click += new System.EventHandler(this.IDC_2CIP_1_Click);
			// 
			// IDC_2CIP_BG1
			// 
			this.IDC_2CIP_BG1.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.IDC_2CIP_BG1.Location = new System.Drawing.Point(140, 52);
			this.IDC_2CIP_BG1.Name = "IDC_2CIP_BG1";
			this.IDC_2CIP_BG1.Size = new System.Drawing.Size(104, 28);
			this.IDC_2CIP_BG1.TabIndex = 3;
			this.IDC_2CIP_BG1.TabStop = false;
			this.IDC_2CIP_BG1.Text = "2軸BG①";
			this.IDC_2CIP_BG1.Click += new System.EventHandler(this.IDC_2CIP_BG1_Click);
			// 
			// IDC_2CIP_2
			// 
			this.IDC_2CIP_2.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.IDC_2CIP_2.Location = new System.Drawing.Point(24, 116);
			this.IDC_2CIP_2.Name = "IDC_2CIP_2";
			this.IDC_2CIP_2.Size = new System.Drawing.Size(104, 28);
			this.IDC_2CIP_2.TabIndex = 8;
			this.IDC_2CIP_2.TabStop = false;
			this.IDC_2CIP_2.Text = "2軸②";
			this.IDC_2CIP_2.Click += new System.EventHandler(this.IDC_2CIP_2_Click);
			// 
			// IDC_2CIP_BG2
			// 
			this.IDC_2CIP_BG2.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.IDC_2CIP_BG2.Location = new System.Drawing.Point(140, 116);
			this.IDC_2CIP_BG2.Name = "IDC_2CIP_BG2";
			this.IDC_2CIP_BG2.Size = new System.Drawing.Size(104, 28);
			this.IDC_2CIP_BG2.TabIndex = 9;
			this.IDC_2CIP_BG2.TabStop = false;
			this.IDC_2CIP_BG2.Text = "2軸BG②";
			this.IDC_2CIP_BG2.Click += new System.EventHandler(this.IDC_2CIP_BG2_Click);
			// 
			// IDC_3CIP
			// 
			this.IDC_3CIP.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.IDC_3CIP.Location = new System.Drawing.Point(24, 156);
			this.IDC_3CIP.Name = "IDC_3CIP";
			this.IDC_3CIP.Size = new System.Drawing.Size(104, 28);
			this.IDC_3CIP.TabIndex = 10;
			this.IDC_3CIP.TabStop = false;
			this.IDC_3CIP.Text = "3軸";
			this.IDC_3CIP.Click += new System.EventHandler(this.IDC_3CIP_Click);
			// 
			// IDC_3CIP_BG
			// 
			this.IDC_3CIP_BG.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.IDC_3CIP_BG.Location = new System.Drawing.Point(140, 156);
			this.IDC_3CIP_BG.Name = "IDC_3CIP_BG";
			this.IDC_3CIP_BG.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.IDC_3CIP_BG.Size = new System.Drawing.Size(104, 28);
			this.IDC_3CIP_BG.TabIndex = 11;
			this.IDC_3CIP_BG.TabStop = false;
			this.IDC_3CIP_BG.Text = "3軸BG";
			this.IDC_3CIP_BG.Click += new System.EventHandler(this.IDC_3CIP_BG_Click);
			// 
			// m_Group1
			// 
			this.m_Group1.Controls.Add(this.IDC_2BP_BG1);
			this.m_Group1.Controls.Add(this.IDC_3BP);
			this.m_Group1.Controls.Add(this.IDC_2BP_2);
			this.m_Group1.Controls.Add(this.IDC_2BP);
			this.m_Group1.Controls.Add(this.IDC_2BP_BG2);
			this.m_Group1.Controls.Add(this.IDC_3BP_BG);
			this.m_Group1.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.m_Group1.Location = new System.Drawing.Point(20, 44);
			this.m_Group1.Name = "m_Group1";
			this.m_Group1.Size = new System.Drawing.Size(272, 152);
			this.m_Group1.TabIndex = 47;
			this.m_Group1.TabStop = false;
			this.m_Group1.Text = "BP補間";
			// 
			// IDC_2BP_BG1
			// 
			this.IDC_2BP_BG1.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.IDC_2BP_BG1.Location = new System.Drawing.Point(140, 24);
			this.IDC_2BP_BG1.Name = "IDC_2BP_BG1";
			this.IDC_2BP_BG1.Size = new System.Drawing.Size(104, 28);
			this.IDC_2BP_BG1.TabIndex = 3;
			this.IDC_2BP_BG1.TabStop = false;
			this.IDC_2BP_BG1.Text = "2軸BG①";
			this.IDC_2BP_BG1.Click += new System.EventHandler(this.IDC_2BP_BG1_Click);
			// 
			// IDC_3BP
			// 
			this.IDC_3BP.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.IDC_3BP.Location = new System.Drawing.Point(24, 104);
			this.IDC_3BP.Name = "IDC_3BP";
			this.IDC_3BP.Size = new System.Drawing.Size(104, 28);
			this.IDC_3BP.TabIndex = 2;
			this.IDC_3BP.TabStop = false;
			this.IDC_3BP.Text = "3軸";
			this.IDC_3BP.Click += new System.EventHandler(this.IDC_3BP_Click);
			// 
			// IDC_2BP_2
			// 
			this.IDC_2BP_2.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.IDC_2BP_2.Location = new System.Drawing.Point(24, 64);
			this.IDC_2BP_2.Name = "IDC_2BP_2";
			this.IDC_2BP_2.Size = new System.Drawing.Size(104, 28);
			this.IDC_2BP_2.TabIndex = 1;
			this.IDC_2BP_2.TabStop = false;
			this.IDC_2BP_2.Text = "2軸②";
			this.IDC_2BP_2.Click += new System.EventHandler(this.IDC_2BP_2_Click);
			// 
			// IDC_2BP
			// 
			this.IDC_2BP.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.IDC_2BP.Location = new System.Drawing.Point(24, 24);
			this.IDC_2BP.Name = "IDC_2BP";
			this.IDC_2BP.Size = new System.Drawing.Size(104, 28);
			this.IDC_2BP.TabIndex = 0;
			this.IDC_2BP.TabStop = false;
			this.IDC_2BP.Text = "2軸①";
			this.IDC_2BP.Click += new System.EventHandler(this.IDC_2BP_Click);
			// 
			// IDC_2BP_BG2
			// 
			this.IDC_2BP_BG2.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.IDC_2BP_BG2.Location = new System.Drawing.Point(140, 64);
			this.IDC_2BP_BG2.Name = "IDC_2BP_BG2";
			this.IDC_2BP_BG2.Size = new System.Drawing.Size(104, 28);
			this.IDC_2BP_BG2.TabIndex = 0;
			this.IDC_2BP_BG2.TabStop = false;
			this.IDC_2BP_BG2.Text = "2軸BG②";
			this.IDC_2BP_BG2.Click += new System.EventHandler(this.IDC_2BP_BG2_Click);
			// 
			// IDC_3BP_BG
			// 
			this.IDC_3BP_BG.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.IDC_3BP_BG.Location = new System.Drawing.Point(140, 104);
			this.IDC_3BP_BG.Name = "IDC_3BP_BG";
			this.IDC_3BP_BG.Size = new System.Drawing.Size(104, 28);
			this.IDC_3BP_BG.TabIndex = 1;
			this.IDC_3BP_BG.TabStop = false;
			this.IDC_3BP_BG.Text = "3軸BG";
			this.IDC_3BP_BG.Click += new System.EventHandler(this.IDC_3BP_BG_Click);
			// 
			// IDC_CHK_BD_DISP
			// 
			this.IDC_CHK_BD_DISP.Location = new System.Drawing.Point(296, 424);
			this.IDC_CHK_BD_DISP.Name = "IDC_CHK_BD_DISP";
			this.IDC_CHK_BD_DISP.Size = new System.Drawing.Size(76, 36);
			this.IDC_CHK_BD_DISP.TabIndex = 89;
			this.IDC_CHK_BD_DISP.Text = "受信ﾎﾞｰﾄﾞ番号表示";
			// 
			// label3
			// 
			this.label3.Location = new System.Drawing.Point(356, 172);
			this.label3.Name = "label3";
			this.label3.Size = new System.Drawing.Size(32, 16);
			this.label3.TabIndex = 97;
			this.label3.Text = "RR2";
			this.label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// label4
			// 
			this.label4.Location = new System.Drawing.Point(356, 152);
			this.label4.Name = "label4";
			this.label4.Size = new System.Drawing.Size(32, 16);
			this.label4.TabIndex = 96;
			this.label4.Text = "RR1";
			this.label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// label5
			// 
			this.label5.Location = new System.Drawing.Point(404, 132);
			this.label5.Name = "label5";
			this.label5.Size = new System.Drawing.Size(84, 16);
			this.label5.TabIndex = 95;
			this.label5.Text = "論理位置ｶｳﾝﾀ";
			this.label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// IDC_STC_SPD_Y
			// 
			this.IDC_STC_SPD_Y.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STC_SPD_Y.Location = new System.Drawing.Point(620, 132);
			this.IDC_STC_SPD_Y.Name = "IDC_STC_SPD_Y";
			this.IDC_STC_SPD_Y.Size = new System.Drawing.Size(80, 16);
			this.IDC_STC_SPD_Y.TabIndex = 94;
			this.IDC_STC_SPD_Y.Text = "0";
			this.IDC_STC_SPD_Y.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			// 
			// IDC_STATIC_Y_LP
			// 
			this.IDC_STATIC_Y_LP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STATIC_Y_LP.Location = new System.Drawing.Point(492, 132);
			this.IDC_STATIC_Y_LP.Name = "IDC_STATIC_Y_LP";
			this.IDC_STATIC_Y_LP.Size = new System.Drawing.Size(108, 16);
			this.IDC_STATIC_Y_LP.TabIndex = 93;
			this.IDC_STATIC_Y_LP.Text = "0";
			this.IDC_STATIC_Y_LP.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			// 
			// IDC_STATIC_Y_RR2
			// 
			this.IDC_STATIC_Y_RR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STATIC_Y_RR2.Location = new System.Drawing.Point(388, 172);
			this.IDC_STATIC_Y_RR2.Name = "IDC_STATIC_Y_RR2";
			this.IDC_STATIC_Y_RR2.Size = new System.Drawing.Size(212, 15);
			this.IDC_STATIC_Y_RR2.TabIndex = 92;
			this.IDC_STATIC_Y_RR2.Text = "○○○○○○○○　○○○○○○○○";
			this.IDC_STATIC_Y_RR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// IDC_STATIC_Y_RR1
			// 
			this.IDC_STATIC_Y_RR1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STATIC_Y_RR1.Location = new System.Drawing.Point(388, 152);
			this.IDC_STATIC_Y_RR1.Name = "IDC_STATIC_Y_RR1";
			this.IDC_STATIC_Y_RR1.Size = new System.Drawing.Size(212, 15);
			this.IDC_STATIC_Y_RR1.TabIndex = 91;
			this.IDC_STATIC_Y_RR1.Text = "○○○○○○○○　○○○○○○○○";
			this.IDC_STATIC_Y_RR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// label10
			// 
			this.label10.Font = new System.Drawing.Font("MS UI Gothic", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.label10.Location = new System.Drawing.Point(312, 160);
			this.label10.Name = "label10";
			this.label10.Size = new System.Drawing.Size(36, 20);
			this.label10.TabIndex = 90;
			this.label10.Text = "Ｙ軸";
			this.label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// label11
			// 
			this.label11.Location = new System.Drawing.Point(356, 240);
			this.label11.Name = "label11";
			this.label11.Size = new System.Drawing.Size(32, 16);
			this.label11.TabIndex = 105;
			this.label11.Text = "RR2";
			this.label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// label12
			// 
			this.label12.Location = new System.Drawing.Point(356, 220);
			this.label12.Name = "label12";
			this.label12.Size = new System.Drawing.Size(32, 16);
			this.label12.TabIndex = 104;
			this.label12.Text = "RR1";
			this.label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// label13
			// 
			this.label13.Location = new System.Drawing.Point(404, 200);
			this.label13.Name = "label13";
			this.label13.Size = new System.Drawing.Size(84, 16);
			this.label13.TabIndex = 103;
			this.label13.Text = "論理位置ｶｳﾝﾀ";
			this.label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// IDC_STC_SPD_Z
			// 
			this.IDC_STC_SPD_Z.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STC_SPD_Z.Location = new System.Drawing.Point(620, 200);
			this.IDC_STC_SPD_Z.Name = "IDC_STC_SPD_Z";
			this.IDC_STC_SPD_Z.Size = new System.Drawing.Size(80, 16);
			this.IDC_STC_SPD_Z.TabIndex = 102;
			this.IDC_STC_SPD_Z.Text = "0";
			this.IDC_STC_SPD_Z.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			// 
			// IDC_STATIC_Z_LP
			// 
			this.IDC_STATIC_Z_LP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STATIC_Z_LP.Location = new System.Drawing.Point(492, 200);
			this.IDC_STATIC_Z_LP.Name = "IDC_STATIC_Z_LP";
			this.IDC_STATIC_Z_LP.Size = new System.Drawing.Size(108, 16);
			this.IDC_STATIC_Z_LP.TabIndex = 101;
			this.IDC_STATIC_Z_LP.Text = "0";
			this.IDC_STATIC_Z_LP.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			// 
			// IDC_STATIC_Z_RR2
			// 
			this.IDC_STATIC_Z_RR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STATIC_Z_RR2.Location = new System.Drawing.Point(388, 240);
			this.IDC_STATIC_Z_RR2.Name = "IDC_STATIC_Z_RR2";
			this.IDC_STATIC_Z_RR2.Size = new System.Drawing.Size(212, 15);
			this.IDC_STATIC_Z_RR2.TabIndex = 100;
			this.IDC_STATIC_Z_RR2.Text = "○○○○○○○○　○○○○○○○○";
			this.IDC_STATIC_Z_RR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// IDC_STATIC_Z_RR1
			// 
			this.IDC_STATIC_Z_RR1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STATIC_Z_RR1.Location = new System.Drawing.Point(388, 220);
			this.IDC_STATIC_Z_RR1.Name = "IDC_STATIC_Z_RR1";
			this.IDC_STATIC_Z_RR1.Size = new System.Drawing.Size(212, 15);
			this.IDC_STATIC_Z_RR1.TabIndex = 99;
			this.IDC_STATIC_Z_RR1.Text = "○○○○○○○○　○○○○○○○○";
			this.IDC_STATIC_Z_RR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// label18
			// 
			this.label18.Font = new System.Drawing.Font("MS UI Gothic", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.label18.Location = new System.Drawing.Point(312, 228);
			this.label18.Name = "label18";
			this.label18.Size = new System.Drawing.Size(36, 20);
			this.label18.TabIndex = 98;
			this.label18.Text = "Ｚ軸";
			this.label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// label19
			// 
			this.label19.Location = new System.Drawing.Point(356, 308);
			this.label19.Name = "label19";
			this.label19.Size = new System.Drawing.Size(32, 16);
			this.label19.TabIndex = 113;
			this.label19.Text = "RR2";
			this.label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// label20
			// 
			this.label20.Location = new System.Drawing.Point(356, 288);
			this.label20.Name = "label20";
			this.label20.Size = new System.Drawing.Size(32, 16);
			this.label20.TabIndex = 112;
			this.label20.Text = "RR1";
			this.label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// label21
			// 
			this.label21.Location = new System.Drawing.Point(404, 268);
			this.label21.Name = "label21";
			this.label21.Size = new System.Drawing.Size(84, 16);
			this.label21.TabIndex = 111;
			this.label21.Text = "論理位置ｶｳﾝﾀ";
			this.label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// IDC_STC_SPD_U
			// 
			this.IDC_STC_SPD_U.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STC_SPD_U.Location = new System.Drawing.Point(620, 268);
			this.IDC_STC_SPD_U.Name = "IDC_STC_SPD_U";
			this.IDC_STC_SPD_U.Size = new System.Drawing.Size(80, 16);
			this.IDC_STC_SPD_U.TabIndex = 110;
			this.IDC_STC_SPD_U.Text = "0";
			this.IDC_STC_SPD_U.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			// 
			// IDC_STATIC_U_LP
			// 
			this.IDC_STATIC_U_LP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STATIC_U_LP.Location = new System.Drawing.Point(492, 268);
			this.IDC_STATIC_U_LP.Name = "IDC_STATIC_U_LP";
			this.IDC_STATIC_U_LP.Size = new System.Drawing.Size(108, 16);
			this.IDC_STATIC_U_LP.TabIndex = 109;
			this.IDC_STATIC_U_LP.Text = "0";
			this.IDC_STATIC_U_LP.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			// 
			// IDC_STATIC_U_RR2
			// 
			this.IDC_STATIC_U_RR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STATIC_U_RR2.Location = new System.Drawing.Point(388, 308);
			this.IDC_STATIC_U_RR2.Name = "IDC_STATIC_U_RR2";
			this.IDC_STATIC_U_RR2.Size = new System.Drawing.Size(212, 15);
			this.IDC_STATIC_U_RR2.TabIndex = 108;
			this.IDC_STATIC_U_RR2.Text = "○○○○○○○○　○○○○○○○○";
			this.IDC_STATIC_U_RR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// IDC_STATIC_U_RR1
			// 
			this.IDC_STATIC_U_RR1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STATIC_U_RR1.Location = new System.Drawing.Point(388, 288);
			this.IDC_STATIC_U_RR1.Name = "IDC_STATIC_U_RR1";
			this.IDC_STATIC_U_RR1.Size = new System.Drawing.Size(212, 15);
			this.IDC_STATIC_U_RR1.TabIndex = 107;
			this.IDC_STATIC_U_RR1.Text = "○○○○○○○○　○○○○○○○○";
			this.IDC_STATIC_U_RR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// label30
			// 
			this.label30.Font = new System.Drawing.Font("MS UI Gothic", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.label30.Location = new System.Drawing.Point(312, 296);
			this.label30.Name = "label30";
			this.label30.Size = new System.Drawing.Size(36, 20);
			this.label30.TabIndex = 106;
			this.label30.Text = "Ｕ軸";
			this.label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// IDC_STATIC_RR4
			// 
			this.IDC_STATIC_RR4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STATIC_RR4.Location = new System.Drawing.Point(388, 372);
			this.IDC_STATIC_RR4.Name = "IDC_STATIC_RR4";
			this.IDC_STATIC_RR4.Size = new System.Drawing.Size(212, 15);
			this.IDC_STATIC_RR4.TabIndex = 115;
			this.IDC_STATIC_RR4.Text = "○○○○○○○○　○○○○○○○○";
			this.IDC_STATIC_RR4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// IDC_STATIC_RR0
			// 
			this.IDC_STATIC_RR0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STATIC_RR0.Location = new System.Drawing.Point(388, 352);
			this.IDC_STATIC_RR0.Name = "IDC_STATIC_RR0";
			this.IDC_STATIC_RR0.Size = new System.Drawing.Size(212, 15);
			this.IDC_STATIC_RR0.TabIndex = 114;
			this.IDC_STATIC_RR0.Text = "○○○○○○○○　○○○○○○○○";
			this.IDC_STATIC_RR0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// IDC_STATIC_RR5
			// 
			this.IDC_STATIC_RR5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STATIC_RR5.Location = new System.Drawing.Point(388, 392);
			this.IDC_STATIC_RR5.Name = "IDC_STATIC_RR5";
			this.IDC_STATIC_RR5.Size = new System.Drawing.Size(212, 15);
			this.IDC_STATIC_RR5.TabIndex = 116;
			this.IDC_STATIC_RR5.Text = "○○○○○○○○　○○○○○○○○";
			this.IDC_STATIC_RR5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// label38
			// 
			this.label38.Location = new System.Drawing.Point(408, 444);
			this.label38.Name = "label38";
			this.label38.Size = new System.Drawing.Size(272, 16);
			this.label38.TabIndex = 117;
			this.label38.Text = "       補間実行中に他の補間処理は実行できません。";
			// 
			// timer1
			// 
			this.timer1.Interval = 10;
			this.timer1.Tick += new System.EventHandler(this.timer1_Tick);
			// 
			// Form1
			// 
			this.AutoScaleBaseSize = new System.Drawing.Size(5, 12);
			this.ClientSize = new System.Drawing.Size(736, 486);
			this.Controls.Add(this.label38);
			this.Controls.Add(this.IDC_STATIC_RR5);
			this.Controls.Add(this.IDC_STATIC_RR4);
			this.Controls.Add(this.IDC_STATIC_RR0);
			this.Controls.Add(this.label19);
			this.Controls.Add(this.label20);
			this.Controls.Add(this.label21);
			this.Controls.Add(this.IDC_STC_SPD_U);
			this.Controls.Add(this.IDC_STATIC_U_LP);
			this.Controls.Add(this.IDC_STATIC_U_RR2);
			this.Controls.Add(this.IDC_STATIC_U_RR1);
			this.Controls.Add(this.label30);
			this.Controls.Add(this.label11);
			this.Controls.Add(this.label12);
			this.Controls.Add(this.label13);
			this.Controls.Add(this.IDC_STC_SPD_Z);
			this.Controls.Add(this.IDC_STATIC_Z_LP);
			this.Controls.Add(this.IDC_STATIC_Z_RR2);
			this.Controls.Add(this.IDC_STATIC_Z_RR1);
			this.Controls.Add(this.label18);
			this.Controls.Add(this.label3);
			this.Controls.Add(this.label4);
			this.Controls.Add(this.label5);
			this.Controls.Add(this.IDC_STC_SPD_Y);
			this.Controls.Add(this.IDC_STATIC_Y_LP);
			this.Controls.Add(this.IDC_STATIC_Y_RR2);
			this.Controls.Add(this.IDC_STATIC_Y_RR1);
			this.Controls.Add(this.label10);
			this.Controls.Add(this.IDC_CHK_BD_DISP);
			this.Controls.Add(this.IDC_IP_STOP);
			this.Controls.Add(this.label35);
			this.Controls.Add(this.label34);
			this.Controls.Add(this.label33);
			this.Controls.Add(this.label32);
			this.Controls.Add(this.label25);
			this.Controls.Add(this.label24);
			this.Controls.Add(this.IDC_LP_CLR);
			this.Controls.Add(this.label23);
			this.Controls.Add(this.label22);
			this.Controls.Add(this.IDC_STC_SPD_X);
			this.Controls.Add(this.IDC_STATIC_X_LP);
			this.Controls.Add(this.IDC_STATIC_X_RR2);
			this.Controls.Add(this.IDC_STATIC_X_RR1);
			this.Controls.Add(this.label2);
			this.Controls.Add(this.label1);
			this.Controls.Add(this.m_Group2);
			this.Controls.Add(this.m_Group1);
			this.Name = "Form1";
			this.Text = "MCボード　サンプルＦ　ＢＰ補間と連続補間";
			this.m_Group2.ResumeLayout(false);
			this.m_Group1.ResumeLayout(false);
			this.ResumeLayout(false);

		}
		#endregion

		/// <summary>
		/// アプリケーションのメイン エントリ ポイントです。
		/// </summary>
		[STAThread]
		static void Main()
		{
			// Construction already opens the board; a form that closed itself in the constructor
			// is disposed and is not run.
			Form1 form = new Form1();
			if(!form.IsDisposed)
				Application.Run(form);
		}

		//--------------------------------------------------
		// ボード初期化
		//--------------------------------------------------
		bool MC_Open(int No, bool IntrptFlg)
		{
			//--------------------------------------------------
			// ドライバオープン
			//--------------------------------------------------
			if (MC8000P.Nmc_Open(No, IntrptFlg) == false)
			{
				// Nothing has been opened yet on this path, so it returns without calling
				// Nmc_Close.
				MessageBox.Show(this, "ボードをオープンできません！", "エラー");
				return false;
			}

			//--------------------------------------------------
			// ボードのデバイスＩＤを取得
			//--------------------------------------------------
			if (MC8000P.Nmc_GetBoardInfo(No, ref gDeviceID) == false)
			{
				MessageBox.Show(this, "ボード情報取得失敗！", "エラー");
				// The driver is open at this point, so each later failure closes it before
				// returning false, which leaves the board closed on every false result.
				MC8000P.Nmc_Close(No);
				return false;
			}

			//--------------------------------------------------
			// ボード情報セット
			//--------------------------------------------------
			if (MC_SetBoardInfo(gDeviceID) == false)
			{
				// Reached when the ID matches no row of gBdInfo; the name, IC type and count keep
				// their previous values.
				MessageBox.Show(this, "このデバイスＩＤのボード情報はありません。", "エラー");
				MC8000P.Nmc_Close(No);
				return false;
			}
	
			//--------------------------------------------------
			// 搭載されている数分、初期化　
			//--------------------------------------------------
			for (int IcNo=0; IcNo < gIcCnt; IcNo++)
			{
				// Runs once per IC reported by the table row, for example twice when IcCnt is 2;
				// each IC is reset first and then given its control-register values, so the writes
				// are not lost to a later reset.
				MC8000P.Nmc_Reset(No, IcNo);						// リセット
				MC8000P.Nmc_WriteReg1(No, IcNo, AXIS.AXIS_XYZU, 0);	// 制御レジスタ１書き込み
				MC8000P.Nmc_WriteReg2(No, IcNo, AXIS.AXIS_XYZU, 0x2000);	// 制御レジスタ２書き込み
				MC8000P.Nmc_WriteReg3(No, IcNo, AXIS.AXIS_XYZU, 0);		// 制御レジスタ３書き込み
				MC8000P.Nmc_WriteReg4(No, IcNo, 0);						// 制御レジスタ４書き込み
				MC8000P.Nmc_WriteReg5(No, IcNo, 0);						// 制御レジスタ５書き込み

				// Default motion parameters are written for all four axes at once; the
				// interpolation routines later overwrite start speed, and most of them also
				// overwrite speed, before each run.
				MC8000P.Nmc_AccOfst(No, IcNo, AXIS.AXIS_XYZU, 0);		// 線形加速オフセット設定
				MC8000P.Nmc_Range(No, IcNo, AXIS.AXIS_XYZU, 800000);		// 原点復帰範囲設定
				MC8000P.Nmc_Jerk(No, IcNo, AXIS.AXIS_XYZU, 1010);			// ジャーク値設定
				MC8000P.Nmc_Acc(No, IcNo, AXIS.AXIS_XYZU, 100);			// 加速レート設定
				MC8000P.Nmc_Dec(No, IcNo, AXIS.AXIS_XYZU, 100);			// 減速レート設定
				MC8000P.Nmc_StartSpd(No, IcNo, AXIS.AXIS_XYZU, 100);		// 開始速度設定
				MC8000P.Nmc_Speed(No, IcNo, AXIS.AXIS_XYZU, 1000);			// パルス速度設定
				MC8000P.Nmc_Pulse(No, IcNo, AXIS.AXIS_XYZU, 10000);		// パルス数設定
				MC8000P.Nmc_CompP(No, IcNo, AXIS.AXIS_XYZU, 0);			// リトラクトパルス数設定 CWパルス
				MC8000P.Nmc_CompM(No, IcNo, AXIS.AXIS_XYZU, 0);			// リトラクトパルス数設定 CCWパルス
				MC8000P.Nmc_Lp(No, IcNo, AXIS.AXIS_XYZU, 0);				// 論理位置カウンタ設定
				MC8000P.Nmc_Ep(No, IcNo, AXIS.AXIS_XYZU, 0);				// 実位置カウンタ設定
			}
			// True only when open, ID lookup and table lookup all succeeded; the per-IC writes are
			// not checked for errors.
			return true;
		}

		// ボード情報取得
		bool MC_SetBoardInfo(ushort DeviceID)
		{
			// Linear search bounded by SUPPORT_BD_CNT, which equals the three table rows; the
			// first matching row wins. For example, a match on the second row sets gIcCnt to 2, so
			// MC_Open initialises ICs 0 and 1.
			for (int cnt = 0; cnt < SUPPORT_BD_CNT; cnt++)
			{
				if (gBdInfo[cnt].DeviceID == DeviceID)
				{
					gBoardName	= gBdInfo[cnt].BoardName;
					gIcName		= gBdInfo[cnt].IcName;
					gIcCnt		= gBdInfo[cnt].IcCnt;
					return true;
				}
			}
			return false;
		}

		//--------------------------------------------------
		// レジスタ、現在速度 表示
		//--------------------------------------------------
		private void timer1_Tick(object sender, System.EventArgs e)
		{
			// Each block reads one value, compares it with its Tmp_ cache and repaints only on
			// change, which avoids rewriting every label every 10 ms.
			int RrVal;

			//--------------------------------------------------
			// ０軸Rr0
			//--------------------------------------------------
			RrVal = MC8000P.Nmc_ReadReg0(gBoardNo, 0);
			// RR0 also drives the bit test below: when bit 4 (0x10) or bit 5 (0x20) is set,
			// gHokanExecFlg[0] is cleared on every tick while that bit stays set, even if RR0
			// itself has not changed since the last tick.
			if (RrVal != Tmp_Rr0)
			{
				IDC_STATIC_RR0.Text = ChgStrFromInt(RrVal);
				Tmp_Rr0 = RrVal;
			}
			//--------------------------------------------------
			// 単位補間完了により、Next実行セグメント設定
			//--------------------------------------------------
			if (((RrVal & (1<<4)) != 0) || ((RrVal & (1<<5)) != 0))
			{
				// 単位補間完了
				gHokanExecFlg[0] = false;
			}

			//--------------------------------------------------
			// 補間管理情報 
			//--------------------------------------------------
			RrVal = MC8000P.Nmc_ReadReg4(gBoardNo, 0);
			// RR4 and RR5 are read from IC 0 regardless of gIcNo and use the same change-only
			// repaint.
			if (RrVal != Tmp_Rr4)
			{
				IDC_STATIC_RR4.Text = ChgStrFromInt(RrVal);
				Tmp_Rr4 = RrVal;
			}

			//--------------------------------------------------
			// 補間ステータス情報（実行時） 
			//--------------------------------------------------
			RrVal = MC8000P.Nmc_ReadReg5(gBoardNo, 0);
			if (RrVal != Tmp_Rr5)
			{
				IDC_STATIC_RR5.Text = ChgStrFromInt(RrVal);
				Tmp_Rr5 = RrVal;
			}

			//--------------------------------------------------
			// Ｘ軸 モーションレジスタ１
			//--------------------------------------------------
			RrVal = MC8000P.Nmc_ReadReg1(gBoardNo, 0, AXIS.AXIS_100X);
			// The X, Y, Z and U blocks repeat the same four reads (RR1, RR2, logical position,
			// speed), differing only in the axis constant and in which cache and labels they use.
			if (RrVal != Tmp_xRr1)
			{
				IDC_STATIC_X_RR1.Text = ChgStrFromInt(RrVal);
				Tmp_xRr1 = RrVal;
			}

			RrVal = MC8000P.Nmc_ReadReg2(gBoardNo, 0, AXIS.AXIS_100X);
			if (RrVal != Tmp_xRr2)
			{
				IDC_STATIC_X_RR2.Text = ChgStrFromInt(RrVal);
				Tmp_xRr2 = RrVal;
			}

			// Logical position is shown as a signed decimal, so negative positions from the CIP
			// demos display with a minus sign.
			int LpVal = MC8000P.Nmc_ReadLp(gBoardNo, 0, AXIS.AXIS_100X);
			if (LpVal != Tmp_xLp)
			{
				IDC_STATIC_X_LP.Text = Convert.ToString(LpVal);
				Tmp_xLp = LpVal;
			}

			// Current speed is shown as returned by the wrapper, with no unit conversion.
			int SpdVal = MC8000P.Nmc_ReadSpeed(gBoardNo, 0, AXIS.AXIS_100X);
			if (SpdVal != Tmp_xSpd)
			{
				IDC_STC_SPD_X.Text = Convert.ToString(SpdVal);
				Tmp_xSpd = SpdVal;
			}

			//--------------------------------------------------
			// Ｙ軸 モーションレジスタ１
			//--------------------------------------------------
			RrVal = MC8000P.Nmc_ReadReg1(gBoardNo, 0, AXIS.AXIS_100Y);
			// Same pattern as X, for the Y axis.
			if (RrVal != Tmp_yRr1)
			{
				IDC_STATIC_Y_RR1.Text = ChgStrFromInt(RrVal);
				Tmp_yRr1 = RrVal;
			}

			RrVal = MC8000P.Nmc_ReadReg2(gBoardNo, 0, AXIS.AXIS_100Y);
			if (RrVal != Tmp_yRr2)
			{
				IDC_STATIC_Y_RR2.Text = ChgStrFromInt(RrVal);
				Tmp_yRr2 = RrVal;
			}

			LpVal = MC8000P.Nmc_ReadLp(gBoardNo, 0, AXIS.AXIS_100Y);
			if (LpVal != Tmp_yLp)
			{
				IDC_STATIC_Y_LP.Text = Convert.ToString(LpVal);
				Tmp_yLp = LpVal;
			}

			SpdVal = MC8000P.Nmc_ReadSpeed(gBoardNo, 0, AXIS.AXIS_100Y);
			if (SpdVal != Tmp_ySpd)
			{
				IDC_STC_SPD_Y.Text = Convert.ToString(SpdVal);
				Tmp_ySpd = SpdVal;
			}

			//--------------------------------------------------
			// Ｚ軸 モーションレジスタ１
			//--------------------------------------------------
			RrVal = MC8000P.Nmc_ReadReg1(gBoardNo, 0, AXIS.AXIS_100Z);
			// Same pattern as X, for the Z axis.
			if (RrVal != Tmp_zRr1)
			{
				IDC_STATIC_Z_RR1.Text = ChgStrFromInt(RrVal);
				Tmp_zRr1 = RrVal;
			}

			RrVal = MC8000P.Nmc_ReadReg2(gBoardNo, 0, AXIS.AXIS_100Z);
			if (RrVal != Tmp_zRr2)
			{
				IDC_STATIC_Z_RR2.Text = ChgStrFromInt(RrVal);
				Tmp_zRr2 = RrVal;
			}

			LpVal = MC8000P.Nmc_ReadLp(gBoardNo, 0, AXIS.AXIS_100Z);
			if (LpVal != Tmp_zLp)
			{
				IDC_STATIC_Z_LP.Text = Convert.ToString(LpVal);
				Tmp_zLp = LpVal;
			}

			SpdVal = MC8000P.Nmc_ReadSpeed(gBoardNo, 0, AXIS.AXIS_100Z);
			if (SpdVal != Tmp_zSpd)
			{
				IDC_STC_SPD_Z.Text = Convert.ToString(SpdVal);
				Tmp_zSpd = SpdVal;
			}

			//--------------------------------------------------
			// Ｕ軸 モーションレジスタ１
			//--------------------------------------------------
			RrVal = MC8000P.Nmc_ReadReg1(gBoardNo, 0, AXIS.AXIS_100U);
			// Same pattern as X, for the U axis.
			if (RrVal != Tmp_uRr1)
			{
				IDC_STATIC_U_RR1.Text = ChgStrFromInt(RrVal);
				Tmp_uRr1 = RrVal;
			}

			RrVal = MC8000P.Nmc_ReadReg2(gBoardNo, 0, AXIS.AXIS_100U);
			if (RrVal != Tmp_uRr2)
			{
				IDC_STATIC_U_RR2.Text = ChgStrFromInt(RrVal);
				Tmp_uRr2 = RrVal;
			}

			LpVal = MC8000P.Nmc_ReadLp(gBoardNo, 0, AXIS.AXIS_100U);
			if (LpVal != Tmp_uLp)
			{
				IDC_STATIC_U_LP.Text = Convert.ToString(LpVal);
				Tmp_uLp = LpVal;
			}

			SpdVal = MC8000P.Nmc_ReadSpeed(gBoardNo, 0, AXIS.AXIS_100U);
			if (SpdVal != Tmp_uSpd)
			{
				IDC_STC_SPD_U.Text = Convert.ToString(SpdVal);
				Tmp_uSpd = SpdVal;
			}
		}

		//--------------------------------------------------
		// 16 bit データ から ○● の文字列に変換
		//--------------------------------------------------
		public string ChgStrFromInt(int IntData)
		{
			string StrData = "";
			int BitMask = 0x8000;

			for (int i=0; i<=15; i++)
			{
				// The mask never exceeds 0x8000 and stays positive, so the AND result is either 0
				// or positive and "> 0" is an exact set-bit test, even for negative IntData.
				if ((IntData & BitMask) > 0)
					StrData += "●";
				else
					StrData += "○";

				// After the eighth symbol (bit 8) a full-width space is inserted so the upper and
				// lower bytes read as two groups.
				if (i == 7)
					StrData += "　";
				BitMask >>= 1;
			}
			return StrData;
		}

		//--------------------------------------------------
		// 補間対象軸：Axis1 と Axis2 をセット
		//--------------------------------------------------
		private int MakeIpAxis(int Axis1, int Axis2)
		{
			// Packs axis numbers into 2-bit fields: Axis1 in bits 0–1 and Axis2 in bits 2–3. For
			// example, (0,1) gives 0 | (1<<2) = 4. A value above 3 would spill into the next
			// field.
			return Axis1 | (Axis2 << 2);
		}

		//--------------------------------------------------
		// 補間対象軸：Axis1, Axis2 と Axis3 をセット
		//--------------------------------------------------
		private int MakeIpAxis(int Axis1, int Axis2, int Axis3)
		{
			// Adds a third 2-bit field in bits 4–5. For example, (0,1,2) gives 0 | 4 | (2<<4) =
			// 36, which is the value written to register 5 by the three-axis routines.
			return Axis1 | (Axis2 << 2) | (Axis3 << 4);
		}

		//--------------------------------------------------
		// 2軸ＢＰ補間１
		//--------------------------------------------------
		private void BP2Exec_1()
		{
			// Runs a fixed four-segment two-axis BP demo: it writes the axis selection, sets start
			// speed and speed to 1, then calls the foreground or background Exec according to
			// BG_Flg and hands the returned status to CheckStatus_BP. It runs on a worker thread
			// for the plain button and on the UI thread for the BG button.
			Nmc_Status Status;
			bool RetractFlg = false;			// リトラクト: true, なし: false
			int IpAxis = MakeIpAxis(0, 1);		// 補間対象軸：１軸(X軸)と２軸(Y軸)
			int ItemCnt = 4;					// 補間データ数
			// ItemCnt is passed separately from the array, so the two must be kept equal when rows
			// are added or removed.
			DATA_2BP[] Data = new DATA_2BP[]{	// 補間データ
				new DATA_2BP(	0, 11263, 65492,	0),
				new DATA_2BP(	63230,	 0,	15, 16320),
				new DATA_2BP(	  8155,	 0, 255, 64512),
				new DATA_2BP(16384, 32757,	 0, 2815)
			};

			// The same packed value from MakeIpAxis is written to register 5 and passed as IpAxis
			// to the Exec call, so both always name the same axes.
			MC8000P.Nmc_WriteReg5(gBoardNo, gIcNo, IpAxis);				// 単位補間対象軸を設定
			MC8000P.Nmc_StartSpd(gBoardNo, gIcNo, AXIS.AXIS_XYZU, 1);	// 開始速度
			MC8000P.Nmc_Speed(gBoardNo, gIcNo, AXIS.AXIS_XYZU, 1);		// 最終速度

			//--------------------------------------------------
			// フォアグランド補間	
			//--------------------------------------------------
			if (BG_Flg == false)
				Status = MC8000P.Nmc_2BPExec(gBoardNo, gIcNo, Data, ItemCnt, IpAxis, RetractFlg);
			//--------------------------------------------------
			// バックグランド補間	
			//--------------------------------------------------
			else
				Status = MC8000P.Nmc_2BPExec_BG(Handle, gBoardNo, gIcNo, Data, ItemCnt, IpAxis, RetractFlg);

			// Also reached with the return value of the _BG call, so the BG button can show a
			// dialog immediately as well as later through the window-message path.
			CheckStatus_BP(Status);
		}

		//--------------------------------------------------
		// 2軸ＢＰ補間２
		//--------------------------------------------------
		private void BP2Exec_2()
		{
			Nmc_Status Status;
			bool RetractFlg = false;			// リトラクト: true, なし: false
			int IpAxis = MakeIpAxis(0, 1);		// 補間対象軸：１軸(X軸)と２軸(Y軸)
			int ItemCnt = 4;					// 補間データ数
			// A struct array starts with every field 0; the lines below then set all four fields
			// of each of the four rows explicitly.
			DATA_2BP[] Data = new DATA_2BP[ItemCnt];

			//--------------------------------------------------
			// 補間データ
			//--------------------------------------------------
			Data[0].Bp1p = 65328;	Data[0].Bp1m     = 0;
			Data[0].Bp2p = 0;		Data[0].Bp2m = 34047;
			Data[1].Bp1p = 44085;	Data[1].Bp1m     = 0;
			Data[1].Bp2p = 49152;	Data[1].Bp2m = 14055;
			Data[2].Bp1p = 16191;	Data[2].Bp1m = 49152;
			Data[2].Bp2p = 64474; 	Data[2].Bp2m     = 0;
			Data[3].Bp1p = 0; 		Data[3].Bp1m = 7410;
			Data[3].Bp2p = 65535;	Data[3].Bp2m     = 0;

			MC8000P.Nmc_WriteReg5(gBoardNo, gIcNo, IpAxis);				// 単位補間対象軸を設定
			MC8000P.Nmc_StartSpd(gBoardNo, gIcNo, AXIS.AXIS_XYZU, 1);	// 開始速度
			MC8000P.Nmc_Speed(gBoardNo, gIcNo, AXIS.AXIS_XYZU, 1);		// 最終速度

			//--------------------------------------------------
			// フォアグランド補間	
			//--------------------------------------------------
			if (BG_Flg == false)
				Status = MC8000P.Nmc_2BPExec(gBoardNo, gIcNo, Data, ItemCnt, IpAxis, RetractFlg);
			//--------------------------------------------------
			// バックグランド補間	
			//--------------------------------------------------
			else
				Status = MC8000P.Nmc_2BPExec_BG(Handle, gBoardNo, gIcNo, Data, ItemCnt, IpAxis, RetractFlg);

			CheckStatus_BP(Status);
		}

		//--------------------------------------------------
		// 3軸ＢＰ補間
		//--------------------------------------------------
		private void BP3Exec()
		{
			Nmc_Status Status;
			bool RetractFlg = false;		// リトラクト: true, なし: false
			int IpAxis = MakeIpAxis(0, 1, 2);	// 補間対象軸：１軸(X軸)と２軸(Y軸)と３軸(Z軸)

			int ItemCnt = 4;				// 補間データ数
			// Same flow as the two-axis BP routines, but with three fields pairs per row and the
			// X, Y and Z axes selected.
			DATA_3BP[] Data = new DATA_3BP[ItemCnt];

			//--------------------------------------------------
			// 補間データ
			//--------------------------------------------------
			Data[0].Bp1p = 65328;	Data[0].Bp1m     = 0;   	Data[0].Bp2p = 0;		Data[0].Bp2m = 34047;	Data[0].Bp3p = 0;	Data[0].Bp3m = 44085;
			Data[1].Bp1p = 44085;	Data[1].Bp1m     = 0;   	Data[1].Bp2p = 49152;	Data[1].Bp2m = 14055;	Data[1].Bp3p = 49152;	Data[1].Bp3m = 16191;
			Data[2].Bp1p = 16191;	Data[2].Bp1m = 49152;   Data[2].Bp2p = 64474;	Data[2].Bp2m     = 0;	Data[2].Bp3p = 7410;	Data[2].Bp3m =     0;
			Data[3].Bp1p = 0;		Data[3].Bp1m = 7410;   	Data[3].Bp2p = 65535;	Data[3].Bp2m     = 0;	Data[3].Bp3p = 0;		Data[3].Bp3m = 65328;

			MC8000P.Nmc_WriteReg5(gBoardNo, gIcNo, IpAxis);				// 単位補間対象軸を設定
			MC8000P.Nmc_StartSpd(gBoardNo, gIcNo, AXIS.AXIS_XYZU, 1);	// 開始速度
			MC8000P.Nmc_Speed(gBoardNo, gIcNo, AXIS.AXIS_XYZU, 1);		// 最終速度

			//--------------------------------------------------
			// フォアグランド補間	
			//--------------------------------------------------
			if (BG_Flg == false)
				Status = MC8000P.Nmc_3BPExec(gBoardNo, gIcNo, Data, ItemCnt, IpAxis, RetractFlg);
			//--------------------------------------------------
			// バックグランド補間	
			//--------------------------------------------------
			else
				Status = MC8000P.Nmc_3BPExec_BG(Handle, gBoardNo, gIcNo, Data, ItemCnt, IpAxis, RetractFlg);

			CheckStatus_BP(Status);
		}

		//--------------------------------------------------
		// 2軸ＣＩＰ補間１
		//--------------------------------------------------
		private void CIP2Exec_1()
		{
			// Four-segment two-axis continuous demo with per-segment speed enabled; unlike
			// CIP2Exec_2, it sets only the start speed before running.
			Nmc_Status Status;
			bool SpdChgFlg = true;				// true: each segment runs at its own speed, false: at the set speed
			bool RetractFlg = false;			// true:リトラクトあり, false:リトラクトなし
			int IpAxis = MakeIpAxis(0, 1);		// 補間対象軸：１軸(X軸)と２軸(Y軸)

			int ItemCnt = 4;					// 補間データ数
			DATA_2CIP[] Data = new DATA_2CIP[ItemCnt];

			// Only the rows with command 50 assign Center1 and Center2; the rows with command 48
			// leave them at their zero default.
			Data[0].Command	= 50;
			Data[0].EndP1	= 2000;
			Data[0].EndP2	= 2000;
			Data[0].Center1	= 2000;
			Data[0].Center2	= 0;
			Data[0].Speed	= 200;

			Data[1].Command	= 48;
			Data[1].EndP1	= 4000;
			Data[1].EndP2	= 2000;
			Data[1].Speed	= 300;

			Data[2].Command = 48;
			Data[2].EndP1	= 4000;
			Data[2].EndP2	= -2000;
			Data[2].Speed	= 0;	// = "変更無し"に設定

			Data[3].Command	= 50;
			Data[3].EndP1	= 2000;
			Data[3].EndP2	= -2000;
			Data[3].Center1	= 0;
			Data[3].Center2	= -2000;
			Data[3].Speed	= 150;

			// Nmc_Speed is not written here, so the speed that MC_Open or the previously run
			// routine last set (1 after a BP run, 100 after CIP2Exec_2 or CIP3Exec) stays in
			// effect.
			MC8000P.Nmc_WriteReg5(gBoardNo, gIcNo, IpAxis);						// 単位補間対象軸を設定
			MC8000P.Nmc_StartSpd(gBoardNo, gIcNo, AXIS.AXIS_XYZU, 8000);		// 開始速度

			//--------------------------------------------------
			// フォアグランド補間	
			//--------------------------------------------------
			if (BG_Flg == false)	
				Status = MC8000P.Nmc_2CIPExec(gBoardNo, gIcNo, Data, ItemCnt, IpAxis, SpdChgFlg, RetractFlg);
			//--------------------------------------------------
			// バックグランド補間	
			//--------------------------------------------------
			else
				Status = MC8000P.Nmc_2CIPExec_BG(Handle, gBoardNo, gIcNo, Data, ItemCnt, IpAxis, SpdChgFlg, RetractFlg);

			CheckStatus_CIP(Status);
		}

		//--------------------------------------------------
		// 2軸ＣＩＰ補間２
		//--------------------------------------------------
		private void CIP2Exec_2()
		{
			// Eight-segment two-axis continuous demo run at the set speed, because SpdChgFlg is
			// false; each row's own speed field is 0.
			Nmc_Status Status;
			bool SpdChgFlg = false;				// true: each segment runs at its own speed, false: at the set speed
			bool RetractFlg = false;			// true:リトラクトあり, false:リトラクトなし
			int IpAxis = MakeIpAxis(0, 1);		// 補間対象軸：１軸(X軸)と２軸(Y軸)
			// Must stay equal to the eight entries of the initializer below.
			int ItemCnt = 8;					// 補間データ数
			// Rows alternate between command 48 and command 51, and only the 51 rows carry
			// non-zero values in the last two arguments.
			DATA_2CIP[] Data = new DATA_2CIP[]{ 
				new DATA_2CIP(	48,
								0,
								4500, 0,
								0, 0 ),
				new DATA_2CIP(	51, 
								0,
								1500, 1500,
								0, 1500 ),
				new DATA_2CIP(	48, 
								0,
								0, 1500,
								0, 0 ),
				new DATA_2CIP(	51, 
								0,
								-1500, 1500,
								-1500, 0 ),
				new DATA_2CIP(	48, 
								0,
								-4500, 0,
								0, 0 ),
				new DATA_2CIP(	51, 
								0,
								-1500, -1500,
								0, -1500 ),
				new DATA_2CIP(	48, 
								0,
								0, -1500,
								0, 0 ),
				new DATA_2CIP(	51, 
								0,
								1500, -1500,
								1500, 0 )
			};

			// Axis selection, start speed 8000 and speed 100 are written before the Exec call, so
			// that call sees them.
			MC8000P.Nmc_WriteReg5(gBoardNo, gIcNo, IpAxis);						// 単位補間対象軸を設定
			MC8000P.Nmc_StartSpd(gBoardNo, gIcNo, AXIS.AXIS_XYZU, 8000);		// 開始速度
			MC8000P.Nmc_Speed(gBoardNo, gIcNo, AXIS.AXIS_XYZU, 100);			// 最終速度

			//--------------------------------------------------
			// フォアグランド補間	
			//--------------------------------------------------
			if (BG_Flg == false)	
				Status = MC8000P.Nmc_2CIPExec(gBoardNo, gIcNo, Data, ItemCnt, IpAxis, SpdChgFlg, RetractFlg);
			//--------------------------------------------------
			// バックグランド補間	
			//--------------------------------------------------
			else
				Status = MC8000P.Nmc_2CIPExec_BG(Handle, gBoardNo, gIcNo, Data, ItemCnt, IpAxis, SpdChgFlg, RetractFlg);

			CheckStatus_CIP(Status);
		}

		//--------------------------------------------------
		// 3軸ＣＩＰ補間
		//--------------------------------------------------
		private void CIP3Exec()
		{
			// Four-segment three-axis continuous demo on X, Y and Z; with SpdChgFlg false the zero
			// Speed fields are not used as segment speeds.
			Nmc_Status Status;
			bool SpdChgFlg = false;				// true: each segment runs at its own speed, false: at the set speed
			bool RetractFlg = false;			// true:リトラクトあり, false:リトラクトなし
			int IpAxis = MakeIpAxis(0, 1, 2);	// 補間対象軸：１軸(X軸)と２軸(Y軸)と３軸(Z軸)
			int ItemCnt = 4;					// 補間データ数
			DATA_3CIP[] Data = new DATA_3CIP[ItemCnt];

			Data[0].EndP1	= 1000; 	Data[0].EndP2	= 2000; 	Data[0].EndP3 = 3000; 	Data[0].Speed = 0;
			Data[1].EndP1	= 2000; 	Data[1].EndP2	= -1000; 	Data[1].EndP3 = 3000; 	Data[1].Speed = 0;
			Data[2].EndP1	= -1500; 	Data[2].EndP2	= -2500; 	Data[2].EndP3 = -2000; 	Data[2].Speed = 0;
			Data[3].EndP1	= -3000;	Data[3].EndP2	= 2500; 	Data[3].EndP3 = -1000; 	Data[3].Speed = 0;

			// The same setup order as CIP2Exec_2, with the three-axis packed value 36 from
			// MakeIpAxis(0, 1, 2).
			MC8000P.Nmc_WriteReg5(gBoardNo, gIcNo, IpAxis);						// 単位補間対象軸を設定
			MC8000P.Nmc_StartSpd(gBoardNo, gIcNo, AXIS.AXIS_XYZU, 8000);		// 開始速度
			MC8000P.Nmc_Speed(gBoardNo, gIcNo, AXIS.AXIS_XYZU, 100);			// 最終速度

			//--------------------------------------------------
			// フォアグランド補間	
			//--------------------------------------------------
			if (BG_Flg == false)
				Status = MC8000P.Nmc_3CIPExec(gBoardNo, gIcNo, Data, ItemCnt, IpAxis, SpdChgFlg, RetractFlg);
			//--------------------------------------------------
			// バックグランド補間	
			//--------------------------------------------------
			else
				Status = MC8000P.Nmc_3CIPExec_BG(Handle, gBoardNo, gIcNo, Data, ItemCnt, IpAxis, SpdChgFlg, RetractFlg);

			CheckStatus_CIP(Status);
		}

		//--------------------------------------------------
		// ＢＰ補間　ステータスチェック
		//--------------------------------------------------
		delegate void MessageDelegateBP1(Nmc_Status Status);

		/// <summary>
		/// Uses Control.Invoke so the dialog is shown on the UI thread; from a worker thread the
		/// call blocks until the modal box is dismissed, while from the UI thread it runs directly.
		/// </summary>
		void CheckStatus_BP(Nmc_Status Status)
		{
			Invoke(new MessageDelegateBP1(messageBP1), new object[]{Status});
		}

		void messageBP1(Nmc_Status Status)
		{
			// Maps the status returned by an Exec call to a dialog; the generic error code and any
			// status not listed show nothing.
			switch(Status)
			{
				//--------------------------------------------------
				// 正常終了
				//--------------------------------------------------
				case Nmc_Status.N8000P_BP_OK:
					MessageBox.Show(this, "正常終了", "ＢＰ補間", MessageBoxButtons.OK, MessageBoxIcon.Information);
					break;

				// 以下、エラー

				case Nmc_Status.N8000P_BP_ERROR:				// 0x101
					break;

				// Checked before the user-stop case here; since each case is a distinct value, the
				// order of cases does not change which one runs.
				case Nmc_Status.N8000P_BP_ERR_IP_STOP:			// 0x121：補間が途中で停止しました
					MessageBox.Show(this, "補間が途中で停止しました", "ＢＰ補間", MessageBoxButtons.OK, MessageBoxIcon.Warning);
					break;

				//--------------------------------------------------
				// ユーザーが中断した場合に発生。エラーではない。
				//--------------------------------------------------
				case Nmc_Status.N8000P_BP_ERROR_STOP:
					MessageBox.Show(this, "ユーザーが中断しました", "ＢＰ補間", MessageBoxButtons.OK, MessageBoxIcon.Warning);
					break;

				//--------------------------------------------------
				// ボードのレジスタをチェックすると、何らかの原因で
				// エラーが発行されているので、ボードのレジスタを確認して下さい
				//--------------------------------------------------
				case Nmc_Status.N8000P_BP_ERR_ANYERR:		// 0x123：MC8043Pでエラー発生
					MessageBox.Show(this, "MC8043Pでエラー発生", "ＢＰ補間", MessageBoxButtons.OK, MessageBoxIcon.Error);
					break;

				//--------------------------------------------------
				// 指定した補間データ数が制限値より多いとき
				//--------------------------------------------------
				case Nmc_Status.N8000P_BP_ERROR_INVALID_PARAM:		// 0x111：補間データ数が制限値より多い
					MessageBox.Show(this, "指定した補間データ数が範囲外です", "ＢＰ補間", MessageBoxButtons.OK, MessageBoxIcon.Warning);
					break;
					
				//--------------------------------------------------
				// 既に補間を実行しているとき
				//--------------------------------------------------
				case Nmc_Status.N8000P_BP_ERROR_ALREADY_EXEC:		// 0x112：既に補間を実行している
					MessageBox.Show(this, "既に補間実行中です", "ＢＰ補間", MessageBoxButtons.OK, MessageBoxIcon.Warning);
					break;

				case Nmc_Status.N8000P_BP_ERROR_CREATE_THREAD:		// 0x113：スレッド起動失敗
					MessageBox.Show(this, "スレッドを起動できませんでした", "ＢＰ補間", MessageBoxButtons.OK, MessageBoxIcon.Error);
					break;

				case Nmc_Status.N8000P_BP_ERROR_NOMEM:				// 0x114：ワークメモリ確保失敗
					MessageBox.Show(this, "メモリを確保できませんでした", "ＢＰ補間", MessageBoxButtons.OK, MessageBoxIcon.Error);
					break;
			}
		}
		/// <summary>
		/// Overload used by the window-message path, which also carries the message WParam for the
		/// optional board/IC display.
		/// </summary>
		delegate void MessageDelegateBP2(int WParam, Nmc_Status Status);

		/// <summary>
		/// Same Invoke pattern as the single-argument overload; it is called from WndProc, so it
		/// already runs on the UI thread.
		/// </summary>
		void CheckStatus_BP(int WParam, Nmc_Status Status)
		{
			Invoke(new MessageDelegateBP2(messageBP2), new object[]{WParam, Status});
		}

		void messageBP2(int WParam, Nmc_Status Status)
		{
			int BdNo;
			int IcNo;

			switch(Status)
			{
				//--------------------------------------------------
				// 正常終了
				//--------------------------------------------------
				case Nmc_Status.N8000P_BP_OK:
					// With the checkbox ticked, a success shows two boxes, the decoded board and
					// IC numbers followed by the normal-end box; otherwise only the normal-end box
					// appears.
					if (IDC_CHK_BD_DISP.Checked == true)
					{
						// wParamからボード番号とＩＣ番号を取得
						MC8000P.Nmc_IPGetMsgNo(WParam, out BdNo, out IcNo);
						MessageBox.Show(this, "メッセージを受信しました" + "\r\n"
										+ "ボード番号 = " + BdNo.ToString() + "\r\n"
										+ "IC番号     = " + IcNo.ToString(),
										"ＢＰ補間", MessageBoxButtons.OK, MessageBoxIcon.Information);

						MessageBox.Show(this, "正常終了", "ＢＰ補間", MessageBoxButtons.OK, MessageBoxIcon.Information);
					}
					else
						MessageBox.Show(this, "正常終了", "ＢＰ補間", MessageBoxButtons.OK, MessageBoxIcon.Information);
					break;

				// 以下、エラー

				case Nmc_Status.N8000P_BP_ERROR:				// 0x101
					// The generic BP error code is deliberately silent here as well, matching
					// messageBP1.
					break;

				//--------------------------------------------------
				// ユーザーが中断した場合に発生。エラーではない。
				//--------------------------------------------------
				case Nmc_Status.N8000P_BP_ERROR_STOP:
					MessageBox.Show(this, "ユーザーが中断しました", "ＢＰ補間", MessageBoxButtons.OK, MessageBoxIcon.Warning);
					break;

				//--------------------------------------------------
				// 指定した補間データ数が制限値より多いとき
				//--------------------------------------------------
				case Nmc_Status.N8000P_BP_ERROR_INVALID_PARAM:		// 0x111：補間データ数が制限値より多い
					MessageBox.Show(this, "指定した補間データ数が範囲外です", "ＢＰ補間", MessageBoxButtons.OK, MessageBoxIcon.Warning);
					break;
					
				//--------------------------------------------------
				// 既に補間を実行しているとき
				//--------------------------------------------------
				case Nmc_Status.N8000P_BP_ERROR_ALREADY_EXEC:		// 0x112：既に補間を実行している
					MessageBox.Show(this, "既に補間実行中です", "ＢＰ補間", MessageBoxButtons.OK, MessageBoxIcon.Warning);
					break;

				case Nmc_Status.N8000P_BP_ERROR_CREATE_THREAD:		// 0x113：スレッド起動失敗
					MessageBox.Show(this, "スレッドを起動できませんでした", "ＢＰ補間", MessageBoxButtons.OK, MessageBoxIcon.Error);
					break;

				case Nmc_Status.N8000P_BP_ERROR_NOMEM:				// 0x114：ワークメモリ確保失敗
					MessageBox.Show(this, "メモリを確保できませんでした", "ＢＰ補間", MessageBoxButtons.OK, MessageBoxIcon.Error);
					break;

				case Nmc_Status.N8000P_BP_ERR_IP_STOP:			// 0x121：補間が途中で停止しました
					MessageBox.Show(this, "補間が途中で停止しました", "ＢＰ補間", MessageBoxButtons.OK, MessageBoxIcon.Warning);
					break;

				case Nmc_Status.N8000P_BP_ERR_ANYERR:				// 0x123：MC8043Pでエラー発生
					MessageBox.Show(this, "MC8043Pでエラー発生", "ＢＰ補間", MessageBoxButtons.OK, MessageBoxIcon.Error);
					break;
			}
		}

		//--------------------------------------------------
		// 連続補間　ステータスチェック
		//--------------------------------------------------
		delegate void MessageDelegateCIP1(Nmc_Status Status);

		/// <summary>
		/// Continuous-interpolation counterpart of CheckStatus_BP, with the same threading
		/// behaviour.
		/// </summary>
		void CheckStatus_CIP(Nmc_Status Status)
		{
			Invoke(new MessageDelegateCIP1(messageCIP1), new object[]{Status});
		}

		void messageCIP1(Nmc_Status Status)
		{
			// Same structure as messageBP1, using the CIP status codes, plus one extra case for an
			// invalid segment command.
			switch(Status)
			{
				//--------------------------------------------------
				// 正常終了
				//--------------------------------------------------
				case Nmc_Status.N8000P_CIP_OK:
					MessageBox.Show(this, "正常終了", "連続補間", MessageBoxButtons.OK, MessageBoxIcon.Information);
					break;

				// 以下、エラー

				case Nmc_Status.N8000P_CIP_ERROR:				// 0x201
					break;

				//--------------------------------------------------
				// 指定した補間データ数が制限値より多いとき
				//--------------------------------------------------
				case Nmc_Status.N8000P_CIP_ERROR_INVALID_PARAM:		// 0x211：補間データ数が制限値より多い
					MessageBox.Show(this, "指定した補間データ数が範囲外です", "連続補間", MessageBoxButtons.OK, MessageBoxIcon.Warning);
					break;
					
				//--------------------------------------------------
				// 既に補間を実行しているとき
				//--------------------------------------------------
				case Nmc_Status.N8000P_CIP_ERROR_ALREADY_EXEC:		// 0x212：既に補間を実行している
					MessageBox.Show(this, "既に補間実行中です", "連続補間", MessageBoxButtons.OK, MessageBoxIcon.Warning);
					break;

				case Nmc_Status.N8000P_CIP_ERROR_CREATE_THREAD:		// 0x213：スレッド起動失敗
					MessageBox.Show(this, "スレッドを起動できませんでした", "連続補間", MessageBoxButtons.OK, MessageBoxIcon.Error);
					break;

				case Nmc_Status.N8000P_CIP_ERROR_NOMEM:				// 0x214：ワークメモリ確保失敗
					MessageBox.Show(this, "メモリを確保できませんでした", "連続補間", MessageBoxButtons.OK, MessageBoxIcon.Error);
					break;

				// A rejected command value in one of the segment arrays, such as the 48/50/51
				// values above, reports as this status.
				case Nmc_Status.N8000P_CIP_ERROR_INVALID_COMMAND:	// 0x215 指定したコマンドが間違っている
					MessageBox.Show(this, "指定したコマンドが間違っています", "連続補間", MessageBoxButtons.OK, MessageBoxIcon.Warning);
					break;

				case Nmc_Status.N8000P_CIP_ERR_CIP_STOP:			// 0x221：補間が途中で停止しました
					MessageBox.Show(this, "補間が途中で停止しました", "連続補間", MessageBoxButtons.OK, MessageBoxIcon.Warning);
					break;

				//--------------------------------------------------
				// ユーザーが中断した場合に発生。エラーではない。
				//--------------------------------------------------
				case Nmc_Status.N8000P_CIP_ERROR_STOP:
					MessageBox.Show(this, "ユーザーが中断しました", "連続補間", MessageBoxButtons.OK, MessageBoxIcon.Warning);
					break;

				case Nmc_Status.N8000P_CIP_ERR_ANYERR:							// 0x223：MC8043Pでエラー発生
					MessageBox.Show(this, "MC8043Pでエラー発生", "連続補間", MessageBoxButtons.OK, MessageBoxIcon.Error);
					break;
			}
		}
		/// <summary>
		/// Carries the WParam of a continuous-interpolation window message.
		/// </summary>
		delegate void MessageDelegateCIP2(int WParam, Nmc_Status Status);

		void CheckStatus_CIP(int WParam, Nmc_Status Status)
		{
			Invoke(new MessageDelegateCIP2(messageCIP2), new object[]{WParam, Status});
		}

		/// <summary>
		/// Same handling as messageBP2 for the CIP status codes, including the invalid-command
		/// case.
		/// </summary>
		void messageCIP2(int WParam, Nmc_Status Status)
		{
			int BdNo;
			int IcNo;

			switch(Status)
			{
				//--------------------------------------------------
				// 正常終了
				//--------------------------------------------------
				case Nmc_Status.N8000P_CIP_OK:
					// Same two-box or one-box behaviour as messageBP2, driven by the same
					// checkbox.
					if (IDC_CHK_BD_DISP.Checked == true)
					{
						// wParamからボード番号とＩＣ番号を取得
						MC8000P.Nmc_IPGetMsgNo(WParam, out BdNo, out IcNo);
						MessageBox.Show(this, "メッセージを受信しました" + "\r\n"
										+ "ボード番号 = " + BdNo.ToString() + "\r\n"
										+ "IC番号     = " + IcNo.ToString(),
										"連続補間", MessageBoxButtons.OK, MessageBoxIcon.Information);

						MessageBox.Show(this, "正常終了", "連続補間", MessageBoxButtons.OK, MessageBoxIcon.Information);
					}
					else
						MessageBox.Show(this, "正常終了", "連続補間", MessageBoxButtons.OK, MessageBoxIcon.Information);
					break;

				// 以下、エラー

				case Nmc_Status.N8000P_CIP_ERROR:				// 0x201
					// The generic CIP error code shows nothing here either.
					break;

				//--------------------------------------------------
				// 指定した補間データ数が制限値より多いとき
				//--------------------------------------------------
				case Nmc_Status.N8000P_CIP_ERROR_INVALID_PARAM:		// 0x211：補間データ数が制限値より多い
					MessageBox.Show(this, "指定した補間データ数が範囲外です", "連続補間", MessageBoxButtons.OK, MessageBoxIcon.Warning);
					break;
					
				//--------------------------------------------------
				// 既に補間を実行しているとき
				//--------------------------------------------------
				case Nmc_Status.N8000P_CIP_ERROR_ALREADY_EXEC:		// 0x212：既に補間を実行している
					MessageBox.Show(this, "既に補間実行中です", "連続補間", MessageBoxButtons.OK, MessageBoxIcon.Warning);
					break;

				case Nmc_Status.N8000P_CIP_ERROR_CREATE_THREAD:		// 0x213：スレッド起動失敗
					MessageBox.Show(this, "スレッドを起動できませんでした", "連続補間", MessageBoxButtons.OK, MessageBoxIcon.Error);
					break;

				case Nmc_Status.N8000P_CIP_ERROR_NOMEM:				// 0x214：ワークメモリ確保失敗
					MessageBox.Show(this, "メモリを確保できませんでした", "連続補間", MessageBoxButtons.OK, MessageBoxIcon.Error);
					break;

				case Nmc_Status.N8000P_CIP_ERROR_INVALID_COMMAND:	// 0x215 指定したコマンドが間違っている
					MessageBox.Show(this, "指定したコマンドが間違っています", "連続補間", MessageBoxButtons.OK, MessageBoxIcon.Warning);
					break;

				case Nmc_Status.N8000P_CIP_ERR_CIP_STOP:			// 0x221：補間が途中で停止しました
					MessageBox.Show(this, "補間が途中で停止しました", "連続補間", MessageBoxButtons.OK, MessageBoxIcon.Warning);
					break;

				//--------------------------------------------------
				// ユーザーが中断した場合に発生。エラーではない。
				//--------------------------------------------------
				case Nmc_Status.N8000P_CIP_ERROR_STOP:	
					MessageBox.Show(this, "ユーザーが中断しました", "連続補間", MessageBoxButtons.OK, MessageBoxIcon.Warning);

					break;

				case Nmc_Status.N8000P_CIP_ERR_ANYERR:				// 0x223：MC8043Pでエラー発生
					MessageBox.Show(this, "MC8043Pでエラー発生", "連続補間", MessageBoxButtons.OK, MessageBoxIcon.Error);
					break;
			}
		}

		//--------------------------------------------------
		// ＢＰ補間 　２軸①
		//--------------------------------------------------
		private void IDC_2BP_Click(object sender, System.EventArgs e)
		{
			// BG_Flg is written before the thread starts, so the worker reads false and takes the
			// blocking foreground Exec path; the static thread field is replaced on every click.
			BG_Flg = false;
			thread = new System.Threading.Thread(new System.Threading.ThreadStart(BP2Exec_1));
			thread.Start();
		}

		//--------------------------------------------------
		// ＢＰ補間 　２軸①　バックグラウンド 
		//--------------------------------------------------
		private void IDC_2BP_BG1_Click(object sender, System.EventArgs e)
		{
			// Runs on the UI thread because the _BG Exec takes the window Handle; completion is
			// reported later through WndProc.
			BG_Flg = true;
			BP2Exec_1();
		}

		//--------------------------------------------------
		// ＢＰ補間 　２軸②
		//--------------------------------------------------
		private void IDC_2BP_2_Click(object sender, System.EventArgs e)
		{
			// Same as the first BP button, but running BP2Exec_2.
			BG_Flg = false;
			thread = new System.Threading.Thread(new System.Threading.ThreadStart(BP2Exec_2));
			thread.Start();
		}

		//--------------------------------------------------
		// ＢＰ補間 　２軸②　バックグラウンド 
		//--------------------------------------------------
		private void IDC_2BP_BG2_Click(object sender, System.EventArgs e)
		{
			// Background variant of BP2Exec_2, run directly on the UI thread.
			BG_Flg = true;
			BP2Exec_2();
		}

		//--------------------------------------------------
		// ＢＰ補間 　３軸
		//--------------------------------------------------
		private void IDC_3BP_Click(object sender, System.EventArgs e)
		{
			// Foreground three-axis BP on a new worker thread.
			BG_Flg = false;
			thread = new System.Threading.Thread(new System.Threading.ThreadStart(BP3Exec));
			thread.Start();
		}

		//--------------------------------------------------
		// ＢＰ補間 　３軸　バックグラウンド 
		//--------------------------------------------------
		private void IDC_3BP_BG_Click(object sender, System.EventArgs e)
		{
			// Background three-axis BP on the UI thread.
			BG_Flg = true;
			BP3Exec();
		}

		//--------------------------------------------------
		// ＣＩＰ補間　２軸①
		//--------------------------------------------------
		private void IDC_2CIP_1_Click(object sender, System.EventArgs e)
		{
			// Foreground CIP2Exec_1 on a new worker thread.
			BG_Flg = false;
			thread = new System.Threading.Thread(new System.Threading.ThreadStart(CIP2Exec_1));
			thread.Start();
		}

		//--------------------------------------------------
		// ＣＩＰ補間　２軸①　バックグラウンド 
		//--------------------------------------------------
		private void IDC_2CIP_BG1_Click(object sender, System.EventArgs e)
		{
			// Background CIP2Exec_1; its result arrives later as window message 0x0402.
			BG_Flg = true;
			CIP2Exec_1();
		}

		//--------------------------------------------------
		// ＣＩＰ補間　２軸②
		//--------------------------------------------------
		private void IDC_2CIP_2_Click(object sender, System.EventArgs e)
		{
			// Foreground CIP2Exec_2 on a new worker thread.
			BG_Flg = false;
			thread = new System.Threading.Thread(new System.Threading.ThreadStart(CIP2Exec_2));
			thread.Start();
		}

		//--------------------------------------------------
		// ＣＩＰ補間　２軸②　バックグラウンド 
		//--------------------------------------------------
		private void IDC_2CIP_BG2_Click(object sender, System.EventArgs e)
		{
			// Background CIP2Exec_2 on the UI thread.
			BG_Flg = true;
			CIP2Exec_2();
		}

	    //--------------------------------------------------
		//  ＣＩＰ補間　３軸
		//--------------------------------------------------
		private void IDC_3CIP_Click(object sender, System.EventArgs e)
		{
			// Foreground three-axis continuous interpolation on a new worker thread.
			BG_Flg = false;
			thread = new System.Threading.Thread(new System.Threading.ThreadStart(CIP3Exec));
			thread.Start();
		}

		//--------------------------------------------------
		// ＣＩＰ補間　３軸　バックグラウンド 
		//--------------------------------------------------
		private void IDC_3CIP_BG_Click(object sender, System.EventArgs e)
		{
			// Background three-axis continuous interpolation on the UI thread.
			BG_Flg = true;
			CIP3Exec();
		}

		//--------------------------------------------------
		// 補間実行中断
		//--------------------------------------------------
		private void IDC_IP_STOP_Click(object sender, System.EventArgs e)
		{
			// Issues the stop to the same board and IC that the demos use, and runs on the UI
			// thread while a foreground run is blocked on its worker thread.
			MC8000P.Nmc_IPStop(gBoardNo, gIcNo);
		}

		//--------------------------------------------------
		// 論理位置カウンタクリア
		//--------------------------------------------------
		private void IDC_LP_CLR_Click(object sender, System.EventArgs e)
		{
			// Zeroes the logical position counter of all four axes on gIcNo; the timer shows the
			// new zeros within one tick.
			MC8000P.Nmc_Lp(gBoardNo, gIcNo, AXIS.AXIS_XYZU, 0);
		}

		//--------------------------------------------------
		// @brief ボードからの割り込みメッセージを受信
		// @param Message [in] 受信したメッセージの情報
		//--------------------------------------------------
		protected override void WndProc(ref Message m)
		{
			// The base handler runs first so normal window processing is never skipped; only
			// messages 0x0401 and 0x0402 are then passed on to the status handlers.
			base.WndProc(ref m);

			 // ＢＰ補間割り込みメッセージを受信
			if (m.Msg == 0x0401)
			{
				// LParam is narrowed to int, reinterpreted as uint and later cast to Nmc_Status;
				// WParam is kept as an int for Nmc_IPGetMsgNo.
				OnMsg_BP((int)m.WParam, (uint)(int)m.LParam);
			}
			// 連続補間割り込みメッセージを受信
			else if (m.Msg == 0x0402)
			{
				// Same unpacking as the BP branch, routed to the continuous-interpolation status
				// handler.
				OnMsg_CIP((int)m.WParam, (uint)(int)m.LParam);
			}
		}

		//--------------------------------------------------
		// ＢＰ補間割り込みメッセージを受信
		// @param WParam [in] Windowsのメッセージから受け取ったWPARAM値
		// @param Status [in] Windowsのメッセージから受け取ったLPARAM値
		//--------------------------------------------------
		private void OnMsg_BP(int WParam, uint Status)
		{
			// Already on the UI thread here, so the Invoke inside CheckStatus_BP runs the handler
			// synchronously.
			CheckStatus_BP(WParam, (Nmc_Status)Status);
		}

		//--------------------------------------------------
		// 連続補間割り込みメッセージを受信
		// @param WParam [in] Windowsのメッセージから受け取ったWPARAM値
		// @param Status [in] Windowsのメッセージから受け取ったLPARAM値
		//--------------------------------------------------
		private void OnMsg_CIP(int WParam, uint Status)
		{
			// Casts the raw LPARAM value to Nmc_Status; a value with no matching case shows no
			// dialog.
			CheckStatus_CIP(WParam, (Nmc_Status)Status);
		}

	}
}
