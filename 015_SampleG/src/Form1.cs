/*
 * Opens motion-control board 0 through the MC8000P wrapper, looks up its device ID in a small
 * table, and resets each IC on the board and loads default drive parameters into it before the
 * window appears. A 10 ms timer then polls the status registers, logical position counter and
 * drive speed of four axes on IC 0. It rewrites a label only when the reading differs from the
 * value cached in a static field. Run buttons start a homing drive on one axis in one of two
 * modes, stop buttons send a slow-down stop, and the clear button zeroes the position counter of
 * every axis. All board calls share the static board number, IC index and IC type that are set
 * while opening.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;

using Mc8000pWrap;

namespace SampleG
{
	/// <summary>
	/// Form1 の概要の説明です。
	/// </summary>
	public class Form1 : System.Windows.Forms.Form
	{
		private System.Windows.Forms.Button IDC_BUTTON_MODE1_X_RUN;
		private System.Windows.Forms.Button IDC_BUTTON_MODE1_Y_RUN;
		private System.Windows.Forms.Button IDC_BUTTON_MODE1_Z_RUN;
		private System.Windows.Forms.Button IDC_BUTTON_MODE1_U_RUN;
		private System.Windows.Forms.Button IDC_BUTTON_MODE2_U_RUN;
		private System.Windows.Forms.Button IDC_BUTTON_MODE2_Z_RUN;
		private System.Windows.Forms.Button IDC_BUTTON_MODE2_Y_RUN;
		private System.Windows.Forms.Button IDC_BUTTON_MODE2_X_RUN;
		private System.Windows.Forms.Button IDC_BUTTON_Y_STOP;
		private System.Windows.Forms.Button IDC_BUTTON_X_STOP;
		private System.Windows.Forms.Button IDC_BUTTON_U_STOP;
		private System.Windows.Forms.Button IDC_BUTTON_Z_STOP;
		private System.Windows.Forms.Label label1;
		private System.Windows.Forms.Label label2;
		private System.Windows.Forms.Label label3;
		private System.Windows.Forms.Label label4;
		private System.Windows.Forms.Label label5;
		private System.Windows.Forms.Label label14;
		private System.Windows.Forms.Label label13;
		private System.Windows.Forms.Label IDC_STATIC_X_RR2;
		private System.Windows.Forms.Label IDC_STATIC_X_RR1;
		private System.Windows.Forms.Label label23;
		private System.Windows.Forms.Label label22;
		private System.Windows.Forms.Label label21;
		private System.Windows.Forms.Label label6;
		private System.Windows.Forms.Label label7;
		private System.Windows.Forms.Label IDC_STATIC_X_LP;
		private System.Windows.Forms.Label label12;
		private System.Windows.Forms.Label label15;
		private System.Windows.Forms.Label label20;
		private System.Windows.Forms.Label label24;
		private System.Windows.Forms.Label label29;
		private System.Windows.Forms.Label label30;
		private System.Windows.Forms.Label IDC_STATIC_RR5;
		private System.Windows.Forms.Label IDC_STATIC_RR4;
		private System.Windows.Forms.Label IDC_STATIC_RR0;
		private System.Windows.Forms.Button IDC_BUTTON_CLEAR;
		private System.Windows.Forms.Label IDC_STATIC_Y_LP;
		private System.Windows.Forms.Label IDC_STATIC_Y_RR2;
		private System.Windows.Forms.Label IDC_STATIC_Y_RR1;
		private System.Windows.Forms.Label IDC_STATIC_Z_LP;
		private System.Windows.Forms.Label IDC_STATIC_Z_RR2;
		private System.Windows.Forms.Label IDC_STATIC_U_LP;
		private System.Windows.Forms.Label IDC_STATIC_U_RR2;
		private System.Windows.Forms.Label IDC_STATIC_U_RR1;
		private System.Windows.Forms.Label label8;
		private System.Windows.Forms.Label label9;
		private System.Windows.Forms.Label label10;
		private System.Windows.Forms.Label label11;
		private System.Windows.Forms.Label label16;
		private System.Windows.Forms.Timer timer1;
		/// <summary>
		/// 必要なデザイナ変数です。
		/// </summary>
		private System.ComponentModel.IContainer components;

		/// <summary>
		/// Every wrapper call and the close in Dispose use this board number, so changing it
		/// retargets the whole form.
		/// </summary>
		static private int gBoardNo = 0;
		/// <summary>
		/// Stays at this start value until MC_SetBoardInfo copies the IC type from a matching table
		/// row; RunHomeSearchOfMode1 branches on it.
		/// </summary>
		static private int gIcName = 0xffff;
		static private int gIcCnt = 0;
		/// <summary>
		/// Nothing in this class assigns it, so run, stop and clear commands go to IC index 0, and
		/// the title suffix picks "IC-A".
		/// </summary>
		static private int gIcNo = 0;
		private static string gBoardName;
		private static ushort gDeviceID;
		/// <summary>
		/// Tells Dispose whether to stop the timer and close the board; it is false after a failed
		/// open, so Dispose skips the close that MC_Open has already done.
		/// </summary>
		private static bool gBdOpenFlg;
		// 各レジスタの前回表示値
		private static int Tmp_Rr0 = 0;
		/// <summary>
		/// Because every cache starts at 0, a register or counter that reads 0 on the first tick is
		/// not redrawn, and its label keeps the designer text ("0" or sixteen empty circles), which
		/// already shows zero.
		/// </summary>
		private static int Tmp_Rr4 = 0;
		private static int Tmp_Rr5 = 0;
		private static int Tmp_xRr1 = 0;
		private static int Tmp_yRr1 = 0;
		private static int Tmp_zRr1 = 0;
		private static int Tmp_uRr1 = 0;
		private static int Tmp_xRr2 = 0;
		private static int Tmp_yRr2 = 0;
		private static int Tmp_zRr2 = 0;
		private static int Tmp_uRr2 = 0;
		private static int Tmp_xLp  = 0;
		private static int Tmp_yLp = 0;
		private static int Tmp_zLp = 0;
		private static int Tmp_uLp  = 0;
		private static int Tmp_xSpd  = 0;
		private static int Tmp_ySpd = 0;
		private static int Tmp_zSpd = 0;
		private static int Tmp_uSpd  = 0;


		/// <summary>
		/// MC_SetBoardInfo loops up to this count over gBdInfo, so it must not exceed the array
		/// length.
		/// </summary>
		const ushort SUPPORT_BD_CNT = 3;
		/// <summary>
		/// Each row maps a device ID to the board name shown in the title, the IC type used by
		/// mode-1 homing, and the IC count that bounds the reset loop in MC_Open.
		/// </summary>
		private _BD_INFO[] gBdInfo = 
			{new _BD_INFO(41122, "MC8043P", (int)eIC_NAME.MC8100LA, 1), 
			 new _BD_INFO(41085, "MC8080P", (int)eIC_NAME.MC8100, 2), 
			 new _BD_INFO(41168, "MC8082P", (int)eIC_NAME.MC8100, 2)};
		private System.Windows.Forms.GroupBox IDC_STATIC_MODE1;
		private System.Windows.Forms.GroupBox IDC_STATIC_MODE2;
		private System.Windows.Forms.Label IDC_STC_SPD_X;
		private System.Windows.Forms.Label IDC_STC_SPD_Y;
		private System.Windows.Forms.Label IDC_STC_SPD_Z;
		private System.Windows.Forms.Label IDC_STC_SPD_U;
		private System.Windows.Forms.Label IDC_STATIC_Z_RR1;

		struct _BD_INFO{
			public int DeviceID;
			public string BoardName;
			public int IcName;		//0:MCX304　1:MCX314As
			public int IcCnt;

			public _BD_INFO(int DeviceID, string BoardName, int IcName, int IcCnt){
				this.DeviceID        = DeviceID;
				this.BoardName       = BoardName;
				this.IcName          = IcName;
				this.IcCnt			 = IcCnt;
			}
		}


		/// <summary>
		/// The board is opened inside the constructor, before the form is shown, so a failure can
		/// end the program before Application.Run starts.
		/// </summary>
		public Form1()
		{
			//
			// Windows フォーム デザイナ サポートに必要です。
			//
			InitializeComponent();

			//MCボードオープン
			if(MC_Open(gBoardNo, false)){
				gBdOpenFlg = true;
				timer1.Start();
				// For this device ID the whole mode-2 group box is disabled, which blocks its four
				// run buttons.
				if(gDeviceID == 41122 ){	//MCX304
					IDC_STATIC_MODE2.Enabled = false;
				}
				string[] IcNm = {"IC-A", "IC-B"};
				string msg = "";
				this.Text = this.Text + "　　[ ボード " + 
							gBoardNo.ToString() + " ] " +
						    gBoardName;
				// The IC suffix appears only on boards with two or more ICs; with gIcNo at 0 the
				// title ends in "[ ボード 0 ] " plus the board name plus " (IC-A)".
				if(gIcCnt >= 2){
					msg = " (" + IcNm[gIcNo] + ")";
				}
				this.Text = this.Text + msg;
			}else{
				gBdOpenFlg = false;
				// Closing an unshown form disposes it, and Main checks IsDisposed to skip
				// Application.Run.
				Close();
			}
		}

		/// <summary>
		/// 使用されているリソースに後処理を実行します。
		/// </summary>
		protected override void Dispose( bool disposing )
		{
			// The timer is disposed before the board is closed, so no later tick polls a closed
			// board.
			if(gBdOpenFlg){
				timer1.Dispose();

				//MCボードクローズ
				MC8000P.Nmc_Close(gBoardNo);
			}
			if ( disposing )
			{
				if( components != null )
					components.Dispose();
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
			this.IDC_STATIC_MODE1 = new System.Windows.Forms.GroupBox();
			this.IDC_BUTTON_MODE1_U_RUN = new System.Windows.Forms.Button();
			this.IDC_BUTTON_MODE1_Z_RUN = new System.Windows.Forms.Button();
			this.IDC_BUTTON_MODE1_Y_RUN = new System.Windows.Forms.Button();
			this.IDC_BUTTON_MODE1_X_RUN = new System.Windows.Forms.Button();
			this.IDC_STATIC_MODE2 = new System.Windows.Forms.GroupBox();
			this.IDC_BUTTON_MODE2_U_RUN = new System.Windows.Forms.Button();
			this.IDC_BUTTON_MODE2_Z_RUN = new System.Windows.Forms.Button();
			this.IDC_BUTTON_MODE2_Y_RUN = new System.Windows.Forms.Button();
			this.IDC_BUTTON_MODE2_X_RUN = new System.Windows.Forms.Button();
			this.IDC_BUTTON_U_STOP = new System.Windows.Forms.Button();
			this.IDC_BUTTON_Z_STOP = new System.Windows.Forms.Button();
			this.IDC_BUTTON_Y_STOP = new System.Windows.Forms.Button();
			this.IDC_BUTTON_X_STOP = new System.Windows.Forms.Button();
			this.label1 = new System.Windows.Forms.Label();
			this.label2 = new System.Windows.Forms.Label();
			this.label3 = new System.Windows.Forms.Label();
			this.label4 = new System.Windows.Forms.Label();
			this.label5 = new System.Windows.Forms.Label();
			this.IDC_STATIC_X_RR2 = new System.Windows.Forms.Label();
			this.IDC_STATIC_X_RR1 = new System.Windows.Forms.Label();
			this.label14 = new System.Windows.Forms.Label();
			this.label13 = new System.Windows.Forms.Label();
			this.IDC_STATIC_RR5 = new System.Windows.Forms.Label();
			this.IDC_STATIC_RR4 = new System.Windows.Forms.Label();
			this.IDC_STATIC_RR0 = new System.Windows.Forms.Label();
			this.label23 = new System.Windows.Forms.Label();
			this.label22 = new System.Windows.Forms.Label();
			this.label21 = new System.Windows.Forms.Label();
			this.IDC_BUTTON_CLEAR = new System.Windows.Forms.Button();
			this.label6 = new System.Windows.Forms.Label();
			this.label7 = new System.Windows.Forms.Label();
			this.IDC_STC_SPD_X = new System.Windows.Forms.Label();
			this.IDC_STATIC_X_LP = new System.Windows.Forms.Label();
			this.IDC_STC_SPD_Y = new System.Windows.Forms.Label();
			this.IDC_STATIC_Y_LP = new System.Windows.Forms.Label();
			this.IDC_STATIC_Y_RR2 = new System.Windows.Forms.Label();
			this.IDC_STATIC_Y_RR1 = new System.Windows.Forms.Label();
			this.label12 = new System.Windows.Forms.Label();
			this.label15 = new System.Windows.Forms.Label();
			this.IDC_STC_SPD_Z = new System.Windows.Forms.Label();
			this.IDC_STATIC_Z_LP = new System.Windows.Forms.Label();
			this.IDC_STATIC_Z_RR2 = new System.Windows.Forms.Label();
			this.IDC_STATIC_Z_RR1 = new System.Windows.Forms.Label();
			this.label20 = new System.Windows.Forms.Label();
			this.label24 = new System.Windows.Forms.Label();
			this.IDC_STC_SPD_U = new System.Windows.Forms.Label();
			this.IDC_STATIC_U_LP = new System.Windows.Forms.Label();
			this.IDC_STATIC_U_RR2 = new System.Windows.Forms.Label();
			this.IDC_STATIC_U_RR1 = new System.Windows.Forms.Label();
			this.label29 = new System.Windows.Forms.Label();
			this.label30 = new System.Windows.Forms.Label();
			this.label8 = new System.Windows.Forms.Label();
			this.label9 = new System.Windows.Forms.Label();
			this.label10 = new System.Windows.Forms.Label();
			this.label11 = new System.Windows.Forms.Label();
			this.label16 = new System.Windows.Forms.Label();
			this.timer1 = new System.Windows.Forms.Timer(this.components);
			this.IDC_STATIC_MODE1.SuspendLayout();
			this.IDC_STATIC_MODE2.SuspendLayout();
			this.SuspendLayout();
			// 
			// IDC_STATIC_MODE1
			// 
			this.IDC_STATIC_MODE1.Controls.Add(this.IDC_BUTTON_MODE1_U_RUN);
			this.IDC_STATIC_MODE1.Controls.Add(this.IDC_BUTTON_MODE1_Z_RUN);
			this.IDC_STATIC_MODE1.Controls.Add(this.IDC_BUTTON_MODE1_Y_RUN);
			this.IDC_STATIC_MODE1.Controls.Add(this.IDC_BUTTON_MODE1_X_RUN);
			this.IDC_STATIC_MODE1.Location = new System.Drawing.Point(56, 40);
			this.IDC_STATIC_MODE1.Name = "IDC_STATIC_MODE1";
			this.IDC_STATIC_MODE1.Size = new System.Drawing.Size(64, 216);
			this.IDC_STATIC_MODE1.TabIndex = 0;
			this.IDC_STATIC_MODE1.TabStop = false;
			this.IDC_STATIC_MODE1.Text = "モード１";
			// 
			// IDC_BUTTON_MODE1_U_RUN
			// 
			this.IDC_BUTTON_MODE1_U_RUN.Location = new System.Drawing.Point(12, 164);
			this.IDC_BUTTON_MODE1_U_RUN.Name = "IDC_BUTTON_MODE1_U_RUN";
			this.IDC_BUTTON_MODE1_U_RUN.Size = new System.Drawing.Size(40, 32);
			this.IDC_BUTTON_MODE1_U_RUN.TabIndex = 4;
			this.IDC_BUTTON_MODE1_U_RUN.TabStop = false;
			this.IDC_BUTTON_MODE1_U_RUN.Text = "実行";
			this.IDC_BUTTON_MODE1_U_RUN.Click += new System.EventHandler(this.IDC_BUTTON_MODE1_U_RUN_Click);
			// 
			// IDC_BUTTON_MODE1_Z_RUN
			// 
			this.IDC_BUTTON_MODE1_Z_RUN.Location = new System.Drawing.Point(12, 120);
			this.IDC_BUTTON_MODE1_Z_RUN.Name = "IDC_BUTTON_MODE1_Z_RUN";
			this.IDC_BUTTON_MODE1_Z_RUN.Size = new System.Drawing.Size(40, 32);
			this.IDC_BUTTON_MODE1_Z_RUN.TabIndex = 3;
			this.IDC_BUTTON_MODE1_Z_RUN.TabStop = false;
			this.IDC_BUTTON_MODE1_Z_RUN.Text = "実行";
			this.IDC_BUTTON_MODE1_Z_RUN.Click += new System.EventHandler(this.IDC_BUTTON_MODE1_Z_RUN_Click);
			// 
			// IDC_BUTTON_MODE1_Y_RUN
			// 
			this.IDC_BUTTON_MODE1_Y_RUN.Location = new System.Drawing.Point(12, 76);
			this.IDC_BUTTON_MODE1_Y_RUN.Name = "IDC_BUTTON_MODE1_Y_RUN";
			this.IDC_BUTTON_MODE1_Y_RUN.Size = new System.Drawing.Size(40, 32);
			this.IDC_BUTTON_MODE1_Y_RUN.TabIndex = 2;
			this.IDC_BUTTON_MODE1_Y_RUN.TabStop = false;
			this.IDC_BUTTON_MODE1_Y_RUN.Text = "実行";
			this.IDC_BUTTON_MODE1_Y_RUN.Click += new System.EventHandler(this.IDC_BUTTON_MODE1_Y_RUN_Click);
			// 
			// IDC_BUTTON_MODE1_X_RUN
			// 
			this.IDC_BUTTON_MODE1_X_RUN.Location = new System.Drawing.Point(12, 32);
			this.IDC_BUTTON_MODE1_X_RUN.Name = "IDC_BUTTON_MODE1_X_RUN";
			this.IDC_BUTTON_MODE1_X_RUN.Size = new System.Drawing.Size(40, 32);
			this.IDC_BUTTON_MODE1_X_RUN.TabIndex = 1;
			this.IDC_BUTTON_MODE1_X_RUN.TabStop = false;
			this.IDC_BUTTON_MODE1_X_RUN.Text = "実行";
			this.IDC_BUTTON_MODE1_X_RUN.Click += new System.EventHandler(this.IDC_BUTTON_MODE1_X_RUN_Click);
			// 
			// IDC_STATIC_MODE2
			// 
			this.IDC_STATIC_MODE2.Controls.Add(this.IDC_BUTTON_MODE2_U_RUN);
			this.IDC_STATIC_MODE2.Controls.Add(this.IDC_BUTTON_MODE2_Z_RUN);
			this.IDC_STATIC_MODE2.Controls.Add(this.IDC_BUTTON_MODE2_Y_RUN);
			this.IDC_STATIC_MODE2.Controls.Add(this.IDC_BUTTON_MODE2_X_RUN);
			this.IDC_STATIC_MODE2.Location = new System.Drawing.Point(124, 40);
			this.IDC_STATIC_MODE2.Name = "IDC_STATIC_MODE2";
			this.IDC_STATIC_MODE2.Size = new System.Drawing.Size(64, 216);
			this.IDC_STATIC_MODE2.TabIndex = 5;
			this.IDC_STATIC_MODE2.TabStop = false;
			this.IDC_STATIC_MODE2.Text = "モード2";
			// 
			// IDC_BUTTON_MODE2_U_RUN
			// 
			this.IDC_BUTTON_MODE2_U_RUN.Location = new System.Drawing.Point(12, 164);
			this.IDC_BUTTON_MODE2_U_RUN.Name = "IDC_BUTTON_MODE2_U_RUN";
			this.IDC_BUTTON_MODE2_U_RUN.Size = new System.Drawing.Size(40, 32);
			this.IDC_BUTTON_MODE2_U_RUN.TabIndex = 4;
			this.IDC_BUTTON_MODE2_U_RUN.TabStop = false;
			this.IDC_BUTTON_MODE2_U_RUN.Text = "実行";
			this.IDC_BUTTON_MODE2_U_RUN.Click += new System.EventHandler(this.IDC_BUTTON_MODE2_U_RUN_Click);
			// 
			// IDC_BUTTON_MODE2_Z_RUN
			// 
			this.IDC_BUTTON_MODE2_Z_RUN.Location = new System.Drawing.Point(12, 120);
			this.IDC_BUTTON_MODE2_Z_RUN.Name = "IDC_BUTTON_MODE2_Z_RUN";
			this.IDC_BUTTON_MODE2_Z_RUN.Size = new System.Drawing.Size(40, 32);
			this.IDC_BUTTON_MODE2_Z_RUN.TabIndex = 3;
			this.IDC_BUTTON_MODE2_Z_RUN.TabStop = false;
			this.IDC_BUTTON_MODE2_Z_RUN.Text = "実行";
			this.IDC_BUTTON_MODE2_Z_RUN.Click += new System.EventHandler(this.IDC_BUTTON_MODE2_Z_RUN_Click);
			// 
			// IDC_BUTTON_MODE2_Y_RUN
			// 
			this.IDC_BUTTON_MODE2_Y_RUN.Location = new System.Drawing.Point(12, 76);
			this.IDC_BUTTON_MODE2_Y_RUN.Name = "IDC_BUTTON_MODE2_Y_RUN";
			this.IDC_BUTTON_MODE2_Y_RUN.Size = new System.Drawing.Size(40, 32);
			this.IDC_BUTTON_MODE2_Y_RUN.TabIndex = 2;
			this.IDC_BUTTON_MODE2_Y_RUN.TabStop = false;
			this.IDC_BUTTON_MODE2_Y_RUN.Text = "実行";
			this.IDC_BUTTON_MODE2_Y_RUN.Click += new System.EventHandler(this.IDC_BUTTON_MODE2_Y_RUN_Click);
			// 
			// IDC_BUTTON_MODE2_X_RUN
			// 
			this.IDC_BUTTON_MODE2_X_RUN.Location = new System.Drawing.Point(12, 32);
			this.IDC_BUTTON_MODE2_X_RUN.Name = "IDC_BUTTON_MODE2_X_RUN";
			this.IDC_BUTTON_MODE2_X_RUN.Size = new System.Drawing.Size(40, 32);
			this.IDC_BUTTON_MODE2_X_RUN.TabIndex = 1;
			this.IDC_BUTTON_MODE2_X_RUN.TabStop = false;
			this.IDC_BUTTON_MODE2_X_RUN.Text = "実行";
			this.IDC_BUTTON_MODE2_X_RUN.Click += new System.EventHandler(this.IDC_BUTTON_MODE2_X_RUN_Click);
			// 
			// IDC_BUTTON_U_STOP
			// 
			this.IDC_BUTTON_U_STOP.Location = new System.Drawing.Point(200, 204);
			this.IDC_BUTTON_U_STOP.Name = "IDC_BUTTON_U_STOP";
			this.IDC_BUTTON_U_STOP.Size = new System.Drawing.Size(40, 32);
			this.IDC_BUTTON_U_STOP.TabIndex = 9;
			this.IDC_BUTTON_U_STOP.TabStop = false;
			this.IDC_BUTTON_U_STOP.Text = "停止";
			this.IDC_BUTTON_U_STOP.Click += new System.EventHandler(this.IDC_BUTTON_U_STOP_Click);
			// 
			// IDC_BUTTON_Z_STOP
			// 
			this.IDC_BUTTON_Z_STOP.Location = new System.Drawing.Point(200, 160);
			this.IDC_BUTTON_Z_STOP.Name = "IDC_BUTTON_Z_STOP";
			this.IDC_BUTTON_Z_STOP.Size = new System.Drawing.Size(40, 32);
			this.IDC_BUTTON_Z_STOP.TabIndex = 8;
			this.IDC_BUTTON_Z_STOP.TabStop = false;
			this.IDC_BUTTON_Z_STOP.Text = "停止";
			this.IDC_BUTTON_Z_STOP.Click += new System.EventHandler(this.IDC_BUTTON_Z_STOP_Click);
			// 
			// IDC_BUTTON_Y_STOP
			// 
			this.IDC_BUTTON_Y_STOP.Location = new System.Drawing.Point(200, 116);
			this.IDC_BUTTON_Y_STOP.Name = "IDC_BUTTON_Y_STOP";
			this.IDC_BUTTON_Y_STOP.Size = new System.Drawing.Size(40, 32);
			this.IDC_BUTTON_Y_STOP.TabIndex = 7;
			this.IDC_BUTTON_Y_STOP.TabStop = false;
			this.IDC_BUTTON_Y_STOP.Text = "停止";
			this.IDC_BUTTON_Y_STOP.Click += new System.EventHandler(this.IDC_BUTTON_Y_STOP_Click);
			// 
			// IDC_BUTTON_X_STOP
			// 
			this.IDC_BUTTON_X_STOP.Location = new System.Drawing.Point(200, 72);
			this.IDC_BUTTON_X_STOP.Name = "IDC_BUTTON_X_STOP";
			this.IDC_BUTTON_X_STOP.Size = new System.Drawing.Size(40, 32);
			this.IDC_BUTTON_X_STOP.TabIndex = 6;
			this.IDC_BUTTON_X_STOP.TabStop = false;
			this.IDC_BUTTON_X_STOP.Text = "停止";
			this.IDC_BUTTON_X_STOP.Click += new System.EventHandler(this.IDC_BUTTON_X_STOP_Click);
			// 
			// label1
			// 
			this.label1.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.label1.Location = new System.Drawing.Point(60, 8);
			this.label1.Name = "label1";
			this.label1.Size = new System.Drawing.Size(128, 23);
			this.label1.TabIndex = 10;
			this.label1.Text = "自動原点出し";
			this.label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// label2
			// 
			this.label2.Font = new System.Drawing.Font("MS UI Gothic", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.label2.Location = new System.Drawing.Point(28, 76);
			this.label2.Name = "label2";
			this.label2.Size = new System.Drawing.Size(24, 24);
			this.label2.TabIndex = 11;
			this.label2.Text = "Ｘ";
			this.label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// label3
			// 
			this.label3.Font = new System.Drawing.Font("MS UI Gothic", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.label3.Location = new System.Drawing.Point(28, 120);
			this.label3.Name = "label3";
			this.label3.Size = new System.Drawing.Size(24, 24);
			this.label3.TabIndex = 12;
			this.label3.Text = "Ｙ";
			this.label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// label4
			// 
			this.label4.Font = new System.Drawing.Font("MS UI Gothic", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.label4.Location = new System.Drawing.Point(28, 164);
			this.label4.Name = "label4";
			this.label4.Size = new System.Drawing.Size(24, 24);
			this.label4.TabIndex = 13;
			this.label4.Text = "Ｚ";
			this.label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// label5
			// 
			this.label5.Font = new System.Drawing.Font("MS UI Gothic", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.label5.Location = new System.Drawing.Point(28, 208);
			this.label5.Name = "label5";
			this.label5.Size = new System.Drawing.Size(24, 24);
			this.label5.TabIndex = 14;
			this.label5.Text = "Ｕ";
			this.label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// IDC_STATIC_X_RR2
			// 
			this.IDC_STATIC_X_RR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STATIC_X_RR2.Location = new System.Drawing.Point(292, 88);
			this.IDC_STATIC_X_RR2.Name = "IDC_STATIC_X_RR2";
			this.IDC_STATIC_X_RR2.Size = new System.Drawing.Size(216, 16);
			this.IDC_STATIC_X_RR2.TabIndex = 54;
			this.IDC_STATIC_X_RR2.Text = "○○○○○○○○　○○○○○○○○";
			this.IDC_STATIC_X_RR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// IDC_STATIC_X_RR1
			// 
			this.IDC_STATIC_X_RR1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STATIC_X_RR1.Location = new System.Drawing.Point(292, 72);
			this.IDC_STATIC_X_RR1.Name = "IDC_STATIC_X_RR1";
			this.IDC_STATIC_X_RR1.Size = new System.Drawing.Size(216, 16);
			this.IDC_STATIC_X_RR1.TabIndex = 53;
			this.IDC_STATIC_X_RR1.Text = "○○○○○○○○　○○○○○○○○";
			this.IDC_STATIC_X_RR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// label14
			// 
			this.label14.Location = new System.Drawing.Point(260, 88);
			this.label14.Name = "label14";
			this.label14.Size = new System.Drawing.Size(32, 16);
			this.label14.TabIndex = 52;
			this.label14.Text = "RR2";
			// 
			// label13
			// 
			this.label13.Location = new System.Drawing.Point(260, 72);
			this.label13.Name = "label13";
			this.label13.Size = new System.Drawing.Size(32, 24);
			this.label13.TabIndex = 51;
			this.label13.Text = "RR1";
			// 
			// IDC_STATIC_RR5
			// 
			this.IDC_STATIC_RR5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STATIC_RR5.Location = new System.Drawing.Point(292, 304);
			this.IDC_STATIC_RR5.Name = "IDC_STATIC_RR5";
			this.IDC_STATIC_RR5.Size = new System.Drawing.Size(216, 16);
			this.IDC_STATIC_RR5.TabIndex = 68;
			this.IDC_STATIC_RR5.Text = "○○○○○○○○　○○○○○○○○";
			this.IDC_STATIC_RR5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// IDC_STATIC_RR4
			// 
			this.IDC_STATIC_RR4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STATIC_RR4.Location = new System.Drawing.Point(292, 280);
			this.IDC_STATIC_RR4.Name = "IDC_STATIC_RR4";
			this.IDC_STATIC_RR4.Size = new System.Drawing.Size(216, 16);
			this.IDC_STATIC_RR4.TabIndex = 67;
			this.IDC_STATIC_RR4.Text = "○○○○○○○○　○○○○○○○○";
			this.IDC_STATIC_RR4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// IDC_STATIC_RR0
			// 
			this.IDC_STATIC_RR0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STATIC_RR0.Location = new System.Drawing.Point(292, 256);
			this.IDC_STATIC_RR0.Name = "IDC_STATIC_RR0";
			this.IDC_STATIC_RR0.Size = new System.Drawing.Size(216, 16);
			this.IDC_STATIC_RR0.TabIndex = 66;
			this.IDC_STATIC_RR0.Text = "○○○○○○○○　○○○○○○○○";
			this.IDC_STATIC_RR0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// label23
			// 
			this.label23.Location = new System.Drawing.Point(260, 304);
			this.label23.Name = "label23";
			this.label23.Size = new System.Drawing.Size(28, 16);
			this.label23.TabIndex = 65;
			this.label23.Text = "RR5";
			// 
			// label22
			// 
			this.label22.Location = new System.Drawing.Point(260, 280);
			this.label22.Name = "label22";
			this.label22.Size = new System.Drawing.Size(28, 16);
			this.label22.TabIndex = 64;
			this.label22.Text = "RR4";
			// 
			// label21
			// 
			this.label21.Location = new System.Drawing.Point(260, 256);
			this.label21.Name = "label21";
			this.label21.Size = new System.Drawing.Size(40, 16);
			this.label21.TabIndex = 63;
			this.label21.Text = "RR0";
			// 
			// IDC_BUTTON_CLEAR
			// 
			this.IDC_BUTTON_CLEAR.Location = new System.Drawing.Point(548, 256);
			this.IDC_BUTTON_CLEAR.Name = "IDC_BUTTON_CLEAR";
			this.IDC_BUTTON_CLEAR.Size = new System.Drawing.Size(128, 24);
			this.IDC_BUTTON_CLEAR.TabIndex = 79;
			this.IDC_BUTTON_CLEAR.TabStop = false;
			this.IDC_BUTTON_CLEAR.Text = "論理位置カウンタクリア";
			this.IDC_BUTTON_CLEAR.Click += new System.EventHandler(this.IDC_BUTTON_CLEAR_Click);
			// 
			// label6
			// 
			this.label6.Location = new System.Drawing.Point(616, 40);
			this.label6.Name = "label6";
			this.label6.Size = new System.Drawing.Size(80, 24);
			this.label6.TabIndex = 78;
			this.label6.Text = "ﾄﾞﾗｲﾌﾞ速度";
			this.label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// label7
			// 
			this.label7.Location = new System.Drawing.Point(520, 40);
			this.label7.Name = "label7";
			this.label7.Size = new System.Drawing.Size(88, 24);
			this.label7.TabIndex = 77;
			this.label7.Text = "論理位置ｶｳﾝﾀ";
			this.label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// IDC_STC_SPD_X
			// 
			this.IDC_STC_SPD_X.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STC_SPD_X.Location = new System.Drawing.Point(616, 72);
			this.IDC_STC_SPD_X.Name = "IDC_STC_SPD_X";
			this.IDC_STC_SPD_X.Size = new System.Drawing.Size(80, 16);
			this.IDC_STC_SPD_X.TabIndex = 70;
			this.IDC_STC_SPD_X.Text = "0";
			this.IDC_STC_SPD_X.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			// 
			// IDC_STATIC_X_LP
			// 
			this.IDC_STATIC_X_LP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STATIC_X_LP.Location = new System.Drawing.Point(524, 72);
			this.IDC_STATIC_X_LP.Name = "IDC_STATIC_X_LP";
			this.IDC_STATIC_X_LP.Size = new System.Drawing.Size(80, 16);
			this.IDC_STATIC_X_LP.TabIndex = 69;
			this.IDC_STATIC_X_LP.Text = "0";
			this.IDC_STATIC_X_LP.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			// 
			// IDC_STC_SPD_Y
			// 
			this.IDC_STC_SPD_Y.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STC_SPD_Y.Location = new System.Drawing.Point(616, 116);
			this.IDC_STC_SPD_Y.Name = "IDC_STC_SPD_Y";
			this.IDC_STC_SPD_Y.Size = new System.Drawing.Size(80, 16);
			this.IDC_STC_SPD_Y.TabIndex = 85;
			this.IDC_STC_SPD_Y.Text = "0";
			this.IDC_STC_SPD_Y.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			// 
			// IDC_STATIC_Y_LP
			// 
			this.IDC_STATIC_Y_LP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STATIC_Y_LP.Location = new System.Drawing.Point(524, 116);
			this.IDC_STATIC_Y_LP.Name = "IDC_STATIC_Y_LP";
			this.IDC_STATIC_Y_LP.Size = new System.Drawing.Size(80, 16);
			this.IDC_STATIC_Y_LP.TabIndex = 84;
			this.IDC_STATIC_Y_LP.Text = "0";
			this.IDC_STATIC_Y_LP.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			// 
			// IDC_STATIC_Y_RR2
			// 
			this.IDC_STATIC_Y_RR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STATIC_Y_RR2.Location = new System.Drawing.Point(292, 132);
			this.IDC_STATIC_Y_RR2.Name = "IDC_STATIC_Y_RR2";
			this.IDC_STATIC_Y_RR2.Size = new System.Drawing.Size(216, 16);
			this.IDC_STATIC_Y_RR2.TabIndex = 83;
			this.IDC_STATIC_Y_RR2.Text = "○○○○○○○○　○○○○○○○○";
			this.IDC_STATIC_Y_RR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// IDC_STATIC_Y_RR1
			// 
			this.IDC_STATIC_Y_RR1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STATIC_Y_RR1.Location = new System.Drawing.Point(292, 116);
			this.IDC_STATIC_Y_RR1.Name = "IDC_STATIC_Y_RR1";
			this.IDC_STATIC_Y_RR1.Size = new System.Drawing.Size(216, 16);
			this.IDC_STATIC_Y_RR1.TabIndex = 82;
			this.IDC_STATIC_Y_RR1.Text = "○○○○○○○○　○○○○○○○○";
			this.IDC_STATIC_Y_RR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// label12
			// 
			this.label12.Location = new System.Drawing.Point(260, 132);
			this.label12.Name = "label12";
			this.label12.Size = new System.Drawing.Size(32, 16);
			this.label12.TabIndex = 81;
			this.label12.Text = "RR2";
			// 
			// label15
			// 
			this.label15.Location = new System.Drawing.Point(260, 116);
			this.label15.Name = "label15";
			this.label15.Size = new System.Drawing.Size(32, 24);
			this.label15.TabIndex = 80;
			this.label15.Text = "RR1";
			// 
			// IDC_STC_SPD_Z
			// 
			this.IDC_STC_SPD_Z.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STC_SPD_Z.Location = new System.Drawing.Point(616, 160);
			this.IDC_STC_SPD_Z.Name = "IDC_STC_SPD_Z";
			this.IDC_STC_SPD_Z.Size = new System.Drawing.Size(80, 16);
			this.IDC_STC_SPD_Z.TabIndex = 91;
			this.IDC_STC_SPD_Z.Text = "0";
			this.IDC_STC_SPD_Z.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			// 
			// IDC_STATIC_Z_LP
			// 
			this.IDC_STATIC_Z_LP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STATIC_Z_LP.Location = new System.Drawing.Point(524, 160);
			this.IDC_STATIC_Z_LP.Name = "IDC_STATIC_Z_LP";
			this.IDC_STATIC_Z_LP.Size = new System.Drawing.Size(80, 16);
			this.IDC_STATIC_Z_LP.TabIndex = 90;
			this.IDC_STATIC_Z_LP.Text = "0";
			this.IDC_STATIC_Z_LP.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			// 
			// IDC_STATIC_Z_RR2
			// 
			this.IDC_STATIC_Z_RR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STATIC_Z_RR2.Location = new System.Drawing.Point(292, 176);
			this.IDC_STATIC_Z_RR2.Name = "IDC_STATIC_Z_RR2";
			this.IDC_STATIC_Z_RR2.Size = new System.Drawing.Size(216, 16);
			this.IDC_STATIC_Z_RR2.TabIndex = 89;
			this.IDC_STATIC_Z_RR2.Text = "○○○○○○○○　○○○○○○○○";
			this.IDC_STATIC_Z_RR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// IDC_STATIC_Z_RR1
			// 
			this.IDC_STATIC_Z_RR1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STATIC_Z_RR1.Location = new System.Drawing.Point(292, 160);
			this.IDC_STATIC_Z_RR1.Name = "IDC_STATIC_Z_RR1";
			this.IDC_STATIC_Z_RR1.Size = new System.Drawing.Size(216, 16);
			this.IDC_STATIC_Z_RR1.TabIndex = 88;
			this.IDC_STATIC_Z_RR1.Text = "○○○○○○○○　○○○○○○○○";
			this.IDC_STATIC_Z_RR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// label20
			// 
			this.label20.Location = new System.Drawing.Point(260, 176);
			this.label20.Name = "label20";
			this.label20.Size = new System.Drawing.Size(32, 16);
			this.label20.TabIndex = 87;
			this.label20.Text = "RR2";
			// 
			// label24
			// 
			this.label24.Location = new System.Drawing.Point(260, 160);
			this.label24.Name = "label24";
			this.label24.Size = new System.Drawing.Size(32, 24);
			this.label24.TabIndex = 86;
			this.label24.Text = "RR1";
			// 
			// IDC_STC_SPD_U
			// 
			this.IDC_STC_SPD_U.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STC_SPD_U.Location = new System.Drawing.Point(616, 204);
			this.IDC_STC_SPD_U.Name = "IDC_STC_SPD_U";
			this.IDC_STC_SPD_U.Size = new System.Drawing.Size(80, 16);
			this.IDC_STC_SPD_U.TabIndex = 97;
			this.IDC_STC_SPD_U.Text = "0";
			this.IDC_STC_SPD_U.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			// 
			// IDC_STATIC_U_LP
			// 
			this.IDC_STATIC_U_LP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STATIC_U_LP.Location = new System.Drawing.Point(524, 204);
			this.IDC_STATIC_U_LP.Name = "IDC_STATIC_U_LP";
			this.IDC_STATIC_U_LP.Size = new System.Drawing.Size(80, 16);
			this.IDC_STATIC_U_LP.TabIndex = 96;
			this.IDC_STATIC_U_LP.Text = "0";
			this.IDC_STATIC_U_LP.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			// 
			// IDC_STATIC_U_RR2
			// 
			this.IDC_STATIC_U_RR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STATIC_U_RR2.Location = new System.Drawing.Point(292, 220);
			this.IDC_STATIC_U_RR2.Name = "IDC_STATIC_U_RR2";
			this.IDC_STATIC_U_RR2.Size = new System.Drawing.Size(216, 16);
			this.IDC_STATIC_U_RR2.TabIndex = 95;
			this.IDC_STATIC_U_RR2.Text = "○○○○○○○○　○○○○○○○○";
			this.IDC_STATIC_U_RR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// IDC_STATIC_U_RR1
			// 
			this.IDC_STATIC_U_RR1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.IDC_STATIC_U_RR1.Location = new System.Drawing.Point(292, 204);
			this.IDC_STATIC_U_RR1.Name = "IDC_STATIC_U_RR1";
			this.IDC_STATIC_U_RR1.Size = new System.Drawing.Size(216, 16);
			this.IDC_STATIC_U_RR1.TabIndex = 94;
			this.IDC_STATIC_U_RR1.Text = "○○○○○○○○　○○○○○○○○";
			this.IDC_STATIC_U_RR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// label29
			// 
			this.label29.Location = new System.Drawing.Point(260, 220);
			this.label29.Name = "label29";
			this.label29.Size = new System.Drawing.Size(32, 16);
			this.label29.TabIndex = 93;
			this.label29.Text = "RR2";
			// 
			// label30
			// 
			this.label30.Location = new System.Drawing.Point(260, 204);
			this.label30.Name = "label30";
			this.label30.Size = new System.Drawing.Size(32, 24);
			this.label30.TabIndex = 92;
			this.label30.Text = "RR1";
			// 
			// label8
			// 
			this.label8.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.label8.Location = new System.Drawing.Point(32, 332);
			this.label8.Name = "label8";
			this.label8.Size = new System.Drawing.Size(496, 23);
			this.label8.TabIndex = 98;
			this.label8.Text = "本プログラムで使用するモード１と２は、使用ＩＣの取扱説明書の下記項目に対応しています。";
			// 
			// label9
			// 
			this.label9.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.label9.Location = new System.Drawing.Point(32, 360);
			this.label9.Name = "label9";
			this.label9.Size = new System.Drawing.Size(376, 16);
			this.label9.TabIndex = 99;
			this.label9.Text = "(1) MCX304  取扱説明書「2.4.7 自動原点出しの実例」(モード１と２)";
			// 
			// label10
			// 
			this.label10.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.label10.Location = new System.Drawing.Point(32, 376);
			this.label10.Name = "label10";
			this.label10.Size = new System.Drawing.Size(380, 16);
			this.label10.TabIndex = 100;
			this.label10.Text = "(2) MCX314As  取扱説明書「2.5.7 自動原点出しの実例」(モード１)";
			// 
			// label11
			// 
			this.label11.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.label11.Location = new System.Drawing.Point(52, 396);
			this.label11.Name = "label11";
			this.label11.Size = new System.Drawing.Size(308, 16);
			this.label11.TabIndex = 101;
			this.label11.Text = "モード１：　原点近傍、原点、Ｚ相信号による原点出し例\r\n";
			// 
			// label16
			// 
			this.label16.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			this.label16.Location = new System.Drawing.Point(52, 412);
			this.label16.Name = "label16";
			this.label16.Size = new System.Drawing.Size(308, 16);
			this.label16.TabIndex = 102;
			this.label16.Text = "モード２：　原点信号のみの原点出し例";
			// 
			// timer1
			// 
			this.timer1.Interval = 10;
			this.timer1.Tick += new System.EventHandler(this.timer1_Tick);
			// 
			// Form1
			// 
			this.AutoScaleBaseSize = new System.Drawing.Size(5, 12);
			this.ClientSize = new System.Drawing.Size(720, 446);
			this.Controls.Add(this.label16);
			this.Controls.Add(this.label11);
			this.Controls.Add(this.label10);
			this.Controls.Add(this.label9);
			this.Controls.Add(this.label8);
			this.Controls.Add(this.IDC_STC_SPD_U);
			this.Controls.Add(this.IDC_STATIC_U_LP);
			this.Controls.Add(this.IDC_STATIC_U_RR2);
			this.Controls.Add(this.IDC_STATIC_U_RR1);
			this.Controls.Add(this.label29);
			this.Controls.Add(this.label30);
			this.Controls.Add(this.IDC_STC_SPD_Z);
			this.Controls.Add(this.IDC_STATIC_Z_LP);
			this.Controls.Add(this.IDC_STATIC_Z_RR2);
			this.Controls.Add(this.IDC_STATIC_Z_RR1);
			this.Controls.Add(this.label20);
			this.Controls.Add(this.label24);
			this.Controls.Add(this.IDC_STC_SPD_Y);
			this.Controls.Add(this.IDC_STATIC_Y_LP);
			this.Controls.Add(this.IDC_STATIC_Y_RR2);
			this.Controls.Add(this.IDC_STATIC_Y_RR1);
			this.Controls.Add(this.label12);
			this.Controls.Add(this.label15);
			this.Controls.Add(this.IDC_BUTTON_CLEAR);
			this.Controls.Add(this.label6);
			this.Controls.Add(this.label7);
			this.Controls.Add(this.IDC_STC_SPD_X);
			this.Controls.Add(this.IDC_STATIC_X_LP);
			this.Controls.Add(this.IDC_STATIC_RR5);
			this.Controls.Add(this.IDC_STATIC_RR4);
			this.Controls.Add(this.IDC_STATIC_RR0);
			this.Controls.Add(this.label23);
			this.Controls.Add(this.label22);
			this.Controls.Add(this.label21);
			this.Controls.Add(this.IDC_STATIC_X_RR2);
			this.Controls.Add(this.IDC_STATIC_X_RR1);
			this.Controls.Add(this.label14);
			this.Controls.Add(this.label13);
			this.Controls.Add(this.label5);
			this.Controls.Add(this.label4);
			this.Controls.Add(this.label3);
			this.Controls.Add(this.label2);
			this.Controls.Add(this.label1);
			this.Controls.Add(this.IDC_BUTTON_U_STOP);
			this.Controls.Add(this.IDC_BUTTON_Z_STOP);
			this.Controls.Add(this.IDC_BUTTON_Y_STOP);
			this.Controls.Add(this.IDC_BUTTON_X_STOP);
			this.Controls.Add(this.IDC_STATIC_MODE1);
			this.Controls.Add(this.IDC_STATIC_MODE2);
			this.Name = "Form1";
			this.Text = "MCボード　サンプルG　自動原点出し";
			this.IDC_STATIC_MODE1.ResumeLayout(false);
			this.IDC_STATIC_MODE2.ResumeLayout(false);
			this.ResumeLayout(false);

		}
		#endregion

		/// <summary>
		/// アプリケーションのメイン エントリ ポイントです。
		/// </summary>
		[STAThread]
		static void Main() 
		{
			// Constructing the form opens the board; a disposed form here means the open failed.
			Form1 form = new Form1();
			if(!form.IsDisposed)
				Application.Run(form);
		}

		/// <summary>
		/// Runs three stages in order: open, read the device ID, and match it in the table. Any
		/// failure shows a message and returns false. Failures after the open close the board
		/// again, because the constructor then clears gBdOpenFlg and Dispose will not close it.
		/// </summary>
		private bool MC_Open(int No, bool IntrptFlg){
			//ボードオープン
			if(!MC8000P.Nmc_Open(No, IntrptFlg)){
				MessageBox.Show(this, "ボードをオープンできません！", "エラー");
				return false;
			}
			//デバイスID取得
			if(!MC8000P.Nmc_GetBoardInfo(No, ref gDeviceID)){
				MessageBox.Show(this, "ボード情報取得失敗！", "エラー");
				MC8000P.Nmc_Close(No);
				return false;
			}
			//ボード情報の設定
			if(!MC_SetBoardInfo(gDeviceID)){
				MessageBox.Show(this, "このデバイスＩＤのボード情報はありません。", "エラー");
				MC8000P.Nmc_Close(No);
				return false;
			}
			//レジスタ、ドライブ参数初期化
			for(int i = 0; i < gIcCnt; i++){
				MC8000P.Nmc_Reset(No, i);
				MC8000P.Nmc_WriteReg1(No, i, AXIS.ALL, 0x0000);
				MC8000P.Nmc_WriteReg2(No, i, AXIS.ALL, 0x2000);
				// The value written to register 3 depends on the device ID; the other writes are
				// the same for every board.
				if(gDeviceID == 41085 || gDeviceID == 41168){		//MCX314As
					MC8000P.Nmc_WriteReg3(No, i, AXIS.ALL, 0x4F00);
				}else{												//MCX304
					MC8000P.Nmc_WriteReg3(No, i, AXIS.ALL, 0x0000);
				}
				MC8000P.Nmc_WriteReg4(No, i, 0x0000);
				MC8000P.Nmc_WriteReg5(No, i, 0x0000);
				MC8000P.Nmc_AccOfst(No, i, AXIS.ALL, 0);
				MC8000P.Nmc_Range(No, i, AXIS.ALL, 800000);
				MC8000P.Nmc_Jerk(No, i, AXIS.ALL, 1010);
				MC8000P.Nmc_Acc(No, i, AXIS.ALL, 100);
				MC8000P.Nmc_Dec(No, i, AXIS.ALL, 100);
				MC8000P.Nmc_StartSpd(No, i, AXIS.ALL, 100);
				MC8000P.Nmc_Speed(No, i, AXIS.ALL, 1000);
				MC8000P.Nmc_Pulse(No, i, AXIS.ALL, 10000);
				MC8000P.Nmc_CompP(No, i, AXIS.ALL, 0);
				MC8000P.Nmc_CompM(No, i, AXIS.ALL, 0);
				MC8000P.Nmc_Lp(No, i, AXIS.ALL, 0);
				MC8000P.Nmc_Ep(No, i, AXIS.ALL, 0);
			}
			return true;
		}

		/// <summary>
		/// Searches the table linearly and copies the first row whose device ID matches into the
		/// statics. If nothing matches, it returns false and leaves the statics unchanged.
		/// </summary>
		private bool MC_SetBoardInfo(ushort DeviceID){
			//ボード情報設定
			for(int i = 0; i < SUPPORT_BD_CNT; i++){
				if(gBdInfo[i].DeviceID == DeviceID){
					gBoardName          = gBdInfo[i].BoardName;
					gIcName				= gBdInfo[i].IcName;
					gIcCnt				= gBdInfo[i].IcCnt;
					return true;
				}
			}
			return false;
		}

		// タイマー表示更新
		private void timer1_Tick(object sender, System.EventArgs e) {
			// Always reads IC 0 (literal 0, not gIcNo). It reads the shared registers RR0, RR4 and
			// RR5 first, then RR1, RR2, the position counter and the speed for X, Y, Z and U in
			// turn. Each Text is assigned only on change, so unchanged labels are not rewritten
			// every 10 ms.
			int		cReg, Value;

			//***** 各レジスタ表示 *****
			// RR0（入力レジスタ）
			cReg = MC8000P.Nmc_ReadReg0(gBoardNo, 0);
			if(cReg != Tmp_Rr0){
				this.IDC_STATIC_RR0.Text = ChgStrFromInt(cReg);
				Tmp_Rr0 = cReg;
			}
			// RR4（入力レジスタ）
			cReg = MC8000P.Nmc_ReadReg4(gBoardNo, 0);
			if(cReg != Tmp_Rr4){
				this.IDC_STATIC_RR4.Text = ChgStrFromInt(cReg);
				Tmp_Rr4 = cReg;
			}
			// RR5（入力レジスタ）
			cReg = MC8000P.Nmc_ReadReg5(gBoardNo, 0);
			if(cReg != Tmp_Rr5){
				this.IDC_STATIC_RR5.Text = ChgStrFromInt(cReg);
				Tmp_Rr5 = cReg;
			}

			// RR1（入力レジスタ）
			cReg = MC8000P.Nmc_ReadReg1(gBoardNo, 0, AXIS.X);
			if(cReg != Tmp_xRr1){
				this.IDC_STATIC_X_RR1.Text = ChgStrFromInt(cReg);
				Tmp_xRr1 = cReg;
			}
			// RR2（入力レジスタ）
			cReg = MC8000P.Nmc_ReadReg2(gBoardNo, 0, AXIS.X);
			if(cReg != Tmp_xRr2){
				this.IDC_STATIC_X_RR2.Text = ChgStrFromInt(cReg);
				Tmp_xRr2 = cReg;
			}
			// 論理位置カウンタ
			Value = MC8000P.Nmc_ReadLp(gBoardNo, 0, AXIS.X);
			if(Value != Tmp_xLp){
				this.IDC_STATIC_X_LP.Text = Value.ToString();
				Tmp_xLp = Value;
			}
			// ドライブ速度
			Value = MC8000P.Nmc_ReadSpeed(gBoardNo, 0, AXIS.X);
			if(Value != Tmp_xSpd){
				this.IDC_STC_SPD_X.Text = Value.ToString();
				Tmp_xSpd = Value;
			}

			// RR1（入力レジスタ）
			cReg = MC8000P.Nmc_ReadReg1(gBoardNo, 0, AXIS.Y);
			if(cReg != Tmp_yRr1){
				this.IDC_STATIC_Y_RR1.Text = ChgStrFromInt(cReg);
				Tmp_yRr1 = cReg;
			}
			// RR2（入力レジスタ）
			cReg = MC8000P.Nmc_ReadReg2(gBoardNo, 0, AXIS.Y);
			if(cReg != Tmp_yRr2){
				this.IDC_STATIC_Y_RR2.Text = ChgStrFromInt(cReg);
				Tmp_yRr2 = cReg;
			}
			// 論理位置カウンタ
			Value = MC8000P.Nmc_ReadLp(gBoardNo, 0, AXIS.Y);
			if(Value != Tmp_yLp){
				this.IDC_STATIC_Y_LP.Text = Value.ToString();
				Tmp_yLp = Value;
			}
			// ドライブ速度
			Value = MC8000P.Nmc_ReadSpeed(gBoardNo, 0, AXIS.Y);
			if(Value != Tmp_ySpd){
				this.IDC_STC_SPD_Y.Text = Value.ToString();
				Tmp_ySpd = Value;
			}

			// RR1（入力レジスタ）
			cReg = MC8000P.Nmc_ReadReg1(gBoardNo, 0, AXIS.Z);
			if(cReg != Tmp_zRr1){
				this.IDC_STATIC_Z_RR1.Text = ChgStrFromInt(cReg);
				Tmp_zRr1 = cReg;
			}
			// RR2（入力レジスタ）
			cReg = MC8000P.Nmc_ReadReg2(gBoardNo, 0, AXIS.Z);
			if(cReg != Tmp_zRr2){
				this.IDC_STATIC_Z_RR2.Text = ChgStrFromInt(cReg);
				Tmp_zRr2 = cReg;
			}
			// 論理位置カウンタ
			Value = MC8000P.Nmc_ReadLp(gBoardNo, 0, AXIS.Z);
			if(Value != Tmp_zLp){
				this.IDC_STATIC_Z_LP.Text = Value.ToString();
				Tmp_zLp = Value;
			}
			// ドライブ速度
			Value = MC8000P.Nmc_ReadSpeed(gBoardNo, 0, AXIS.Z);
			if(Value != Tmp_zSpd){
				this.IDC_STC_SPD_Z.Text = Value.ToString();
				Tmp_zSpd = Value;
			}

			// RR1（入力レジスタ）
			cReg = MC8000P.Nmc_ReadReg1(gBoardNo, 0, AXIS.U);
			if(cReg != Tmp_uRr1){
				this.IDC_STATIC_U_RR1.Text = ChgStrFromInt(cReg);
				Tmp_uRr1 = cReg;
			}
			// RR2（入力レジスタ）
			cReg = MC8000P.Nmc_ReadReg2(gBoardNo, 0, AXIS.U);
			if(cReg != Tmp_uRr2){
				this.IDC_STATIC_U_RR2.Text = ChgStrFromInt(cReg);
				Tmp_uRr2 = cReg;
			}
			// 論理位置カウンタ
			Value = MC8000P.Nmc_ReadLp(gBoardNo, 0, AXIS.U);
			if(Value != Tmp_uLp){
				this.IDC_STATIC_U_LP.Text = Value.ToString();
				Tmp_uLp = Value;
			}
			// ドライブ速度
			Value = MC8000P.Nmc_ReadSpeed(gBoardNo, 0, AXIS.U);
			if(Value != Tmp_uSpd){
				this.IDC_STC_SPD_U.Text = Value.ToString();
				Tmp_uSpd = Value;
			}
		}

		public string ChgStrFromInt(int	IntData){
			string RegDt = "", DtFlg;
			int	Mask = 0x8000;

			for(int i = 0; i <= 0xf; i++){
				if((IntData & Mask) > 0){
					DtFlg = "●";
				}else{
					DtFlg = "○";
				}
				RegDt += DtFlg;
				if(i == 7)
					RegDt += "　";
				Mask >>= 1;
			}
			return RegDt;
		}


		//モード１　自動原点出し
		private static void RunHomeSearchOfMode1(AXIS Axis){
			// Chooses the setup by the IC type taken from the table. If gIcName matches neither
			// branch, no command is sent. The first branch sets the mode through Nmc_ExpMode; the
			// second writes register 3 and then calls Nmc_HomeMode. Both load the same range,
			// acceleration, speeds and pulse count, and issue D_START last so the drive starts
			// with the values just written.
			if(gIcName == (int)eIC_NAME.MC8100LA){			//MCX314As
				MC8000P.Nmc_WriteReg1(gBoardNo, gIcNo, Axis, 0x10);		//原点近傍入力論理を設定
				MC8000P.Nmc_ExpMode(gBoardNo, gIcNo, Axis, 0x5D00, 0x495F);		//拡張モード号機設定
				MC8000P.Nmc_Range(gBoardNo, gIcNo, Axis, 800000);		//駆動速度分周比
				MC8000P.Nmc_Acc(gBoardNo, gIcNo, Axis, 76);				//加速レート
				MC8000P.Nmc_StartSpd(gBoardNo, gIcNo, Axis, 100);		//初速度
				MC8000P.Nmc_Speed(gBoardNo, gIcNo, Axis, 2000);		//駆動速度
				MC8000P.Nmc_HomeSpd(gBoardNo, gIcNo, Axis, 50);		//サーボ原点近傍脱出速度
				MC8000P.Nmc_Pulse(gBoardNo, gIcNo, Axis, 3500);		//パルス数
				MC8000P.Nmc_Command(gBoardNo, gIcNo, Axis, CMD.D_START);		//ドライブスタート

			}else if(gIcName == (int)eIC_NAME.MC8100){					//MCX304
				MC8000P.Nmc_WriteReg1(gBoardNo, gIcNo, Axis, 0x10);			//原点近傍入力論理を設定
				MC8000P.Nmc_WriteReg3(gBoardNo, gIcNo, Axis,  0x4D00);		//レジスタ機能初期設定
				MC8000P.Nmc_HomeMode(gBoardNo, gIcNo, Axis, 0x495F);		//原点出しモード設定
				MC8000P.Nmc_Range(gBoardNo, gIcNo, Axis, 800000);			//駆動速度分周比
				MC8000P.Nmc_Acc(gBoardNo, gIcNo, Axis, 76);					//加速レート
				MC8000P.Nmc_StartSpd(gBoardNo, gIcNo, Axis, 100);			//初速度
				MC8000P.Nmc_Speed(gBoardNo, gIcNo, Axis, 2000);			//駆動速度
				MC8000P.Nmc_HomeSpd(gBoardNo, gIcNo, Axis, 50);			//サーボ原点近傍脱出速度
				MC8000P.Nmc_Pulse(gBoardNo, gIcNo, Axis, 3500);			//パルス数
				MC8000P.Nmc_Command(gBoardNo, gIcNo, Axis, CMD.D_START);		//ドライブスタート
			}
		}



		//モード２　自動原点出し
		private static void RunHomeSearchOfMode2(AXIS Axis){
			// Unlike mode 1, this has no IC-type branch. It writes register 1 back to 0, undoing
			// the value a mode-1 run sets on the same axis.
			MC8000P.Nmc_WriteReg1(gBoardNo, gIcNo, Axis, 0x0);				//原点近傍入力論理設定クリア
			MC8000P.Nmc_WriteReg3(gBoardNo, gIcNo, Axis, 0x4F00);			//レジスタ機能初期設定
			MC8000P.Nmc_HomeMode(gBoardNo, gIcNo, Axis, 0x14F);				//原点出しモード設定
			MC8000P.Nmc_Range(gBoardNo, gIcNo, Axis, 800000);				//駆動速度分周比
			MC8000P.Nmc_Acc(gBoardNo, gIcNo, Axis, 76);						//加速レート
			MC8000P.Nmc_StartSpd(gBoardNo, gIcNo, Axis, 100);				//初速度
			MC8000P.Nmc_Speed(gBoardNo, gIcNo, Axis, 2000);					//駆動速度
			MC8000P.Nmc_HomeSpd(gBoardNo, gIcNo, Axis, 50);					//サーボ原点近傍脱出速度
			MC8000P.Nmc_Pulse(gBoardNo, gIcNo, Axis, 3500);					//パルス数
			MC8000P.Nmc_Command(gBoardNo, gIcNo, Axis, CMD.D_START);		//ドライブスタート

		}

		//X軸 モード１　自動原点出し
		private void IDC_BUTTON_MODE1_X_RUN_Click(object sender, System.EventArgs e){
			// Each run handler only chooses the axis; the mode routine reads the board and IC from
			// the statics.
			RunHomeSearchOfMode1(AXIS.X);
		}

		//Y軸 モード１　自動原点出し
		private void IDC_BUTTON_MODE1_Y_RUN_Click(object sender, System.EventArgs e) {
			RunHomeSearchOfMode1(AXIS.Y);
		}

		//Z軸 モード１　自動原点出し
		private void IDC_BUTTON_MODE1_Z_RUN_Click(object sender, System.EventArgs e) {
			RunHomeSearchOfMode1(AXIS.Z);
		}

		//U軸 モード１　自動原点出し
		private void IDC_BUTTON_MODE1_U_RUN_Click(object sender, System.EventArgs e) {
			RunHomeSearchOfMode1(AXIS.U);
		}

		//X軸 モード２　自動原点出し
		private void IDC_BUTTON_MODE2_X_RUN_Click(object sender, System.EventArgs e) {
			RunHomeSearchOfMode2(AXIS.X);
		}

		//Y軸 モード２　自動原点出し
		private void IDC_BUTTON_MODE2_Y_RUN_Click(object sender, System.EventArgs e) {
			RunHomeSearchOfMode2(AXIS.Y);
		}

		//Z軸 モード２　自動原点出し
		private void IDC_BUTTON_MODE2_Z_RUN_Click(object sender, System.EventArgs e) {
			RunHomeSearchOfMode2(AXIS.Z);
		}

		//U軸 モード２　自動原点出し
		private void IDC_BUTTON_MODE2_U_RUN_Click(object sender, System.EventArgs e) {
			RunHomeSearchOfMode2(AXIS.U);
		}

		//X軸 自動原点出し停止
		private void IDC_BUTTON_X_STOP_Click(object sender, System.EventArgs e) {
			// Sends a slow-down stop, not an immediate stop, to the axis on IC gIcNo.
			MC8000P.Nmc_Command(gBoardNo, gIcNo, AXIS.X, CMD.D_SLOWDOWN_STOP);
		}

		//Y軸 自動原点出し停止
		private void IDC_BUTTON_Y_STOP_Click(object sender, System.EventArgs e) {
			MC8000P.Nmc_Command(gBoardNo, gIcNo, AXIS.Y, CMD.D_SLOWDOWN_STOP);
		}

		//Z軸 自動原点出し停止
		private void IDC_BUTTON_Z_STOP_Click(object sender, System.EventArgs e) {
			MC8000P.Nmc_Command(gBoardNo, gIcNo, AXIS.Z, CMD.D_SLOWDOWN_STOP);
		}

		//U軸 自動原点出し停止
		private void IDC_BUTTON_U_STOP_Click(object sender, System.EventArgs e) {
			MC8000P.Nmc_Command(gBoardNo, gIcNo, AXIS.U, CMD.D_SLOWDOWN_STOP);
		}

		//論理位置カウンタクリア
		private void IDC_BUTTON_CLEAR_Click(object sender, System.EventArgs e) {
			// Zeroes the position counter of all axes at once; the labels update on the next tick
			// in which a reading differs from its cached value.
			MC8000P.Nmc_Lp(gBoardNo, gIcNo, AXIS.ALL, 0);
		}
	}
}
