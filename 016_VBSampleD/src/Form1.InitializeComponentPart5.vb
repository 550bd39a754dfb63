Option Strict Off
Option Explicit On
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		'
		'_Label2_0
		'
		Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_0, CType(0, Short))
		Me._Label2_0.Location = New System.Drawing.Point(42, 54)
		Me._Label2_0.Name = "_Label2_0"
		Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_0.Size = New System.Drawing.Size(29, 15)
		Me._Label2_0.TabIndex = 28
		Me._Label2_0.Text = "距離"
		'
		'_Label1_0
		'
		Me._Label1_0.AutoSize = True
		Me._Label1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(_Label1_0, CType(0, Short))
		Me._Label1_0.Location = New System.Drawing.Point(41, 36)
		Me._Label1_0.Name = "_Label1_0"
		Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_0.Size = New System.Drawing.Size(29, 15)
		Me._Label1_0.TabIndex = 27
		Me._Label1_0.Text = "速度"
		'
		'_Label3_5
		'
		Me._Label3_5.AutoSize = True
		Me._Label3_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label3_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_5, CType(5, Short))
		Me._Label3_5.Location = New System.Drawing.Point(282, 72)
		Me._Label3_5.Name = "_Label3_5"
		Me._Label3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_5.Size = New System.Drawing.Size(23, 15)
		Me._Label3_5.TabIndex = 26
		Me._Label3_5.Text = "RR1"
		'
		'_Label3_6
		'
		Me._Label3_6.AutoSize = True
		Me._Label3_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label3_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_6, CType(6, Short))
		Me._Label3_6.Location = New System.Drawing.Point(282, 90)
		Me._Label3_6.Name = "_Label3_6"
		Me._Label3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_6.Size = New System.Drawing.Size(23, 15)
		Me._Label3_6.TabIndex = 25
		Me._Label3_6.Text = "RR2"
		'
		'_Label3_7
		'
		Me._Label3_7.AutoSize = True
		Me._Label3_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label3_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_7, CType(7, Short))
		Me._Label3_7.Location = New System.Drawing.Point(282, 112)
		Me._Label3_7.Name = "_Label3_7"
		Me._Label3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_7.Size = New System.Drawing.Size(23, 15)
		Me._Label3_7.TabIndex = 24
		Me._Label3_7.Text = "RR1"
		'
		'_Label3_8
		'
		Me._Label3_8.AutoSize = True
		Me._Label3_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label3_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_8, CType(8, Short))
		Me._Label3_8.Location = New System.Drawing.Point(282, 129)
		Me._Label3_8.Name = "_Label3_8"
		Me._Label3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_8.Size = New System.Drawing.Size(23, 15)
		Me._Label3_8.TabIndex = 23
		Me._Label3_8.Text = "RR2"
		'
		'_Label3_9
		'
		Me._Label3_9.AutoSize = True
		Me._Label3_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label3_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_9, CType(9, Short))
		Me._Label3_9.Location = New System.Drawing.Point(282, 153)
		Me._Label3_9.Name = "_Label3_9"
		Me._Label3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_9.Size = New System.Drawing.Size(23, 15)
		Me._Label3_9.TabIndex = 22
		Me._Label3_9.Text = "RR1"
		'
		'_Label3_12
		'
		Me._Label3_12.AutoSize = True
		Me._Label3_12.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label3_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(_Label3_12, CType(12, Short))
		Me._Label3_12.Location = New System.Drawing.Point(282, 171)
		Me._Label3_12.Name = "_Label3_12"
		Me._Label3_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_12.Size = New System.Drawing.Size(23, 15)
		Me._Label3_12.TabIndex = 21
		Me._Label3_12.Text = "RR2"
		'
		'Timer1
		'
		Me.Timer1.Interval = 50
		'
		'Form1
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(659, 646)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me._FrameIc_1)
		Me.Controls.Add(Me._FrameIc_0)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Location = New System.Drawing.Point(4, 30)
		Me.Name = "Form1"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = "MCボード  サンプルＤ　　全軸定量ドライブ・状態表示"
		Me.Frame1.ResumeLayout(False)
		Me._FrameIc_1.ResumeLayout(False)
		Me._FrameIc_0.ResumeLayout(False)
		CType(Me.CHECK_PortA, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CHECK_PortB, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CHECK_PortC, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.COMMAND_BUTTON_U_RUN_M, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.COMMAND_BUTTON_U_RUN_P, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.COMMAND_BUTTON_X_RUN_M, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.COMMAND_BUTTON_X_RUN_P, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.COMMAND_BUTTON_Y_RUN_M, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.COMMAND_BUTTON_Y_RUN_P, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.COMMAND_BUTTON_Z_RUN_M, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.COMMAND_BUTTON_Z_RUN_P, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.COMMAND_U_STOP, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.COMMAND_X_STOP, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.COMMAND_Y_STOP, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.COMMAND_Z_STOP, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.FrameIc, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LABEL_RR0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LABEL_RR4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LABEL_RR5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LABEL_U_LP, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LABEL_U_RR1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LABEL_U_RR2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LABEL_X_LP, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LABEL_X_RR1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LABEL_X_RR2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LABEL_Y_LP, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LABEL_Y_RR1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LABEL_Y_RR2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LABEL_Z_LP, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LABEL_Z_RR1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LABEL_Z_RR2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TEXT_U_PLS, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TEXT_U_SPD, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TEXT_X_PLS, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TEXT_X_SPD, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TEXT_Y_PLS, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TEXT_Y_SPD, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TEXT_Z_PLS, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TEXT_Z_SPD, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
	End Sub
#End Region 
End Class
