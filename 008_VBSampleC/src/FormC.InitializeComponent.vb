Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Namespace VBSampleC
Partial Friend Class FormC
	Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナ サポート コード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me._CmdDrvStop_15 = New System.Windows.Forms.Button
		Me._CmdDrvPls_15 = New System.Windows.Forms.Button
		Me._CmdDrvMns_15 = New System.Windows.Forms.Button
		Me._TextPulse_15 = New System.Windows.Forms.TextBox
		Me._CmdDrvStop_14 = New System.Windows.Forms.Button
		Me._CmdDrvPls_14 = New System.Windows.Forms.Button
		Me._CmdDrvMns_14 = New System.Windows.Forms.Button
		Me._TextPulse_14 = New System.Windows.Forms.TextBox
		Me._CmdDrvStop_13 = New System.Windows.Forms.Button
		Me._CmdDrvPls_13 = New System.Windows.Forms.Button
		Me._CmdDrvMns_13 = New System.Windows.Forms.Button
		Me._TextPulse_13 = New System.Windows.Forms.TextBox
		Me._CmdDrvStop_12 = New System.Windows.Forms.Button
		Me._CmdDrvPls_12 = New System.Windows.Forms.Button
		Me._CmdDrvMns_12 = New System.Windows.Forms.Button
		Me._TextPulse_12 = New System.Windows.Forms.TextBox
		Me._CmdDrvStop_11 = New System.Windows.Forms.Button
		Me._CmdDrvPls_11 = New System.Windows.Forms.Button
		Me._CmdDrvMns_11 = New System.Windows.Forms.Button
		Me._TextPulse_11 = New System.Windows.Forms.TextBox
		Me._CmdDrvStop_10 = New System.Windows.Forms.Button
		Me._CmdDrvPls_10 = New System.Windows.Forms.Button
		Me._CmdDrvMns_10 = New System.Windows.Forms.Button
		Me._TextPulse_10 = New System.Windows.Forms.TextBox
		Me._CmdDrvStop_9 = New System.Windows.Forms.Button
		Me._CmdDrvPls_9 = New System.Windows.Forms.Button
		Me._CmdDrvMns_9 = New System.Windows.Forms.Button
		Me._TextPulse_9 = New System.Windows.Forms.TextBox
		Me._CmdDrvStop_8 = New System.Windows.Forms.Button
		Me._CmdDrvPls_8 = New System.Windows.Forms.Button
		Me._CmdDrvMns_8 = New System.Windows.Forms.Button
		Me._TextPulse_8 = New System.Windows.Forms.TextBox
		Me._CmdDrvStop_7 = New System.Windows.Forms.Button
		Me._CmdDrvPls_7 = New System.Windows.Forms.Button
		Me._CmdDrvMns_7 = New System.Windows.Forms.Button
		Me._TextPulse_7 = New System.Windows.Forms.TextBox
		Me._CmdDrvStop_6 = New System.Windows.Forms.Button
		Me._CmdDrvPls_6 = New System.Windows.Forms.Button
		Me._CmdDrvMns_6 = New System.Windows.Forms.Button
		Me._TextPulse_6 = New System.Windows.Forms.TextBox
		Me._CmdDrvStop_5 = New System.Windows.Forms.Button
		Me._CmdDrvPls_5 = New System.Windows.Forms.Button
		Me._CmdDrvMns_5 = New System.Windows.Forms.Button
		Me._TextPulse_5 = New System.Windows.Forms.TextBox
		Me._CmdDrvStop_4 = New System.Windows.Forms.Button
		Me._CmdDrvPls_4 = New System.Windows.Forms.Button
		Me._CmdDrvMns_4 = New System.Windows.Forms.Button
		Me._TextPulse_4 = New System.Windows.Forms.TextBox
		Me._CmdDrvStop_3 = New System.Windows.Forms.Button
		Me._CmdDrvPls_3 = New System.Windows.Forms.Button
		Me._CmdDrvMns_3 = New System.Windows.Forms.Button
		Me._TextPulse_3 = New System.Windows.Forms.TextBox
		Me._CmdDrvStop_2 = New System.Windows.Forms.Button
		Me._CmdDrvPls_2 = New System.Windows.Forms.Button
		Me._CmdDrvMns_2 = New System.Windows.Forms.Button
		Me._TextPulse_2 = New System.Windows.Forms.TextBox
		Me._CmdDrvStop_1 = New System.Windows.Forms.Button
		Me._CmdDrvPls_1 = New System.Windows.Forms.Button
		Me._CmdDrvMns_1 = New System.Windows.Forms.Button
		Me._TextPulse_1 = New System.Windows.Forms.TextBox
		Me._CmdDrvStop_0 = New System.Windows.Forms.Button
		Me.CmdEnd = New System.Windows.Forms.Button
		Me._TextPulse_0 = New System.Windows.Forms.TextBox
		Me.Timer1 = New System.Windows.Forms.Timer(components)
		Me._CmdDrvMns_0 = New System.Windows.Forms.Button
		Me._CmdDrvPls_0 = New System.Windows.Forms.Button
		Me._lblLp_15 = New System.Windows.Forms.Label
		Me._lblLp_14 = New System.Windows.Forms.Label
		Me._lblLp_13 = New System.Windows.Forms.Label
		Me._lblLp_12 = New System.Windows.Forms.Label
		Me._lblLp_11 = New System.Windows.Forms.Label
		Me._lblLp_10 = New System.Windows.Forms.Label
		Me._lblLp_9 = New System.Windows.Forms.Label
		Me._lblLp_8 = New System.Windows.Forms.Label
		Me._lblLp_7 = New System.Windows.Forms.Label
		Me._lblLp_6 = New System.Windows.Forms.Label
		Me._lblLp_5 = New System.Windows.Forms.Label
		Me._lblLp_4 = New System.Windows.Forms.Label
		Me._lblLp_3 = New System.Windows.Forms.Label
		Me._lblLp_2 = New System.Windows.Forms.Label
		Me._lblLp_1 = New System.Windows.Forms.Label
		Me._lblLp_0 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me._Lbl_No_15 = New System.Windows.Forms.Label
		Me._lblLMTP_15 = New System.Windows.Forms.Label
		Me._lblLMTM_15 = New System.Windows.Forms.Label
		Me._Lbl_No_14 = New System.Windows.Forms.Label
		Me._lblLMTP_14 = New System.Windows.Forms.Label
		Me._lblLMTM_14 = New System.Windows.Forms.Label
		Me._Lbl_No_13 = New System.Windows.Forms.Label
		Me._lblLMTP_13 = New System.Windows.Forms.Label
		Me._lblLMTM_13 = New System.Windows.Forms.Label
		Me._Lbl_No_12 = New System.Windows.Forms.Label
		Me._lblLMTP_12 = New System.Windows.Forms.Label
		Me._lblLMTM_12 = New System.Windows.Forms.Label
		Me._Lbl_No_11 = New System.Windows.Forms.Label
		Me._lblLMTP_11 = New System.Windows.Forms.Label
		Me._lblLMTM_11 = New System.Windows.Forms.Label
		Me._Lbl_No_10 = New System.Windows.Forms.Label
		Me._lblLMTP_10 = New System.Windows.Forms.Label
		Me._lblLMTM_10 = New System.Windows.Forms.Label
		Me._Lbl_No_9 = New System.Windows.Forms.Label
		Me._lblLMTP_9 = New System.Windows.Forms.Label
		Me._lblLMTM_9 = New System.Windows.Forms.Label
		Me._Lbl_No_8 = New System.Windows.Forms.Label
		Me._lblLMTP_8 = New System.Windows.Forms.Label
		Me._lblLMTM_8 = New System.Windows.Forms.Label
		Me._Lbl_No_7 = New System.Windows.Forms.Label
		Me._lblLMTP_7 = New System.Windows.Forms.Label
		Me._lblLMTM_7 = New System.Windows.Forms.Label
		Me._Lbl_No_6 = New System.Windows.Forms.Label
		Me._lblLMTP_6 = New System.Windows.Forms.Label
		Me._lblLMTM_6 = New System.Windows.Forms.Label
		Me._Lbl_No_5 = New System.Windows.Forms.Label
		Me._lblLMTP_5 = New System.Windows.Forms.Label
		Me._lblLMTM_5 = New System.Windows.Forms.Label
		Me._Lbl_No_4 = New System.Windows.Forms.Label
		Me._lblLMTP_4 = New System.Windows.Forms.Label
		Me._lblLMTM_4 = New System.Windows.Forms.Label
		Me._Lbl_No_3 = New System.Windows.Forms.Label
		Me._lblLMTP_3 = New System.Windows.Forms.Label
		Me._lblLMTM_3 = New System.Windows.Forms.Label
		Me._Lbl_No_2 = New System.Windows.Forms.Label
		Me._lblLMTP_2 = New System.Windows.Forms.Label
		Me._lblLMTM_2 = New System.Windows.Forms.Label
		Me._Lbl_No_1 = New System.Windows.Forms.Label
		Me._lblLMTP_1 = New System.Windows.Forms.Label
		Me._lblLMTM_1 = New System.Windows.Forms.Label
		Me._Lbl_No_0 = New System.Windows.Forms.Label
		Me._lblLMTP_0 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me._lblLMTM_0 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.CmdDrvMns_Renamed = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(components)
		Me.CmdDrvPls = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(components)
		Me.CmdDrvStop = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(components)
		Me.Lbl_No = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.TextPulse = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.lblLMTM = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.lblLMTP = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.lblLp = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		CType(Me.CmdDrvMns_Renamed, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CmdDrvPls, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CmdDrvStop, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Lbl_No, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextPulse, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblLMTM, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblLMTP, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblLp, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'_CmdDrvStop_15
		'
		Me._CmdDrvStop_15.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvStop_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvStop_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvStop.SetIndex(Me._CmdDrvStop_15, CType(15, Short))
		Me._CmdDrvStop_15.Location = New System.Drawing.Point(420, 567)
		Me._CmdDrvStop_15.Name = "_CmdDrvStop_15"
		Me._CmdDrvStop_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvStop_15.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvStop_15.TabIndex = 115
		Me._CmdDrvStop_15.Text = "停止"
		Me._CmdDrvStop_15.UseVisualStyleBackColor = False
		'
		'_CmdDrvPls_15
		'
		Me._CmdDrvPls_15.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvPls_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvPls_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvPls.SetIndex(Me._CmdDrvPls_15, CType(15, Short))
		Me._CmdDrvPls_15.Location = New System.Drawing.Point(336, 567)
		Me._CmdDrvPls_15.Name = "_CmdDrvPls_15"
		Me._CmdDrvPls_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvPls_15.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvPls_15.TabIndex = 113
		Me._CmdDrvPls_15.Text = "＋"
		Me._CmdDrvPls_15.UseVisualStyleBackColor = False
		'
		'_CmdDrvMns_15
		'
		Me._CmdDrvMns_15.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvMns_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvMns_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvMns_Renamed.SetIndex(Me._CmdDrvMns_15, CType(15, Short))
		Me._CmdDrvMns_15.Location = New System.Drawing.Point(378, 567)
		Me._CmdDrvMns_15.Name = "_CmdDrvMns_15"
		Me._CmdDrvMns_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvMns_15.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvMns_15.TabIndex = 112
		Me._CmdDrvMns_15.Text = "－"
		Me._CmdDrvMns_15.UseVisualStyleBackColor = False
		'
		'_TextPulse_15
		'
		Me._TextPulse_15.AcceptsReturn = True
		Me._TextPulse_15.BackColor = System.Drawing.SystemColors.Window
		Me._TextPulse_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextPulse_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextPulse.SetIndex(Me._TextPulse_15, CType(15, Short))
		Me._TextPulse_15.Location = New System.Drawing.Point(238, 573)
		Me._TextPulse_15.MaxLength = 0
		Me._TextPulse_15.Name = "_TextPulse_15"
		Me._TextPulse_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextPulse_15.Size = New System.Drawing.Size(80, 19)
		Me._TextPulse_15.TabIndex = 111
		Me._TextPulse_15.Text = "0"
		Me._TextPulse_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CmdDrvStop_14
		'
		Me._CmdDrvStop_14.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvStop_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvStop_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvStop.SetIndex(Me._CmdDrvStop_14, CType(14, Short))
		Me._CmdDrvStop_14.Location = New System.Drawing.Point(420, 531)
		Me._CmdDrvStop_14.Name = "_CmdDrvStop_14"
		Me._CmdDrvStop_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvStop_14.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvStop_14.TabIndex = 108
		Me._CmdDrvStop_14.Text = "停止"
		Me._CmdDrvStop_14.UseVisualStyleBackColor = False
		'
		'_CmdDrvPls_14
		'
		Me._CmdDrvPls_14.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvPls_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvPls_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvPls.SetIndex(Me._CmdDrvPls_14, CType(14, Short))
		Me._CmdDrvPls_14.Location = New System.Drawing.Point(336, 531)
		Me._CmdDrvPls_14.Name = "_CmdDrvPls_14"
		Me._CmdDrvPls_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvPls_14.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvPls_14.TabIndex = 106
		Me._CmdDrvPls_14.Text = "＋"
		Me._CmdDrvPls_14.UseVisualStyleBackColor = False
		'
		'_CmdDrvMns_14
		'
		Me._CmdDrvMns_14.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvMns_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvMns_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvMns_Renamed.SetIndex(Me._CmdDrvMns_14, CType(14, Short))
		Me._CmdDrvMns_14.Location = New System.Drawing.Point(378, 531)
		Me._CmdDrvMns_14.Name = "_CmdDrvMns_14"
		Me._CmdDrvMns_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvMns_14.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvMns_14.TabIndex = 105
		Me._CmdDrvMns_14.Text = "－"
		Me._CmdDrvMns_14.UseVisualStyleBackColor = False
		'
		'_TextPulse_14
		'
		Me._TextPulse_14.AcceptsReturn = True
		Me._TextPulse_14.BackColor = System.Drawing.SystemColors.Window
		Me._TextPulse_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextPulse_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextPulse.SetIndex(Me._TextPulse_14, CType(14, Short))
		Me._TextPulse_14.Location = New System.Drawing.Point(238, 537)
		Me._TextPulse_14.MaxLength = 0
		Me._TextPulse_14.Name = "_TextPulse_14"
		Me._TextPulse_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextPulse_14.Size = New System.Drawing.Size(80, 19)
		Me._TextPulse_14.TabIndex = 104
		Me._TextPulse_14.Text = "0"
		Me._TextPulse_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CmdDrvStop_13
		'
		Me._CmdDrvStop_13.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvStop_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvStop_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvStop.SetIndex(Me._CmdDrvStop_13, CType(13, Short))
		Me._CmdDrvStop_13.Location = New System.Drawing.Point(420, 495)
		Me._CmdDrvStop_13.Name = "_CmdDrvStop_13"
		Me._CmdDrvStop_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvStop_13.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvStop_13.TabIndex = 101
		Me._CmdDrvStop_13.Text = "停止"
		Me._CmdDrvStop_13.UseVisualStyleBackColor = False
		'
		'_CmdDrvPls_13
		'
		Me._CmdDrvPls_13.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvPls_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvPls_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvPls.SetIndex(Me._CmdDrvPls_13, CType(13, Short))
		Me._CmdDrvPls_13.Location = New System.Drawing.Point(336, 495)
		Me._CmdDrvPls_13.Name = "_CmdDrvPls_13"
		Me._CmdDrvPls_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvPls_13.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvPls_13.TabIndex = 99
		Me._CmdDrvPls_13.Text = "＋"
		Me._CmdDrvPls_13.UseVisualStyleBackColor = False
		'
		'_CmdDrvMns_13
		'
		Me._CmdDrvMns_13.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvMns_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvMns_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvMns_Renamed.SetIndex(Me._CmdDrvMns_13, CType(13, Short))
		Me._CmdDrvMns_13.Location = New System.Drawing.Point(378, 495)
		Me._CmdDrvMns_13.Name = "_CmdDrvMns_13"
		Me._CmdDrvMns_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvMns_13.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvMns_13.TabIndex = 98
		Me._CmdDrvMns_13.Text = "－"
		Me._CmdDrvMns_13.UseVisualStyleBackColor = False
		'
		'_TextPulse_13
		'
		Me._TextPulse_13.AcceptsReturn = True
		Me._TextPulse_13.BackColor = System.Drawing.SystemColors.Window
		Me._TextPulse_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextPulse_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextPulse.SetIndex(Me._TextPulse_13, CType(13, Short))
		Me._TextPulse_13.Location = New System.Drawing.Point(238, 501)
		Me._TextPulse_13.MaxLength = 0
		Me._TextPulse_13.Name = "_TextPulse_13"
		Me._TextPulse_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextPulse_13.Size = New System.Drawing.Size(80, 19)
		Me._TextPulse_13.TabIndex = 97
		Me._TextPulse_13.Text = "0"
		Me._TextPulse_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CmdDrvStop_12
		'
		Me._CmdDrvStop_12.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvStop_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvStop_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvStop.SetIndex(Me._CmdDrvStop_12, CType(12, Short))
		Me._CmdDrvStop_12.Location = New System.Drawing.Point(420, 459)
		Me._CmdDrvStop_12.Name = "_CmdDrvStop_12"
		Me._CmdDrvStop_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvStop_12.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvStop_12.TabIndex = 94
		Me._CmdDrvStop_12.Text = "停止"
		Me._CmdDrvStop_12.UseVisualStyleBackColor = False
		'
		'_CmdDrvPls_12
		'
		Me._CmdDrvPls_12.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvPls_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvPls_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvPls.SetIndex(Me._CmdDrvPls_12, CType(12, Short))
		Me._CmdDrvPls_12.Location = New System.Drawing.Point(336, 459)
		Me._CmdDrvPls_12.Name = "_CmdDrvPls_12"
		Me._CmdDrvPls_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvPls_12.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvPls_12.TabIndex = 92
		Me._CmdDrvPls_12.Text = "＋"
		Me._CmdDrvPls_12.UseVisualStyleBackColor = False
		'
		'_CmdDrvMns_12
		'
		Me._CmdDrvMns_12.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvMns_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvMns_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvMns_Renamed.SetIndex(Me._CmdDrvMns_12, CType(12, Short))
		Me._CmdDrvMns_12.Location = New System.Drawing.Point(378, 459)
		Me._CmdDrvMns_12.Name = "_CmdDrvMns_12"
		Me._CmdDrvMns_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvMns_12.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvMns_12.TabIndex = 91
		Me._CmdDrvMns_12.Text = "－"
		Me._CmdDrvMns_12.UseVisualStyleBackColor = False
		'
		'_TextPulse_12
		'
		Me._TextPulse_12.AcceptsReturn = True
		Me._TextPulse_12.BackColor = System.Drawing.SystemColors.Window
		Me._TextPulse_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextPulse_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextPulse.SetIndex(Me._TextPulse_12, CType(12, Short))
		Me._TextPulse_12.Location = New System.Drawing.Point(238, 465)
		Me._TextPulse_12.MaxLength = 0
		Me._TextPulse_12.Name = "_TextPulse_12"
		Me._TextPulse_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextPulse_12.Size = New System.Drawing.Size(80, 19)
		Me._TextPulse_12.TabIndex = 90
		Me._TextPulse_12.Text = "0"
		Me._TextPulse_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CmdDrvStop_11
		'
		Me._CmdDrvStop_11.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvStop_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvStop_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvStop.SetIndex(Me._CmdDrvStop_11, CType(11, Short))
		Me._CmdDrvStop_11.Location = New System.Drawing.Point(420, 423)
		Me._CmdDrvStop_11.Name = "_CmdDrvStop_11"
		Me._CmdDrvStop_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvStop_11.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvStop_11.TabIndex = 87
		Me._CmdDrvStop_11.Text = "停止"
		Me._CmdDrvStop_11.UseVisualStyleBackColor = False
		'
		'_CmdDrvPls_11
		'
		Me._CmdDrvPls_11.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvPls_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvPls_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvPls.SetIndex(Me._CmdDrvPls_11, CType(11, Short))
		Me._CmdDrvPls_11.Location = New System.Drawing.Point(336, 423)
		Me._CmdDrvPls_11.Name = "_CmdDrvPls_11"
		Me._CmdDrvPls_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvPls_11.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvPls_11.TabIndex = 85
		Me._CmdDrvPls_11.Text = "＋"
		Me._CmdDrvPls_11.UseVisualStyleBackColor = False
		'
		'_CmdDrvMns_11
		'
		Me._CmdDrvMns_11.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvMns_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvMns_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvMns_Renamed.SetIndex(Me._CmdDrvMns_11, CType(11, Short))
		Me._CmdDrvMns_11.Location = New System.Drawing.Point(378, 423)
		Me._CmdDrvMns_11.Name = "_CmdDrvMns_11"
		Me._CmdDrvMns_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvMns_11.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvMns_11.TabIndex = 84
		Me._CmdDrvMns_11.Text = "－"
		Me._CmdDrvMns_11.UseVisualStyleBackColor = False
		'
		'_TextPulse_11
		'
		Me._TextPulse_11.AcceptsReturn = True
		Me._TextPulse_11.BackColor = System.Drawing.SystemColors.Window
		Me._TextPulse_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextPulse_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextPulse.SetIndex(Me._TextPulse_11, CType(11, Short))
		Me._TextPulse_11.Location = New System.Drawing.Point(238, 429)
		Me._TextPulse_11.MaxLength = 0
		Me._TextPulse_11.Name = "_TextPulse_11"
		Me._TextPulse_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextPulse_11.Size = New System.Drawing.Size(80, 19)
		Me._TextPulse_11.TabIndex = 83
		Me._TextPulse_11.Text = "0"
		Me._TextPulse_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CmdDrvStop_10
		'
		Me._CmdDrvStop_10.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvStop_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvStop_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvStop.SetIndex(Me._CmdDrvStop_10, CType(10, Short))
		Me._CmdDrvStop_10.Location = New System.Drawing.Point(420, 387)
		Me._CmdDrvStop_10.Name = "_CmdDrvStop_10"
		Me._CmdDrvStop_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvStop_10.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvStop_10.TabIndex = 80
		Me._CmdDrvStop_10.Text = "停止"
		Me._CmdDrvStop_10.UseVisualStyleBackColor = False
		'
		'_CmdDrvPls_10
		'
		Me._CmdDrvPls_10.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvPls_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvPls_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvPls.SetIndex(Me._CmdDrvPls_10, CType(10, Short))
		Me._CmdDrvPls_10.Location = New System.Drawing.Point(336, 387)
		Me._CmdDrvPls_10.Name = "_CmdDrvPls_10"
		Me._CmdDrvPls_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvPls_10.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvPls_10.TabIndex = 78
		Me._CmdDrvPls_10.Text = "＋"
		Me._CmdDrvPls_10.UseVisualStyleBackColor = False
		'
		'_CmdDrvMns_10
		'
		Me._CmdDrvMns_10.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvMns_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvMns_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvMns_Renamed.SetIndex(Me._CmdDrvMns_10, CType(10, Short))
		Me._CmdDrvMns_10.Location = New System.Drawing.Point(378, 387)
		Me._CmdDrvMns_10.Name = "_CmdDrvMns_10"
		Me._CmdDrvMns_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvMns_10.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvMns_10.TabIndex = 77
		Me._CmdDrvMns_10.Text = "－"
		Me._CmdDrvMns_10.UseVisualStyleBackColor = False
		'
		'_TextPulse_10
		'
		Me._TextPulse_10.AcceptsReturn = True
		Me._TextPulse_10.BackColor = System.Drawing.SystemColors.Window
		Me._TextPulse_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextPulse_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextPulse.SetIndex(Me._TextPulse_10, CType(10, Short))
		Me._TextPulse_10.Location = New System.Drawing.Point(238, 393)
		Me._TextPulse_10.MaxLength = 0
		Me._TextPulse_10.Name = "_TextPulse_10"
		Me._TextPulse_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextPulse_10.Size = New System.Drawing.Size(80, 19)
		Me._TextPulse_10.TabIndex = 76
		Me._TextPulse_10.Text = "0"
		Me._TextPulse_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CmdDrvStop_9
		'
		Me._CmdDrvStop_9.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvStop_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvStop_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvStop.SetIndex(Me._CmdDrvStop_9, CType(9, Short))
		Me._CmdDrvStop_9.Location = New System.Drawing.Point(420, 351)
		Me._CmdDrvStop_9.Name = "_CmdDrvStop_9"
		Me._CmdDrvStop_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvStop_9.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvStop_9.TabIndex = 73
		Me._CmdDrvStop_9.Text = "停止"
		Me._CmdDrvStop_9.UseVisualStyleBackColor = False
		'
		'_CmdDrvPls_9
		'
		Me._CmdDrvPls_9.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvPls_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvPls_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvPls.SetIndex(Me._CmdDrvPls_9, CType(9, Short))
		Me._CmdDrvPls_9.Location = New System.Drawing.Point(336, 351)
		Me._CmdDrvPls_9.Name = "_CmdDrvPls_9"
		Me._CmdDrvPls_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvPls_9.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvPls_9.TabIndex = 71
		Me._CmdDrvPls_9.Text = "＋"
		Me._CmdDrvPls_9.UseVisualStyleBackColor = False
		'
		'_CmdDrvMns_9
		'
		Me._CmdDrvMns_9.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvMns_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvMns_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvMns_Renamed.SetIndex(Me._CmdDrvMns_9, CType(9, Short))
		Me._CmdDrvMns_9.Location = New System.Drawing.Point(378, 351)
		Me._CmdDrvMns_9.Name = "_CmdDrvMns_9"
		Me._CmdDrvMns_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvMns_9.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvMns_9.TabIndex = 70
		Me._CmdDrvMns_9.Text = "－"
		Me._CmdDrvMns_9.UseVisualStyleBackColor = False
		'
		'_TextPulse_9
		'
		Me._TextPulse_9.AcceptsReturn = True
		Me._TextPulse_9.BackColor = System.Drawing.SystemColors.Window
		Me._TextPulse_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextPulse_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextPulse.SetIndex(Me._TextPulse_9, CType(9, Short))
		Me._TextPulse_9.Location = New System.Drawing.Point(238, 357)
		Me._TextPulse_9.MaxLength = 0
		Me._TextPulse_9.Name = "_TextPulse_9"
		Me._TextPulse_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextPulse_9.Size = New System.Drawing.Size(80, 19)
		Me._TextPulse_9.TabIndex = 69
		Me._TextPulse_9.Text = "0"
		Me._TextPulse_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CmdDrvStop_8
		'
		Me._CmdDrvStop_8.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvStop_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvStop_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvStop.SetIndex(Me._CmdDrvStop_8, CType(8, Short))
		Me._CmdDrvStop_8.Location = New System.Drawing.Point(420, 315)
		Me._CmdDrvStop_8.Name = "_CmdDrvStop_8"
		Me._CmdDrvStop_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvStop_8.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvStop_8.TabIndex = 66
		Me._CmdDrvStop_8.Text = "停止"
		Me._CmdDrvStop_8.UseVisualStyleBackColor = False
		'
		'_CmdDrvPls_8
		'
		Me._CmdDrvPls_8.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvPls_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvPls_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvPls.SetIndex(Me._CmdDrvPls_8, CType(8, Short))
		Me._CmdDrvPls_8.Location = New System.Drawing.Point(336, 315)
		Me._CmdDrvPls_8.Name = "_CmdDrvPls_8"
		Me._CmdDrvPls_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvPls_8.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvPls_8.TabIndex = 64
		Me._CmdDrvPls_8.Text = "＋"
		Me._CmdDrvPls_8.UseVisualStyleBackColor = False
		'
		'_CmdDrvMns_8
		'
		Me._CmdDrvMns_8.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvMns_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvMns_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvMns_Renamed.SetIndex(Me._CmdDrvMns_8, CType(8, Short))
		Me._CmdDrvMns_8.Location = New System.Drawing.Point(378, 315)
		Me._CmdDrvMns_8.Name = "_CmdDrvMns_8"
		Me._CmdDrvMns_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvMns_8.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvMns_8.TabIndex = 63
		Me._CmdDrvMns_8.Text = "－"
		Me._CmdDrvMns_8.UseVisualStyleBackColor = False
		'
		'_TextPulse_8
		'
		Me._TextPulse_8.AcceptsReturn = True
		Me._TextPulse_8.BackColor = System.Drawing.SystemColors.Window
		Me._TextPulse_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextPulse_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextPulse.SetIndex(Me._TextPulse_8, CType(8, Short))
		Me._TextPulse_8.Location = New System.Drawing.Point(238, 321)
		Me._TextPulse_8.MaxLength = 0
		Me._TextPulse_8.Name = "_TextPulse_8"
		Me._TextPulse_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextPulse_8.Size = New System.Drawing.Size(80, 19)
		Me._TextPulse_8.TabIndex = 62
		Me._TextPulse_8.Text = "0"
		Me._TextPulse_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CmdDrvStop_7
		'
		Me._CmdDrvStop_7.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvStop_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvStop_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvStop.SetIndex(Me._CmdDrvStop_7, CType(7, Short))
		Me._CmdDrvStop_7.Location = New System.Drawing.Point(420, 279)
		Me._CmdDrvStop_7.Name = "_CmdDrvStop_7"
		Me._CmdDrvStop_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvStop_7.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvStop_7.TabIndex = 59
		Me._CmdDrvStop_7.Text = "停止"
		Me._CmdDrvStop_7.UseVisualStyleBackColor = False
		'
		'_CmdDrvPls_7
		'
		Me._CmdDrvPls_7.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvPls_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvPls_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvPls.SetIndex(Me._CmdDrvPls_7, CType(7, Short))
		Me._CmdDrvPls_7.Location = New System.Drawing.Point(336, 279)
		Me._CmdDrvPls_7.Name = "_CmdDrvPls_7"
		Me._CmdDrvPls_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvPls_7.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvPls_7.TabIndex = 57
		Me._CmdDrvPls_7.Text = "＋"
		Me._CmdDrvPls_7.UseVisualStyleBackColor = False
		'
		'_CmdDrvMns_7
		'
		Me._CmdDrvMns_7.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvMns_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvMns_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvMns_Renamed.SetIndex(Me._CmdDrvMns_7, CType(7, Short))
		Me._CmdDrvMns_7.Location = New System.Drawing.Point(378, 279)
		Me._CmdDrvMns_7.Name = "_CmdDrvMns_7"
		Me._CmdDrvMns_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvMns_7.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvMns_7.TabIndex = 56
		Me._CmdDrvMns_7.Text = "－"
		Me._CmdDrvMns_7.UseVisualStyleBackColor = False
		'
		'_TextPulse_7
		'
		Me._TextPulse_7.AcceptsReturn = True
		Me._TextPulse_7.BackColor = System.Drawing.SystemColors.Window
		Me._TextPulse_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextPulse_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextPulse.SetIndex(Me._TextPulse_7, CType(7, Short))
		Me._TextPulse_7.Location = New System.Drawing.Point(238, 285)
		Me._TextPulse_7.MaxLength = 0
		Me._TextPulse_7.Name = "_TextPulse_7"
		Me._TextPulse_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextPulse_7.Size = New System.Drawing.Size(80, 19)
		Me._TextPulse_7.TabIndex = 55
		Me._TextPulse_7.Text = "0"
		Me._TextPulse_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CmdDrvStop_6
		'
		Me._CmdDrvStop_6.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvStop_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvStop_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvStop.SetIndex(Me._CmdDrvStop_6, CType(6, Short))
		Me._CmdDrvStop_6.Location = New System.Drawing.Point(420, 243)
		Me._CmdDrvStop_6.Name = "_CmdDrvStop_6"
		Me._CmdDrvStop_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvStop_6.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvStop_6.TabIndex = 52
		Me._CmdDrvStop_6.Text = "停止"
		Me._CmdDrvStop_6.UseVisualStyleBackColor = False
		'
		'_CmdDrvPls_6
		'
		Me._CmdDrvPls_6.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvPls_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvPls_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvPls.SetIndex(Me._CmdDrvPls_6, CType(6, Short))
		Me._CmdDrvPls_6.Location = New System.Drawing.Point(336, 243)
		Me._CmdDrvPls_6.Name = "_CmdDrvPls_6"
		Me._CmdDrvPls_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvPls_6.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvPls_6.TabIndex = 50
		Me._CmdDrvPls_6.Text = "＋"
		Me._CmdDrvPls_6.UseVisualStyleBackColor = False
		'
		'_CmdDrvMns_6
		'
		Me._CmdDrvMns_6.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvMns_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvMns_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvMns_Renamed.SetIndex(Me._CmdDrvMns_6, CType(6, Short))
		Me._CmdDrvMns_6.Location = New System.Drawing.Point(378, 243)
		Me._CmdDrvMns_6.Name = "_CmdDrvMns_6"
		Me._CmdDrvMns_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvMns_6.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvMns_6.TabIndex = 49
		Me._CmdDrvMns_6.Text = "－"
		Me._CmdDrvMns_6.UseVisualStyleBackColor = False
		'
		'_TextPulse_6
		'
		Me._TextPulse_6.AcceptsReturn = True
		Me._TextPulse_6.BackColor = System.Drawing.SystemColors.Window
		Me._TextPulse_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextPulse_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextPulse.SetIndex(Me._TextPulse_6, CType(6, Short))
		Me._TextPulse_6.Location = New System.Drawing.Point(238, 249)
		Me._TextPulse_6.MaxLength = 0
		Me._TextPulse_6.Name = "_TextPulse_6"
		Me._TextPulse_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextPulse_6.Size = New System.Drawing.Size(80, 19)
		Me._TextPulse_6.TabIndex = 48
		Me._TextPulse_6.Text = "0"
		Me._TextPulse_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CmdDrvStop_5
		'
		Me._CmdDrvStop_5.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvStop_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvStop_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvStop.SetIndex(Me._CmdDrvStop_5, CType(5, Short))
		Me._CmdDrvStop_5.Location = New System.Drawing.Point(420, 207)
		Me._CmdDrvStop_5.Name = "_CmdDrvStop_5"
		Me._CmdDrvStop_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvStop_5.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvStop_5.TabIndex = 45
		Me._CmdDrvStop_5.Text = "停止"
		Me._CmdDrvStop_5.UseVisualStyleBackColor = False
		'
		'_CmdDrvPls_5
		'
		Me._CmdDrvPls_5.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvPls_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvPls_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvPls.SetIndex(Me._CmdDrvPls_5, CType(5, Short))
		Me._CmdDrvPls_5.Location = New System.Drawing.Point(336, 207)
		Me._CmdDrvPls_5.Name = "_CmdDrvPls_5"
		Me._CmdDrvPls_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvPls_5.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvPls_5.TabIndex = 43
		Me._CmdDrvPls_5.Text = "＋"
		Me._CmdDrvPls_5.UseVisualStyleBackColor = False
		'
		'_CmdDrvMns_5
		'
		Me._CmdDrvMns_5.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvMns_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvMns_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvMns_Renamed.SetIndex(Me._CmdDrvMns_5, CType(5, Short))
		Me._CmdDrvMns_5.Location = New System.Drawing.Point(378, 207)
		Me._CmdDrvMns_5.Name = "_CmdDrvMns_5"
		Me._CmdDrvMns_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvMns_5.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvMns_5.TabIndex = 42
		Me._CmdDrvMns_5.Text = "－"
		Me._CmdDrvMns_5.UseVisualStyleBackColor = False
		'
		'_TextPulse_5
		'
		Me._TextPulse_5.AcceptsReturn = True
		Me._TextPulse_5.BackColor = System.Drawing.SystemColors.Window
		Me._TextPulse_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextPulse_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextPulse.SetIndex(Me._TextPulse_5, CType(5, Short))
		Me._TextPulse_5.Location = New System.Drawing.Point(238, 213)
		Me._TextPulse_5.MaxLength = 0
		Me._TextPulse_5.Name = "_TextPulse_5"
		Me._TextPulse_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextPulse_5.Size = New System.Drawing.Size(80, 19)
		Me._TextPulse_5.TabIndex = 41
		Me._TextPulse_5.Text = "0"
		Me._TextPulse_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CmdDrvStop_4
		'
		Me._CmdDrvStop_4.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvStop_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvStop_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvStop.SetIndex(Me._CmdDrvStop_4, CType(4, Short))
		Me._CmdDrvStop_4.Location = New System.Drawing.Point(420, 171)
		Me._CmdDrvStop_4.Name = "_CmdDrvStop_4"
		Me._CmdDrvStop_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvStop_4.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvStop_4.TabIndex = 38
		Me._CmdDrvStop_4.Text = "停止"
		Me._CmdDrvStop_4.UseVisualStyleBackColor = False
		'
		'_CmdDrvPls_4
		'
		Me._CmdDrvPls_4.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvPls_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvPls_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvPls.SetIndex(Me._CmdDrvPls_4, CType(4, Short))
		Me._CmdDrvPls_4.Location = New System.Drawing.Point(336, 171)
		Me._CmdDrvPls_4.Name = "_CmdDrvPls_4"
		Me._CmdDrvPls_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvPls_4.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvPls_4.TabIndex = 36
		Me._CmdDrvPls_4.Text = "＋"
		Me._CmdDrvPls_4.UseVisualStyleBackColor = False
		'
		'_CmdDrvMns_4
		'
		Me._CmdDrvMns_4.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvMns_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvMns_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvMns_Renamed.SetIndex(Me._CmdDrvMns_4, CType(4, Short))
		Me._CmdDrvMns_4.Location = New System.Drawing.Point(378, 171)
		Me._CmdDrvMns_4.Name = "_CmdDrvMns_4"
		Me._CmdDrvMns_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvMns_4.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvMns_4.TabIndex = 35
		Me._CmdDrvMns_4.Text = "－"
		Me._CmdDrvMns_4.UseVisualStyleBackColor = False
		'
		'_TextPulse_4
		'
		Me._TextPulse_4.AcceptsReturn = True
		Me._TextPulse_4.BackColor = System.Drawing.SystemColors.Window
		Me._TextPulse_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextPulse_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextPulse.SetIndex(Me._TextPulse_4, CType(4, Short))
		Me._TextPulse_4.Location = New System.Drawing.Point(238, 177)
		Me._TextPulse_4.MaxLength = 0
		Me._TextPulse_4.Name = "_TextPulse_4"
		Me._TextPulse_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextPulse_4.Size = New System.Drawing.Size(80, 19)
		Me._TextPulse_4.TabIndex = 34
		Me._TextPulse_4.Text = "0"
		Me._TextPulse_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CmdDrvStop_3
		'
		Me._CmdDrvStop_3.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvStop_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvStop_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvStop.SetIndex(Me._CmdDrvStop_3, CType(3, Short))
		Me._CmdDrvStop_3.Location = New System.Drawing.Point(420, 135)
		Me._CmdDrvStop_3.Name = "_CmdDrvStop_3"
		Me._CmdDrvStop_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvStop_3.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvStop_3.TabIndex = 31
		Me._CmdDrvStop_3.Text = "停止"
		Me._CmdDrvStop_3.UseVisualStyleBackColor = False
		'
		'_CmdDrvPls_3
		'
		Me._CmdDrvPls_3.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvPls_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvPls_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvPls.SetIndex(Me._CmdDrvPls_3, CType(3, Short))
		Me._CmdDrvPls_3.Location = New System.Drawing.Point(336, 135)
		Me._CmdDrvPls_3.Name = "_CmdDrvPls_3"
		Me._CmdDrvPls_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvPls_3.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvPls_3.TabIndex = 29
		Me._CmdDrvPls_3.Text = "＋"
		Me._CmdDrvPls_3.UseVisualStyleBackColor = False
		'
		'_CmdDrvMns_3
		'
		Me._CmdDrvMns_3.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvMns_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvMns_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvMns_Renamed.SetIndex(Me._CmdDrvMns_3, CType(3, Short))
		Me._CmdDrvMns_3.Location = New System.Drawing.Point(378, 135)
		Me._CmdDrvMns_3.Name = "_CmdDrvMns_3"
		Me._CmdDrvMns_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvMns_3.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvMns_3.TabIndex = 28
		Me._CmdDrvMns_3.Text = "－"
		Me._CmdDrvMns_3.UseVisualStyleBackColor = False
		'
		'_TextPulse_3
		'
		Me._TextPulse_3.AcceptsReturn = True
		Me._TextPulse_3.BackColor = System.Drawing.SystemColors.Window
		Me._TextPulse_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextPulse_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextPulse.SetIndex(Me._TextPulse_3, CType(3, Short))
		Me._TextPulse_3.Location = New System.Drawing.Point(238, 141)
		Me._TextPulse_3.MaxLength = 0
		Me._TextPulse_3.Name = "_TextPulse_3"
		Me._TextPulse_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextPulse_3.Size = New System.Drawing.Size(80, 19)
		Me._TextPulse_3.TabIndex = 27
		Me._TextPulse_3.Text = "0"
		Me._TextPulse_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CmdDrvStop_2
		'
		Me._CmdDrvStop_2.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvStop_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvStop_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvStop.SetIndex(Me._CmdDrvStop_2, CType(2, Short))
		Me._CmdDrvStop_2.Location = New System.Drawing.Point(420, 99)
		Me._CmdDrvStop_2.Name = "_CmdDrvStop_2"
		Me._CmdDrvStop_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvStop_2.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvStop_2.TabIndex = 24
		Me._CmdDrvStop_2.Text = "停止"
		Me._CmdDrvStop_2.UseVisualStyleBackColor = False
		'
		'_CmdDrvPls_2
		'
		Me._CmdDrvPls_2.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvPls_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvPls_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvPls.SetIndex(Me._CmdDrvPls_2, CType(2, Short))
		Me._CmdDrvPls_2.Location = New System.Drawing.Point(336, 99)
		Me._CmdDrvPls_2.Name = "_CmdDrvPls_2"
		Me._CmdDrvPls_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvPls_2.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvPls_2.TabIndex = 22
		Me._CmdDrvPls_2.Text = "＋"
		Me._CmdDrvPls_2.UseVisualStyleBackColor = False
		'
		'_CmdDrvMns_2
		'
		Me._CmdDrvMns_2.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvMns_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvMns_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvMns_Renamed.SetIndex(Me._CmdDrvMns_2, CType(2, Short))
		Me._CmdDrvMns_2.Location = New System.Drawing.Point(378, 99)
		Me._CmdDrvMns_2.Name = "_CmdDrvMns_2"
		Me._CmdDrvMns_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvMns_2.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvMns_2.TabIndex = 21
		Me._CmdDrvMns_2.Text = "－"
		Me._CmdDrvMns_2.UseVisualStyleBackColor = False
		'
		'_TextPulse_2
		'
		Me._TextPulse_2.AcceptsReturn = True
		Me._TextPulse_2.BackColor = System.Drawing.SystemColors.Window
		Me._TextPulse_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextPulse_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextPulse.SetIndex(Me._TextPulse_2, CType(2, Short))
		Me._TextPulse_2.Location = New System.Drawing.Point(238, 105)
		Me._TextPulse_2.MaxLength = 0
		Me._TextPulse_2.Name = "_TextPulse_2"
		Me._TextPulse_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextPulse_2.Size = New System.Drawing.Size(80, 19)
		Me._TextPulse_2.TabIndex = 20
		Me._TextPulse_2.Text = "0"
		Me._TextPulse_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CmdDrvStop_1
		'
		Me._CmdDrvStop_1.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvStop_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvStop_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvStop.SetIndex(Me._CmdDrvStop_1, CType(1, Short))
		Me._CmdDrvStop_1.Location = New System.Drawing.Point(420, 63)
		Me._CmdDrvStop_1.Name = "_CmdDrvStop_1"
		Me._CmdDrvStop_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvStop_1.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvStop_1.TabIndex = 17
		Me._CmdDrvStop_1.Text = "停止"
		Me._CmdDrvStop_1.UseVisualStyleBackColor = False
		'
		'_CmdDrvPls_1
		'
		Me._CmdDrvPls_1.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvPls_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvPls_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvPls.SetIndex(Me._CmdDrvPls_1, CType(1, Short))
		Me._CmdDrvPls_1.Location = New System.Drawing.Point(336, 63)
		Me._CmdDrvPls_1.Name = "_CmdDrvPls_1"
		Me._CmdDrvPls_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvPls_1.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvPls_1.TabIndex = 15
		Me._CmdDrvPls_1.Text = "＋"
		Me._CmdDrvPls_1.UseVisualStyleBackColor = False
		'
		'_CmdDrvMns_1
		'
		Me._CmdDrvMns_1.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvMns_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvMns_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvMns_Renamed.SetIndex(Me._CmdDrvMns_1, CType(1, Short))
		Me._CmdDrvMns_1.Location = New System.Drawing.Point(378, 63)
		Me._CmdDrvMns_1.Name = "_CmdDrvMns_1"
		Me._CmdDrvMns_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvMns_1.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvMns_1.TabIndex = 14
		Me._CmdDrvMns_1.Text = "－"
		Me._CmdDrvMns_1.UseVisualStyleBackColor = False
		'
		'_TextPulse_1
		'
		Me._TextPulse_1.AcceptsReturn = True
		Me._TextPulse_1.BackColor = System.Drawing.SystemColors.Window
		Me._TextPulse_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextPulse_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextPulse.SetIndex(Me._TextPulse_1, CType(1, Short))
		Me._TextPulse_1.Location = New System.Drawing.Point(238, 69)
		Me._TextPulse_1.MaxLength = 0
		Me._TextPulse_1.Name = "_TextPulse_1"
		Me._TextPulse_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextPulse_1.Size = New System.Drawing.Size(80, 19)
		Me._TextPulse_1.TabIndex = 13
		Me._TextPulse_1.Text = "0"
		Me._TextPulse_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_CmdDrvStop_0
		'
		Me._CmdDrvStop_0.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvStop_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvStop_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvStop.SetIndex(Me._CmdDrvStop_0, CType(0, Short))
		Me._CmdDrvStop_0.Location = New System.Drawing.Point(420, 27)
		Me._CmdDrvStop_0.Name = "_CmdDrvStop_0"
		Me._CmdDrvStop_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvStop_0.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvStop_0.TabIndex = 9
		Me._CmdDrvStop_0.Text = "停止"
		Me._CmdDrvStop_0.UseVisualStyleBackColor = False
		'
		'CmdEnd
		'
		Me.CmdEnd.BackColor = System.Drawing.SystemColors.Control
		Me.CmdEnd.Cursor = System.Windows.Forms.Cursors.Default
		Me.CmdEnd.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.CmdEnd.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdEnd.Location = New System.Drawing.Point(378, 612)
		Me.CmdEnd.Name = "CmdEnd"
		Me.CmdEnd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CmdEnd.Size = New System.Drawing.Size(72, 36)
		Me.CmdEnd.TabIndex = 8
		Me.CmdEnd.Text = "終了"
		Me.CmdEnd.UseVisualStyleBackColor = False
		'
		'_TextPulse_0
		'
		Me._TextPulse_0.AcceptsReturn = True
		Me._TextPulse_0.BackColor = System.Drawing.SystemColors.Window
		Me._TextPulse_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextPulse_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextPulse.SetIndex(Me._TextPulse_0, CType(0, Short))
		Me._TextPulse_0.Location = New System.Drawing.Point(238, 33)
		Me._TextPulse_0.MaxLength = 0
		Me._TextPulse_0.Name = "_TextPulse_0"
		Me._TextPulse_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextPulse_0.Size = New System.Drawing.Size(80, 19)
		Me._TextPulse_0.TabIndex = 7
		Me._TextPulse_0.Text = "0"
		Me._TextPulse_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Timer1
		'
		Me.Timer1.Interval = 20
		'
		'_CmdDrvMns_0
		'
		Me._CmdDrvMns_0.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvMns_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvMns_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvMns_Renamed.SetIndex(Me._CmdDrvMns_0, CType(0, Short))
		Me._CmdDrvMns_0.Location = New System.Drawing.Point(378, 27)
		Me._CmdDrvMns_0.Name = "_CmdDrvMns_0"
		Me._CmdDrvMns_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvMns_0.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvMns_0.TabIndex = 4
		Me._CmdDrvMns_0.Text = "－"
		Me._CmdDrvMns_0.UseVisualStyleBackColor = False
		'
		'_CmdDrvPls_0
		'
		Me._CmdDrvPls_0.BackColor = System.Drawing.SystemColors.Control
		Me._CmdDrvPls_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._CmdDrvPls_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdDrvPls.SetIndex(Me._CmdDrvPls_0, CType(0, Short))
		Me._CmdDrvPls_0.Location = New System.Drawing.Point(336, 27)
		Me._CmdDrvPls_0.Name = "_CmdDrvPls_0"
		Me._CmdDrvPls_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CmdDrvPls_0.Size = New System.Drawing.Size(30, 31)
		Me._CmdDrvPls_0.TabIndex = 3
		Me._CmdDrvPls_0.Text = "＋"
		Me._CmdDrvPls_0.UseVisualStyleBackColor = False
		'
		'_lblLp_15
		'
		Me._lblLp_15.BackColor = System.Drawing.SystemColors.Control
		Me._lblLp_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLp_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLp_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLp.SetIndex(Me._lblLp_15, CType(15, Short))
		Me._lblLp_15.Location = New System.Drawing.Point(147, 573)
		Me._lblLp_15.Name = "_lblLp_15"
		Me._lblLp_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLp_15.Size = New System.Drawing.Size(80, 19)
		Me._lblLp_15.TabIndex = 134
		Me._lblLp_15.Text = "0"
		Me._lblLp_15.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblLp_14
		'
		Me._lblLp_14.BackColor = System.Drawing.SystemColors.Control
		Me._lblLp_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLp_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLp_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLp.SetIndex(Me._lblLp_14, CType(14, Short))
		Me._lblLp_14.Location = New System.Drawing.Point(147, 537)
		Me._lblLp_14.Name = "_lblLp_14"
		Me._lblLp_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLp_14.Size = New System.Drawing.Size(80, 19)
		Me._lblLp_14.TabIndex = 133
		Me._lblLp_14.Text = "0"
		Me._lblLp_14.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblLp_13
		'
		Me._lblLp_13.BackColor = System.Drawing.SystemColors.Control
		Me._lblLp_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLp_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLp_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLp.SetIndex(Me._lblLp_13, CType(13, Short))
		Me._lblLp_13.Location = New System.Drawing.Point(147, 501)
		Me._lblLp_13.Name = "_lblLp_13"
		Me._lblLp_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLp_13.Size = New System.Drawing.Size(80, 19)
		Me._lblLp_13.TabIndex = 132
		Me._lblLp_13.Text = "0"
		Me._lblLp_13.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblLp_12
		'
		Me._lblLp_12.BackColor = System.Drawing.SystemColors.Control
		Me._lblLp_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLp_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLp_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLp.SetIndex(Me._lblLp_12, CType(12, Short))
		Me._lblLp_12.Location = New System.Drawing.Point(147, 465)
		Me._lblLp_12.Name = "_lblLp_12"
		Me._lblLp_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLp_12.Size = New System.Drawing.Size(80, 19)
		Me._lblLp_12.TabIndex = 131
		Me._lblLp_12.Text = "0"
		Me._lblLp_12.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblLp_11
		'
		Me._lblLp_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblLp_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLp_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLp_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLp.SetIndex(Me._lblLp_11, CType(11, Short))
		Me._lblLp_11.Location = New System.Drawing.Point(147, 429)
		Me._lblLp_11.Name = "_lblLp_11"
		Me._lblLp_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLp_11.Size = New System.Drawing.Size(80, 19)
		Me._lblLp_11.TabIndex = 130
		Me._lblLp_11.Text = "0"
		Me._lblLp_11.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblLp_10
		'
		Me._lblLp_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblLp_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLp_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLp_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLp.SetIndex(Me._lblLp_10, CType(10, Short))
		Me._lblLp_10.Location = New System.Drawing.Point(147, 393)
		Me._lblLp_10.Name = "_lblLp_10"
		Me._lblLp_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLp_10.Size = New System.Drawing.Size(80, 19)
		Me._lblLp_10.TabIndex = 129
		Me._lblLp_10.Text = "0"
		Me._lblLp_10.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblLp_9
		'
		Me._lblLp_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblLp_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLp_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLp_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLp.SetIndex(Me._lblLp_9, CType(9, Short))
		Me._lblLp_9.Location = New System.Drawing.Point(147, 357)
		Me._lblLp_9.Name = "_lblLp_9"
		Me._lblLp_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLp_9.Size = New System.Drawing.Size(80, 19)
		Me._lblLp_9.TabIndex = 128
		Me._lblLp_9.Text = "0"
		Me._lblLp_9.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblLp_8
		'
		Me._lblLp_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblLp_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLp_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLp_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLp.SetIndex(Me._lblLp_8, CType(8, Short))
		Me._lblLp_8.Location = New System.Drawing.Point(147, 321)
		Me._lblLp_8.Name = "_lblLp_8"
		Me._lblLp_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLp_8.Size = New System.Drawing.Size(80, 19)
		Me._lblLp_8.TabIndex = 127
		Me._lblLp_8.Text = "0"
		Me._lblLp_8.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblLp_7
		'
		Me._lblLp_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblLp_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLp_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLp_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLp.SetIndex(Me._lblLp_7, CType(7, Short))
		Me._lblLp_7.Location = New System.Drawing.Point(147, 285)
		Me._lblLp_7.Name = "_lblLp_7"
		Me._lblLp_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLp_7.Size = New System.Drawing.Size(80, 19)
		Me._lblLp_7.TabIndex = 126
		Me._lblLp_7.Text = "0"
		Me._lblLp_7.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblLp_6
		'
		Me._lblLp_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblLp_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLp_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLp_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLp.SetIndex(Me._lblLp_6, CType(6, Short))
		Me._lblLp_6.Location = New System.Drawing.Point(147, 249)
		Me._lblLp_6.Name = "_lblLp_6"
		Me._lblLp_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLp_6.Size = New System.Drawing.Size(80, 19)
		Me._lblLp_6.TabIndex = 125
		Me._lblLp_6.Text = "0"
		Me._lblLp_6.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblLp_5
		'
		Me._lblLp_5.BackColor = System.Drawing.SystemColors.Control
		Me._lblLp_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLp_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLp_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLp.SetIndex(Me._lblLp_5, CType(5, Short))
		Me._lblLp_5.Location = New System.Drawing.Point(147, 213)
		Me._lblLp_5.Name = "_lblLp_5"
		Me._lblLp_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLp_5.Size = New System.Drawing.Size(80, 19)
		Me._lblLp_5.TabIndex = 124
		Me._lblLp_5.Text = "0"
		Me._lblLp_5.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblLp_4
		'
		Me._lblLp_4.BackColor = System.Drawing.SystemColors.Control
		Me._lblLp_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLp_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLp_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLp.SetIndex(Me._lblLp_4, CType(4, Short))
		Me._lblLp_4.Location = New System.Drawing.Point(147, 177)
		Me._lblLp_4.Name = "_lblLp_4"
		Me._lblLp_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLp_4.Size = New System.Drawing.Size(80, 19)
		Me._lblLp_4.TabIndex = 123
		Me._lblLp_4.Text = "0"
		Me._lblLp_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblLp_3
		'
		Me._lblLp_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblLp_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLp_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLp_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLp.SetIndex(Me._lblLp_3, CType(3, Short))
		Me._lblLp_3.Location = New System.Drawing.Point(147, 141)
		Me._lblLp_3.Name = "_lblLp_3"
		Me._lblLp_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLp_3.Size = New System.Drawing.Size(80, 19)
		Me._lblLp_3.TabIndex = 122
		Me._lblLp_3.Text = "0"
		Me._lblLp_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblLp_2
		'
		Me._lblLp_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblLp_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLp_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLp_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLp.SetIndex(Me._lblLp_2, CType(2, Short))
		Me._lblLp_2.Location = New System.Drawing.Point(147, 105)
		Me._lblLp_2.Name = "_lblLp_2"
		Me._lblLp_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLp_2.Size = New System.Drawing.Size(80, 19)
		Me._lblLp_2.TabIndex = 121
		Me._lblLp_2.Text = "0"
		Me._lblLp_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblLp_1
		'
		Me._lblLp_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblLp_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLp_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLp_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLp.SetIndex(Me._lblLp_1, CType(1, Short))
		Me._lblLp_1.Location = New System.Drawing.Point(147, 69)
		Me._lblLp_1.Name = "_lblLp_1"
		Me._lblLp_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLp_1.Size = New System.Drawing.Size(80, 19)
		Me._lblLp_1.TabIndex = 120
		Me._lblLp_1.Text = "0"
		Me._lblLp_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblLp_0
		'
		Me._lblLp_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblLp_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLp_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLp_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLp.SetIndex(Me._lblLp_0, CType(0, Short))
		Me._lblLp_0.Location = New System.Drawing.Point(147, 33)
		Me._lblLp_0.Name = "_lblLp_0"
		Me._lblLp_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLp_0.Size = New System.Drawing.Size(80, 19)
		Me._lblLp_0.TabIndex = 119
		Me._lblLp_0.Text = "0"
		Me._lblLp_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(28, 621)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(321, 17)
		Me.Label5.TabIndex = 118
		Me.Label5.Text = "■全処理をＸ軸に対して実行します。（ICが複数ある場合はAX）"
		'
		'_Lbl_No_15
		'
		Me._Lbl_No_15.BackColor = System.Drawing.SystemColors.Control
		Me._Lbl_No_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Lbl_No_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Lbl_No.SetIndex(Me._Lbl_No_15, CType(15, Short))
		Me._Lbl_No_15.Location = New System.Drawing.Point(21, 575)
		Me._Lbl_No_15.Name = "_Lbl_No_15"
		Me._Lbl_No_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Lbl_No_15.Size = New System.Drawing.Size(25, 17)
		Me._Lbl_No_15.TabIndex = 117
		Me._Lbl_No_15.Text = "15"
		Me._Lbl_No_15.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTP_15
		'
		Me._lblLMTP_15.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTP_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTP_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTP_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTP.SetIndex(Me._lblLMTP_15, CType(15, Short))
		Me._lblLMTP_15.Location = New System.Drawing.Point(56, 573)
		Me._lblLMTP_15.Name = "_lblLMTP_15"
		Me._lblLMTP_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTP_15.Size = New System.Drawing.Size(33, 19)
		Me._lblLMTP_15.TabIndex = 116
		Me._lblLMTP_15.Text = "OFF"
		Me._lblLMTP_15.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTM_15
		'
		Me._lblLMTM_15.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTM_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTM_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTM_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTM.SetIndex(Me._lblLMTM_15, CType(15, Short))
		Me._lblLMTM_15.Location = New System.Drawing.Point(98, 573)
		Me._lblLMTM_15.Name = "_lblLMTM_15"
		Me._lblLMTM_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTM_15.Size = New System.Drawing.Size(36, 19)
		Me._lblLMTM_15.TabIndex = 114
		Me._lblLMTM_15.Text = "OFF"
		Me._lblLMTM_15.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Lbl_No_14
		'
		Me._Lbl_No_14.BackColor = System.Drawing.SystemColors.Control
		Me._Lbl_No_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Lbl_No_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Lbl_No.SetIndex(Me._Lbl_No_14, CType(14, Short))
		Me._Lbl_No_14.Location = New System.Drawing.Point(21, 539)
		Me._Lbl_No_14.Name = "_Lbl_No_14"
		Me._Lbl_No_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Lbl_No_14.Size = New System.Drawing.Size(25, 17)
		Me._Lbl_No_14.TabIndex = 110
		Me._Lbl_No_14.Text = "14"
		Me._Lbl_No_14.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTP_14
		'
		Me._lblLMTP_14.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTP_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTP_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTP_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTP.SetIndex(Me._lblLMTP_14, CType(14, Short))
		Me._lblLMTP_14.Location = New System.Drawing.Point(56, 537)
		Me._lblLMTP_14.Name = "_lblLMTP_14"
		Me._lblLMTP_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTP_14.Size = New System.Drawing.Size(33, 19)
		Me._lblLMTP_14.TabIndex = 109
		Me._lblLMTP_14.Text = "OFF"
		Me._lblLMTP_14.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTM_14
		'
		Me._lblLMTM_14.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTM_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTM_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTM_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTM.SetIndex(Me._lblLMTM_14, CType(14, Short))
		Me._lblLMTM_14.Location = New System.Drawing.Point(98, 537)
		Me._lblLMTM_14.Name = "_lblLMTM_14"
		Me._lblLMTM_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTM_14.Size = New System.Drawing.Size(36, 19)
		Me._lblLMTM_14.TabIndex = 107
		Me._lblLMTM_14.Text = "OFF"
		Me._lblLMTM_14.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Lbl_No_13
		'
		Me._Lbl_No_13.BackColor = System.Drawing.SystemColors.Control
		Me._Lbl_No_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Lbl_No_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Lbl_No.SetIndex(Me._Lbl_No_13, CType(13, Short))
		Me._Lbl_No_13.Location = New System.Drawing.Point(21, 503)
		Me._Lbl_No_13.Name = "_Lbl_No_13"
		Me._Lbl_No_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Lbl_No_13.Size = New System.Drawing.Size(25, 17)
		Me._Lbl_No_13.TabIndex = 103
		Me._Lbl_No_13.Text = "13"
		Me._Lbl_No_13.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTP_13
		'
		Me._lblLMTP_13.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTP_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTP_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTP_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTP.SetIndex(Me._lblLMTP_13, CType(13, Short))
		Me._lblLMTP_13.Location = New System.Drawing.Point(56, 501)
		Me._lblLMTP_13.Name = "_lblLMTP_13"
		Me._lblLMTP_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTP_13.Size = New System.Drawing.Size(33, 19)
		Me._lblLMTP_13.TabIndex = 102
		Me._lblLMTP_13.Text = "OFF"
		Me._lblLMTP_13.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTM_13
		'
		Me._lblLMTM_13.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTM_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTM_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTM_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTM.SetIndex(Me._lblLMTM_13, CType(13, Short))
		Me._lblLMTM_13.Location = New System.Drawing.Point(98, 501)
		Me._lblLMTM_13.Name = "_lblLMTM_13"
		Me._lblLMTM_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTM_13.Size = New System.Drawing.Size(36, 19)
		Me._lblLMTM_13.TabIndex = 100
		Me._lblLMTM_13.Text = "OFF"
		Me._lblLMTM_13.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Lbl_No_12
		'
		Me._Lbl_No_12.BackColor = System.Drawing.SystemColors.Control
		Me._Lbl_No_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Lbl_No_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Lbl_No.SetIndex(Me._Lbl_No_12, CType(12, Short))
		Me._Lbl_No_12.Location = New System.Drawing.Point(21, 467)
		Me._Lbl_No_12.Name = "_Lbl_No_12"
		Me._Lbl_No_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Lbl_No_12.Size = New System.Drawing.Size(25, 17)
		Me._Lbl_No_12.TabIndex = 96
		Me._Lbl_No_12.Text = "12"
		Me._Lbl_No_12.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTP_12
		'
		Me._lblLMTP_12.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTP_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTP_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTP_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTP.SetIndex(Me._lblLMTP_12, CType(12, Short))
		Me._lblLMTP_12.Location = New System.Drawing.Point(56, 465)
		Me._lblLMTP_12.Name = "_lblLMTP_12"
		Me._lblLMTP_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTP_12.Size = New System.Drawing.Size(33, 19)
		Me._lblLMTP_12.TabIndex = 95
		Me._lblLMTP_12.Text = "OFF"
		Me._lblLMTP_12.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTM_12
		'
		Me._lblLMTM_12.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTM_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTM_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTM_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTM.SetIndex(Me._lblLMTM_12, CType(12, Short))
		Me._lblLMTM_12.Location = New System.Drawing.Point(98, 465)
		Me._lblLMTM_12.Name = "_lblLMTM_12"
		Me._lblLMTM_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTM_12.Size = New System.Drawing.Size(36, 19)
		Me._lblLMTM_12.TabIndex = 93
		Me._lblLMTM_12.Text = "OFF"
		Me._lblLMTM_12.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Lbl_No_11
		'
		Me._Lbl_No_11.BackColor = System.Drawing.SystemColors.Control
		Me._Lbl_No_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Lbl_No_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Lbl_No.SetIndex(Me._Lbl_No_11, CType(11, Short))
		Me._Lbl_No_11.Location = New System.Drawing.Point(21, 431)
		Me._Lbl_No_11.Name = "_Lbl_No_11"
		Me._Lbl_No_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Lbl_No_11.Size = New System.Drawing.Size(25, 17)
		Me._Lbl_No_11.TabIndex = 89
		Me._Lbl_No_11.Text = "11"
		Me._Lbl_No_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTP_11
		'
		Me._lblLMTP_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTP_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTP_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTP_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTP.SetIndex(Me._lblLMTP_11, CType(11, Short))
		Me._lblLMTP_11.Location = New System.Drawing.Point(56, 429)
		Me._lblLMTP_11.Name = "_lblLMTP_11"
		Me._lblLMTP_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTP_11.Size = New System.Drawing.Size(33, 19)
		Me._lblLMTP_11.TabIndex = 88
		Me._lblLMTP_11.Text = "OFF"
		Me._lblLMTP_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTM_11
		'
		Me._lblLMTM_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTM_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTM_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTM_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTM.SetIndex(Me._lblLMTM_11, CType(11, Short))
		Me._lblLMTM_11.Location = New System.Drawing.Point(98, 429)
		Me._lblLMTM_11.Name = "_lblLMTM_11"
		Me._lblLMTM_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTM_11.Size = New System.Drawing.Size(36, 19)
		Me._lblLMTM_11.TabIndex = 86
		Me._lblLMTM_11.Text = "OFF"
		Me._lblLMTM_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Lbl_No_10
		'
		Me._Lbl_No_10.BackColor = System.Drawing.SystemColors.Control
		Me._Lbl_No_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Lbl_No_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Lbl_No.SetIndex(Me._Lbl_No_10, CType(10, Short))
		Me._Lbl_No_10.Location = New System.Drawing.Point(21, 395)
		Me._Lbl_No_10.Name = "_Lbl_No_10"
		Me._Lbl_No_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Lbl_No_10.Size = New System.Drawing.Size(25, 17)
		Me._Lbl_No_10.TabIndex = 82
		Me._Lbl_No_10.Text = "10"
		Me._Lbl_No_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTP_10
		'
		Me._lblLMTP_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTP_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTP_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTP_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTP.SetIndex(Me._lblLMTP_10, CType(10, Short))
		Me._lblLMTP_10.Location = New System.Drawing.Point(56, 393)
		Me._lblLMTP_10.Name = "_lblLMTP_10"
		Me._lblLMTP_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTP_10.Size = New System.Drawing.Size(33, 19)
		Me._lblLMTP_10.TabIndex = 81
		Me._lblLMTP_10.Text = "OFF"
		Me._lblLMTP_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTM_10
		'
		Me._lblLMTM_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTM_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTM_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTM_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTM.SetIndex(Me._lblLMTM_10, CType(10, Short))
		Me._lblLMTM_10.Location = New System.Drawing.Point(98, 393)
		Me._lblLMTM_10.Name = "_lblLMTM_10"
		Me._lblLMTM_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTM_10.Size = New System.Drawing.Size(36, 19)
		Me._lblLMTM_10.TabIndex = 79
		Me._lblLMTM_10.Text = "OFF"
		Me._lblLMTM_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Lbl_No_9
		'
		Me._Lbl_No_9.BackColor = System.Drawing.SystemColors.Control
		Me._Lbl_No_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Lbl_No_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Lbl_No.SetIndex(Me._Lbl_No_9, CType(9, Short))
		Me._Lbl_No_9.Location = New System.Drawing.Point(21, 359)
		Me._Lbl_No_9.Name = "_Lbl_No_9"
		Me._Lbl_No_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Lbl_No_9.Size = New System.Drawing.Size(25, 17)
		Me._Lbl_No_9.TabIndex = 75
		Me._Lbl_No_9.Text = "9"
		Me._Lbl_No_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTP_9
		'
		Me._lblLMTP_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTP_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTP_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTP_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTP.SetIndex(Me._lblLMTP_9, CType(9, Short))
		Me._lblLMTP_9.Location = New System.Drawing.Point(56, 357)
		Me._lblLMTP_9.Name = "_lblLMTP_9"
		Me._lblLMTP_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTP_9.Size = New System.Drawing.Size(33, 19)
		Me._lblLMTP_9.TabIndex = 74
		Me._lblLMTP_9.Text = "OFF"
		Me._lblLMTP_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTM_9
		'
		Me._lblLMTM_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTM_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTM_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTM_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTM.SetIndex(Me._lblLMTM_9, CType(9, Short))
		Me._lblLMTM_9.Location = New System.Drawing.Point(98, 357)
		Me._lblLMTM_9.Name = "_lblLMTM_9"
		Me._lblLMTM_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTM_9.Size = New System.Drawing.Size(36, 19)
		Me._lblLMTM_9.TabIndex = 72
		Me._lblLMTM_9.Text = "OFF"
		Me._lblLMTM_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Lbl_No_8
		'
		Me._Lbl_No_8.BackColor = System.Drawing.SystemColors.Control
		Me._Lbl_No_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Lbl_No_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Lbl_No.SetIndex(Me._Lbl_No_8, CType(8, Short))
		Me._Lbl_No_8.Location = New System.Drawing.Point(21, 323)
		Me._Lbl_No_8.Name = "_Lbl_No_8"
		Me._Lbl_No_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Lbl_No_8.Size = New System.Drawing.Size(25, 17)
		Me._Lbl_No_8.TabIndex = 68
		Me._Lbl_No_8.Text = "8"
		Me._Lbl_No_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTP_8
		'
		Me._lblLMTP_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTP_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTP_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTP_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTP.SetIndex(Me._lblLMTP_8, CType(8, Short))
		Me._lblLMTP_8.Location = New System.Drawing.Point(56, 321)
		Me._lblLMTP_8.Name = "_lblLMTP_8"
		Me._lblLMTP_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTP_8.Size = New System.Drawing.Size(33, 19)
		Me._lblLMTP_8.TabIndex = 67
		Me._lblLMTP_8.Text = "OFF"
		Me._lblLMTP_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTM_8
		'
		Me._lblLMTM_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTM_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTM_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTM_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTM.SetIndex(Me._lblLMTM_8, CType(8, Short))
		Me._lblLMTM_8.Location = New System.Drawing.Point(98, 321)
		Me._lblLMTM_8.Name = "_lblLMTM_8"
		Me._lblLMTM_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTM_8.Size = New System.Drawing.Size(36, 19)
		Me._lblLMTM_8.TabIndex = 65
		Me._lblLMTM_8.Text = "OFF"
		Me._lblLMTM_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Lbl_No_7
		'
		Me._Lbl_No_7.BackColor = System.Drawing.SystemColors.Control
		Me._Lbl_No_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Lbl_No_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Lbl_No.SetIndex(Me._Lbl_No_7, CType(7, Short))
		Me._Lbl_No_7.Location = New System.Drawing.Point(21, 287)
		Me._Lbl_No_7.Name = "_Lbl_No_7"
		Me._Lbl_No_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Lbl_No_7.Size = New System.Drawing.Size(25, 17)
		Me._Lbl_No_7.TabIndex = 61
		Me._Lbl_No_7.Text = "7"
		Me._Lbl_No_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTP_7
		'
		Me._lblLMTP_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTP_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTP_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTP_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTP.SetIndex(Me._lblLMTP_7, CType(7, Short))
		Me._lblLMTP_7.Location = New System.Drawing.Point(56, 285)
		Me._lblLMTP_7.Name = "_lblLMTP_7"
		Me._lblLMTP_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTP_7.Size = New System.Drawing.Size(33, 19)
		Me._lblLMTP_7.TabIndex = 60
		Me._lblLMTP_7.Text = "OFF"
		Me._lblLMTP_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTM_7
		'
		Me._lblLMTM_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTM_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTM_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTM_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTM.SetIndex(Me._lblLMTM_7, CType(7, Short))
		Me._lblLMTM_7.Location = New System.Drawing.Point(98, 285)
		Me._lblLMTM_7.Name = "_lblLMTM_7"
		Me._lblLMTM_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTM_7.Size = New System.Drawing.Size(36, 19)
		Me._lblLMTM_7.TabIndex = 58
		Me._lblLMTM_7.Text = "OFF"
		Me._lblLMTM_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Lbl_No_6
		'
		Me._Lbl_No_6.BackColor = System.Drawing.SystemColors.Control
		Me._Lbl_No_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Lbl_No_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Lbl_No.SetIndex(Me._Lbl_No_6, CType(6, Short))
		Me._Lbl_No_6.Location = New System.Drawing.Point(21, 251)
		Me._Lbl_No_6.Name = "_Lbl_No_6"
		Me._Lbl_No_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Lbl_No_6.Size = New System.Drawing.Size(25, 17)
		Me._Lbl_No_6.TabIndex = 54
		Me._Lbl_No_6.Text = "6"
		Me._Lbl_No_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTP_6
		'
		Me._lblLMTP_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTP_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTP_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTP_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTP.SetIndex(Me._lblLMTP_6, CType(6, Short))
		Me._lblLMTP_6.Location = New System.Drawing.Point(56, 249)
		Me._lblLMTP_6.Name = "_lblLMTP_6"
		Me._lblLMTP_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTP_6.Size = New System.Drawing.Size(33, 19)
		Me._lblLMTP_6.TabIndex = 53
		Me._lblLMTP_6.Text = "OFF"
		Me._lblLMTP_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTM_6
		'
		Me._lblLMTM_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTM_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTM_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTM_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTM.SetIndex(Me._lblLMTM_6, CType(6, Short))
		Me._lblLMTM_6.Location = New System.Drawing.Point(98, 249)
		Me._lblLMTM_6.Name = "_lblLMTM_6"
		Me._lblLMTM_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTM_6.Size = New System.Drawing.Size(36, 19)
		Me._lblLMTM_6.TabIndex = 51
		Me._lblLMTM_6.Text = "OFF"
		Me._lblLMTM_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Lbl_No_5
		'
		Me._Lbl_No_5.BackColor = System.Drawing.SystemColors.Control
		Me._Lbl_No_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Lbl_No_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Lbl_No.SetIndex(Me._Lbl_No_5, CType(5, Short))
		Me._Lbl_No_5.Location = New System.Drawing.Point(21, 215)
		Me._Lbl_No_5.Name = "_Lbl_No_5"
		Me._Lbl_No_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Lbl_No_5.Size = New System.Drawing.Size(25, 17)
		Me._Lbl_No_5.TabIndex = 47
		Me._Lbl_No_5.Text = "5"
		Me._Lbl_No_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTP_5
		'
		Me._lblLMTP_5.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTP_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTP_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTP_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTP.SetIndex(Me._lblLMTP_5, CType(5, Short))
		Me._lblLMTP_5.Location = New System.Drawing.Point(56, 213)
		Me._lblLMTP_5.Name = "_lblLMTP_5"
		Me._lblLMTP_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTP_5.Size = New System.Drawing.Size(33, 19)
		Me._lblLMTP_5.TabIndex = 46
		Me._lblLMTP_5.Text = "OFF"
		Me._lblLMTP_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTM_5
		'
		Me._lblLMTM_5.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTM_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTM_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTM_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTM.SetIndex(Me._lblLMTM_5, CType(5, Short))
		Me._lblLMTM_5.Location = New System.Drawing.Point(98, 213)
		Me._lblLMTM_5.Name = "_lblLMTM_5"
		Me._lblLMTM_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTM_5.Size = New System.Drawing.Size(36, 19)
		Me._lblLMTM_5.TabIndex = 44
		Me._lblLMTM_5.Text = "OFF"
		Me._lblLMTM_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Lbl_No_4
		'
		Me._Lbl_No_4.BackColor = System.Drawing.SystemColors.Control
		Me._Lbl_No_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Lbl_No_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Lbl_No.SetIndex(Me._Lbl_No_4, CType(4, Short))
		Me._Lbl_No_4.Location = New System.Drawing.Point(21, 179)
		Me._Lbl_No_4.Name = "_Lbl_No_4"
		Me._Lbl_No_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Lbl_No_4.Size = New System.Drawing.Size(25, 17)
		Me._Lbl_No_4.TabIndex = 40
		Me._Lbl_No_4.Text = "4"
		Me._Lbl_No_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTP_4
		'
		Me._lblLMTP_4.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTP_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTP_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTP_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTP.SetIndex(Me._lblLMTP_4, CType(4, Short))
		Me._lblLMTP_4.Location = New System.Drawing.Point(56, 177)
		Me._lblLMTP_4.Name = "_lblLMTP_4"
		Me._lblLMTP_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTP_4.Size = New System.Drawing.Size(33, 19)
		Me._lblLMTP_4.TabIndex = 39
		Me._lblLMTP_4.Text = "OFF"
		Me._lblLMTP_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTM_4
		'
		Me._lblLMTM_4.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTM_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTM_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTM_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTM.SetIndex(Me._lblLMTM_4, CType(4, Short))
		Me._lblLMTM_4.Location = New System.Drawing.Point(98, 177)
		Me._lblLMTM_4.Name = "_lblLMTM_4"
		Me._lblLMTM_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTM_4.Size = New System.Drawing.Size(36, 19)
		Me._lblLMTM_4.TabIndex = 37
		Me._lblLMTM_4.Text = "OFF"
		Me._lblLMTM_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Lbl_No_3
		'
		Me._Lbl_No_3.BackColor = System.Drawing.SystemColors.Control
		Me._Lbl_No_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Lbl_No_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Lbl_No.SetIndex(Me._Lbl_No_3, CType(3, Short))
		Me._Lbl_No_3.Location = New System.Drawing.Point(21, 143)
		Me._Lbl_No_3.Name = "_Lbl_No_3"
		Me._Lbl_No_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Lbl_No_3.Size = New System.Drawing.Size(25, 17)
		Me._Lbl_No_3.TabIndex = 33
		Me._Lbl_No_3.Text = "3"
		Me._Lbl_No_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTP_3
		'
		Me._lblLMTP_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTP_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTP_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTP_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTP.SetIndex(Me._lblLMTP_3, CType(3, Short))
		Me._lblLMTP_3.Location = New System.Drawing.Point(56, 141)
		Me._lblLMTP_3.Name = "_lblLMTP_3"
		Me._lblLMTP_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTP_3.Size = New System.Drawing.Size(33, 19)
		Me._lblLMTP_3.TabIndex = 32
		Me._lblLMTP_3.Text = "OFF"
		Me._lblLMTP_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTM_3
		'
		Me._lblLMTM_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTM_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTM_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTM_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTM.SetIndex(Me._lblLMTM_3, CType(3, Short))
		Me._lblLMTM_3.Location = New System.Drawing.Point(98, 141)
		Me._lblLMTM_3.Name = "_lblLMTM_3"
		Me._lblLMTM_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTM_3.Size = New System.Drawing.Size(36, 19)
		Me._lblLMTM_3.TabIndex = 30
		Me._lblLMTM_3.Text = "OFF"
		Me._lblLMTM_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Lbl_No_2
		'
		Me._Lbl_No_2.BackColor = System.Drawing.SystemColors.Control
		Me._Lbl_No_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Lbl_No_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Lbl_No.SetIndex(Me._Lbl_No_2, CType(2, Short))
		Me._Lbl_No_2.Location = New System.Drawing.Point(21, 107)
		Me._Lbl_No_2.Name = "_Lbl_No_2"
		Me._Lbl_No_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Lbl_No_2.Size = New System.Drawing.Size(25, 17)
		Me._Lbl_No_2.TabIndex = 26
		Me._Lbl_No_2.Text = "2"
		Me._Lbl_No_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTP_2
		'
		Me._lblLMTP_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTP_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTP_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTP_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTP.SetIndex(Me._lblLMTP_2, CType(2, Short))
		Me._lblLMTP_2.Location = New System.Drawing.Point(56, 105)
		Me._lblLMTP_2.Name = "_lblLMTP_2"
		Me._lblLMTP_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTP_2.Size = New System.Drawing.Size(33, 19)
		Me._lblLMTP_2.TabIndex = 25
		Me._lblLMTP_2.Text = "OFF"
		Me._lblLMTP_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTM_2
		'
		Me._lblLMTM_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTM_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTM_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTM_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTM.SetIndex(Me._lblLMTM_2, CType(2, Short))
		Me._lblLMTM_2.Location = New System.Drawing.Point(98, 105)
		Me._lblLMTM_2.Name = "_lblLMTM_2"
		Me._lblLMTM_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTM_2.Size = New System.Drawing.Size(36, 19)
		Me._lblLMTM_2.TabIndex = 23
		Me._lblLMTM_2.Text = "OFF"
		Me._lblLMTM_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Lbl_No_1
		'
		Me._Lbl_No_1.BackColor = System.Drawing.SystemColors.Control
		Me._Lbl_No_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Lbl_No_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Lbl_No.SetIndex(Me._Lbl_No_1, CType(1, Short))
		Me._Lbl_No_1.Location = New System.Drawing.Point(21, 71)
		Me._Lbl_No_1.Name = "_Lbl_No_1"
		Me._Lbl_No_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Lbl_No_1.Size = New System.Drawing.Size(25, 17)
		Me._Lbl_No_1.TabIndex = 19
		Me._Lbl_No_1.Text = "1"
		Me._Lbl_No_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTP_1
		'
		Me._lblLMTP_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTP_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTP_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTP_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTP.SetIndex(Me._lblLMTP_1, CType(1, Short))
		Me._lblLMTP_1.Location = New System.Drawing.Point(56, 69)
		Me._lblLMTP_1.Name = "_lblLMTP_1"
		Me._lblLMTP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTP_1.Size = New System.Drawing.Size(33, 19)
		Me._lblLMTP_1.TabIndex = 18
		Me._lblLMTP_1.Text = "OFF"
		Me._lblLMTP_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTM_1
		'
		Me._lblLMTM_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTM_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTM_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTM_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTM.SetIndex(Me._lblLMTM_1, CType(1, Short))
		Me._lblLMTM_1.Location = New System.Drawing.Point(98, 69)
		Me._lblLMTM_1.Name = "_lblLMTM_1"
		Me._lblLMTM_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTM_1.Size = New System.Drawing.Size(36, 19)
		Me._lblLMTM_1.TabIndex = 16
		Me._lblLMTM_1.Text = "OFF"
		Me._lblLMTM_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Lbl_No_0
		'
		Me._Lbl_No_0.BackColor = System.Drawing.SystemColors.Control
		Me._Lbl_No_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Lbl_No_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Lbl_No.SetIndex(Me._Lbl_No_0, CType(0, Short))
		Me._Lbl_No_0.Location = New System.Drawing.Point(21, 35)
		Me._Lbl_No_0.Name = "_Lbl_No_0"
		Me._Lbl_No_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Lbl_No_0.Size = New System.Drawing.Size(25, 17)
		Me._Lbl_No_0.TabIndex = 12
		Me._Lbl_No_0.Text = "0"
		Me._Lbl_No_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTP_0
		'
		Me._lblLMTP_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTP_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTP_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTP_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTP.SetIndex(Me._lblLMTP_0, CType(0, Short))
		Me._lblLMTP_0.Location = New System.Drawing.Point(56, 33)
		Me._lblLMTP_0.Name = "_lblLMTP_0"
		Me._lblLMTP_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTP_0.Size = New System.Drawing.Size(33, 19)
		Me._lblLMTP_0.TabIndex = 11
		Me._lblLMTP_0.Text = "OFF"
		Me._lblLMTP_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(22, 16)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(25, 17)
		Me.Label4.TabIndex = 10
		Me.Label4.Text = "No."
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblLMTM_0
		'
		Me._lblLMTM_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblLMTM_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblLMTM_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLMTM_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLMTM.SetIndex(Me._lblLMTM_0, CType(0, Short))
		Me._lblLMTM_0.Location = New System.Drawing.Point(98, 33)
		Me._lblLMTM_0.Name = "_lblLMTM_0"
		Me._lblLMTM_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLMTM_0.Size = New System.Drawing.Size(36, 19)
		Me._lblLMTM_0.TabIndex = 6
		Me._lblLMTM_0.Text = "OFF"
		Me._lblLMTM_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(94, 16)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(48, 17)
		Me.Label7.TabIndex = 5
		Me.Label7.Text = "HLMT-"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(147, 16)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(85, 17)
		Me.Label2.TabIndex = 2
		Me.Label2.Text = "論理位置ｶｳﾝﾀ"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(240, 16)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(80, 17)
		Me.Label3.TabIndex = 1
		Me.Label3.Text = "出力パルス数"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(50, 16)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(48, 17)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "HLMT+"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'FormC
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(469, 664)
		Me.Controls.Add(Me._CmdDrvStop_15)
		Me.Controls.Add(Me._CmdDrvPls_15)
		Me.Controls.Add(Me._CmdDrvMns_15)
		Me.Controls.Add(Me._TextPulse_15)
		Me.Controls.Add(Me._CmdDrvStop_14)
		Me.Controls.Add(Me._CmdDrvPls_14)
		Me.Controls.Add(Me._CmdDrvMns_14)
		Me.Controls.Add(Me._TextPulse_14)
		Me.Controls.Add(Me._CmdDrvStop_13)
		Me.Controls.Add(Me._CmdDrvPls_13)
		Me.Controls.Add(Me._CmdDrvMns_13)
		Me.Controls.Add(Me._TextPulse_13)
		Me.Controls.Add(Me._CmdDrvStop_12)
		Me.Controls.Add(Me._CmdDrvPls_12)
		Me.Controls.Add(Me._CmdDrvMns_12)
		Me.Controls.Add(Me._TextPulse_12)
		Me.Controls.Add(Me._CmdDrvStop_11)
		Me.Controls.Add(Me._CmdDrvPls_11)
		Me.Controls.Add(Me._CmdDrvMns_11)
		Me.Controls.Add(Me._TextPulse_11)
		Me.Controls.Add(Me._CmdDrvStop_10)
		Me.Controls.Add(Me._CmdDrvPls_10)
		Me.Controls.Add(Me._CmdDrvMns_10)
		Me.Controls.Add(Me._TextPulse_10)
		Me.Controls.Add(Me._CmdDrvStop_9)
		Me.Controls.Add(Me._CmdDrvPls_9)
		Me.Controls.Add(Me._CmdDrvMns_9)
		Me.Controls.Add(Me._TextPulse_9)
		Me.Controls.Add(Me._CmdDrvStop_8)
		Me.Controls.Add(Me._CmdDrvPls_8)
		Me.Controls.Add(Me._CmdDrvMns_8)
		Me.Controls.Add(Me._TextPulse_8)
		Me.Controls.Add(Me._CmdDrvStop_7)
		Me.Controls.Add(Me._CmdDrvPls_7)
		Me.Controls.Add(Me._CmdDrvMns_7)
		Me.Controls.Add(Me._TextPulse_7)
		Me.Controls.Add(Me._CmdDrvStop_6)
		Me.Controls.Add(Me._CmdDrvPls_6)
		Me.Controls.Add(Me._CmdDrvMns_6)
		Me.Controls.Add(Me._TextPulse_6)
		Me.Controls.Add(Me._CmdDrvStop_5)
		Me.Controls.Add(Me._CmdDrvPls_5)
		Me.Controls.Add(Me._CmdDrvMns_5)
		Me.Controls.Add(Me._TextPulse_5)
		Me.Controls.Add(Me._CmdDrvStop_4)
		Me.Controls.Add(Me._CmdDrvPls_4)
		Me.Controls.Add(Me._CmdDrvMns_4)
		Me.Controls.Add(Me._TextPulse_4)
		Me.Controls.Add(Me._CmdDrvStop_3)
		Me.Controls.Add(Me._CmdDrvPls_3)
		Me.Controls.Add(Me._CmdDrvMns_3)
		Me.Controls.Add(Me._TextPulse_3)
		Me.Controls.Add(Me._CmdDrvStop_2)
		Me.Controls.Add(Me._CmdDrvPls_2)
		Me.Controls.Add(Me._CmdDrvMns_2)
		Me.Controls.Add(Me._TextPulse_2)
		Me.Controls.Add(Me._CmdDrvStop_1)
		Me.Controls.Add(Me._CmdDrvPls_1)
		Me.Controls.Add(Me._CmdDrvMns_1)
		Me.Controls.Add(Me._TextPulse_1)
		Me.Controls.Add(Me._CmdDrvStop_0)
		Me.Controls.Add(Me.CmdEnd)
		Me.Controls.Add(Me._TextPulse_0)
		Me.Controls.Add(Me._CmdDrvMns_0)
		Me.Controls.Add(Me._CmdDrvPls_0)
		Me.Controls.Add(Me._lblLp_15)
		Me.Controls.Add(Me._lblLp_14)
		Me.Controls.Add(Me._lblLp_13)
		Me.Controls.Add(Me._lblLp_12)
		Me.Controls.Add(Me._lblLp_11)
		Me.Controls.Add(Me._lblLp_10)
		Me.Controls.Add(Me._lblLp_9)
		Me.Controls.Add(Me._lblLp_8)
		Me.Controls.Add(Me._lblLp_7)
		Me.Controls.Add(Me._lblLp_6)
		Me.Controls.Add(Me._lblLp_5)
		Me.Controls.Add(Me._lblLp_4)
		Me.Controls.Add(Me._lblLp_3)
		Me.Controls.Add(Me._lblLp_2)
		Me.Controls.Add(Me._lblLp_1)
		Me.Controls.Add(Me._lblLp_0)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me._Lbl_No_15)
		Me.Controls.Add(Me._lblLMTP_15)
		Me.Controls.Add(Me._lblLMTM_15)
		Me.Controls.Add(Me._Lbl_No_14)
		Me.Controls.Add(Me._lblLMTP_14)
		Me.Controls.Add(Me._lblLMTM_14)
		Me.Controls.Add(Me._Lbl_No_13)
		Me.Controls.Add(Me._lblLMTP_13)
		Me.Controls.Add(Me._lblLMTM_13)
		Me.Controls.Add(Me._Lbl_No_12)
		Me.Controls.Add(Me._lblLMTP_12)
		Me.Controls.Add(Me._lblLMTM_12)
		Me.Controls.Add(Me._Lbl_No_11)
		Me.Controls.Add(Me._lblLMTP_11)
		Me.Controls.Add(Me._lblLMTM_11)
		Me.Controls.Add(Me._Lbl_No_10)
		Me.Controls.Add(Me._lblLMTP_10)
		Me.Controls.Add(Me._lblLMTM_10)
		Me.Controls.Add(Me._Lbl_No_9)
		Me.Controls.Add(Me._lblLMTP_9)
		Me.Controls.Add(Me._lblLMTM_9)
		Me.Controls.Add(Me._Lbl_No_8)
		Me.Controls.Add(Me._lblLMTP_8)
		Me.Controls.Add(Me._lblLMTM_8)
		Me.Controls.Add(Me._Lbl_No_7)
		Me.Controls.Add(Me._lblLMTP_7)
		Me.Controls.Add(Me._lblLMTM_7)
		Me.Controls.Add(Me._Lbl_No_6)
		Me.Controls.Add(Me._lblLMTP_6)
		Me.Controls.Add(Me._lblLMTM_6)
		Me.Controls.Add(Me._Lbl_No_5)
		Me.Controls.Add(Me._lblLMTP_5)
		Me.Controls.Add(Me._lblLMTM_5)
		Me.Controls.Add(Me._Lbl_No_4)
		Me.Controls.Add(Me._lblLMTP_4)
		Me.Controls.Add(Me._lblLMTM_4)
		Me.Controls.Add(Me._Lbl_No_3)
		Me.Controls.Add(Me._lblLMTP_3)
		Me.Controls.Add(Me._lblLMTM_3)
		Me.Controls.Add(Me._Lbl_No_2)
		Me.Controls.Add(Me._lblLMTP_2)
		Me.Controls.Add(Me._lblLMTM_2)
		Me.Controls.Add(Me._Lbl_No_1)
		Me.Controls.Add(Me._lblLMTP_1)
		Me.Controls.Add(Me._lblLMTM_1)
		Me.Controls.Add(Me._Lbl_No_0)
		Me.Controls.Add(Me._lblLMTP_0)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me._lblLMTM_0)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Location = New System.Drawing.Point(4, 23)
		Me.Name = "FormC"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = "ＭＣボード　サンプルＣ　　複数ボードのドライブ"
		CType(Me.CmdDrvMns_Renamed, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CmdDrvPls, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CmdDrvStop, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Lbl_No, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextPulse, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblLMTM, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblLMTP, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblLp, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
End Namespace
