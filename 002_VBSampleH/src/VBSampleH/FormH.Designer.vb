Namespace VBSampleH
Partial Class FormH
#Region "Windows Form Designer generated code "
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	Private components As System.ComponentModel.IContainer
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Timer1 = New System.Windows.Forms.Timer(components)
		Me.COMMAND_BUTTON_CLEAR = New System.Windows.Forms.Button
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.COMMAND_BUTTON_STOP = New System.Windows.Forms.Button
		Me.COMMAND_BUTTON_EXP4_RUN = New System.Windows.Forms.Button
		Me.COMMAND_BUTTON_EXP3_RUN = New System.Windows.Forms.Button
		Me.COMMAND_BUTTON_EXP2_RUN = New System.Windows.Forms.Button
		Me.COMMAND_BUTTON_EXP1_RUN = New System.Windows.Forms.Button
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.LABEL_U_SB = New System.Windows.Forms.Label
		Me.LABEL_Z_SB = New System.Windows.Forms.Label
		Me.LABEL_Y_SB = New System.Windows.Forms.Label
		Me.LABEL_X_SB = New System.Windows.Forms.Label
		Me.LABEL_U_LP = New System.Windows.Forms.Label
		Me.LABEL_Z_LP = New System.Windows.Forms.Label
		Me.LABEL_Y_LP = New System.Windows.Forms.Label
		Me.LABEL_X_LP = New System.Windows.Forms.Label
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		'
		'Timer1
		'
		Me.Timer1.Enabled = True
		Me.Timer1.Interval = 10
		'
		'COMMAND_BUTTON_CLEAR
		'
		Me.COMMAND_BUTTON_CLEAR.BackColor = System.Drawing.SystemColors.Control
		Me.COMMAND_BUTTON_CLEAR.Cursor = System.Windows.Forms.Cursors.Default
		Me.COMMAND_BUTTON_CLEAR.ForeColor = System.Drawing.SystemColors.ControlText
		Me.COMMAND_BUTTON_CLEAR.Location = New System.Drawing.Point(352, 328)
		Me.COMMAND_BUTTON_CLEAR.Name = "COMMAND_BUTTON_CLEAR"
		Me.COMMAND_BUTTON_CLEAR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.COMMAND_BUTTON_CLEAR.Size = New System.Drawing.Size(129, 33)
		Me.COMMAND_BUTTON_CLEAR.TabIndex = 14
		Me.COMMAND_BUTTON_CLEAR.Text = "論理位置カウンタクリア"
		Me.COMMAND_BUTTON_CLEAR.UseVisualStyleBackColor = False
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.COMMAND_BUTTON_STOP)
		Me.Frame1.Controls.Add(Me.COMMAND_BUTTON_EXP4_RUN)
		Me.Frame1.Controls.Add(Me.COMMAND_BUTTON_EXP3_RUN)
		Me.Frame1.Controls.Add(Me.COMMAND_BUTTON_EXP2_RUN)
		Me.Frame1.Controls.Add(Me.COMMAND_BUTTON_EXP1_RUN)
		Me.Frame1.Controls.Add(Me.Label5)
		Me.Frame1.Controls.Add(Me.Label4)
		Me.Frame1.Controls.Add(Me.Label3)
		Me.Frame1.Controls.Add(Me.Label2)
		Me.Frame1.Controls.Add(Me.Label1)
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(24, 16)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(488, 272)
		Me.Frame1.TabIndex = 0
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "同期動作"
		'
		'COMMAND_BUTTON_STOP
		'
		Me.COMMAND_BUTTON_STOP.BackColor = System.Drawing.SystemColors.Control
		Me.COMMAND_BUTTON_STOP.Cursor = System.Windows.Forms.Cursors.Default
		Me.COMMAND_BUTTON_STOP.ForeColor = System.Drawing.SystemColors.ControlText
		Me.COMMAND_BUTTON_STOP.Location = New System.Drawing.Point(16, 216)
		Me.COMMAND_BUTTON_STOP.Name = "COMMAND_BUTTON_STOP"
		Me.COMMAND_BUTTON_STOP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.COMMAND_BUTTON_STOP.Size = New System.Drawing.Size(80, 40)
		Me.COMMAND_BUTTON_STOP.TabIndex = 5
		Me.COMMAND_BUTTON_STOP.Text = "中断／終了"
		Me.COMMAND_BUTTON_STOP.UseVisualStyleBackColor = False
		'
		'COMMAND_BUTTON_EXP4_RUN
		'
		Me.COMMAND_BUTTON_EXP4_RUN.BackColor = System.Drawing.SystemColors.Control
		Me.COMMAND_BUTTON_EXP4_RUN.Cursor = System.Windows.Forms.Cursors.Default
		Me.COMMAND_BUTTON_EXP4_RUN.ForeColor = System.Drawing.SystemColors.ControlText
		Me.COMMAND_BUTTON_EXP4_RUN.Location = New System.Drawing.Point(16, 168)
		Me.COMMAND_BUTTON_EXP4_RUN.Name = "COMMAND_BUTTON_EXP4_RUN"
		Me.COMMAND_BUTTON_EXP4_RUN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.COMMAND_BUTTON_EXP4_RUN.Size = New System.Drawing.Size(80, 40)
		Me.COMMAND_BUTTON_EXP4_RUN.TabIndex = 4
		Me.COMMAND_BUTTON_EXP4_RUN.Text = "例４"
		Me.COMMAND_BUTTON_EXP4_RUN.UseVisualStyleBackColor = False
		'
		'COMMAND_BUTTON_EXP3_RUN
		'
		Me.COMMAND_BUTTON_EXP3_RUN.BackColor = System.Drawing.SystemColors.Control
		Me.COMMAND_BUTTON_EXP3_RUN.Cursor = System.Windows.Forms.Cursors.Default
		Me.COMMAND_BUTTON_EXP3_RUN.ForeColor = System.Drawing.SystemColors.ControlText
		Me.COMMAND_BUTTON_EXP3_RUN.Location = New System.Drawing.Point(16, 120)
		Me.COMMAND_BUTTON_EXP3_RUN.Name = "COMMAND_BUTTON_EXP3_RUN"
		Me.COMMAND_BUTTON_EXP3_RUN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.COMMAND_BUTTON_EXP3_RUN.Size = New System.Drawing.Size(80, 40)
		Me.COMMAND_BUTTON_EXP3_RUN.TabIndex = 3
		Me.COMMAND_BUTTON_EXP3_RUN.Text = "例３"
		Me.COMMAND_BUTTON_EXP3_RUN.UseVisualStyleBackColor = False
		'
		'COMMAND_BUTTON_EXP2_RUN
		'
		Me.COMMAND_BUTTON_EXP2_RUN.BackColor = System.Drawing.SystemColors.Control
		Me.COMMAND_BUTTON_EXP2_RUN.Cursor = System.Windows.Forms.Cursors.Default
		Me.COMMAND_BUTTON_EXP2_RUN.ForeColor = System.Drawing.SystemColors.ControlText
		Me.COMMAND_BUTTON_EXP2_RUN.Location = New System.Drawing.Point(16, 72)
		Me.COMMAND_BUTTON_EXP2_RUN.Name = "COMMAND_BUTTON_EXP2_RUN"
		Me.COMMAND_BUTTON_EXP2_RUN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.COMMAND_BUTTON_EXP2_RUN.Size = New System.Drawing.Size(80, 40)
		Me.COMMAND_BUTTON_EXP2_RUN.TabIndex = 2
		Me.COMMAND_BUTTON_EXP2_RUN.Text = "例２"
		Me.COMMAND_BUTTON_EXP2_RUN.UseVisualStyleBackColor = False
		'
		'COMMAND_BUTTON_EXP1_RUN
		'
		Me.COMMAND_BUTTON_EXP1_RUN.BackColor = System.Drawing.SystemColors.Control
		Me.COMMAND_BUTTON_EXP1_RUN.Cursor = System.Windows.Forms.Cursors.Default
		Me.COMMAND_BUTTON_EXP1_RUN.ForeColor = System.Drawing.SystemColors.ControlText
		Me.COMMAND_BUTTON_EXP1_RUN.Location = New System.Drawing.Point(16, 24)
		Me.COMMAND_BUTTON_EXP1_RUN.Name = "COMMAND_BUTTON_EXP1_RUN"
		Me.COMMAND_BUTTON_EXP1_RUN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.COMMAND_BUTTON_EXP1_RUN.Size = New System.Drawing.Size(80, 40)
		Me.COMMAND_BUTTON_EXP1_RUN.TabIndex = 1
		Me.COMMAND_BUTTON_EXP1_RUN.Text = "例１"
		Me.COMMAND_BUTTON_EXP1_RUN.UseVisualStyleBackColor = False
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(112, 232)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(361, 17)
		Me.Label5.TabIndex = 19
		Me.Label5.Text = "中断／終了処理を行い、例１～４を実行可能します"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(112, 184)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(361, 17)
		Me.Label4.TabIndex = 18
		Me.Label4.Text = "定量パルスドライブの連続動作"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(112, 136)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(361, 17)
		Me.Label3.TabIndex = 17
		Me.Label3.Text = "入力信号(XIN3)が立ち下がった。→　X,Y,Z軸の位置データをセーブ"
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(112, 88)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(361, 17)
		Me.Label2.TabIndex = 16
		Me.Label2.Text = "X軸が位置-320000を通過した。→　Y,Z軸ドライブ停止"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(112, 40)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(361, 17)
		Me.Label1.TabIndex = 15
		Me.Label1.Text = "Y軸が位置15000を通過した。→　Z軸＋方向定量パルスドライブﾞ開始"
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Location = New System.Drawing.Point(88, 424)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(17, 17)
		Me.Label12.TabIndex = 26
		Me.Label12.Text = "U"
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.SystemColors.Control
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.Location = New System.Drawing.Point(88, 392)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(17, 17)
		Me.Label11.TabIndex = 25
		Me.Label11.Text = "Z"
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Location = New System.Drawing.Point(88, 360)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(17, 17)
		Me.Label10.TabIndex = 24
		Me.Label10.Text = "Y"
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(88, 328)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(17, 17)
		Me.Label9.TabIndex = 23
		Me.Label9.Text = "X"
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(32, 464)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(472, 57)
		Me.Label8.TabIndex = 22
		Me.Label8.Text = "本プログラムで使用する例１～４は、                    　　　　　　                     " & _
			"             MCX314As取扱説明書 「2.6.1 同期動作の実例」 の４つの例に対応して" & _
			"います。  　　　　　　　　　ただし、例３および４は、VBが割り込み処理に対応していない為、" & _
			"一部の処理を変更しています。  中断／終了ボタンで停止することができます。"
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(224, 304)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(113, 17)
		Me.Label7.TabIndex = 21
		Me.Label7.Text = "同期バッファレジスタ"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(112, 304)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(97, 17)
		Me.Label6.TabIndex = 20
		Me.Label6.Text = "論理位置カウンタ"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'LABEL_U_SB
		'
		Me.LABEL_U_SB.BackColor = System.Drawing.SystemColors.Control
		Me.LABEL_U_SB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LABEL_U_SB.Cursor = System.Windows.Forms.Cursors.Default
		Me.LABEL_U_SB.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LABEL_U_SB.Location = New System.Drawing.Point(232, 424)
		Me.LABEL_U_SB.Name = "LABEL_U_SB"
		Me.LABEL_U_SB.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LABEL_U_SB.Size = New System.Drawing.Size(97, 17)
		Me.LABEL_U_SB.TabIndex = 13
		Me.LABEL_U_SB.Text = "0"
		Me.LABEL_U_SB.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LABEL_Z_SB
		'
		Me.LABEL_Z_SB.BackColor = System.Drawing.SystemColors.Control
		Me.LABEL_Z_SB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LABEL_Z_SB.Cursor = System.Windows.Forms.Cursors.Default
		Me.LABEL_Z_SB.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LABEL_Z_SB.Location = New System.Drawing.Point(232, 392)
		Me.LABEL_Z_SB.Name = "LABEL_Z_SB"
		Me.LABEL_Z_SB.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LABEL_Z_SB.Size = New System.Drawing.Size(97, 17)
		Me.LABEL_Z_SB.TabIndex = 12
		Me.LABEL_Z_SB.Text = "0"
		Me.LABEL_Z_SB.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LABEL_Y_SB
		'
		Me.LABEL_Y_SB.BackColor = System.Drawing.SystemColors.Control
		Me.LABEL_Y_SB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LABEL_Y_SB.Cursor = System.Windows.Forms.Cursors.Default
		Me.LABEL_Y_SB.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LABEL_Y_SB.Location = New System.Drawing.Point(232, 360)
		Me.LABEL_Y_SB.Name = "LABEL_Y_SB"
		Me.LABEL_Y_SB.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LABEL_Y_SB.Size = New System.Drawing.Size(97, 17)
		Me.LABEL_Y_SB.TabIndex = 11
		Me.LABEL_Y_SB.Text = "0"
		Me.LABEL_Y_SB.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LABEL_X_SB
		'
		Me.LABEL_X_SB.BackColor = System.Drawing.SystemColors.Control
		Me.LABEL_X_SB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LABEL_X_SB.Cursor = System.Windows.Forms.Cursors.Default
		Me.LABEL_X_SB.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LABEL_X_SB.Location = New System.Drawing.Point(232, 328)
		Me.LABEL_X_SB.Name = "LABEL_X_SB"
		Me.LABEL_X_SB.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LABEL_X_SB.Size = New System.Drawing.Size(97, 17)
		Me.LABEL_X_SB.TabIndex = 10
		Me.LABEL_X_SB.Text = "0"
		Me.LABEL_X_SB.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LABEL_U_LP
		'
		Me.LABEL_U_LP.BackColor = System.Drawing.SystemColors.Control
		Me.LABEL_U_LP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LABEL_U_LP.Cursor = System.Windows.Forms.Cursors.Default
		Me.LABEL_U_LP.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LABEL_U_LP.Location = New System.Drawing.Point(112, 424)
		Me.LABEL_U_LP.Name = "LABEL_U_LP"
		Me.LABEL_U_LP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LABEL_U_LP.Size = New System.Drawing.Size(97, 18)
		Me.LABEL_U_LP.TabIndex = 9
		Me.LABEL_U_LP.Text = "0"
		Me.LABEL_U_LP.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LABEL_Z_LP
		'
		Me.LABEL_Z_LP.BackColor = System.Drawing.SystemColors.Control
		Me.LABEL_Z_LP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LABEL_Z_LP.Cursor = System.Windows.Forms.Cursors.Default
		Me.LABEL_Z_LP.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LABEL_Z_LP.Location = New System.Drawing.Point(112, 392)
		Me.LABEL_Z_LP.Name = "LABEL_Z_LP"
		Me.LABEL_Z_LP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LABEL_Z_LP.Size = New System.Drawing.Size(97, 17)
		Me.LABEL_Z_LP.TabIndex = 8
		Me.LABEL_Z_LP.Text = "0"
		Me.LABEL_Z_LP.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LABEL_Y_LP
		'
		Me.LABEL_Y_LP.BackColor = System.Drawing.SystemColors.Control
		Me.LABEL_Y_LP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LABEL_Y_LP.Cursor = System.Windows.Forms.Cursors.Default
		Me.LABEL_Y_LP.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LABEL_Y_LP.Location = New System.Drawing.Point(112, 360)
		Me.LABEL_Y_LP.Name = "LABEL_Y_LP"
		Me.LABEL_Y_LP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LABEL_Y_LP.Size = New System.Drawing.Size(97, 17)
		Me.LABEL_Y_LP.TabIndex = 7
		Me.LABEL_Y_LP.Text = "0"
		Me.LABEL_Y_LP.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LABEL_X_LP
		'
		Me.LABEL_X_LP.BackColor = System.Drawing.SystemColors.Control
		Me.LABEL_X_LP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LABEL_X_LP.Cursor = System.Windows.Forms.Cursors.Default
		Me.LABEL_X_LP.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LABEL_X_LP.Location = New System.Drawing.Point(112, 328)
		Me.LABEL_X_LP.Name = "LABEL_X_LP"
		Me.LABEL_X_LP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LABEL_X_LP.Size = New System.Drawing.Size(97, 17)
		Me.LABEL_X_LP.TabIndex = 6
		Me.LABEL_X_LP.Text = "0"
		Me.LABEL_X_LP.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'FormH
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(542, 534)
		Me.Controls.Add(Me.COMMAND_BUTTON_CLEAR)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.Label12)
		Me.Controls.Add(Me.Label11)
		Me.Controls.Add(Me.Label10)
		Me.Controls.Add(Me.Label9)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.LABEL_U_SB)
		Me.Controls.Add(Me.LABEL_Z_SB)
		Me.Controls.Add(Me.LABEL_Y_SB)
		Me.Controls.Add(Me.LABEL_X_SB)
		Me.Controls.Add(Me.LABEL_U_LP)
		Me.Controls.Add(Me.LABEL_Z_LP)
		Me.Controls.Add(Me.LABEL_Y_LP)
		Me.Controls.Add(Me.LABEL_X_LP)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Location = New System.Drawing.Point(4, 30)
		Me.Name = "FormH"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = "MCボード　サンプルH　同期動作"
		Me.Frame1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Timer1 As System.Windows.Forms.Timer
	Public WithEvents COMMAND_BUTTON_CLEAR As System.Windows.Forms.Button
	Public WithEvents COMMAND_BUTTON_STOP As System.Windows.Forms.Button
	Public WithEvents COMMAND_BUTTON_EXP4_RUN As System.Windows.Forms.Button
	Public WithEvents COMMAND_BUTTON_EXP3_RUN As System.Windows.Forms.Button
	Public WithEvents COMMAND_BUTTON_EXP2_RUN As System.Windows.Forms.Button
	Public WithEvents COMMAND_BUTTON_EXP1_RUN As System.Windows.Forms.Button
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents LABEL_U_SB As System.Windows.Forms.Label
	Public WithEvents LABEL_Z_SB As System.Windows.Forms.Label
	Public WithEvents LABEL_Y_SB As System.Windows.Forms.Label
	Public WithEvents LABEL_X_SB As System.Windows.Forms.Label
	Public WithEvents LABEL_U_LP As System.Windows.Forms.Label
	Public WithEvents LABEL_Z_LP As System.Windows.Forms.Label
	Public WithEvents LABEL_Y_LP As System.Windows.Forms.Label
	Public WithEvents LABEL_X_LP As System.Windows.Forms.Label
#End Region
End Class
End Namespace
