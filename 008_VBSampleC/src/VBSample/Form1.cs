/*
 * A Windows Forms program that opens up to four MC8043P boards (indices 0 to 3) when the form
 * loads, configures each one, and gives each board a pair of + and - buttons that send a pulse
 * count and a command to axis 1. The BoardOk flags are set once in Form1_Load, and every click
 * handler and timer block checks them before calling MC8043P_DLL. After loading, a 20 ms timer
 * reads each open board's limit bits and logical position into the labels and text boxes. The 終了
 * button and the form's Closed event both call CloseAllMC8043P.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;
using Microsoft.VisualBasic;


namespace VBSample
{
	/// <summary>
	/// MC8043P サンプルプログラム
	/// </summary>
	internal class Form1 : System.Windows.Forms.Form
	{
		/// <summary>
		/// Holds one flag per board index: 1 when OpenMC8043P succeeded in Form1_Load, 0 otherwise.
		/// Handlers act only on exactly 1. Form1_Load writes only indices 0 to 3, and the handlers
		/// read only those.
		/// </summary>
		private short[] BoardOk = new short[5];

		#region Windows フォーム デザイナで生成されたコード 
		//Windows フォーム デザイナで必要です。
		private System.ComponentModel.Container components;
		public System.Windows.Forms.ToolTip ToolTip1;
		public System.Windows.Forms.Button Command9;
		public System.Windows.Forms.Button Command8;
		public System.Windows.Forms.TextBox Text8;
		public System.Windows.Forms.TextBox Text7;
		public System.Windows.Forms.Button Command7;
		public System.Windows.Forms.Button Command6;
		public System.Windows.Forms.TextBox Text6;
		public System.Windows.Forms.TextBox Text5;
		public System.Windows.Forms.Button Command5;
		public System.Windows.Forms.Button Command4;
		public System.Windows.Forms.TextBox Text4;
		public System.Windows.Forms.TextBox Text3;
		public System.Windows.Forms.Button Command3;
		public System.Windows.Forms.TextBox Text2;
		public System.Windows.Forms.Timer Timer1;
		public System.Windows.Forms.TextBox Text1;
		public System.Windows.Forms.Button Command2;
		public System.Windows.Forms.Button Command1;
		public System.Windows.Forms.Label Label18;
		public System.Windows.Forms.Label Label17;
		public System.Windows.Forms.Label lblXLMTP4;
		public System.Windows.Forms.Label Label11;
		public System.Windows.Forms.Label Label8;
		public System.Windows.Forms.Label lblXLMTM4;
		public System.Windows.Forms.Label Label16;
		public System.Windows.Forms.Label Label15;
		public System.Windows.Forms.Label lblXLMTP3;
		public System.Windows.Forms.Label Label13;
		public System.Windows.Forms.Label Label12;
		public System.Windows.Forms.Label lblXLMTM3;
		public System.Windows.Forms.Label Label10;
		public System.Windows.Forms.Label Label9;
		public System.Windows.Forms.Label lblXLMTP2;
		public System.Windows.Forms.Label Label6;
		public System.Windows.Forms.Label Label5;
		public System.Windows.Forms.Label lblXLMTM2;
		public System.Windows.Forms.Label lblXLMTM1;
		public System.Windows.Forms.Label Label7;
		public System.Windows.Forms.Label Label2;
		public System.Windows.Forms.Label lblXLMTP1;
		public System.Windows.Forms.Label Label3;
		public System.Windows.Forms.Label Label1;

		// メモ : 以下のプロシージャは Windows フォーム デザイナで必要です。
		// Windows フォーム デザイナを使用して変更してください。
		// コード エディタは使用しないでください。
		
		#endregion

		private static Form1 m_vb6FormDefInstance;
		/// <summary>
		/// Set to true only while the DefInstance getter is constructing a form, so the constructor
		/// registers that new form as the default without the reflection check.
		/// </summary>
		private static bool m_InitializingDefInstance;

		[STAThread]
		public static void Main()
		{
			Application.Run(new Form1());
		}

		public Form1()
		{
			this.Load += new System.EventHandler(Form1_Load);
			this.Closed += new System.EventHandler(Form1_Closed);
			// A default instance is set only if none exists yet. If the getter is building one,
			// the flag decides. Otherwise the form becomes the default only if its type declares
			// the assembly entry point, which is true for the form passed to Application.Run in
			// Main. Any reflection exception is swallowed and leaves the default null.
			if (m_vb6FormDefInstance == null)
			{
				if (m_InitializingDefInstance)
				{
					m_vb6FormDefInstance = this;
				}
				else
				{
					try
					{
						//スタートアップ フォームの場合、デフォルト インスタンスとして設定します。
						if (System.Reflection.Assembly.GetExecutingAssembly().EntryPoint.DeclaringType == this.GetType())
						{
							m_vb6FormDefInstance = this;
						}
					}
					catch
					{
					}
				}
			}
			//この呼び出しは Windows フォーム デザイナで必要です。
			InitializeComponent();
		}

		protected override void Dispose(bool Disposing)
		{
			if (Disposing && components != null)
			{
				components.Dispose();
			}
			base.Dispose(Disposing);
		}

		//Windows フォーム デザイナで必要です。
		[System.Diagnostics.DebuggerStepThrough()]private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
			this.ToolTip1 = new System.Windows.Forms.ToolTip(this.components);
			this.ToolTip1.Active = true;
			Command9 = new System.Windows.Forms.Button();
			Command8 = new System.Windows.Forms.Button();
			Text8 = new System.Windows.Forms.TextBox();
			Text7 = new System.Windows.Forms.TextBox();
			Command7 = new System.Windows.Forms.Button();
			Command6 = new System.Windows.Forms.Button();
			Text6 = new System.Windows.Forms.TextBox();
			Text5 = new System.Windows.Forms.TextBox();
			Command5 = new System.Windows.Forms.Button();
			Command4 = new System.Windows.Forms.Button();
			Text4 = new System.Windows.Forms.TextBox();
			Text3 = new System.Windows.Forms.TextBox();
			Command3 = new System.Windows.Forms.Button();
			Text2 = new System.Windows.Forms.TextBox();
			Timer1 = new System.Windows.Forms.Timer(this.components);
			Text1 = new System.Windows.Forms.TextBox();
			Command2 = new System.Windows.Forms.Button();
			Command1 = new System.Windows.Forms.Button();
			Label18 = new System.Windows.Forms.Label();
			Label17 = new System.Windows.Forms.Label();
			lblXLMTP4 = new System.Windows.Forms.Label();
			Label11 = new System.Windows.Forms.Label();
			Label8 = new System.Windows.Forms.Label();
			lblXLMTM4 = new System.Windows.Forms.Label();
			Label16 = new System.Windows.Forms.Label();
			Label15 = new System.Windows.Forms.Label();
			lblXLMTP3 = new System.Windows.Forms.Label();
			Label13 = new System.Windows.Forms.Label();
			Label12 = new System.Windows.Forms.Label();
			lblXLMTM3 = new System.Windows.Forms.Label();
			Label10 = new System.Windows.Forms.Label();
			Label9 = new System.Windows.Forms.Label();
			lblXLMTP2 = new System.Windows.Forms.Label();
			Label6 = new System.Windows.Forms.Label();
			Label5 = new System.Windows.Forms.Label();
			lblXLMTM2 = new System.Windows.Forms.Label();
			lblXLMTM1 = new System.Windows.Forms.Label();
			Label7 = new System.Windows.Forms.Label();
			Label2 = new System.Windows.Forms.Label();
			lblXLMTP1 = new System.Windows.Forms.Label();
			Label3 = new System.Windows.Forms.Label();
			Label1 = new System.Windows.Forms.Label();
			Command9.Click += new System.EventHandler(Command9_Click);
			Command8.Click += new System.EventHandler(Command8_Click);
			Command7.Click += new System.EventHandler(Command7_Click);
			Command6.Click += new System.EventHandler(Command6_Click);
			Command5.Click += new System.EventHandler(Command5_Click);
			Command4.Click += new System.EventHandler(Command4_Click);
			Command3.Click += new System.EventHandler(Command3_Click);
			Timer1.Tick += new System.EventHandler(Timer1_Tick);
			Command2.Click += new System.EventHandler(Command2_Click);
			Command1.Click += new System.EventHandler(Command1_Click);
			this.BackColor = System.Drawing.Color.White;
			this.Text = "MC8043P サンプルプログラムC";
			this.ClientSize = new System.Drawing.Size(592, 465);
			this.Location = new System.Drawing.Point(4, 23);
			this.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation;
			this.AutoScaleBaseSize = new System.Drawing.Size(5, 12);
			this.FormBorderStyle = FormBorderStyle.Sizable;
			this.ControlBox = true;
			this.Enabled = true;
			this.KeyPreview = false;
			this.MaximizeBox = true;
			this.MinimizeBox = true;
			this.Cursor = System.Windows.Forms.Cursors.Default;
			this.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.ShowInTaskbar = true;
			this.HelpButton = false;
			this.WindowState = FormWindowState.Normal;
			this.Name = "Form1";
			Command9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			Command9.Text = "+";
			Command9.Size = new System.Drawing.Size(65, 33);
			Command9.Location = new System.Drawing.Point(424, 360);
			Command9.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Command9.TabIndex = 34;
			Command9.BackColor = System.Drawing.SystemColors.Control;
			Command9.CausesValidation = true;
			Command9.Enabled = true;
			Command9.ForeColor = System.Drawing.SystemColors.ControlText;
			Command9.Cursor = System.Windows.Forms.Cursors.Default;
			Command9.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Command9.TabStop = true;
			Command9.Name = "Command9";
			Command8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			Command8.Text = "-";
			Command8.Size = new System.Drawing.Size(65, 33);
			Command8.Location = new System.Drawing.Point(504, 360);
			Command8.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Command8.TabIndex = 33;
			Command8.BackColor = System.Drawing.SystemColors.Control;
			Command8.CausesValidation = true;
			Command8.Enabled = true;
			Command8.ForeColor = System.Drawing.SystemColors.ControlText;
			Command8.Cursor = System.Windows.Forms.Cursors.Default;
			Command8.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Command8.TabStop = true;
			Command8.Name = "Command8";
			Text8.AutoSize = false;
			Text8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			Text8.Text = "0";
			Text8.Size = new System.Drawing.Size(185, 25);
			Text8.Location = new System.Drawing.Point(216, 352);
			Text8.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Text8.TabIndex = 32;
			Text8.AcceptsReturn = true;
			Text8.BackColor = System.Drawing.SystemColors.Window;
			Text8.CausesValidation = true;
			Text8.Enabled = true;
			Text8.ForeColor = System.Drawing.SystemColors.WindowText;
			Text8.HideSelection = true;
			Text8.ReadOnly = false;
			Text8.MaxLength = 0;
			Text8.Cursor = System.Windows.Forms.Cursors.IBeam;
			Text8.Multiline = false;
			Text8.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Text8.ScrollBars = System.Windows.Forms.ScrollBars.None;
			Text8.TabStop = true;
			Text8.Visible = true;
			Text8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			Text8.Name = "Text8";
			Text7.AutoSize = false;
			Text7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			Text7.Text = "10000";
			Text7.Size = new System.Drawing.Size(185, 25);
			Text7.Location = new System.Drawing.Point(216, 384);
			Text7.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Text7.TabIndex = 31;
			Text7.AcceptsReturn = true;
			Text7.BackColor = System.Drawing.SystemColors.Window;
			Text7.CausesValidation = true;
			Text7.Enabled = true;
			Text7.ForeColor = System.Drawing.SystemColors.WindowText;
			Text7.HideSelection = true;
			Text7.ReadOnly = false;
			Text7.MaxLength = 0;
			Text7.Cursor = System.Windows.Forms.Cursors.IBeam;
			Text7.Multiline = false;
			Text7.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Text7.ScrollBars = System.Windows.Forms.ScrollBars.None;
			Text7.TabStop = true;
			Text7.Visible = true;
			Text7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			Text7.Name = "Text7";
			Command7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			Command7.Text = "+";
			Command7.Size = new System.Drawing.Size(65, 33);
			Command7.Location = new System.Drawing.Point(424, 256);
			Command7.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Command7.TabIndex = 24;
			Command7.BackColor = System.Drawing.SystemColors.Control;
			Command7.CausesValidation = true;
			Command7.Enabled = true;
			Command7.ForeColor = System.Drawing.SystemColors.ControlText;
			Command7.Cursor = System.Windows.Forms.Cursors.Default;
			Command7.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Command7.TabStop = true;
			Command7.Name = "Command7";
			Command6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			Command6.Text = "-";
			Command6.Size = new System.Drawing.Size(65, 33);
			Command6.Location = new System.Drawing.Point(504, 256);
			Command6.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Command6.TabIndex = 23;
			Command6.BackColor = System.Drawing.SystemColors.Control;
			Command6.CausesValidation = true;
			Command6.Enabled = true;
			Command6.ForeColor = System.Drawing.SystemColors.ControlText;
			Command6.Cursor = System.Windows.Forms.Cursors.Default;
			Command6.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Command6.TabStop = true;
			Command6.Name = "Command6";
			Text6.AutoSize = false;
			Text6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			Text6.Text = "0";
			Text6.Size = new System.Drawing.Size(185, 25);
			Text6.Location = new System.Drawing.Point(216, 248);
			Text6.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Text6.TabIndex = 22;
			Text6.AcceptsReturn = true;
			Text6.BackColor = System.Drawing.SystemColors.Window;
			Text6.CausesValidation = true;
			Text6.Enabled = true;
			Text6.ForeColor = System.Drawing.SystemColors.WindowText;
			Text6.HideSelection = true;
			Text6.ReadOnly = false;
			Text6.MaxLength = 0;
			Text6.Cursor = System.Windows.Forms.Cursors.IBeam;
			Text6.Multiline = false;
			Text6.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Text6.ScrollBars = System.Windows.Forms.ScrollBars.None;
			Text6.TabStop = true;
			Text6.Visible = true;
			Text6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			Text6.Name = "Text6";
			Text5.AutoSize = false;
			Text5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			Text5.Text = "10000";
			Text5.Size = new System.Drawing.Size(185, 25);
			Text5.Location = new System.Drawing.Point(216, 280);
			Text5.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Text5.TabIndex = 21;
			Text5.AcceptsReturn = true;
			Text5.BackColor = System.Drawing.SystemColors.Window;
			Text5.CausesValidation = true;
			Text5.Enabled = true;
			Text5.ForeColor = System.Drawing.SystemColors.WindowText;
			Text5.HideSelection = true;
			Text5.ReadOnly = false;
			Text5.MaxLength = 0;
			Text5.Cursor = System.Windows.Forms.Cursors.IBeam;
			Text5.Multiline = false;
			Text5.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Text5.ScrollBars = System.Windows.Forms.ScrollBars.None;
			Text5.TabStop = true;
			Text5.Visible = true;
			Text5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			Text5.Name = "Text5";
			Command5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			Command5.Text = "+";
			Command5.Size = new System.Drawing.Size(65, 33);
			Command5.Location = new System.Drawing.Point(424, 152);
			Command5.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Command5.TabIndex = 14;
			Command5.BackColor = System.Drawing.SystemColors.Control;
			Command5.CausesValidation = true;
			Command5.Enabled = true;
			Command5.ForeColor = System.Drawing.SystemColors.ControlText;
			Command5.Cursor = System.Windows.Forms.Cursors.Default;
			Command5.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Command5.TabStop = true;
			Command5.Name = "Command5";
			Command4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			Command4.Text = "-";
			Command4.Size = new System.Drawing.Size(65, 33);
			Command4.Location = new System.Drawing.Point(504, 152);
			Command4.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Command4.TabIndex = 13;
			Command4.BackColor = System.Drawing.SystemColors.Control;
			Command4.CausesValidation = true;
			Command4.Enabled = true;
			Command4.ForeColor = System.Drawing.SystemColors.ControlText;
			Command4.Cursor = System.Windows.Forms.Cursors.Default;
			Command4.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Command4.TabStop = true;
			Command4.Name = "Command4";
			Text4.AutoSize = false;
			Text4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			Text4.Text = "0";
			Text4.Size = new System.Drawing.Size(185, 25);
			Text4.Location = new System.Drawing.Point(216, 144);
			Text4.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Text4.TabIndex = 12;
			Text4.AcceptsReturn = true;
			Text4.BackColor = System.Drawing.SystemColors.Window;
			Text4.CausesValidation = true;
			Text4.Enabled = true;
			Text4.ForeColor = System.Drawing.SystemColors.WindowText;
			Text4.HideSelection = true;
			Text4.ReadOnly = false;
			Text4.MaxLength = 0;
			Text4.Cursor = System.Windows.Forms.Cursors.IBeam;
			Text4.Multiline = false;
			Text4.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Text4.ScrollBars = System.Windows.Forms.ScrollBars.None;
			Text4.TabStop = true;
			Text4.Visible = true;
			Text4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			Text4.Name = "Text4";
			Text3.AutoSize = false;
			Text3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			Text3.Text = "10000";
			Text3.Size = new System.Drawing.Size(185, 25);
			Text3.Location = new System.Drawing.Point(216, 176);
			Text3.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Text3.TabIndex = 11;
			Text3.AcceptsReturn = true;
			Text3.BackColor = System.Drawing.SystemColors.Window;
			Text3.CausesValidation = true;
			Text3.Enabled = true;
			Text3.ForeColor = System.Drawing.SystemColors.WindowText;
			Text3.HideSelection = true;
			Text3.ReadOnly = false;
			Text3.MaxLength = 0;
			Text3.Cursor = System.Windows.Forms.Cursors.IBeam;
			Text3.Multiline = false;
			Text3.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Text3.ScrollBars = System.Windows.Forms.ScrollBars.None;
			Text3.TabStop = true;
			Text3.Visible = true;
			Text3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			Text3.Name = "Text3";
			Command3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			Command3.Text = "終了";
			Command3.Size = new System.Drawing.Size(65, 33);
			Command3.Location = new System.Drawing.Point(512, 416);
			Command3.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Command3.TabIndex = 10;
			Command3.BackColor = System.Drawing.SystemColors.Control;
			Command3.CausesValidation = true;
			Command3.Enabled = true;
			Command3.ForeColor = System.Drawing.SystemColors.ControlText;
			Command3.Cursor = System.Windows.Forms.Cursors.Default;
			Command3.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Command3.TabStop = true;
			Command3.Name = "Command3";
			Text2.AutoSize = false;
			Text2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			Text2.Text = "10000";
			Text2.Size = new System.Drawing.Size(185, 25);
			Text2.Location = new System.Drawing.Point(216, 72);
			Text2.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Text2.TabIndex = 9;
			Text2.AcceptsReturn = true;
			Text2.BackColor = System.Drawing.SystemColors.Window;
			Text2.CausesValidation = true;
			Text2.Enabled = true;
			Text2.ForeColor = System.Drawing.SystemColors.WindowText;
			Text2.HideSelection = true;
			Text2.ReadOnly = false;
			Text2.MaxLength = 0;
			Text2.Cursor = System.Windows.Forms.Cursors.IBeam;
			Text2.Multiline = false;
			Text2.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Text2.ScrollBars = System.Windows.Forms.ScrollBars.None;
			Text2.TabStop = true;
			Text2.Visible = true;
			Text2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			Text2.Name = "Text2";
			Timer1.Enabled = false;
			Timer1.Interval = 20;
			Text1.AutoSize = false;
			Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			Text1.Text = "0";
			Text1.Size = new System.Drawing.Size(185, 25);
			Text1.Location = new System.Drawing.Point(216, 40);
			Text1.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Text1.TabIndex = 8;
			Text1.AcceptsReturn = true;
			Text1.BackColor = System.Drawing.SystemColors.Window;
			Text1.CausesValidation = true;
			Text1.Enabled = true;
			Text1.ForeColor = System.Drawing.SystemColors.WindowText;
			Text1.HideSelection = true;
			Text1.ReadOnly = false;
			Text1.MaxLength = 0;
			Text1.Cursor = System.Windows.Forms.Cursors.IBeam;
			Text1.Multiline = false;
			Text1.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Text1.ScrollBars = System.Windows.Forms.ScrollBars.None;
			Text1.TabStop = true;
			Text1.Visible = true;
			Text1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			Text1.Name = "Text1";
			Command2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			Command2.Text = "-";
			Command2.Size = new System.Drawing.Size(65, 33);
			Command2.Location = new System.Drawing.Point(504, 48);
			Command2.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Command2.TabIndex = 5;
			Command2.BackColor = System.Drawing.SystemColors.Control;
			Command2.CausesValidation = true;
			Command2.Enabled = true;
			Command2.ForeColor = System.Drawing.SystemColors.ControlText;
			Command2.Cursor = System.Windows.Forms.Cursors.Default;
			Command2.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Command2.TabStop = true;
			Command2.Name = "Command2";
			Command1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			Command1.Text = "+";
			Command1.Size = new System.Drawing.Size(65, 33);
			Command1.Location = new System.Drawing.Point(424, 48);
			Command1.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Command1.TabIndex = 4;
			Command1.BackColor = System.Drawing.SystemColors.Control;
			Command1.CausesValidation = true;
			Command1.Enabled = true;
			Command1.ForeColor = System.Drawing.SystemColors.ControlText;
			Command1.Cursor = System.Windows.Forms.Cursors.Default;
			Command1.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Command1.TabStop = true;
			Command1.Name = "Command1";
			Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			Label18.Text = "X軸LMT+";
			Label18.Size = new System.Drawing.Size(185, 25);
			Label18.Location = new System.Drawing.Point(16, 320);
			Label18.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Label18.TabIndex = 40;
			Label18.BackColor = System.Drawing.SystemColors.Control;
			Label18.Enabled = true;
			Label18.ForeColor = System.Drawing.SystemColors.ControlText;
			Label18.Cursor = System.Windows.Forms.Cursors.Default;
			Label18.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Label18.UseMnemonic = true;
			Label18.Visible = true;
			Label18.AutoSize = false;
			Label18.BorderStyle = System.Windows.Forms.BorderStyle.None;
			Label18.Name = "Label18";
			Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			Label17.Text = "出力パルス";
			Label17.Size = new System.Drawing.Size(185, 25);
			Label17.Location = new System.Drawing.Point(16, 384);
			Label17.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Label17.TabIndex = 39;
			Label17.BackColor = System.Drawing.SystemColors.Control;
			Label17.Enabled = true;
			Label17.ForeColor = System.Drawing.SystemColors.ControlText;
			Label17.Cursor = System.Windows.Forms.Cursors.Default;
			Label17.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Label17.UseMnemonic = true;
			Label17.Visible = true;
			Label17.AutoSize = false;
			Label17.BorderStyle = System.Windows.Forms.BorderStyle.None;
			Label17.Name = "Label17";
			lblXLMTP4.TextAlign = System.Drawing.ContentAlignment.TopRight;
			lblXLMTP4.BackColor = System.Drawing.Color.White;
			lblXLMTP4.Size = new System.Drawing.Size(57, 25);
			lblXLMTP4.Location = new System.Drawing.Point(216, 320);
			lblXLMTP4.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			lblXLMTP4.TabIndex = 38;
			lblXLMTP4.Enabled = true;
			lblXLMTP4.ForeColor = System.Drawing.SystemColors.ControlText;
			lblXLMTP4.Cursor = System.Windows.Forms.Cursors.Default;
			lblXLMTP4.RightToLeft = System.Windows.Forms.RightToLeft.No;
			lblXLMTP4.UseMnemonic = true;
			lblXLMTP4.Visible = true;
			lblXLMTP4.AutoSize = false;
			lblXLMTP4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			lblXLMTP4.Name = "lblXLMTP4";
			Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			Label11.Text = "X軸論理位置カウンタ";
			Label11.Size = new System.Drawing.Size(185, 25);
			Label11.Location = new System.Drawing.Point(16, 352);
			Label11.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Label11.TabIndex = 37;
			Label11.BackColor = System.Drawing.SystemColors.Control;
			Label11.Enabled = true;
			Label11.ForeColor = System.Drawing.SystemColors.ControlText;
			Label11.Cursor = System.Windows.Forms.Cursors.Default;
			Label11.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Label11.UseMnemonic = true;
			Label11.Visible = true;
			Label11.AutoSize = false;
			Label11.BorderStyle = System.Windows.Forms.BorderStyle.None;
			Label11.Name = "Label11";
			Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			Label8.Text = "X軸LMT-";
			Label8.Size = new System.Drawing.Size(185, 25);
			Label8.Location = new System.Drawing.Point(312, 320);
			Label8.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Label8.TabIndex = 36;
			Label8.BackColor = System.Drawing.SystemColors.Control;
			Label8.Enabled = true;
			Label8.ForeColor = System.Drawing.SystemColors.ControlText;
			Label8.Cursor = System.Windows.Forms.Cursors.Default;
			Label8.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Label8.UseMnemonic = true;
			Label8.Visible = true;
			Label8.AutoSize = false;
			Label8.BorderStyle = System.Windows.Forms.BorderStyle.None;
			Label8.Name = "Label8";
			lblXLMTM4.TextAlign = System.Drawing.ContentAlignment.TopRight;
			lblXLMTM4.BackColor = System.Drawing.Color.White;
			lblXLMTM4.Size = new System.Drawing.Size(57, 25);
			lblXLMTM4.Location = new System.Drawing.Point(512, 320);
			lblXLMTM4.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			lblXLMTM4.TabIndex = 35;
			lblXLMTM4.Enabled = true;
			lblXLMTM4.ForeColor = System.Drawing.SystemColors.ControlText;
			lblXLMTM4.Cursor = System.Windows.Forms.Cursors.Default;
			lblXLMTM4.RightToLeft = System.Windows.Forms.RightToLeft.No;
			lblXLMTM4.UseMnemonic = true;
			lblXLMTM4.Visible = true;
			lblXLMTM4.AutoSize = false;
			lblXLMTM4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			lblXLMTM4.Name = "lblXLMTM4";
			Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			Label16.Text = "X軸LMT+";
			Label16.Size = new System.Drawing.Size(185, 25);
			Label16.Location = new System.Drawing.Point(16, 216);
			Label16.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Label16.TabIndex = 30;
			Label16.BackColor = System.Drawing.SystemColors.Control;
			Label16.Enabled = true;
			Label16.ForeColor = System.Drawing.SystemColors.ControlText;
			Label16.Cursor = System.Windows.Forms.Cursors.Default;
			Label16.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Label16.UseMnemonic = true;
			Label16.Visible = true;
			Label16.AutoSize = false;
			Label16.BorderStyle = System.Windows.Forms.BorderStyle.None;
			Label16.Name = "Label16";
			Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			Label15.Text = "出力パルス";
			Label15.Size = new System.Drawing.Size(185, 25);
			Label15.Location = new System.Drawing.Point(16, 280);
			Label15.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Label15.TabIndex = 29;
			Label15.BackColor = System.Drawing.SystemColors.Control;
			Label15.Enabled = true;
			Label15.ForeColor = System.Drawing.SystemColors.ControlText;
			Label15.Cursor = System.Windows.Forms.Cursors.Default;
			Label15.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Label15.UseMnemonic = true;
			Label15.Visible = true;
			Label15.AutoSize = false;
			Label15.BorderStyle = System.Windows.Forms.BorderStyle.None;
			Label15.Name = "Label15";
			lblXLMTP3.TextAlign = System.Drawing.ContentAlignment.TopRight;
			lblXLMTP3.BackColor = System.Drawing.Color.White;
			lblXLMTP3.Size = new System.Drawing.Size(57, 25);
			lblXLMTP3.Location = new System.Drawing.Point(216, 216);
			lblXLMTP3.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			lblXLMTP3.TabIndex = 28;
			lblXLMTP3.Enabled = true;
			lblXLMTP3.ForeColor = System.Drawing.SystemColors.ControlText;
			lblXLMTP3.Cursor = System.Windows.Forms.Cursors.Default;
			lblXLMTP3.RightToLeft = System.Windows.Forms.RightToLeft.No;
			lblXLMTP3.UseMnemonic = true;
			lblXLMTP3.Visible = true;
			lblXLMTP3.AutoSize = false;
			lblXLMTP3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			lblXLMTP3.Name = "lblXLMTP3";
			Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			Label13.Text = "X軸論理位置カウンタ";
			Label13.Size = new System.Drawing.Size(185, 25);
			Label13.Location = new System.Drawing.Point(16, 248);
			Label13.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Label13.TabIndex = 27;
			Label13.BackColor = System.Drawing.SystemColors.Control;
			Label13.Enabled = true;
			Label13.ForeColor = System.Drawing.SystemColors.ControlText;
			Label13.Cursor = System.Windows.Forms.Cursors.Default;
			Label13.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Label13.UseMnemonic = true;
			Label13.Visible = true;
			Label13.AutoSize = false;
			Label13.BorderStyle = System.Windows.Forms.BorderStyle.None;
			Label13.Name = "Label13";
			Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			Label12.Text = "X軸LMT-";
			Label12.Size = new System.Drawing.Size(185, 25);
			Label12.Location = new System.Drawing.Point(312, 216);
			Label12.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Label12.TabIndex = 26;
			Label12.BackColor = System.Drawing.SystemColors.Control;
			Label12.Enabled = true;
			Label12.ForeColor = System.Drawing.SystemColors.ControlText;
			Label12.Cursor = System.Windows.Forms.Cursors.Default;
			Label12.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Label12.UseMnemonic = true;
			Label12.Visible = true;
			Label12.AutoSize = false;
			Label12.BorderStyle = System.Windows.Forms.BorderStyle.None;
			Label12.Name = "Label12";
			lblXLMTM3.TextAlign = System.Drawing.ContentAlignment.TopRight;
			lblXLMTM3.BackColor = System.Drawing.Color.White;
			lblXLMTM3.Size = new System.Drawing.Size(57, 25);
			lblXLMTM3.Location = new System.Drawing.Point(512, 216);
			lblXLMTM3.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			lblXLMTM3.TabIndex = 25;
			lblXLMTM3.Enabled = true;
			lblXLMTM3.ForeColor = System.Drawing.SystemColors.ControlText;
			lblXLMTM3.Cursor = System.Windows.Forms.Cursors.Default;
			lblXLMTM3.RightToLeft = System.Windows.Forms.RightToLeft.No;
			lblXLMTM3.UseMnemonic = true;
			lblXLMTM3.Visible = true;
			lblXLMTM3.AutoSize = false;
			lblXLMTM3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			lblXLMTM3.Name = "lblXLMTM3";
			Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			Label10.Text = "X軸LMT+";
			Label10.Size = new System.Drawing.Size(185, 25);
			Label10.Location = new System.Drawing.Point(16, 112);
			Label10.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Label10.TabIndex = 20;
			Label10.BackColor = System.Drawing.SystemColors.Control;
			Label10.Enabled = true;
			Label10.ForeColor = System.Drawing.SystemColors.ControlText;
			Label10.Cursor = System.Windows.Forms.Cursors.Default;
			Label10.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Label10.UseMnemonic = true;
			Label10.Visible = true;
			Label10.AutoSize = false;
			Label10.BorderStyle = System.Windows.Forms.BorderStyle.None;
			Label10.Name = "Label10";
			Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			Label9.Text = "出力パルス";
			Label9.Size = new System.Drawing.Size(185, 25);
			Label9.Location = new System.Drawing.Point(16, 176);
			Label9.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Label9.TabIndex = 19;
			Label9.BackColor = System.Drawing.SystemColors.Control;
			Label9.Enabled = true;
			Label9.ForeColor = System.Drawing.SystemColors.ControlText;
			Label9.Cursor = System.Windows.Forms.Cursors.Default;
			Label9.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Label9.UseMnemonic = true;
			Label9.Visible = true;
			Label9.AutoSize = false;
			Label9.BorderStyle = System.Windows.Forms.BorderStyle.None;
			Label9.Name = "Label9";
			lblXLMTP2.TextAlign = System.Drawing.ContentAlignment.TopRight;
			lblXLMTP2.BackColor = System.Drawing.Color.White;
			lblXLMTP2.Size = new System.Drawing.Size(57, 25);
			lblXLMTP2.Location = new System.Drawing.Point(216, 112);
			lblXLMTP2.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			lblXLMTP2.TabIndex = 18;
			lblXLMTP2.Enabled = true;
			lblXLMTP2.ForeColor = System.Drawing.SystemColors.ControlText;
			lblXLMTP2.Cursor = System.Windows.Forms.Cursors.Default;
			lblXLMTP2.RightToLeft = System.Windows.Forms.RightToLeft.No;
			lblXLMTP2.UseMnemonic = true;
			lblXLMTP2.Visible = true;
			lblXLMTP2.AutoSize = false;
			lblXLMTP2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			lblXLMTP2.Name = "lblXLMTP2";
			Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			Label6.Text = "X軸論理位置カウンタ";
			Label6.Size = new System.Drawing.Size(185, 25);
			Label6.Location = new System.Drawing.Point(16, 144);
			Label6.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Label6.TabIndex = 17;
			Label6.BackColor = System.Drawing.SystemColors.Control;
			Label6.Enabled = true;
			Label6.ForeColor = System.Drawing.SystemColors.ControlText;
			Label6.Cursor = System.Windows.Forms.Cursors.Default;
			Label6.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Label6.UseMnemonic = true;
			Label6.Visible = true;
			Label6.AutoSize = false;
			Label6.BorderStyle = System.Windows.Forms.BorderStyle.None;
			Label6.Name = "Label6";
			Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			Label5.Text = "X軸LMT-";
			Label5.Size = new System.Drawing.Size(185, 25);
			Label5.Location = new System.Drawing.Point(312, 112);
			Label5.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Label5.TabIndex = 16;
			Label5.BackColor = System.Drawing.SystemColors.Control;
			Label5.Enabled = true;
			Label5.ForeColor = System.Drawing.SystemColors.ControlText;
			Label5.Cursor = System.Windows.Forms.Cursors.Default;
			Label5.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Label5.UseMnemonic = true;
			Label5.Visible = true;
			Label5.AutoSize = false;
			Label5.BorderStyle = System.Windows.Forms.BorderStyle.None;
			Label5.Name = "Label5";
			lblXLMTM2.TextAlign = System.Drawing.ContentAlignment.TopRight;
			lblXLMTM2.BackColor = System.Drawing.Color.White;
			lblXLMTM2.Size = new System.Drawing.Size(57, 25);
			lblXLMTM2.Location = new System.Drawing.Point(512, 112);
			lblXLMTM2.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			lblXLMTM2.TabIndex = 15;
			lblXLMTM2.Enabled = true;
			lblXLMTM2.ForeColor = System.Drawing.SystemColors.ControlText;
			lblXLMTM2.Cursor = System.Windows.Forms.Cursors.Default;
			lblXLMTM2.RightToLeft = System.Windows.Forms.RightToLeft.No;
			lblXLMTM2.UseMnemonic = true;
			lblXLMTM2.Visible = true;
			lblXLMTM2.AutoSize = false;
			lblXLMTM2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			lblXLMTM2.Name = "lblXLMTM2";
			lblXLMTM1.TextAlign = System.Drawing.ContentAlignment.TopRight;
			lblXLMTM1.BackColor = System.Drawing.Color.White;
			lblXLMTM1.Size = new System.Drawing.Size(57, 25);
			lblXLMTM1.Location = new System.Drawing.Point(512, 8);
			lblXLMTM1.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			lblXLMTM1.TabIndex = 7;
			lblXLMTM1.Enabled = true;
			lblXLMTM1.ForeColor = System.Drawing.SystemColors.ControlText;
			lblXLMTM1.Cursor = System.Windows.Forms.Cursors.Default;
			lblXLMTM1.RightToLeft = System.Windows.Forms.RightToLeft.No;
			lblXLMTM1.UseMnemonic = true;
			lblXLMTM1.Visible = true;
			lblXLMTM1.AutoSize = false;
			lblXLMTM1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			lblXLMTM1.Name = "lblXLMTM1";
			Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			Label7.Text = "X軸LMT-";
			Label7.Size = new System.Drawing.Size(185, 25);
			Label7.Location = new System.Drawing.Point(312, 8);
			Label7.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Label7.TabIndex = 6;
			Label7.BackColor = System.Drawing.SystemColors.Control;
			Label7.Enabled = true;
			Label7.ForeColor = System.Drawing.SystemColors.ControlText;
			Label7.Cursor = System.Windows.Forms.Cursors.Default;
			Label7.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Label7.UseMnemonic = true;
			Label7.Visible = true;
			Label7.AutoSize = false;
			Label7.BorderStyle = System.Windows.Forms.BorderStyle.None;
			Label7.Name = "Label7";
			Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			Label2.Text = "X軸論理位置カウンタ";
			Label2.Size = new System.Drawing.Size(185, 25);
			Label2.Location = new System.Drawing.Point(16, 40);
			Label2.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Label2.TabIndex = 3;
			Label2.BackColor = System.Drawing.SystemColors.Control;
			Label2.Enabled = true;
			Label2.ForeColor = System.Drawing.SystemColors.ControlText;
			Label2.Cursor = System.Windows.Forms.Cursors.Default;
			Label2.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Label2.UseMnemonic = true;
			Label2.Visible = true;
			Label2.AutoSize = false;
			Label2.BorderStyle = System.Windows.Forms.BorderStyle.None;
			Label2.Name = "Label2";
			lblXLMTP1.TextAlign = System.Drawing.ContentAlignment.TopRight;
			lblXLMTP1.BackColor = System.Drawing.Color.White;
			lblXLMTP1.Size = new System.Drawing.Size(57, 25);
			lblXLMTP1.Location = new System.Drawing.Point(216, 8);
			lblXLMTP1.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			lblXLMTP1.TabIndex = 2;
			lblXLMTP1.Enabled = true;
			lblXLMTP1.ForeColor = System.Drawing.SystemColors.ControlText;
			lblXLMTP1.Cursor = System.Windows.Forms.Cursors.Default;
			lblXLMTP1.RightToLeft = System.Windows.Forms.RightToLeft.No;
			lblXLMTP1.UseMnemonic = true;
			lblXLMTP1.Visible = true;
			lblXLMTP1.AutoSize = false;
			lblXLMTP1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			lblXLMTP1.Name = "lblXLMTP1";
			Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			Label3.Text = "出力パルス";
			Label3.Size = new System.Drawing.Size(185, 25);
			Label3.Location = new System.Drawing.Point(16, 72);
			Label3.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Label3.TabIndex = 1;
			Label3.BackColor = System.Drawing.SystemColors.Control;
			Label3.Enabled = true;
			Label3.ForeColor = System.Drawing.SystemColors.ControlText;
			Label3.Cursor = System.Windows.Forms.Cursors.Default;
			Label3.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Label3.UseMnemonic = true;
			Label3.Visible = true;
			Label3.AutoSize = false;
			Label3.BorderStyle = System.Windows.Forms.BorderStyle.None;
			Label3.Name = "Label3";
			Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			Label1.Text = "X軸LMT+";
			Label1.Size = new System.Drawing.Size(185, 25);
			Label1.Location = new System.Drawing.Point(16, 8);
			Label1.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(128)));
			Label1.TabIndex = 0;
			Label1.BackColor = System.Drawing.SystemColors.Control;
			Label1.Enabled = true;
			Label1.ForeColor = System.Drawing.SystemColors.ControlText;
			Label1.Cursor = System.Windows.Forms.Cursors.Default;
			Label1.RightToLeft = System.Windows.Forms.RightToLeft.No;
			Label1.UseMnemonic = true;
			Label1.Visible = true;
			Label1.AutoSize = false;
			Label1.BorderStyle = System.Windows.Forms.BorderStyle.None;
			Label1.Name = "Label1";
			this.Controls.Add(Command9);
			this.Controls.Add(Command8);
			this.Controls.Add(Text8);
			this.Controls.Add(Text7);
			this.Controls.Add(Command7);
			this.Controls.Add(Command6);
			this.Controls.Add(Text6);
			this.Controls.Add(Text5);
			this.Controls.Add(Command5);
			this.Controls.Add(Command4);
			this.Controls.Add(Text4);
			this.Controls.Add(Text3);
			this.Controls.Add(Command3);
			this.Controls.Add(Text2);
			this.Controls.Add(Text1);
			this.Controls.Add(Command2);
			this.Controls.Add(Command1);
			this.Controls.Add(Label18);
			this.Controls.Add(Label17);
			this.Controls.Add(lblXLMTP4);
			this.Controls.Add(Label11);
			this.Controls.Add(Label8);
			this.Controls.Add(lblXLMTM4);
			this.Controls.Add(Label16);
			this.Controls.Add(Label15);
			this.Controls.Add(lblXLMTP3);
			this.Controls.Add(Label13);
			this.Controls.Add(Label12);
			this.Controls.Add(lblXLMTM3);
			this.Controls.Add(Label10);
			this.Controls.Add(Label9);
			this.Controls.Add(lblXLMTP2);
			this.Controls.Add(Label6);
			this.Controls.Add(Label5);
			this.Controls.Add(lblXLMTM2);
			this.Controls.Add(lblXLMTM1);
			this.Controls.Add(Label7);
			this.Controls.Add(Label2);
			this.Controls.Add(lblXLMTP1);
			this.Controls.Add(Label3);
			this.Controls.Add(Label1);
		}
		#region アップグレードサポート 

		/// <summary>
		/// Visual Basic Upgrade Support がこのクラスのインスタンスを作成するためのデフォルトのインスタンスを定義します。
		/// クラス ハンドルが破棄され、再作成されている場合、インスタンスも再作成されます。
		/// </summary>
		public static Form1 DefInstance
		{
			get
			{
				// A null or disposed default is replaced by a new form. The flag brackets the
				// constructor call so the constructor takes its first branch and stores itself.
				if (m_vb6FormDefInstance == null || m_vb6FormDefInstance.IsDisposed)
				{
					m_InitializingDefInstance = true;
					m_vb6FormDefInstance = new Form1();
					m_InitializingDefInstance = false;
				}
				return m_vb6FormDefInstance;
			}
			set
			{
				m_vb6FormDefInstance = value;
			}
		}
		#endregion

		bool CheckPulse(double PulseData)
		{
			bool functionReturnValue = false;

			// Accepts 0 through 4294967295, the unsigned 32-bit range. Anything else shows a
			// message box and returns false, so no call reaches the board. Example: Val("-5")
			// gives -5, which is rejected; Val("abc") gives 0, which passes.
			if (PulseData < 0 | PulseData > 4294967295.0)
			{
				Interaction.MsgBox("出力パルスが範囲外です。出力パルスは、0～4294967295です。");
				functionReturnValue = false;
			}
			else
			{
				functionReturnValue = true;
			}

			return functionReturnValue;
		}

		//クリックされたときのイベント
		private void Command1_Click(object eventSender, System.EventArgs eventArgs)
		{
			// The buttons pair up by board: Command1/Command2 use board 0 and Text2,
			// Command5/Command4 use board 1 and Text3, Command7/Command6 use board 2 and Text5,
			// and Command9/Command8 use board 3 and Text7. The + buttons send command 32 and the -
			// buttons send 33, after the pulse count is written with argument 15.
			int Board = 0;
			double Pulse;
			if (BoardOk[Board] == 1)
			{
				Pulse = Conversion.Val(Text2.Text);
				if (CheckPulse(Pulse))
				{
					MC8043P_DLL.Nmc_Pulse_VB(Board, 15, Pulse);
					MC8043P_DLL.Nmc_Command(Board, 1, 32);
				}
			}
		}

		//クリックされたときのイベント
		private void Command2_Click(object eventSender, System.EventArgs eventArgs)
		{
			int Board = 0;
			double Pulse;
			if (BoardOk[Board] == 1)
			{
				Pulse = Conversion.Val(Text2.Text);
				if (CheckPulse(Pulse))
				{
					MC8043P_DLL.Nmc_Pulse_VB(Board, 15, Pulse);
					MC8043P_DLL.Nmc_Command(Board, 1, 33);
				}
			}
		}

		//クリックされたときのイベント
		private void Command5_Click(object eventSender, System.EventArgs eventArgs)
		{
			// Same as Command1_Click, but for board 1 with the pulse count taken from Text3.
			int Board = 1;
			double Pulse;
			if (BoardOk[Board] == 1)
			{
				Pulse = Conversion.Val(Text3.Text);
				if (CheckPulse(Pulse))
				{
					MC8043P_DLL.Nmc_Pulse_VB(Board, 15, Pulse);
					MC8043P_DLL.Nmc_Command(Board, 1, 32);
				}
			}
		}

		//クリックされたときのイベント
		private void Command4_Click(object eventSender, System.EventArgs eventArgs)
		{
			int Board = 1;
			double Pulse;
			if (BoardOk[Board] == 1)
			{
				Pulse = Conversion.Val(Text3.Text);
				if (CheckPulse(Pulse))
				{
					MC8043P_DLL.Nmc_Pulse_VB(Board, 15, Pulse);
					MC8043P_DLL.Nmc_Command(Board, 1, 33);
				}
			}
		}

		//クリックされたときのイベント
		private void Command7_Click(object eventSender, System.EventArgs eventArgs)
		{
			int Board = 2;
			double Pulse;
			if (BoardOk[Board] == 1)
			{
				Pulse = Conversion.Val(Text5.Text);
				if (CheckPulse(Pulse))
				{
					MC8043P_DLL.Nmc_Pulse_VB(Board, 15, Pulse);
					MC8043P_DLL.Nmc_Command(Board, 1, 32);
				}
			}
		}

		//クリックされたときのイベント
		private void Command6_Click(object eventSender, System.EventArgs eventArgs)
		{
			int Board = 2;
			double Pulse;
			if (BoardOk[Board] == 1)
			{
				Pulse = Conversion.Val(Text5.Text);
				if (CheckPulse(Pulse))
				{
					MC8043P_DLL.Nmc_Pulse_VB(Board, 15, Pulse);
					MC8043P_DLL.Nmc_Command(Board, 1, 33);
				}
			}
		}

		//クリックされたときのイベント
		private void Command9_Click(object eventSender, System.EventArgs eventArgs)
		{
			int Board = 3;
			double Pulse;
			if (BoardOk[Board] == 1)
			{
				Pulse = Conversion.Val(Text7.Text);
				if (CheckPulse(Pulse))
				{
					MC8043P_DLL.Nmc_Pulse_VB(Board, 15, Pulse);
					MC8043P_DLL.Nmc_Command(Board, 1, 32);
				}
			}
		}

		//クリックされたときのイベント
		private void Command8_Click(object eventSender, System.EventArgs eventArgs)
		{
			int Board = 3;
			double Pulse;
			if (BoardOk[Board] == 1)
			{
				Pulse = Conversion.Val(Text7.Text);
				if (CheckPulse(Pulse))
				{
					MC8043P_DLL.Nmc_Pulse_VB(Board, 15, Pulse);
					MC8043P_DLL.Nmc_Command(Board, 1, 33);
				}
			}
		}

		//クリックされたときのイベント
		private void Command3_Click(object eventSender, System.EventArgs eventArgs)
		{
			int Ret;
			// A return of 0 is treated as a failed close and reported. Environment.Exit then ends
			// the process whatever the result was.
			Ret = MC8043P_DLL.CloseAllMC8043P();
			if (Ret == 0)
			{
				Interaction.MsgBox("ボードクローズに失敗しました");
			}

			Environment.Exit(0);
		}


		// フォームのロード時のイベント
		private void Form1_Load(object eventSender, System.EventArgs eventArgs)
		{
			int i;
			int Ret;

			// Each index is opened on its own, so a missing board only shows a message and leaves
			// its flag at 0. The other boards are still opened and configured.
			for (i = 0; i <= 3; i++)
			{
				//MC8043Pのオープン
				Ret = MC8043P_DLL.OpenMC8043P(i);
				if (Ret == 0)
				{
					Interaction.MsgBox("ボード番号 " + i.ToString() + " のボードがありません");
					BoardOk[i] = 0;
				}
				else
				{
					// The flag is set before configuration. The sequence below starts with
					// Nmc_Reset, writes registers 1 to 3, then sets motion parameters, pulse count
					// and both counters. Each call uses the same argument 15 as the click
					// handlers.
					BoardOk[i] = 1;
					//初期化
					MC8043P_DLL.Nmc_Reset(i);
					//Reg1のセット
					MC8043P_DLL.Nmc_WriteReg1(i, 15, 0);
					//Reg2のセット
					MC8043P_DLL.Nmc_WriteReg2(i, 15, 0);
					//Reg3のセット
					MC8043P_DLL.Nmc_WriteReg3(i, 15, 0);
					//加速オフセットのセット
					MC8043P_DLL.Nmc_AccOfst(i, 15, 0);
					//レンジのセット
					MC8043P_DLL.Nmc_Range(i, 15, 800000);
					//ジャークのセット
					MC8043P_DLL.Nmc_Jerk(i, 15, 1010);
					//加速度のセット
					MC8043P_DLL.Nmc_Acc(i, 15, 100);
					//減速度のセット
					MC8043P_DLL.Nmc_Dec(i, 15, 100);
					//始速度のセット
					MC8043P_DLL.Nmc_StartSpd(i, 15, 100);
					//運転速度のセット
					MC8043P_DLL.Nmc_Speed(i, 15, 1000);
					//出力パルスのセット
					MC8043P_DLL.Nmc_Pulse_VB(i, 15, 10000);
					//論理カウンタのセット
					MC8043P_DLL.Nmc_Lp(i, 15, 0);
					//実カウンタのセット
					MC8043P_DLL.Nmc_Ep(i, 15, 0);

				}
			}
			// 表示
			Timer1.Enabled = true;
		}

		//フォームのクローズ時のイベント
		private void Form1_Closed(object eventSender, System.EventArgs eventArgs)
		{
			int Ret;
			// Runs when the window closes by normal means and reports a close failure the same way
			// as the 終了 button.
			Ret = MC8043P_DLL.CloseAllMC8043P();
			if (Ret == 0)
			{
				Interaction.MsgBox("ボードクローズに失敗しました");
			}
		}

		//タイマー割り込み時のイベント
		private void Timer1_Tick(object eventSender, System.EventArgs eventArgs)
		{
			int Data;
			// Each open board is polled on every tick. In the value read from register 2 for axis
			// 1, bit 0x4 drives the LMT+ label and bit 0x8 drives the LMT- label. Example: Data =
			// 0x0C shows ON for both labels, and 0x04 shows ON and OFF. "ON " is padded to the
			// width of "OFF".
			if (BoardOk[0] == 1)
			{
				// Reg2の読み出し
				Data = MC8043P_DLL.Nmc_ReadReg2(0, 1);
				if ((Data & 0x4) != 0)
				{
					lblXLMTP1.Text = "ON ";
				}
				else
				{
					lblXLMTP1.Text = "OFF";
				}
				if ((Data & 0x8) != 0)
				{
					lblXLMTM1.Text = "ON ";
				}
				else
				{
					lblXLMTM1.Text = "OFF";
				}
				// 現在位置の読み出し
				Text1.Text = MC8043P_DLL.Nmc_ReadLp(0, 1).ToString();
			}

			// Board 1 is handled the same way, writing to lblXLMTP2, lblXLMTM2 and Text4. Because
			// the position box is overwritten on every tick, anything typed into it is replaced
			// within 20 ms.
			if (BoardOk[1] == 1)
			{
				// Reg2の読み出し
				Data = MC8043P_DLL.Nmc_ReadReg2(1, 1);
				if ((Data & 0x4) != 0)
				{
					lblXLMTP2.Text = "ON ";
				}
				else
				{
					lblXLMTP2.Text = "OFF";
				}
				if ((Data & 0x8) != 0)
				{
					lblXLMTM2.Text = "ON ";
				}
				else
				{
					lblXLMTM2.Text = "OFF";
				}
				// 現在位置の読み出し
				Text4.Text = MC8043P_DLL.Nmc_ReadLp(1, 1).ToString();
			}

			// Board 2 is handled the same way, writing to lblXLMTP3, lblXLMTM3 and Text6.
			if (BoardOk[2] == 1)
			{
				// Reg2の読み出し
				Data = MC8043P_DLL.Nmc_ReadReg2(2, 1);
				if ((Data & 0x4) != 0)
				{
					lblXLMTP3.Text = "ON ";
				}
				else
				{
					lblXLMTP3.Text = "OFF";
				}
				if ((Data & 0x8) != 0)
				{
					lblXLMTM3.Text = "ON ";
				}
				else
				{
					lblXLMTM3.Text = "OFF";
				}
				// 現在位置の読み出し
				Text6.Text = MC8043P_DLL.Nmc_ReadLp(2, 1).ToString();
			}

			// Board 3 is handled the same way, writing to lblXLMTP4, lblXLMTM4 and Text8.
			if (BoardOk[3] == 1)
			{
				// Reg2の読み出し
				Data = MC8043P_DLL.Nmc_ReadReg2(3, 1);
				if ((Data & 0x4) != 0)
				{
					lblXLMTP4.Text = "ON ";
				}
				else
				{
					lblXLMTP4.Text = "OFF";
				}
				if ((Data & 0x8) != 0)
				{
					lblXLMTM4.Text = "ON ";
				}
				else
				{
					lblXLMTM4.Text = "OFF";
				}
				// 現在位置の読み出し
				Text8.Text = MC8043P_DLL.Nmc_ReadLp(3, 1).ToString();
			}
		}

	}
}
