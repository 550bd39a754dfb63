Option Strict Off
Option Explicit On
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		Me._FrameIc_1.Controls.Add(_COMMAND_Z_STOP_1)
		Me._FrameIc_1.Controls.Add(_COMMAND_BUTTON_Z_RUN_M_1)
		Me._FrameIc_1.Controls.Add(_TEXT_U_SPD_1)
		Me._FrameIc_1.Controls.Add(_TEXT_U_PLS_1)
		Me._FrameIc_1.Controls.Add(_COMMAND_BUTTON_U_RUN_P_1)
		Me._FrameIc_1.Controls.Add(_COMMAND_U_STOP_1)
		Me._FrameIc_1.Controls.Add(_COMMAND_BUTTON_U_RUN_M_1)
		Me._FrameIc_1.Controls.Add(_Label3_29)
		Me._FrameIc_1.Controls.Add(_Label3_28)
		Me._FrameIc_1.Controls.Add(_Label3_27)
		Me._FrameIc_1.Controls.Add(_Label3_26)
		Me._FrameIc_1.Controls.Add(_Label3_25)
		Me._FrameIc_1.Controls.Add(_Label3_24)
		Me._FrameIc_1.Controls.Add(_Label1_9)
		Me._FrameIc_1.Controls.Add(_Label2_7)
		Me._FrameIc_1.Controls.Add(_Label3_23)
		Me._FrameIc_1.Controls.Add(_Label1_7)
		Me._FrameIc_1.Controls.Add(_Label2_6)
		Me._FrameIc_1.Controls.Add(_Label3_22)
		Me._FrameIc_1.Controls.Add(_Label1_6)
		Me._FrameIc_1.Controls.Add(_Label2_5)
		Me._FrameIc_1.Controls.Add(_Label3_21)
		Me._FrameIc_1.Controls.Add(_Label1_5)
		Me._FrameIc_1.Controls.Add(_Label2_4)
		Me._FrameIc_1.Controls.Add(_Label3_20)
		Me._FrameIc_1.Controls.Add(_LABEL_RR0_1)
		Me._FrameIc_1.Controls.Add(_Label3_17)
		Me._FrameIc_1.Controls.Add(_LABEL_X_RR1_1)
		Me._FrameIc_1.Controls.Add(_Label3_16)
		Me._FrameIc_1.Controls.Add(_LABEL_X_RR2_1)
		Me._FrameIc_1.Controls.Add(_Label3_15)
		Me._FrameIc_1.Controls.Add(_Label1_4)
		Me._FrameIc_1.Controls.Add(_LABEL_X_LP_1)
		Me._FrameIc_1.Controls.Add(_LABEL_Y_RR1_1)
		Me._FrameIc_1.Controls.Add(_LABEL_Y_RR2_1)
		Me._FrameIc_1.Controls.Add(_LABEL_Y_LP_1)
		Me._FrameIc_1.Controls.Add(_LABEL_Z_RR1_1)
		Me._FrameIc_1.Controls.Add(_LABEL_Z_RR2_1)
		Me._FrameIc_1.Controls.Add(_LABEL_Z_LP_1)
		Me._FrameIc_1.Controls.Add(_LABEL_U_RR1_1)
		Me._FrameIc_1.Controls.Add(_LABEL_U_RR2_1)
		Me._FrameIc_1.Controls.Add(_LABEL_U_LP_1)
		Me._FrameIc_1.Controls.Add(_LABEL_RR4_1)
		Me._FrameIc_1.Controls.Add(_Label3_14)
		Me._FrameIc_1.Controls.Add(_LABEL_RR5_1)
		Me._FrameIc_1.Controls.Add(_Label3_13)
		Me._FrameIc_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FrameIc.SetIndex(_FrameIc_1, CType(1, Short))
		Me._FrameIc_1.Location = New System.Drawing.Point(21, 285)
		Me._FrameIc_1.Name = "_FrameIc_1"
		Me._FrameIc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._FrameIc_1.Size = New System.Drawing.Size(617, 244)
		Me._FrameIc_1.TabIndex = 64
		Me._FrameIc_1.TabStop = False
		Me._FrameIc_1.Text = "IC-B"
		Me._TEXT_X_SPD_1.AcceptsReturn = True
		Me._TEXT_X_SPD_1.AutoSize = False
		Me._TEXT_X_SPD_1.BackColor = System.Drawing.SystemColors.Window
		Me._TEXT_X_SPD_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TEXT_X_SPD_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TEXT_X_SPD_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TEXT_X_SPD.SetIndex(_TEXT_X_SPD_1, CType(1, Short))
		Me._TEXT_X_SPD_1.Location = New System.Drawing.Point(70, 33)
		Me._TEXT_X_SPD_1.MaxLength = 0
		Me._TEXT_X_SPD_1.Name = "_TEXT_X_SPD_1"
		Me._TEXT_X_SPD_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TEXT_X_SPD_1.Size = New System.Drawing.Size(81, 18)
		Me._TEXT_X_SPD_1.TabIndex = 84
		Me._TEXT_X_SPD_1.Text = "1000"
		Me._TEXT_X_SPD_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._TEXT_X_PLS_1.AcceptsReturn = True
		Me._TEXT_X_PLS_1.AutoSize = False
		Me._TEXT_X_PLS_1.BackColor = System.Drawing.SystemColors.Window
		Me._TEXT_X_PLS_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TEXT_X_PLS_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TEXT_X_PLS_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TEXT_X_PLS.SetIndex(_TEXT_X_PLS_1, CType(1, Short))
		Me._TEXT_X_PLS_1.Location = New System.Drawing.Point(70, 51)
		Me._TEXT_X_PLS_1.MaxLength = 0
		Me._TEXT_X_PLS_1.Name = "_TEXT_X_PLS_1"
		Me._TEXT_X_PLS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TEXT_X_PLS_1.Size = New System.Drawing.Size(81, 18)
		Me._TEXT_X_PLS_1.TabIndex = 83
		Me._TEXT_X_PLS_1.Text = "10000"
		Me._TEXT_X_PLS_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._COMMAND_BUTTON_X_RUN_P_1.BackColor = System.Drawing.SystemColors.Control
		Me._COMMAND_BUTTON_X_RUN_P_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._COMMAND_BUTTON_X_RUN_P_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._COMMAND_BUTTON_X_RUN_P_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.COMMAND_BUTTON_X_RUN_P.SetIndex(_COMMAND_BUTTON_X_RUN_P_1, CType(1, Short))
		Me._COMMAND_BUTTON_X_RUN_P_1.Location = New System.Drawing.Point(161, 33)
		Me._COMMAND_BUTTON_X_RUN_P_1.Name = "_COMMAND_BUTTON_X_RUN_P_1"
		Me._COMMAND_BUTTON_X_RUN_P_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._COMMAND_BUTTON_X_RUN_P_1.Size = New System.Drawing.Size(28, 35)
		Me._COMMAND_BUTTON_X_RUN_P_1.TabIndex = 82
		Me._COMMAND_BUTTON_X_RUN_P_1.Text = "+"
		Me._COMMAND_X_STOP_1.BackColor = System.Drawing.SystemColors.Control
		Me._COMMAND_X_STOP_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._COMMAND_X_STOP_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._COMMAND_X_STOP_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.COMMAND_X_STOP.SetIndex(_COMMAND_X_STOP_1, CType(1, Short))
		Me._COMMAND_X_STOP_1.Location = New System.Drawing.Point(196, 33)
		Me._COMMAND_X_STOP_1.Name = "_COMMAND_X_STOP_1"
		Me._COMMAND_X_STOP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._COMMAND_X_STOP_1.Size = New System.Drawing.Size(28, 35)
		Me._COMMAND_X_STOP_1.TabIndex = 81
		Me._COMMAND_X_STOP_1.Text = "■"
		Me._COMMAND_BUTTON_X_RUN_M_1.BackColor = System.Drawing.SystemColors.Control
		Me._COMMAND_BUTTON_X_RUN_M_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._COMMAND_BUTTON_X_RUN_M_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._COMMAND_BUTTON_X_RUN_M_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.COMMAND_BUTTON_X_RUN_M.SetIndex(_COMMAND_BUTTON_X_RUN_M_1, CType(1, Short))
		Me._COMMAND_BUTTON_X_RUN_M_1.Location = New System.Drawing.Point(231, 33)
		Me._COMMAND_BUTTON_X_RUN_M_1.Name = "_COMMAND_BUTTON_X_RUN_M_1"
		Me._COMMAND_BUTTON_X_RUN_M_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._COMMAND_BUTTON_X_RUN_M_1.Size = New System.Drawing.Size(28, 35)
		Me._COMMAND_BUTTON_X_RUN_M_1.TabIndex = 80
		Me._COMMAND_BUTTON_X_RUN_M_1.Text = "-"
		Me._TEXT_Y_SPD_1.AcceptsReturn = True
		Me._TEXT_Y_SPD_1.AutoSize = False
		Me._TEXT_Y_SPD_1.BackColor = System.Drawing.SystemColors.Window
		Me._TEXT_Y_SPD_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TEXT_Y_SPD_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TEXT_Y_SPD_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TEXT_Y_SPD.SetIndex(_TEXT_Y_SPD_1, CType(1, Short))
		Me._TEXT_Y_SPD_1.Location = New System.Drawing.Point(70, 72)
		Me._TEXT_Y_SPD_1.MaxLength = 0
		Me._TEXT_Y_SPD_1.Name = "_TEXT_Y_SPD_1"
		Me._TEXT_Y_SPD_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TEXT_Y_SPD_1.Size = New System.Drawing.Size(81, 18)
		Me._TEXT_Y_SPD_1.TabIndex = 79
		Me._TEXT_Y_SPD_1.Text = "1000"
		Me._TEXT_Y_SPD_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._TEXT_Y_PLS_1.AcceptsReturn = True
		Me._TEXT_Y_PLS_1.AutoSize = False
		Me._TEXT_Y_PLS_1.BackColor = System.Drawing.SystemColors.Window
		Me._TEXT_Y_PLS_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TEXT_Y_PLS_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TEXT_Y_PLS_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TEXT_Y_PLS.SetIndex(_TEXT_Y_PLS_1, CType(1, Short))
		Me._TEXT_Y_PLS_1.Location = New System.Drawing.Point(70, 90)
		Me._TEXT_Y_PLS_1.MaxLength = 0
		Me._TEXT_Y_PLS_1.Name = "_TEXT_Y_PLS_1"
		Me._TEXT_Y_PLS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TEXT_Y_PLS_1.Size = New System.Drawing.Size(81, 18)
		Me._TEXT_Y_PLS_1.TabIndex = 78
		Me._TEXT_Y_PLS_1.Text = "10000"
		Me._TEXT_Y_PLS_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._COMMAND_BUTTON_Y_RUN_P_1.BackColor = System.Drawing.SystemColors.Control
		Me._COMMAND_BUTTON_Y_RUN_P_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._COMMAND_BUTTON_Y_RUN_P_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._COMMAND_BUTTON_Y_RUN_P_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.COMMAND_BUTTON_Y_RUN_P.SetIndex(_COMMAND_BUTTON_Y_RUN_P_1, CType(1, Short))
		Me._COMMAND_BUTTON_Y_RUN_P_1.Location = New System.Drawing.Point(161, 72)
		Me._COMMAND_BUTTON_Y_RUN_P_1.Name = "_COMMAND_BUTTON_Y_RUN_P_1"
		Me._COMMAND_BUTTON_Y_RUN_P_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._COMMAND_BUTTON_Y_RUN_P_1.Size = New System.Drawing.Size(28, 35)
		Me._COMMAND_BUTTON_Y_RUN_P_1.TabIndex = 77
		Me._COMMAND_BUTTON_Y_RUN_P_1.Text = "+"
		Me._COMMAND_Y_STOP_1.BackColor = System.Drawing.SystemColors.Control
		Me._COMMAND_Y_STOP_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._COMMAND_Y_STOP_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._COMMAND_Y_STOP_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.COMMAND_Y_STOP.SetIndex(_COMMAND_Y_STOP_1, CType(1, Short))
		Me._COMMAND_Y_STOP_1.Location = New System.Drawing.Point(196, 72)
		Me._COMMAND_Y_STOP_1.Name = "_COMMAND_Y_STOP_1"
		Me._COMMAND_Y_STOP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._COMMAND_Y_STOP_1.Size = New System.Drawing.Size(28, 35)
		Me._COMMAND_Y_STOP_1.TabIndex = 76
		Me._COMMAND_Y_STOP_1.Text = "■"
		Me._COMMAND_BUTTON_Y_RUN_M_1.BackColor = System.Drawing.SystemColors.Control
		Me._COMMAND_BUTTON_Y_RUN_M_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._COMMAND_BUTTON_Y_RUN_M_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._COMMAND_BUTTON_Y_RUN_M_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.COMMAND_BUTTON_Y_RUN_M.SetIndex(_COMMAND_BUTTON_Y_RUN_M_1, CType(1, Short))
		Me._COMMAND_BUTTON_Y_RUN_M_1.Location = New System.Drawing.Point(231, 72)
		Me._COMMAND_BUTTON_Y_RUN_M_1.Name = "_COMMAND_BUTTON_Y_RUN_M_1"
		Me._COMMAND_BUTTON_Y_RUN_M_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._COMMAND_BUTTON_Y_RUN_M_1.Size = New System.Drawing.Size(28, 35)
		Me._COMMAND_BUTTON_Y_RUN_M_1.TabIndex = 75
		Me._COMMAND_BUTTON_Y_RUN_M_1.Text = "-"
		Me._TEXT_Z_SPD_1.AcceptsReturn = True
		Me._TEXT_Z_SPD_1.AutoSize = False
		Me._TEXT_Z_SPD_1.BackColor = System.Drawing.SystemColors.Window
		Me._TEXT_Z_SPD_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TEXT_Z_SPD_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TEXT_Z_SPD_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TEXT_Z_SPD.SetIndex(_TEXT_Z_SPD_1, CType(1, Short))
		Me._TEXT_Z_SPD_1.Location = New System.Drawing.Point(70, 111)
		Me._TEXT_Z_SPD_1.MaxLength = 0
		Me._TEXT_Z_SPD_1.Name = "_TEXT_Z_SPD_1"
		Me._TEXT_Z_SPD_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TEXT_Z_SPD_1.Size = New System.Drawing.Size(81, 18)
		Me._TEXT_Z_SPD_1.TabIndex = 74
		Me._TEXT_Z_SPD_1.Text = "1000"
		Me._TEXT_Z_SPD_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._TEXT_Z_PLS_1.AcceptsReturn = True
		Me._TEXT_Z_PLS_1.AutoSize = False
		Me._TEXT_Z_PLS_1.BackColor = System.Drawing.SystemColors.Window
		Me._TEXT_Z_PLS_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TEXT_Z_PLS_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TEXT_Z_PLS_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TEXT_Z_PLS.SetIndex(_TEXT_Z_PLS_1, CType(1, Short))
		Me._TEXT_Z_PLS_1.Location = New System.Drawing.Point(70, 129)
		Me._TEXT_Z_PLS_1.MaxLength = 0
		Me._TEXT_Z_PLS_1.Name = "_TEXT_Z_PLS_1"
		Me._TEXT_Z_PLS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TEXT_Z_PLS_1.Size = New System.Drawing.Size(81, 18)
		Me._TEXT_Z_PLS_1.TabIndex = 73
		Me._TEXT_Z_PLS_1.Text = "10000"
		Me._TEXT_Z_PLS_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._COMMAND_BUTTON_Z_RUN_P_1.BackColor = System.Drawing.SystemColors.Control
		Me._COMMAND_BUTTON_Z_RUN_P_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._COMMAND_BUTTON_Z_RUN_P_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._COMMAND_BUTTON_Z_RUN_P_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.COMMAND_BUTTON_Z_RUN_P.SetIndex(_COMMAND_BUTTON_Z_RUN_P_1, CType(1, Short))
		Me._COMMAND_BUTTON_Z_RUN_P_1.Location = New System.Drawing.Point(161, 111)
		Me._COMMAND_BUTTON_Z_RUN_P_1.Name = "_COMMAND_BUTTON_Z_RUN_P_1"
		Me._COMMAND_BUTTON_Z_RUN_P_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._COMMAND_BUTTON_Z_RUN_P_1.Size = New System.Drawing.Size(28, 35)
		Me._COMMAND_BUTTON_Z_RUN_P_1.TabIndex = 72
		Me._COMMAND_BUTTON_Z_RUN_P_1.Text = "+"
		Me._COMMAND_Z_STOP_1.BackColor = System.Drawing.SystemColors.Control
		Me._COMMAND_Z_STOP_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._COMMAND_Z_STOP_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._COMMAND_Z_STOP_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.COMMAND_Z_STOP.SetIndex(_COMMAND_Z_STOP_1, CType(1, Short))
		Me._COMMAND_Z_STOP_1.Location = New System.Drawing.Point(196, 111)
		Me._COMMAND_Z_STOP_1.Name = "_COMMAND_Z_STOP_1"
		Me._COMMAND_Z_STOP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._COMMAND_Z_STOP_1.Size = New System.Drawing.Size(28, 35)
		Me._COMMAND_Z_STOP_1.TabIndex = 71
		Me._COMMAND_Z_STOP_1.Text = "■"
		Me._COMMAND_BUTTON_Z_RUN_M_1.BackColor = System.Drawing.SystemColors.Control
		Me._COMMAND_BUTTON_Z_RUN_M_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._COMMAND_BUTTON_Z_RUN_M_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._COMMAND_BUTTON_Z_RUN_M_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.COMMAND_BUTTON_Z_RUN_M.SetIndex(_COMMAND_BUTTON_Z_RUN_M_1, CType(1, Short))
		Me._COMMAND_BUTTON_Z_RUN_M_1.Location = New System.Drawing.Point(231, 111)
		Me._COMMAND_BUTTON_Z_RUN_M_1.Name = "_COMMAND_BUTTON_Z_RUN_M_1"
		Me._COMMAND_BUTTON_Z_RUN_M_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._COMMAND_BUTTON_Z_RUN_M_1.Size = New System.Drawing.Size(28, 35)
		Me._COMMAND_BUTTON_Z_RUN_M_1.TabIndex = 70
		Me._COMMAND_BUTTON_Z_RUN_M_1.Text = "-"
		Me._TEXT_U_SPD_1.AcceptsReturn = True
		Me._TEXT_U_SPD_1.AutoSize = False
		Me._TEXT_U_SPD_1.BackColor = System.Drawing.SystemColors.Window
		Me._TEXT_U_SPD_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TEXT_U_SPD_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TEXT_U_SPD_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TEXT_U_SPD.SetIndex(_TEXT_U_SPD_1, CType(1, Short))
		Me._TEXT_U_SPD_1.Location = New System.Drawing.Point(70, 150)
		Me._TEXT_U_SPD_1.MaxLength = 0
		Me._TEXT_U_SPD_1.Name = "_TEXT_U_SPD_1"
		Me._TEXT_U_SPD_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TEXT_U_SPD_1.Size = New System.Drawing.Size(81, 18)
		Me._TEXT_U_SPD_1.TabIndex = 69
		Me._TEXT_U_SPD_1.Text = "1000"
		Me._TEXT_U_SPD_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._TEXT_U_PLS_1.AcceptsReturn = True
		Me._TEXT_U_PLS_1.AutoSize = False
		Me._TEXT_U_PLS_1.BackColor = System.Drawing.SystemColors.Window
		Me._TEXT_U_PLS_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TEXT_U_PLS_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TEXT_U_PLS_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TEXT_U_PLS.SetIndex(_TEXT_U_PLS_1, CType(1, Short))
		Me._TEXT_U_PLS_1.Location = New System.Drawing.Point(70, 168)
		Me._TEXT_U_PLS_1.MaxLength = 0
		Me._TEXT_U_PLS_1.Name = "_TEXT_U_PLS_1"
		Me._TEXT_U_PLS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TEXT_U_PLS_1.Size = New System.Drawing.Size(81, 18)
		Me._TEXT_U_PLS_1.TabIndex = 68
		Me._TEXT_U_PLS_1.Text = "10000"
		Me._TEXT_U_PLS_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._COMMAND_BUTTON_U_RUN_P_1.BackColor = System.Drawing.SystemColors.Control
		Me._COMMAND_BUTTON_U_RUN_P_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._COMMAND_BUTTON_U_RUN_P_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._COMMAND_BUTTON_U_RUN_P_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.COMMAND_BUTTON_U_RUN_P.SetIndex(_COMMAND_BUTTON_U_RUN_P_1, CType(1, Short))
		Me._COMMAND_BUTTON_U_RUN_P_1.Location = New System.Drawing.Point(161, 150)
		Me._COMMAND_BUTTON_U_RUN_P_1.Name = "_COMMAND_BUTTON_U_RUN_P_1"
		Me._COMMAND_BUTTON_U_RUN_P_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._COMMAND_BUTTON_U_RUN_P_1.Size = New System.Drawing.Size(28, 35)
		Me._COMMAND_BUTTON_U_RUN_P_1.TabIndex = 67
		Me._COMMAND_BUTTON_U_RUN_P_1.Text = "+"
		Me._COMMAND_U_STOP_1.BackColor = System.Drawing.SystemColors.Control
		Me._COMMAND_U_STOP_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._COMMAND_U_STOP_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._COMMAND_U_STOP_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.COMMAND_U_STOP.SetIndex(_COMMAND_U_STOP_1, CType(1, Short))
		Me._COMMAND_U_STOP_1.Location = New System.Drawing.Point(196, 150)
		Me._COMMAND_U_STOP_1.Name = "_COMMAND_U_STOP_1"
		Me._COMMAND_U_STOP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._COMMAND_U_STOP_1.Size = New System.Drawing.Size(28, 35)
		Me._COMMAND_U_STOP_1.TabIndex = 66
		Me._COMMAND_U_STOP_1.Text = "■"
		Me._COMMAND_BUTTON_U_RUN_M_1.BackColor = System.Drawing.SystemColors.Control
		Me._COMMAND_BUTTON_U_RUN_M_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._COMMAND_BUTTON_U_RUN_M_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._COMMAND_BUTTON_U_RUN_M_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.COMMAND_BUTTON_U_RUN_M.SetIndex(_COMMAND_BUTTON_U_RUN_M_1, CType(1, Short))
		Me._COMMAND_BUTTON_U_RUN_M_1.Location = New System.Drawing.Point(231, 150)
		Me._COMMAND_BUTTON_U_RUN_M_1.Name = "_COMMAND_BUTTON_U_RUN_M_1"
		Me._COMMAND_BUTTON_U_RUN_M_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._COMMAND_BUTTON_U_RUN_M_1.Size = New System.Drawing.Size(28, 35)
		Me._COMMAND_BUTTON_U_RUN_M_1.TabIndex = 65
		Me._COMMAND_BUTTON_U_RUN_M_1.Text = "-"
		Me._Label3_29.AutoSize = True
		Me._Label3_29.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label3_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_29, CType(29, Short))
		Me._Label3_29.Location = New System.Drawing.Point(282, 171)
		Me._Label3_29.Name = "_Label3_29"
		Me._Label3_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_29.Size = New System.Drawing.Size(23, 15)
		Me._Label3_29.TabIndex = 123
		Me._Label3_29.Text = "RR2"
		Me._Label3_28.AutoSize = True
		Me._Label3_28.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label3_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_28, CType(28, Short))
		Me._Label3_28.Location = New System.Drawing.Point(282, 153)
		Me._Label3_28.Name = "_Label3_28"
		Me._Label3_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_28.Size = New System.Drawing.Size(23, 15)
		Me._Label3_28.TabIndex = 122
		Me._Label3_28.Text = "RR1"
		Me._Label3_27.AutoSize = True
		Me._Label3_27.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label3_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_27, CType(27, Short))
		Me._Label3_27.Location = New System.Drawing.Point(282, 129)
		Me._Label3_27.Name = "_Label3_27"
		Me._Label3_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_27.Size = New System.Drawing.Size(23, 15)
		Me._Label3_27.TabIndex = 121
		Me._Label3_27.Text = "RR2"
		Me._Label3_26.AutoSize = True
		Me._Label3_26.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label3_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_26, CType(26, Short))
		Me._Label3_26.Location = New System.Drawing.Point(282, 112)
		Me._Label3_26.Name = "_Label3_26"
		Me._Label3_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_26.Size = New System.Drawing.Size(23, 15)
		Me._Label3_26.TabIndex = 120
		Me._Label3_26.Text = "RR1"
		Me._Label3_25.AutoSize = True
		Me._Label3_25.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label3_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_25, CType(25, Short))
		Me._Label3_25.Location = New System.Drawing.Point(282, 90)
		Me._Label3_25.Name = "_Label3_25"
		Me._Label3_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_25.Size = New System.Drawing.Size(23, 15)
		Me._Label3_25.TabIndex = 119
		Me._Label3_25.Text = "RR2"
		Me._Label3_24.AutoSize = True
		Me._Label3_24.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label3_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_24, CType(24, Short))
		Me._Label3_24.Location = New System.Drawing.Point(282, 72)
		Me._Label3_24.Name = "_Label3_24"
		Me._Label3_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_24.Size = New System.Drawing.Size(23, 15)
		Me._Label3_24.TabIndex = 118
		Me._Label3_24.Text = "RR1"
		Me._Label1_9.AutoSize = True
		Me._Label1_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(_Label1_9, CType(9, Short))
		Me._Label1_9.Location = New System.Drawing.Point(41, 36)
		Me._Label1_9.Name = "_Label1_9"
		Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_9.Size = New System.Drawing.Size(29, 15)
		Me._Label1_9.TabIndex = 117
		Me._Label1_9.Text = "速度"
		Me._Label2_7.AutoSize = True
		Me._Label2_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label2_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_7, CType(7, Short))
		Me._Label2_7.Location = New System.Drawing.Point(42, 54)
		Me._Label2_7.Name = "_Label2_7"
		Me._Label2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_7.Size = New System.Drawing.Size(29, 15)
		Me._Label2_7.TabIndex = 116
		Me._Label2_7.Text = "距離"
		Me._Label3_23.AutoSize = True
		Me._Label3_23.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label3_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_23, CType(23, Short))
		Me._Label3_23.Location = New System.Drawing.Point(15, 45)
		Me._Label3_23.Name = "_Label3_23"
		Me._Label3_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_23.Size = New System.Drawing.Size(11, 15)
		Me._Label3_23.TabIndex = 115
		Me._Label3_23.Text = "X"
		Me._Label1_7.AutoSize = True
		Me._Label1_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(_Label1_7, CType(7, Short))
		Me._Label1_7.Location = New System.Drawing.Point(42, 75)
		Me._Label1_7.Name = "_Label1_7"
		Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_7.Size = New System.Drawing.Size(29, 15)
		Me._Label1_7.TabIndex = 114
		Me._Label1_7.Text = "速度"
		Me._Label2_6.AutoSize = True
		Me._Label2_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label2_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_6, CType(6, Short))
		Me._Label2_6.Location = New System.Drawing.Point(42, 93)
		Me._Label2_6.Name = "_Label2_6"
		Me._Label2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_6.Size = New System.Drawing.Size(29, 15)
		Me._Label2_6.TabIndex = 113
		Me._Label2_6.Text = "距離"
		Me._Label3_22.AutoSize = True
		Me._Label3_22.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label3_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_22, CType(22, Short))
		Me._Label3_22.Location = New System.Drawing.Point(15, 84)
		Me._Label3_22.Name = "_Label3_22"
		Me._Label3_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_22.Size = New System.Drawing.Size(11, 15)
		Me._Label3_22.TabIndex = 112
		Me._Label3_22.Text = "Y"
		Me._Label1_6.AutoSize = True
		Me._Label1_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(_Label1_6, CType(6, Short))
		Me._Label1_6.Location = New System.Drawing.Point(42, 114)
		Me._Label1_6.Name = "_Label1_6"
		Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_6.Size = New System.Drawing.Size(29, 15)
		Me._Label1_6.TabIndex = 111
		Me._Label1_6.Text = "速度"
		Me._Label2_5.AutoSize = True
		Me._Label2_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label2_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_5, CType(5, Short))
		Me._Label2_5.Location = New System.Drawing.Point(42, 132)
		Me._Label2_5.Name = "_Label2_5"
		Me._Label2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_5.Size = New System.Drawing.Size(29, 15)
		Me._Label2_5.TabIndex = 110
		Me._Label2_5.Text = "距離"
		Me._Label3_21.AutoSize = True
		Me._Label3_21.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label3_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_21, CType(21, Short))
		Me._Label3_21.Location = New System.Drawing.Point(15, 123)
		Me._Label3_21.Name = "_Label3_21"
		Me._Label3_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_21.Size = New System.Drawing.Size(11, 15)
		Me._Label3_21.TabIndex = 109
		Me._Label3_21.Text = "Z"
		Me._Label1_5.AutoSize = True
		Me._Label1_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(_Label1_5, CType(5, Short))
		Me._Label1_5.Location = New System.Drawing.Point(41, 153)
		Me._Label1_5.Name = "_Label1_5"
		Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_5.Size = New System.Drawing.Size(29, 15)
		Me._Label1_5.TabIndex = 108
		Me._Label1_5.Text = "速度"
		Me._Label2_4.AutoSize = True
		Me._Label2_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_4, CType(4, Short))
		Me._Label2_4.Location = New System.Drawing.Point(42, 171)
		Me._Label2_4.Name = "_Label2_4"
		Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_4.Size = New System.Drawing.Size(29, 15)
		Me._Label2_4.TabIndex = 107
		Me._Label2_4.Text = "距離"
		Me._Label3_20.AutoSize = True
		Me._Label3_20.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label3_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_20, CType(20, Short))
		Me._Label3_20.Location = New System.Drawing.Point(14, 162)
		Me._Label3_20.Name = "_Label3_20"
		Me._Label3_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_20.Size = New System.Drawing.Size(11, 15)
		Me._Label3_20.TabIndex = 106
		
	End Sub
End Class
