Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Me._Label3_20.Text = "U"
        Me._LABEL_RR0_1.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_RR0_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_RR0_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_RR0_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_RR0.SetIndex(Me._LABEL_RR0_1, CType(1, Short))
        Me._LABEL_RR0_1.Location = New System.Drawing.Point(48, 209)
        Me._LABEL_RR0_1.Name = "_LABEL_RR0_1"
        Me._LABEL_RR0_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_RR0_1.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_RR0_1.TabIndex = 105
        Me._LABEL_RR0_1.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_RR0_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label3_17.AutoSize = True
        Me._Label3_17.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_17, CType(17, Short))
        Me._Label3_17.Location = New System.Drawing.Point(23, 212)
        Me._Label3_17.Name = "_Label3_17"
        Me._Label3_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_17.Size = New System.Drawing.Size(23, 15)
        Me._Label3_17.TabIndex = 104
        Me._Label3_17.Text = "RR0"
        Me._LABEL_X_RR1_1.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_X_RR1_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_X_RR1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_X_RR1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_X_RR1.SetIndex(Me._LABEL_X_RR1_1, CType(1, Short))
        Me._LABEL_X_RR1_1.Location = New System.Drawing.Point(308, 30)
        Me._LABEL_X_RR1_1.Name = "_LABEL_X_RR1_1"
        Me._LABEL_X_RR1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_X_RR1_1.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_X_RR1_1.TabIndex = 103
        Me._LABEL_X_RR1_1.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_X_RR1_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label3_16.AutoSize = True
        Me._Label3_16.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_16, CType(16, Short))
        Me._Label3_16.Location = New System.Drawing.Point(282, 33)
        Me._Label3_16.Name = "_Label3_16"
        Me._Label3_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_16.Size = New System.Drawing.Size(23, 15)
        Me._Label3_16.TabIndex = 102
        Me._Label3_16.Text = "RR1"
        Me._LABEL_X_RR2_1.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_X_RR2_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_X_RR2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_X_RR2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_X_RR2.SetIndex(Me._LABEL_X_RR2_1, CType(1, Short))
        Me._LABEL_X_RR2_1.Location = New System.Drawing.Point(308, 48)
        Me._LABEL_X_RR2_1.Name = "_LABEL_X_RR2_1"
        Me._LABEL_X_RR2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_X_RR2_1.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_X_RR2_1.TabIndex = 101
        Me._LABEL_X_RR2_1.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_X_RR2_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label3_15.AutoSize = True
        Me._Label3_15.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_15, CType(15, Short))
        Me._Label3_15.Location = New System.Drawing.Point(282, 51)
        Me._Label3_15.Name = "_Label3_15"
        Me._Label3_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_15.Size = New System.Drawing.Size(23, 15)
        Me._Label3_15.TabIndex = 100
        Me._Label3_15.Text = "RR2"
        Me._Label1_4.AutoSize = True
        Me._Label1_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
        Me._Label1_4.Location = New System.Drawing.Point(525, 12)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(79, 15)
        Me._Label1_4.TabIndex = 99
        Me._Label1_4.Text = "論理位置ｶｳﾝﾀ"
        Me._Label1_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._LABEL_X_LP_1.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_X_LP_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_X_LP_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_X_LP_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_X_LP.SetIndex(Me._LABEL_X_LP_1, CType(1, Short))
        Me._LABEL_X_LP_1.Location = New System.Drawing.Point(525, 30)
        Me._LABEL_X_LP_1.Name = "_LABEL_X_LP_1"
        Me._LABEL_X_LP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_X_LP_1.Size = New System.Drawing.Size(75, 16)
        Me._LABEL_X_LP_1.TabIndex = 98
        Me._LABEL_X_LP_1.Text = "0"
        Me._LABEL_X_LP_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._LABEL_Y_RR1_1.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_Y_RR1_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_Y_RR1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_Y_RR1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Y_RR1.SetIndex(Me._LABEL_Y_RR1_1, CType(1, Short))
        Me._LABEL_Y_RR1_1.Location = New System.Drawing.Point(307, 70)
        Me._LABEL_Y_RR1_1.Name = "_LABEL_Y_RR1_1"
        Me._LABEL_Y_RR1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_Y_RR1_1.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_Y_RR1_1.TabIndex = 97
        Me._LABEL_Y_RR1_1.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_Y_RR1_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._LABEL_Y_RR2_1.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_Y_RR2_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_Y_RR2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_Y_RR2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Y_RR2.SetIndex(Me._LABEL_Y_RR2_1, CType(1, Short))
        Me._LABEL_Y_RR2_1.Location = New System.Drawing.Point(307, 87)
        Me._LABEL_Y_RR2_1.Name = "_LABEL_Y_RR2_1"
        Me._LABEL_Y_RR2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_Y_RR2_1.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_Y_RR2_1.TabIndex = 96
        Me._LABEL_Y_RR2_1.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_Y_RR2_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._LABEL_Y_LP_1.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_Y_LP_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_Y_LP_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_Y_LP_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Y_LP.SetIndex(Me._LABEL_Y_LP_1, CType(1, Short))
        Me._LABEL_Y_LP_1.Location = New System.Drawing.Point(525, 72)
        Me._LABEL_Y_LP_1.Name = "_LABEL_Y_LP_1"
        Me._LABEL_Y_LP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_Y_LP_1.Size = New System.Drawing.Size(75, 16)
        Me._LABEL_Y_LP_1.TabIndex = 95
        Me._LABEL_Y_LP_1.Text = "0"
        Me._LABEL_Y_LP_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._LABEL_Z_RR1_1.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_Z_RR1_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_Z_RR1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_Z_RR1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Z_RR1.SetIndex(Me._LABEL_Z_RR1_1, CType(1, Short))
        Me._LABEL_Z_RR1_1.Location = New System.Drawing.Point(307, 109)
        Me._LABEL_Z_RR1_1.Name = "_LABEL_Z_RR1_1"
        Me._LABEL_Z_RR1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_Z_RR1_1.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_Z_RR1_1.TabIndex = 94
        Me._LABEL_Z_RR1_1.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_Z_RR1_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._LABEL_Z_RR2_1.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_Z_RR2_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_Z_RR2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_Z_RR2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Z_RR2.SetIndex(Me._LABEL_Z_RR2_1, CType(1, Short))
        Me._LABEL_Z_RR2_1.Location = New System.Drawing.Point(307, 126)
        Me._LABEL_Z_RR2_1.Name = "_LABEL_Z_RR2_1"
        Me._LABEL_Z_RR2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_Z_RR2_1.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_Z_RR2_1.TabIndex = 93
        Me._LABEL_Z_RR2_1.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_Z_RR2_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._LABEL_Z_LP_1.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_Z_LP_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_Z_LP_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_Z_LP_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Z_LP.SetIndex(Me._LABEL_Z_LP_1, CType(1, Short))
        Me._LABEL_Z_LP_1.Location = New System.Drawing.Point(525, 111)
        Me._LABEL_Z_LP_1.Name = "_LABEL_Z_LP_1"
        Me._LABEL_Z_LP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_Z_LP_1.Size = New System.Drawing.Size(75, 16)
        Me._LABEL_Z_LP_1.TabIndex = 92
        Me._LABEL_Z_LP_1.Text = "0"
        Me._LABEL_Z_LP_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._LABEL_U_RR1_1.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_U_RR1_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_U_RR1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_U_RR1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_U_RR1.SetIndex(Me._LABEL_U_RR1_1, CType(1, Short))
        Me._LABEL_U_RR1_1.Location = New System.Drawing.Point(307, 149)
        Me._LABEL_U_RR1_1.Name = "_LABEL_U_RR1_1"
        Me._LABEL_U_RR1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_U_RR1_1.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_U_RR1_1.TabIndex = 91
        Me._LABEL_U_RR1_1.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_U_RR1_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._LABEL_U_RR2_1.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_U_RR2_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_U_RR2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_U_RR2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_U_RR2.SetIndex(Me._LABEL_U_RR2_1, CType(1, Short))
        Me._LABEL_U_RR2_1.Location = New System.Drawing.Point(307, 168)
        Me._LABEL_U_RR2_1.Name = "_LABEL_U_RR2_1"
        Me._LABEL_U_RR2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_U_RR2_1.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_U_RR2_1.TabIndex = 90
        Me._LABEL_U_RR2_1.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_U_RR2_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._LABEL_U_LP_1.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_U_LP_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_U_LP_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_U_LP_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_U_LP.SetIndex(Me._LABEL_U_LP_1, CType(1, Short))
        Me._LABEL_U_LP_1.Location = New System.Drawing.Point(525, 150)
        Me._LABEL_U_LP_1.Name = "_LABEL_U_LP_1"
        Me._LABEL_U_LP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_U_LP_1.Size = New System.Drawing.Size(75, 16)
        Me._LABEL_U_LP_1.TabIndex = 89
        Me._LABEL_U_LP_1.Text = "0"
        Me._LABEL_U_LP_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._LABEL_RR4_1.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_RR4_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_RR4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_RR4_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_RR4.SetIndex(Me._LABEL_RR4_1, CType(1, Short))
        Me._LABEL_RR4_1.Location = New System.Drawing.Point(307, 195)
        Me._LABEL_RR4_1.Name = "_LABEL_RR4_1"
        Me._LABEL_RR4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_RR4_1.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_RR4_1.TabIndex = 88
        Me._LABEL_RR4_1.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_RR4_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label3_14.AutoSize = True
        Me._Label3_14.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_14, CType(14, Short))
        Me._Label3_14.Location = New System.Drawing.Point(282, 199)
        Me._Label3_14.Name = "_Label3_14"
        Me._Label3_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_14.Size = New System.Drawing.Size(23, 15)
        Me._Label3_14.TabIndex = 87
        Me._Label3_14.Text = "RR4"
        Me._LABEL_RR5_1.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_RR5_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_RR5_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_RR5_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_RR5.SetIndex(Me._LABEL_RR5_1, CType(1, Short))
        Me._LABEL_RR5_1.Location = New System.Drawing.Point(307, 215)
        Me._LABEL_RR5_1.Name = "_LABEL_RR5_1"
        Me._LABEL_RR5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_RR5_1.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_RR5_1.TabIndex = 86
        Me._LABEL_RR5_1.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_RR5_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label3_13.AutoSize = True
        Me._Label3_13.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_13, CType(13, Short))
        Me._Label3_13.Location = New System.Drawing.Point(282, 219)
        Me._Label3_13.Name = "_Label3_13"
        Me._Label3_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_13.Size = New System.Drawing.Size(23, 15)
        Me._Label3_13.TabIndex = 85
        Me._Label3_13.Text = "RR5"
        Me._FrameIc_0.BackColor = System.Drawing.SystemColors.Control
        Me._FrameIc_0.Controls.Add(Me._COMMAND_BUTTON_U_RUN_M_0)
        Me._FrameIc_0.Controls.Add(Me._COMMAND_U_STOP_0)
        Me._FrameIc_0.Controls.Add(Me._COMMAND_BUTTON_U_RUN_P_0)
        Me._FrameIc_0.Controls.Add(Me._TEXT_U_PLS_0)
        Me._FrameIc_0.Controls.Add(Me._TEXT_U_SPD_0)
        Me._FrameIc_0.Controls.Add(Me._COMMAND_BUTTON_Z_RUN_M_0)
        Me._FrameIc_0.Controls.Add(Me._COMMAND_Z_STOP_0)
        Me._FrameIc_0.Controls.Add(Me._COMMAND_BUTTON_Z_RUN_P_0)
        Me._FrameIc_0.Controls.Add(Me._TEXT_Z_PLS_0)
        Me._FrameIc_0.Controls.Add(Me._TEXT_Z_SPD_0)
        Me._FrameIc_0.Controls.Add(Me._COMMAND_BUTTON_Y_RUN_M_0)
        Me._FrameIc_0.Controls.Add(Me._COMMAND_Y_STOP_0)
        Me._FrameIc_0.Controls.Add(Me._COMMAND_BUTTON_Y_RUN_P_0)
        Me._FrameIc_0.Controls.Add(Me._TEXT_Y_PLS_0)
        Me._FrameIc_0.Controls.Add(Me._TEXT_Y_SPD_0)
        Me._FrameIc_0.Controls.Add(Me._COMMAND_BUTTON_X_RUN_M_0)
        Me._FrameIc_0.Controls.Add(Me._COMMAND_X_STOP_0)
        Me._FrameIc_0.Controls.Add(Me._COMMAND_BUTTON_X_RUN_P_0)
        Me._FrameIc_0.Controls.Add(Me._TEXT_X_PLS_0)
        Me._FrameIc_0.Controls.Add(Me._TEXT_X_SPD_0)
        Me._FrameIc_0.Controls.Add(Me._Label3_19)
        Me._FrameIc_0.Controls.Add(Me._LABEL_RR5_0)
        Me._FrameIc_0.Controls.Add(Me._Label3_18)
        Me._FrameIc_0.Controls.Add(Me._LABEL_RR4_0)
        Me._FrameIc_0.Controls.Add(Me._LABEL_U_LP_0)
        Me._FrameIc_0.Controls.Add(Me._LABEL_U_RR2_0)
        Me._FrameIc_0.Controls.Add(Me._LABEL_U_RR1_0)
        Me._FrameIc_0.Controls.Add(Me._LABEL_Z_LP_0)
        Me._FrameIc_0.Controls.Add(Me._LABEL_Z_RR2_0)
        Me._FrameIc_0.Controls.Add(Me._LABEL_Z_RR1_0)
        Me._FrameIc_0.Controls.Add(Me._LABEL_Y_LP_0)
        Me._FrameIc_0.Controls.Add(Me._LABEL_Y_RR2_0)
        Me._FrameIc_0.Controls.Add(Me._LABEL_Y_RR1_0)
        Me._FrameIc_0.Controls.Add(Me._LABEL_X_LP_0)
        Me._FrameIc_0.Controls.Add(Me._Label1_8)
        Me._FrameIc_0.Controls.Add(Me._Label3_11)
        Me._FrameIc_0.Controls.Add(Me._LABEL_X_RR2_0)
        Me._FrameIc_0.Controls.Add(Me._Label3_10)
        Me._FrameIc_0.Controls.Add(Me._LABEL_X_RR1_0)
        Me._FrameIc_0.Controls.Add(Me._Label3_4)
        Me._FrameIc_0.Controls.Add(Me._LABEL_RR0_0)
        Me._FrameIc_0.Controls.Add(Me._Label3_3)
        Me._FrameIc_0.Controls.Add(Me._Label2_3)
        Me._FrameIc_0.Controls.Add(Me._Label1_3)
        Me._FrameIc_0.Controls.Add(Me._Label3_2)
        Me._FrameIc_0.Controls.Add(Me._Label2_2)
        Me._FrameIc_0.Controls.Add(Me._Label1_2)
        Me._FrameIc_0.Controls.Add(Me._Label3_1)
        Me._FrameIc_0.Controls.Add(Me._Label2_1)
        Me._FrameIc_0.Controls.Add(Me._Label1_1)
        Me._FrameIc_0.Controls.Add(Me._Label3_0)
        Me._FrameIc_0.Controls.Add(Me._Label2_0)
        Me._FrameIc_0.Controls.Add(Me._Label1_0)
        Me._FrameIc_0.Controls.Add(Me._Label3_5)
        Me._FrameIc_0.Controls.Add(Me._Label3_6)
        Me._FrameIc_0.Controls.Add(Me._Label3_7)
        Me._FrameIc_0.Controls.Add(Me._Label3_8)
        Me._FrameIc_0.Controls.Add(Me._Label3_9)
        Me._FrameIc_0.Controls.Add(Me._Label3_12)
        Me._FrameIc_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameIc.SetIndex(Me._FrameIc_0, CType(0, Short))
        Me._FrameIc_0.Location = New System.Drawing.Point(21, 33)
        Me._FrameIc_0.Name = "_FrameIc_0"
        Me._FrameIc_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FrameIc_0.Size = New System.Drawing.Size(617, 244)
        Me._FrameIc_0.TabIndex = 0
        Me._FrameIc_0.TabStop = False
        Me._FrameIc_0.Text = "IC-A"
        Me._COMMAND_BUTTON_U_RUN_M_0.BackColor = System.Drawing.SystemColors.Control
        Me._COMMAND_BUTTON_U_RUN_M_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._COMMAND_BUTTON_U_RUN_M_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._COMMAND_BUTTON_U_RUN_M_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_BUTTON_U_RUN_M.SetIndex(Me._COMMAND_BUTTON_U_RUN_M_0, CType(0, Short))
        Me._COMMAND_BUTTON_U_RUN_M_0.Location = New System.Drawing.Point(231, 150)
        Me._COMMAND_BUTTON_U_RUN_M_0.Name = "_COMMAND_BUTTON_U_RUN_M_0"
        Me._COMMAND_BUTTON_U_RUN_M_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._COMMAND_BUTTON_U_RUN_M_0.Size = New System.Drawing.Size(28, 35)
        Me._COMMAND_BUTTON_U_RUN_M_0.TabIndex = 20
        Me._COMMAND_BUTTON_U_RUN_M_0.Text = "-"
        Me._COMMAND_U_STOP_0.BackColor = System.Drawing.SystemColors.Control
        Me._COMMAND_U_STOP_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._COMMAND_U_STOP_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._COMMAND_U_STOP_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_U_STOP.SetIndex(Me._COMMAND_U_STOP_0, CType(0, Short))
        Me._COMMAND_U_STOP_0.Location = New System.Drawing.Point(196, 150)
        Me._COMMAND_U_STOP_0.Name = "_COMMAND_U_STOP_0"
        Me._COMMAND_U_STOP_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._COMMAND_U_STOP_0.Size = New System.Drawing.Size(28, 35)
        Me._COMMAND_U_STOP_0.TabIndex = 19
        Me._COMMAND_U_STOP_0.Text = "■"
        Me._COMMAND_BUTTON_U_RUN_P_0.BackColor = System.Drawing.SystemColors.Control
        Me._COMMAND_BUTTON_U_RUN_P_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._COMMAND_BUTTON_U_RUN_P_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._COMMAND_BUTTON_U_RUN_P_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_BUTTON_U_RUN_P.SetIndex(Me._COMMAND_BUTTON_U_RUN_P_0, CType(0, Short))
        Me._COMMAND_BUTTON_U_RUN_P_0.Location = New System.Drawing.Point(161, 150)
        Me._COMMAND_BUTTON_U_RUN_P_0.Name = "_COMMAND_BUTTON_U_RUN_P_0"
        Me._COMMAND_BUTTON_U_RUN_P_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._COMMAND_BUTTON_U_RUN_P_0.Size = New System.Drawing.Size(28, 35)
        Me._COMMAND_BUTTON_U_RUN_P_0.TabIndex = 18
        Me._COMMAND_BUTTON_U_RUN_P_0.Text = "+"
        Me._TEXT_U_PLS_0.AcceptsReturn = True
        Me._TEXT_U_PLS_0.AutoSize = False
        Me._TEXT_U_PLS_0.BackColor = System.Drawing.SystemColors.Window
        Me._TEXT_U_PLS_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TEXT_U_PLS_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TEXT_U_PLS_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TEXT_U_PLS.SetIndex(Me._TEXT_U_PLS_0, CType(0, Short))
        Me._TEXT_U_PLS_0.Location = New System.Drawing.Point(70, 168)
        Me._TEXT_U_PLS_0.MaxLength = 0
        Me._TEXT_U_PLS_0.Name = "_TEXT_U_PLS_0"
        Me._TEXT_U_PLS_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TEXT_U_PLS_0.Size = New System.Drawing.Size(81, 18)
        Me._TEXT_U_PLS_0.TabIndex = 17
        Me._TEXT_U_PLS_0.Text = "10000"
        Me._TEXT_U_PLS_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._TEXT_U_SPD_0.AcceptsReturn = True
        Me._TEXT_U_SPD_0.AutoSize = False
        Me._TEXT_U_SPD_0.BackColor = System.Drawing.SystemColors.Window
        Me._TEXT_U_SPD_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TEXT_U_SPD_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TEXT_U_SPD_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TEXT_U_SPD.SetIndex(Me._TEXT_U_SPD_0, CType(0, Short))
        Me._TEXT_U_SPD_0.Location = New System.Drawing.Point(70, 150)
        Me._TEXT_U_SPD_0.MaxLength = 0
        Me._TEXT_U_SPD_0.Name = "_TEXT_U_SPD_0"
        Me._TEXT_U_SPD_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TEXT_U_SPD_0.Size = New System.Drawing.Size(81, 18)
        Me._TEXT_U_SPD_0.TabIndex = 16
        Me._TEXT_U_SPD_0.Text = "1000"
        Me._TEXT_U_SPD_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._COMMAND_BUTTON_Z_RUN_M_0.BackColor = System.Drawing.SystemColors.Control
        Me._COMMAND_BUTTON_Z_RUN_M_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._COMMAND_BUTTON_Z_RUN_M_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._COMMAND_BUTTON_Z_RUN_M_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_BUTTON_Z_RUN_M.SetIndex(Me._COMMAND_BUTTON_Z_RUN_M_0, CType(0, Short))
        Me._COMMAND_BUTTON_Z_RUN_M_0.Location = New System.Drawing.Point(231, 111)
        Me._COMMAND_BUTTON_Z_RUN_M_0.Name = "_COMMAND_BUTTON_Z_RUN_M_0"
        Me._COMMAND_BUTTON_Z_RUN_M_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._COMMAND_BUTTON_Z_RUN_M_0.Size = New System.Drawing.Size(28, 35)
        Me._COMMAND_BUTTON_Z_RUN_M_0.TabIndex = 15
        Me._COMMAND_BUTTON_Z_RUN_M_0.Text = "-"
        Me._COMMAND_Z_STOP_0.BackColor = System.Drawing.SystemColors.Control
        Me._COMMAND_Z_STOP_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._COMMAND_Z_STOP_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._COMMAND_Z_STOP_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_Z_STOP.SetIndex(Me._COMMAND_Z_STOP_0, CType(0, Short))
        Me._COMMAND_Z_STOP_0.Location = New System.Drawing.Point(196, 111)
        Me._COMMAND_Z_STOP_0.Name = "_COMMAND_Z_STOP_0"
        Me._COMMAND_Z_STOP_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._COMMAND_Z_STOP_0.Size = New System.Drawing.Size(28, 35)
        Me._COMMAND_Z_STOP_0.TabIndex = 14
        Me._COMMAND_Z_STOP_0.Text = "■"
        Me._COMMAND_BUTTON_Z_RUN_P_0.BackColor = System.Drawing.SystemColors.Control
        Me._COMMAND_BUTTON_Z_RUN_P_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._COMMAND_BUTTON_Z_RUN_P_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._COMMAND_BUTTON_Z_RUN_P_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_BUTTON_Z_RUN_P.SetIndex(Me._COMMAND_BUTTON_Z_RUN_P_0, CType(0, Short))
        Me._COMMAND_BUTTON_Z_RUN_P_0.Location = New System.Drawing.Point(161, 111)
        Me._COMMAND_BUTTON_Z_RUN_P_0.Name = "_COMMAND_BUTTON_Z_RUN_P_0"
        Me._COMMAND_BUTTON_Z_RUN_P_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._COMMAND_BUTTON_Z_RUN_P_0.Size = New System.Drawing.Size(28, 35)
        Me._COMMAND_BUTTON_Z_RUN_P_0.TabIndex = 13
        Me._COMMAND_BUTTON_Z_RUN_P_0.Text = "+"
        Me._TEXT_Z_PLS_0.AcceptsReturn = True
        Me._TEXT_Z_PLS_0.AutoSize = False
        Me._TEXT_Z_PLS_0.BackColor = System.Drawing.SystemColors.Window
        Me._TEXT_Z_PLS_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TEXT_Z_PLS_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TEXT_Z_PLS_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TEXT_Z_PLS.SetIndex(Me._TEXT_Z_PLS_0, CType(0, Short))
        Me._TEXT_Z_PLS_0.Location = New System.Drawing.Point(70, 129)
        Me._TEXT_Z_PLS_0.MaxLength = 0
        Me._TEXT_Z_PLS_0.Name = "_TEXT_Z_PLS_0"
        Me._TEXT_Z_PLS_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TEXT_Z_PLS_0.Size = New System.Drawing.Size(81, 18)
        Me._TEXT_Z_PLS_0.TabIndex = 12
        Me._TEXT_Z_PLS_0.Text = "10000"
        Me._TEXT_Z_PLS_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._TEXT_Z_SPD_0.AcceptsReturn = True
        Me._TEXT_Z_SPD_0.AutoSize = False
        Me._TEXT_Z_SPD_0.BackColor = System.Drawing.SystemColors.Window
        Me._TEXT_Z_SPD_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TEXT_Z_SPD_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TEXT_Z_SPD_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TEXT_Z_SPD.SetIndex(Me._TEXT_Z_SPD_0, CType(0, Short))
        Me._TEXT_Z_SPD_0.Location = New System.Drawing.Point(70, 111)
        Me._TEXT_Z_SPD_0.MaxLength = 0
        Me._TEXT_Z_SPD_0.Name = "_TEXT_Z_SPD_0"
        Me._TEXT_Z_SPD_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TEXT_Z_SPD_0.Size = New System.Drawing.Size(81, 18)
        Me._TEXT_Z_SPD_0.TabIndex = 11
        Me._TEXT_Z_SPD_0.Text = "1000"
        Me._TEXT_Z_SPD_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._COMMAND_BUTTON_Y_RUN_M_0.BackColor = System.Drawing.SystemColors.Control
        Me._COMMAND_BUTTON_Y_RUN_M_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._COMMAND_BUTTON_Y_RUN_M_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._COMMAND_BUTTON_Y_RUN_M_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_BUTTON_Y_RUN_M.SetIndex(Me._COMMAND_BUTTON_Y_RUN_M_0, CType(0, Short))
        Me._COMMAND_BUTTON_Y_RUN_M_0.Location = New System.Drawing.Point(231, 72)
        Me._COMMAND_BUTTON_Y_RUN_M_0.Name = "_COMMAND_BUTTON_Y_RUN_M_0"
        Me._COMMAND_BUTTON_Y_RUN_M_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._COMMAND_BUTTON_Y_RUN_M_0.Size = New System.Drawing.Size(28, 35)
        Me._COMMAND_BUTTON_Y_RUN_M_0.TabIndex = 10
        Me._COMMAND_BUTTON_Y_RUN_M_0.Text = "-"
        Me._COMMAND_Y_STOP_0.BackColor = System.Drawing.SystemColors.Control
        Me._COMMAND_Y_STOP_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._COMMAND_Y_STOP_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._COMMAND_Y_STOP_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_Y_STOP.SetIndex(Me._COMMAND_Y_STOP_0, CType(0, Short))
        Me._COMMAND_Y_STOP_0.Location = New System.Drawing.Point(196, 72)
        Me._COMMAND_Y_STOP_0.Name = "_COMMAND_Y_STOP_0"
        Me._COMMAND_Y_STOP_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._COMMAND_Y_STOP_0.Size = New System.Drawing.Size(28, 35)
        Me._COMMAND_Y_STOP_0.TabIndex = 9
        Me._COMMAND_Y_STOP_0.Text = "■"
        Me._COMMAND_BUTTON_Y_RUN_P_0.BackColor = System.Drawing.SystemColors.Control
        Me._COMMAND_BUTTON_Y_RUN_P_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._COMMAND_BUTTON_Y_RUN_P_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._COMMAND_BUTTON_Y_RUN_P_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_BUTTON_Y_RUN_P.SetIndex(Me._COMMAND_BUTTON_Y_RUN_P_0, CType(0, Short))
        Me._COMMAND_BUTTON_Y_RUN_P_0.Location = New System.Drawing.Point(161, 72)
        Me._COMMAND_BUTTON_Y_RUN_P_0.Name = "_COMMAND_BUTTON_Y_RUN_P_0"
        Me._COMMAND_BUTTON_Y_RUN_P_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._COMMAND_BUTTON_Y_RUN_P_0.Size = New System.Drawing.Size(28, 35)
        Me._COMMAND_BUTTON_Y_RUN_P_0.TabIndex = 8
        Me._COMMAND_BUTTON_Y_RUN_P_0.Text = "+"
        Me._TEXT_Y_PLS_0.AcceptsReturn = True
        Me._TEXT_Y_PLS_0.AutoSize = False
        Me._TEXT_Y_PLS_0.BackColor = System.Drawing.SystemColors.Window
        Me._TEXT_Y_PLS_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TEXT_Y_PLS_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TEXT_Y_PLS_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TEXT_Y_PLS.SetIndex(Me._TEXT_Y_PLS_0, CType(0, Short))
        Me._TEXT_Y_PLS_0.Location = New System.Drawing.Point(70, 90)
        Me._TEXT_Y_PLS_0.MaxLength = 0
        Me._TEXT_Y_PLS_0.Name = "_TEXT_Y_PLS_0"
        Me._TEXT_Y_PLS_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TEXT_Y_PLS_0.Size = New System.Drawing.Size(81, 18)
        Me._TEXT_Y_PLS_0.TabIndex = 7
        Me._TEXT_Y_PLS_0.Text = "10000"
        Me._TEXT_Y_PLS_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._TEXT_Y_SPD_0.AcceptsReturn = True
        Me._TEXT_Y_SPD_0.AutoSize = False
        Me._TEXT_Y_SPD_0.BackColor = System.Drawing.SystemColors.Window
        Me._TEXT_Y_SPD_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TEXT_Y_SPD_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TEXT_Y_SPD_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TEXT_Y_SPD.SetIndex(Me._TEXT_Y_SPD_0, CType(0, Short))
        Me._TEXT_Y_SPD_0.Location = New System.Drawing.Point(70, 72)
        Me._TEXT_Y_SPD_0.MaxLength = 0
        Me._TEXT_Y_SPD_0.Name = "_TEXT_Y_SPD_0"
        Me._TEXT_Y_SPD_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TEXT_Y_SPD_0.Size = New System.Drawing.Size(81, 18)
        Me._TEXT_Y_SPD_0.TabIndex = 6
        Me._TEXT_Y_SPD_0.Text = "1000"
        Me._TEXT_Y_SPD_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._COMMAND_BUTTON_X_RUN_M_0.BackColor = System.Drawing.SystemColors.Control
        Me._COMMAND_BUTTON_X_RUN_M_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._COMMAND_BUTTON_X_RUN_M_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._COMMAND_BUTTON_X_RUN_M_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_BUTTON_X_RUN_M.SetIndex(Me._COMMAND_BUTTON_X_RUN_M_0, CType(0, Short))
        Me._COMMAND_BUTTON_X_RUN_M_0.Location = New System.Drawing.Point(231, 33)
        Me._COMMAND_BUTTON_X_RUN_M_0.Name = "_COMMAND_BUTTON_X_RUN_M_0"
        Me._COMMAND_BUTTON_X_RUN_M_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._COMMAND_BUTTON_X_RUN_M_0.Size = New System.Drawing.Size(28, 35)
        Me._COMMAND_BUTTON_X_RUN_M_0.TabIndex = 5
        Me._COMMAND_BUTTON_X_RUN_M_0.Text = "-"
        Me._COMMAND_X_STOP_0.BackColor = System.Drawing.SystemColors.Control
    End Sub
End Class
