Partial Class FormF
#Region "Windows フォーム デザイナ コード "
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'フォームは Dispose をオーバーライドしてコンポーネント リストをクリーンアップします。
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Cmd_LpClr As System.Windows.Forms.Button
	Public WithEvents Cmd_IP_Stop As System.Windows.Forms.Button
	Public WithEvents Timer1 As System.Windows.Forms.Timer
	Public WithEvents LABEL_U_SPD As System.Windows.Forms.Label
	Public WithEvents LABEL_Z_SPD As System.Windows.Forms.Label
	Public WithEvents LABEL_Y_SPD As System.Windows.Forms.Label
	Public WithEvents LABEL_X_SPD As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Line4 As System.Windows.Forms.Label
	Public WithEvents Line3 As System.Windows.Forms.Label
	Public WithEvents Line2 As System.Windows.Forms.Label
	Public WithEvents Line1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents _Label3_12 As System.Windows.Forms.Label
	Public WithEvents _Label3_9 As System.Windows.Forms.Label
	Public WithEvents _Label3_8 As System.Windows.Forms.Label
	Public WithEvents _Label3_7 As System.Windows.Forms.Label
	Public WithEvents _Label3_6 As System.Windows.Forms.Label
	Public WithEvents _Label3_5 As System.Windows.Forms.Label
	Public WithEvents _Label3_0 As System.Windows.Forms.Label
	Public WithEvents _Label3_1 As System.Windows.Forms.Label
	Public WithEvents _Label3_2 As System.Windows.Forms.Label
	Public WithEvents _Label3_3 As System.Windows.Forms.Label
	Public WithEvents LABEL_RR0 As System.Windows.Forms.Label
	Public WithEvents _Label3_4 As System.Windows.Forms.Label
	Public WithEvents LABEL_X_RR1 As System.Windows.Forms.Label
	Public WithEvents _Label3_10 As System.Windows.Forms.Label
	Public WithEvents LABEL_X_RR2 As System.Windows.Forms.Label
	Public WithEvents _Label3_11 As System.Windows.Forms.Label
	Public WithEvents _Label1_8 As System.Windows.Forms.Label
	Public WithEvents LABEL_X_LP As System.Windows.Forms.Label
	Public WithEvents LABEL_Y_RR1 As System.Windows.Forms.Label
	Public WithEvents LABEL_Y_RR2 As System.Windows.Forms.Label
	Public WithEvents _Label1_9 As System.Windows.Forms.Label
	Public WithEvents LABEL_Y_LP As System.Windows.Forms.Label
	Public WithEvents LABEL_Z_RR1 As System.Windows.Forms.Label
	Public WithEvents LABEL_Z_RR2 As System.Windows.Forms.Label
	Public WithEvents _Label1_10 As System.Windows.Forms.Label
	Public WithEvents LABEL_Z_LP As System.Windows.Forms.Label
	Public WithEvents LABEL_U_RR1 As System.Windows.Forms.Label
	Public WithEvents LABEL_U_RR2 As System.Windows.Forms.Label
	Public WithEvents _Label1_11 As System.Windows.Forms.Label
	Public WithEvents LABEL_U_LP As System.Windows.Forms.Label
	Public WithEvents LABEL_RR4 As System.Windows.Forms.Label
	Public WithEvents _Label3_18 As System.Windows.Forms.Label
	Public WithEvents LABEL_RR5 As System.Windows.Forms.Label
	Public WithEvents _Label3_19 As System.Windows.Forms.Label
    Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Cmd_3BP As System.Windows.Forms.Button
    Public WithEvents Cmd_2BP_2 As System.Windows.Forms.Button
	Public WithEvents Cmd_2BP_1 As System.Windows.Forms.Button
	Public WithEvents Cmd_3BP_BG As System.Windows.Forms.Button
	Public WithEvents Cmd_2BP_BG_2 As System.Windows.Forms.Button
	Public WithEvents Cmd_2BP_BG_1 As System.Windows.Forms.Button
	Public WithEvents Cmd_3CIP_BG As System.Windows.Forms.Button
	Public WithEvents Cmd_2CIP_BG_2 As System.Windows.Forms.Button
	Public WithEvents Cmd_2CIP_BG_1 As System.Windows.Forms.Button
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents Cmd_3CIP As System.Windows.Forms.Button
    Public WithEvents Cmd_2CIP_2 As System.Windows.Forms.Button
	Public WithEvents Cmd_2CIP_1 As System.Windows.Forms.Button
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents ChkBdDisp As System.Windows.Forms.CheckBox
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。
	'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Cmd_LpClr = New System.Windows.Forms.Button
        Me.Cmd_IP_Stop = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.LABEL_U_SPD = New System.Windows.Forms.Label
        Me.LABEL_Z_SPD = New System.Windows.Forms.Label
        Me.LABEL_Y_SPD = New System.Windows.Forms.Label
        Me.LABEL_X_SPD = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Line4 = New System.Windows.Forms.Label
        Me.Line3 = New System.Windows.Forms.Label
        Me.Line2 = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me._Label3_12 = New System.Windows.Forms.Label
        Me._Label3_9 = New System.Windows.Forms.Label
        Me._Label3_8 = New System.Windows.Forms.Label
        Me._Label3_7 = New System.Windows.Forms.Label
        Me._Label3_6 = New System.Windows.Forms.Label
        Me._Label3_5 = New System.Windows.Forms.Label
        Me._Label3_0 = New System.Windows.Forms.Label
        Me._Label3_1 = New System.Windows.Forms.Label
        Me._Label3_2 = New System.Windows.Forms.Label
        Me._Label3_3 = New System.Windows.Forms.Label
        Me.LABEL_RR0 = New System.Windows.Forms.Label
        Me._Label3_4 = New System.Windows.Forms.Label
        Me.LABEL_X_RR1 = New System.Windows.Forms.Label
        Me._Label3_10 = New System.Windows.Forms.Label
        Me.LABEL_X_RR2 = New System.Windows.Forms.Label
        Me._Label3_11 = New System.Windows.Forms.Label
        Me._Label1_8 = New System.Windows.Forms.Label
        Me.LABEL_X_LP = New System.Windows.Forms.Label
        Me.LABEL_Y_RR1 = New System.Windows.Forms.Label
        Me.LABEL_Y_RR2 = New System.Windows.Forms.Label
        Me._Label1_9 = New System.Windows.Forms.Label
        Me.LABEL_Y_LP = New System.Windows.Forms.Label
        Me.LABEL_Z_RR1 = New System.Windows.Forms.Label
        Me.LABEL_Z_RR2 = New System.Windows.Forms.Label
        Me._Label1_10 = New System.Windows.Forms.Label
        Me.LABEL_Z_LP = New System.Windows.Forms.Label
        Me.LABEL_U_RR1 = New System.Windows.Forms.Label
        Me.LABEL_U_RR2 = New System.Windows.Forms.Label
        Me._Label1_11 = New System.Windows.Forms.Label
        Me.LABEL_U_LP = New System.Windows.Forms.Label
        Me.LABEL_RR4 = New System.Windows.Forms.Label
        Me._Label3_18 = New System.Windows.Forms.Label
        Me.LABEL_RR5 = New System.Windows.Forms.Label
        Me._Label3_19 = New System.Windows.Forms.Label
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Cmd_3BP = New System.Windows.Forms.Button
        Me.Cmd_2BP_2 = New System.Windows.Forms.Button
        Me.Cmd_2BP_1 = New System.Windows.Forms.Button
        Me.Cmd_3BP_BG = New System.Windows.Forms.Button
        Me.Cmd_2BP_BG_2 = New System.Windows.Forms.Button
        Me.Cmd_2BP_BG_1 = New System.Windows.Forms.Button
        Me.Cmd_3CIP_BG = New System.Windows.Forms.Button
        Me.Cmd_2CIP_BG_2 = New System.Windows.Forms.Button
        Me.Cmd_2CIP_BG_1 = New System.Windows.Forms.Button
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.Cmd_3CIP = New System.Windows.Forms.Button
        Me.Cmd_2CIP_2 = New System.Windows.Forms.Button
        Me.Cmd_2CIP_1 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.ChkBdDisp = New System.Windows.Forms.CheckBox
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame1.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Cmd_LpClr
        '
        Me.Cmd_LpClr.BackColor = System.Drawing.SystemColors.Control
        Me.Cmd_LpClr.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmd_LpClr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_LpClr.Location = New System.Drawing.Point(144, 424)
        Me.Cmd_LpClr.Name = "Cmd_LpClr"
        Me.Cmd_LpClr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmd_LpClr.Size = New System.Drawing.Size(104, 25)
        Me.Cmd_LpClr.TabIndex = 46
        Me.Cmd_LpClr.Text = "位置カウンタクリア"
        Me.Cmd_LpClr.UseVisualStyleBackColor = False
        '
        'Cmd_IP_Stop
        '
        Me.Cmd_IP_Stop.BackColor = System.Drawing.SystemColors.Control
        Me.Cmd_IP_Stop.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmd_IP_Stop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_IP_Stop.Location = New System.Drawing.Point(24, 424)
        Me.Cmd_IP_Stop.Name = "Cmd_IP_Stop"
        Me.Cmd_IP_Stop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmd_IP_Stop.Size = New System.Drawing.Size(104, 25)
        Me.Cmd_IP_Stop.TabIndex = 45
        Me.Cmd_IP_Stop.Text = "補間中断"
        Me.Cmd_IP_Stop.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'LABEL_U_SPD
        '
        Me.LABEL_U_SPD.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_U_SPD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_U_SPD.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_U_SPD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_U_SPD.Location = New System.Drawing.Point(632, 228)
        Me.LABEL_U_SPD.Name = "LABEL_U_SPD"
        Me.LABEL_U_SPD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_U_SPD.Size = New System.Drawing.Size(71, 16)
        Me.LABEL_U_SPD.TabIndex = 53
        Me.LABEL_U_SPD.Text = "0"
        Me.LABEL_U_SPD.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LABEL_Z_SPD
        '
        Me.LABEL_Z_SPD.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_Z_SPD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_Z_SPD.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_Z_SPD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Z_SPD.Location = New System.Drawing.Point(632, 160)
        Me.LABEL_Z_SPD.Name = "LABEL_Z_SPD"
        Me.LABEL_Z_SPD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_Z_SPD.Size = New System.Drawing.Size(71, 16)
        Me.LABEL_Z_SPD.TabIndex = 52
        Me.LABEL_Z_SPD.Text = "0"
        Me.LABEL_Z_SPD.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LABEL_Y_SPD
        '
        Me.LABEL_Y_SPD.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_Y_SPD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_Y_SPD.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_Y_SPD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Y_SPD.Location = New System.Drawing.Point(632, 96)
        Me.LABEL_Y_SPD.Name = "LABEL_Y_SPD"
        Me.LABEL_Y_SPD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_Y_SPD.Size = New System.Drawing.Size(71, 16)
        Me.LABEL_Y_SPD.TabIndex = 51
        Me.LABEL_Y_SPD.Text = "0"
        Me.LABEL_Y_SPD.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LABEL_X_SPD
        '
        Me.LABEL_X_SPD.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_X_SPD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_X_SPD.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_X_SPD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_X_SPD.Location = New System.Drawing.Point(632, 28)
        Me.LABEL_X_SPD.Name = "LABEL_X_SPD"
        Me.LABEL_X_SPD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_X_SPD.Size = New System.Drawing.Size(71, 16)
        Me.LABEL_X_SPD.TabIndex = 50
        Me.LABEL_X_SPD.Text = "0"
        Me.LABEL_X_SPD.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(632, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(73, 17)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "現在速度"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line4.Location = New System.Drawing.Point(312, 8)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(1, 32)
        Me.Line4.TabIndex = 54
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line3.Location = New System.Drawing.Point(8, 8)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(1, 32)
        Me.Line3.TabIndex = 55
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line2.Location = New System.Drawing.Point(8, 40)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(304, 1)
        Me.Line2.TabIndex = 56
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(8, 8)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(304, 1)
        Me.Line1.TabIndex = 57
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(16, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(289, 17)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "補間実行"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label3_12
        '
        Me._Label3_12.AutoSize = True
        Me._Label3_12.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_12, CType(12, Short))
        Me._Label3_12.Location = New System.Drawing.Point(352, 272)
        Me._Label3_12.Name = "_Label3_12"
        Me._Label3_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_12.Size = New System.Drawing.Size(23, 12)
        Me._Label3_12.TabIndex = 33
        Me._Label3_12.Text = "RR2"
        '
        '_Label3_9
        '
        Me._Label3_9.AutoSize = True
        Me._Label3_9.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_9, CType(9, Short))
        Me._Label3_9.Location = New System.Drawing.Point(352, 252)
        Me._Label3_9.Name = "_Label3_9"
        Me._Label3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_9.Size = New System.Drawing.Size(23, 12)
        Me._Label3_9.TabIndex = 32
        Me._Label3_9.Text = "RR1"
        '
        '_Label3_8
        '
        Me._Label3_8.AutoSize = True
        Me._Label3_8.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_8, CType(8, Short))
        Me._Label3_8.Location = New System.Drawing.Point(352, 205)
        Me._Label3_8.Name = "_Label3_8"
        Me._Label3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_8.Size = New System.Drawing.Size(23, 12)
        Me._Label3_8.TabIndex = 31
        Me._Label3_8.Text = "RR2"
        '
        '_Label3_7
        '
        Me._Label3_7.AutoSize = True
        Me._Label3_7.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_7, CType(7, Short))
        Me._Label3_7.Location = New System.Drawing.Point(352, 184)
        Me._Label3_7.Name = "_Label3_7"
        Me._Label3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_7.Size = New System.Drawing.Size(23, 12)
        Me._Label3_7.TabIndex = 30
        Me._Label3_7.Text = "RR1"
        '
        '_Label3_6
        '
        Me._Label3_6.AutoSize = True
        Me._Label3_6.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_6, CType(6, Short))
        Me._Label3_6.Location = New System.Drawing.Point(352, 140)
        Me._Label3_6.Name = "_Label3_6"
        Me._Label3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_6.Size = New System.Drawing.Size(23, 12)
        Me._Label3_6.TabIndex = 29
        Me._Label3_6.Text = "RR2"
        '
        '_Label3_5
        '
        Me._Label3_5.AutoSize = True
        Me._Label3_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_5, CType(5, Short))
        Me._Label3_5.Location = New System.Drawing.Point(352, 120)
        Me._Label3_5.Name = "_Label3_5"
        Me._Label3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_5.Size = New System.Drawing.Size(23, 12)
        Me._Label3_5.TabIndex = 28
        Me._Label3_5.Text = "RR1"
        '
        '_Label3_0
        '
        Me._Label3_0.AutoSize = True
        Me._Label3_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
        Me._Label3_0.Location = New System.Drawing.Point(328, 64)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_0.Size = New System.Drawing.Size(11, 12)
        Me._Label3_0.TabIndex = 27
        Me._Label3_0.Text = "X"
        '
        '_Label3_1
        '
        Me._Label3_1.AutoSize = True
        Me._Label3_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_1, CType(1, Short))
        Me._Label3_1.Location = New System.Drawing.Point(328, 132)
        Me._Label3_1.Name = "_Label3_1"
        Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_1.Size = New System.Drawing.Size(11, 12)
        Me._Label3_1.TabIndex = 26
        Me._Label3_1.Text = "Y"
        '
        '_Label3_2
        '
        Me._Label3_2.AutoSize = True
        Me._Label3_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_2, CType(2, Short))
        Me._Label3_2.Location = New System.Drawing.Point(328, 195)
        Me._Label3_2.Name = "_Label3_2"
        Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_2.Size = New System.Drawing.Size(11, 12)
        Me._Label3_2.TabIndex = 25
        Me._Label3_2.Text = "Z"
        '
        '_Label3_3
        '
        Me._Label3_3.AutoSize = True
        Me._Label3_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_3, CType(3, Short))
        Me._Label3_3.Location = New System.Drawing.Point(328, 264)
        Me._Label3_3.Name = "_Label3_3"
        Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_3.Size = New System.Drawing.Size(11, 12)
        Me._Label3_3.TabIndex = 24
        Me._Label3_3.Text = "U"
        '
        'LABEL_RR0
        '
        Me.LABEL_RR0.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_RR0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_RR0.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_RR0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LABEL_RR0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_RR0.Location = New System.Drawing.Point(384, 313)
        Me.LABEL_RR0.Name = "LABEL_RR0"
        Me.LABEL_RR0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_RR0.Size = New System.Drawing.Size(233, 18)
        Me.LABEL_RR0.TabIndex = 23
        Me.LABEL_RR0.Text = "○○○○○○○○　○○○○○○○○"
        Me.LABEL_RR0.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        '_Label3_4
        '
        Me._Label3_4.AutoSize = True
        Me._Label3_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_4, CType(4, Short))
        Me._Label3_4.Location = New System.Drawing.Point(352, 316)
        Me._Label3_4.Name = "_Label3_4"
        Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_4.Size = New System.Drawing.Size(23, 12)
        Me._Label3_4.TabIndex = 22
        Me._Label3_4.Text = "RR0"
        '
        'LABEL_X_RR1
        '
        Me.LABEL_X_RR1.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_X_RR1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_X_RR1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_X_RR1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LABEL_X_RR1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_X_RR1.Location = New System.Drawing.Point(384, 48)
        Me.LABEL_X_RR1.Name = "LABEL_X_RR1"
        Me.LABEL_X_RR1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_X_RR1.Size = New System.Drawing.Size(233, 18)
        Me.LABEL_X_RR1.TabIndex = 21
        Me.LABEL_X_RR1.Text = "○○○○○○○○　○○○○○○○○"
        Me.LABEL_X_RR1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        '_Label3_10
        '
        Me._Label3_10.AutoSize = True
        Me._Label3_10.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_10, CType(10, Short))
        Me._Label3_10.Location = New System.Drawing.Point(352, 51)
        Me._Label3_10.Name = "_Label3_10"
        Me._Label3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_10.Size = New System.Drawing.Size(23, 12)
        Me._Label3_10.TabIndex = 20
        Me._Label3_10.Text = "RR1"
        '
        'LABEL_X_RR2
        '
        Me.LABEL_X_RR2.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_X_RR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_X_RR2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_X_RR2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LABEL_X_RR2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_X_RR2.Location = New System.Drawing.Point(384, 68)
        Me.LABEL_X_RR2.Name = "LABEL_X_RR2"
        Me.LABEL_X_RR2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_X_RR2.Size = New System.Drawing.Size(233, 18)
        Me.LABEL_X_RR2.TabIndex = 19
        Me.LABEL_X_RR2.Text = "○○○○○○○○　○○○○○○○○"
        Me.LABEL_X_RR2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        '_Label3_11
        '
        Me._Label3_11.AutoSize = True
        Me._Label3_11.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_11, CType(11, Short))
        Me._Label3_11.Location = New System.Drawing.Point(352, 72)
        Me._Label3_11.Name = "_Label3_11"
        Me._Label3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_11.Size = New System.Drawing.Size(23, 12)
        Me._Label3_11.TabIndex = 18
        Me._Label3_11.Text = "RR2"
        '
        '_Label1_8
        '
        Me._Label1_8.AutoSize = True
        Me._Label1_8.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_8, CType(8, Short))
        Me._Label1_8.Location = New System.Drawing.Point(408, 29)
        Me._Label1_8.Name = "_Label1_8"
        Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_8.Size = New System.Drawing.Size(101, 12)
        Me._Label1_8.TabIndex = 17
        Me._Label1_8.Text = "論理位置カウンタ"
        '
        'LABEL_X_LP
        '
        Me.LABEL_X_LP.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_X_LP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_X_LP.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_X_LP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_X_LP.Location = New System.Drawing.Point(514, 28)
        Me.LABEL_X_LP.Name = "LABEL_X_LP"
        Me.LABEL_X_LP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_X_LP.Size = New System.Drawing.Size(103, 16)
        Me.LABEL_X_LP.TabIndex = 16
        Me.LABEL_X_LP.Text = "0"
        Me.LABEL_X_LP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LABEL_Y_RR1
        '
        Me.LABEL_Y_RR1.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_Y_RR1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_Y_RR1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_Y_RR1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LABEL_Y_RR1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Y_RR1.Location = New System.Drawing.Point(384, 115)
        Me.LABEL_Y_RR1.Name = "LABEL_Y_RR1"
        Me.LABEL_Y_RR1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_Y_RR1.Size = New System.Drawing.Size(233, 18)
        Me.LABEL_Y_RR1.TabIndex = 15
        Me.LABEL_Y_RR1.Text = "○○○○○○○○　○○○○○○○○"
        Me.LABEL_Y_RR1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LABEL_Y_RR2
        '
        Me.LABEL_Y_RR2.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_Y_RR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_Y_RR2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_Y_RR2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LABEL_Y_RR2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Y_RR2.Location = New System.Drawing.Point(384, 135)
        Me.LABEL_Y_RR2.Name = "LABEL_Y_RR2"
        Me.LABEL_Y_RR2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_Y_RR2.Size = New System.Drawing.Size(233, 18)
        Me.LABEL_Y_RR2.TabIndex = 14
        Me.LABEL_Y_RR2.Text = "○○○○○○○○　○○○○○○○○"
        Me.LABEL_Y_RR2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        '_Label1_9
        '
        Me._Label1_9.AutoSize = True
        Me._Label1_9.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_9, CType(9, Short))
        Me._Label1_9.Location = New System.Drawing.Point(408, 96)
        Me._Label1_9.Name = "_Label1_9"
        Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_9.Size = New System.Drawing.Size(101, 12)
        Me._Label1_9.TabIndex = 13
        Me._Label1_9.Text = "論理位置カウンタ"
        '
        'LABEL_Y_LP
        '
        Me.LABEL_Y_LP.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_Y_LP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_Y_LP.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_Y_LP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Y_LP.Location = New System.Drawing.Point(514, 95)
        Me.LABEL_Y_LP.Name = "LABEL_Y_LP"
        Me.LABEL_Y_LP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_Y_LP.Size = New System.Drawing.Size(103, 16)
        Me.LABEL_Y_LP.TabIndex = 12
        Me.LABEL_Y_LP.Text = "0"
        Me.LABEL_Y_LP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LABEL_Z_RR1
        '
        Me.LABEL_Z_RR1.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_Z_RR1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_Z_RR1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_Z_RR1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LABEL_Z_RR1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Z_RR1.Location = New System.Drawing.Point(384, 182)
        Me.LABEL_Z_RR1.Name = "LABEL_Z_RR1"
        Me.LABEL_Z_RR1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_Z_RR1.Size = New System.Drawing.Size(233, 18)
        Me.LABEL_Z_RR1.TabIndex = 11
        Me.LABEL_Z_RR1.Text = "○○○○○○○○　○○○○○○○○"
        Me.LABEL_Z_RR1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LABEL_Z_RR2
        '
        Me.LABEL_Z_RR2.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_Z_RR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_Z_RR2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_Z_RR2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LABEL_Z_RR2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Z_RR2.Location = New System.Drawing.Point(384, 202)
        Me.LABEL_Z_RR2.Name = "LABEL_Z_RR2"
        Me.LABEL_Z_RR2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_Z_RR2.Size = New System.Drawing.Size(233, 18)
        Me.LABEL_Z_RR2.TabIndex = 10
        Me.LABEL_Z_RR2.Text = "○○○○○○○○　○○○○○○○○"
        Me.LABEL_Z_RR2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        '_Label1_10
        '
        Me._Label1_10.AutoSize = True
        Me._Label1_10.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_10, CType(10, Short))
        Me._Label1_10.Location = New System.Drawing.Point(408, 163)
        Me._Label1_10.Name = "_Label1_10"
        Me._Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_10.Size = New System.Drawing.Size(101, 12)
        Me._Label1_10.TabIndex = 9
        Me._Label1_10.Text = "論理位置カウンタ"
        '
        'LABEL_Z_LP
        '
        Me.LABEL_Z_LP.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_Z_LP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_Z_LP.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_Z_LP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Z_LP.Location = New System.Drawing.Point(514, 162)
        Me.LABEL_Z_LP.Name = "LABEL_Z_LP"
        Me.LABEL_Z_LP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_Z_LP.Size = New System.Drawing.Size(103, 16)
        Me.LABEL_Z_LP.TabIndex = 8
        Me.LABEL_Z_LP.Text = "0"
        Me.LABEL_Z_LP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LABEL_U_RR1
        '
        Me.LABEL_U_RR1.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_U_RR1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_U_RR1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_U_RR1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LABEL_U_RR1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_U_RR1.Location = New System.Drawing.Point(384, 248)
        Me.LABEL_U_RR1.Name = "LABEL_U_RR1"
        Me.LABEL_U_RR1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_U_RR1.Size = New System.Drawing.Size(233, 18)
        Me.LABEL_U_RR1.TabIndex = 7
        Me.LABEL_U_RR1.Text = "○○○○○○○○　○○○○○○○○"
        Me.LABEL_U_RR1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LABEL_U_RR2
        '
        Me.LABEL_U_RR2.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_U_RR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_U_RR2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_U_RR2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LABEL_U_RR2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_U_RR2.Location = New System.Drawing.Point(384, 268)
        Me.LABEL_U_RR2.Name = "LABEL_U_RR2"
        Me.LABEL_U_RR2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_U_RR2.Size = New System.Drawing.Size(233, 18)
        Me.LABEL_U_RR2.TabIndex = 6
        Me.LABEL_U_RR2.Text = "○○○○○○○○　○○○○○○○○"
        Me.LABEL_U_RR2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        '_Label1_11
        '
        Me._Label1_11.AutoSize = True
        Me._Label1_11.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_11, CType(11, Short))
        Me._Label1_11.Location = New System.Drawing.Point(408, 229)
        Me._Label1_11.Name = "_Label1_11"
        Me._Label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_11.Size = New System.Drawing.Size(101, 12)
        Me._Label1_11.TabIndex = 5
        Me._Label1_11.Text = "論理位置カウンタ"
        '
        'LABEL_U_LP
        '
        Me.LABEL_U_LP.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_U_LP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_U_LP.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_U_LP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_U_LP.Location = New System.Drawing.Point(514, 228)
        Me.LABEL_U_LP.Name = "LABEL_U_LP"
        Me.LABEL_U_LP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_U_LP.Size = New System.Drawing.Size(103, 16)
        Me.LABEL_U_LP.TabIndex = 4
        Me.LABEL_U_LP.Text = "0"
        Me.LABEL_U_LP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LABEL_RR4
        '
        Me.LABEL_RR4.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_RR4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_RR4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_RR4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LABEL_RR4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_RR4.Location = New System.Drawing.Point(384, 333)
        Me.LABEL_RR4.Name = "LABEL_RR4"
        Me.LABEL_RR4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_RR4.Size = New System.Drawing.Size(233, 18)
        Me.LABEL_RR4.TabIndex = 3
        Me.LABEL_RR4.Text = "○○○○○○○○　○○○○○○○○"
        Me.LABEL_RR4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        '_Label3_18
        '
        Me._Label3_18.AutoSize = True
        Me._Label3_18.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_18, CType(18, Short))
        Me._Label3_18.Location = New System.Drawing.Point(352, 336)
        Me._Label3_18.Name = "_Label3_18"
        Me._Label3_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_18.Size = New System.Drawing.Size(23, 12)
        Me._Label3_18.TabIndex = 2
        Me._Label3_18.Text = "RR4"
        '
        'LABEL_RR5
        '
        Me.LABEL_RR5.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_RR5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_RR5.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_RR5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LABEL_RR5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_RR5.Location = New System.Drawing.Point(384, 353)
        Me.LABEL_RR5.Name = "LABEL_RR5"
        Me.LABEL_RR5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_RR5.Size = New System.Drawing.Size(233, 18)
        Me.LABEL_RR5.TabIndex = 1
        Me.LABEL_RR5.Text = "○○○○○○○○　○○○○○○○○"
        Me.LABEL_RR5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        '_Label3_19
        '
        Me._Label3_19.AutoSize = True
        Me._Label3_19.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_19, CType(19, Short))
        Me._Label3_19.Location = New System.Drawing.Point(352, 356)
        Me._Label3_19.Name = "_Label3_19"
        Me._Label3_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_19.Size = New System.Drawing.Size(23, 12)
        Me._Label3_19.TabIndex = 0
        Me._Label3_19.Text = "RR5"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Cmd_3BP)
        Me.Frame1.Controls.Add(Me.Cmd_2BP_2)
        Me.Frame1.Controls.Add(Me.Cmd_2BP_1)
        Me.Frame1.Controls.Add(Me.Cmd_3BP_BG)
        Me.Frame1.Controls.Add(Me.Cmd_2BP_BG_2)
        Me.Frame1.Controls.Add(Me.Cmd_2BP_BG_1)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(32, 56)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(264, 144)
        Me.Frame1.TabIndex = 58
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "ＢＰ補間"
        '
        'Cmd_3BP
        '
        Me.Cmd_3BP.BackColor = System.Drawing.SystemColors.Control
        Me.Cmd_3BP.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmd_3BP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_3BP.Location = New System.Drawing.Point(32, 104)
        Me.Cmd_3BP.Name = "Cmd_3BP"
        Me.Cmd_3BP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmd_3BP.Size = New System.Drawing.Size(81, 25)
        Me.Cmd_3BP.TabIndex = 41
        Me.Cmd_3BP.Text = "３軸"
        Me.Cmd_3BP.UseVisualStyleBackColor = False
        '
        'Cmd_2BP_2
        '
        Me.Cmd_2BP_2.BackColor = System.Drawing.SystemColors.Control
        Me.Cmd_2BP_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmd_2BP_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_2BP_2.Location = New System.Drawing.Point(32, 64)
        Me.Cmd_2BP_2.Name = "Cmd_2BP_2"
        Me.Cmd_2BP_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmd_2BP_2.Size = New System.Drawing.Size(81, 25)
        Me.Cmd_2BP_2.TabIndex = 40
        Me.Cmd_2BP_2.Text = "２軸　②"
        Me.Cmd_2BP_2.UseVisualStyleBackColor = False
        '
        'Cmd_2BP_1
        '
        Me.Cmd_2BP_1.BackColor = System.Drawing.SystemColors.Control
        Me.Cmd_2BP_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmd_2BP_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_2BP_1.Location = New System.Drawing.Point(32, 24)
        Me.Cmd_2BP_1.Name = "Cmd_2BP_1"
        Me.Cmd_2BP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmd_2BP_1.Size = New System.Drawing.Size(81, 25)
        Me.Cmd_2BP_1.TabIndex = 39
        Me.Cmd_2BP_1.Text = "２軸　①"
        Me.Cmd_2BP_1.UseVisualStyleBackColor = False
        '
        'Cmd_3BP_BG
        '
        Me.Cmd_3BP_BG.BackColor = System.Drawing.SystemColors.Control
        Me.Cmd_3BP_BG.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmd_3BP_BG.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_3BP_BG.Location = New System.Drawing.Point(152, 104)
        Me.Cmd_3BP_BG.Name = "Cmd_3BP_BG"
        Me.Cmd_3BP_BG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmd_3BP_BG.Size = New System.Drawing.Size(81, 25)
        Me.Cmd_3BP_BG.TabIndex = 38
        Me.Cmd_3BP_BG.Text = "３軸ＢＧ"
        Me.Cmd_3BP_BG.UseVisualStyleBackColor = False
        '
        'Cmd_2BP_BG_2
        '
        Me.Cmd_2BP_BG_2.BackColor = System.Drawing.SystemColors.Control
        Me.Cmd_2BP_BG_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmd_2BP_BG_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_2BP_BG_2.Location = New System.Drawing.Point(152, 64)
        Me.Cmd_2BP_BG_2.Name = "Cmd_2BP_BG_2"
        Me.Cmd_2BP_BG_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmd_2BP_BG_2.Size = New System.Drawing.Size(81, 25)
        Me.Cmd_2BP_BG_2.TabIndex = 37
        Me.Cmd_2BP_BG_2.Text = "２軸ＢＧ　②"
        Me.Cmd_2BP_BG_2.UseVisualStyleBackColor = False
        '
        'Cmd_2BP_BG_1
        '
        Me.Cmd_2BP_BG_1.BackColor = System.Drawing.SystemColors.Control
        Me.Cmd_2BP_BG_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmd_2BP_BG_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_2BP_BG_1.Location = New System.Drawing.Point(152, 24)
        Me.Cmd_2BP_BG_1.Name = "Cmd_2BP_BG_1"
        Me.Cmd_2BP_BG_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmd_2BP_BG_1.Size = New System.Drawing.Size(81, 25)
        Me.Cmd_2BP_BG_1.TabIndex = 36
        Me.Cmd_2BP_BG_1.Text = "２軸ＢＧ　①"
        Me.Cmd_2BP_BG_1.UseVisualStyleBackColor = False
        '
        'Cmd_3CIP_BG
        '
        Me.Cmd_3CIP_BG.BackColor = System.Drawing.SystemColors.Control
        Me.Cmd_3CIP_BG.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmd_3CIP_BG.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_3CIP_BG.Location = New System.Drawing.Point(184, 352)
        Me.Cmd_3CIP_BG.Name = "Cmd_3CIP_BG"
        Me.Cmd_3CIP_BG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmd_3CIP_BG.Size = New System.Drawing.Size(81, 25)
        Me.Cmd_3CIP_BG.TabIndex = 62
        Me.Cmd_3CIP_BG.Text = "３軸ＢＧ"
        Me.Cmd_3CIP_BG.UseVisualStyleBackColor = False
        '
        'Cmd_2CIP_BG_2
        '
        Me.Cmd_2CIP_BG_2.BackColor = System.Drawing.SystemColors.Control
        Me.Cmd_2CIP_BG_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmd_2CIP_BG_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_2CIP_BG_2.Location = New System.Drawing.Point(184, 320)
        Me.Cmd_2CIP_BG_2.Name = "Cmd_2CIP_BG_2"
        Me.Cmd_2CIP_BG_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmd_2CIP_BG_2.Size = New System.Drawing.Size(81, 25)
        Me.Cmd_2CIP_BG_2.TabIndex = 61
        Me.Cmd_2CIP_BG_2.Text = "２軸ＢＧ　②"
        Me.Cmd_2CIP_BG_2.UseVisualStyleBackColor = False
        '
        'Cmd_2CIP_BG_1
        '
        Me.Cmd_2CIP_BG_1.BackColor = System.Drawing.SystemColors.Control
        Me.Cmd_2CIP_BG_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmd_2CIP_BG_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_2CIP_BG_1.Location = New System.Drawing.Point(184, 256)
        Me.Cmd_2CIP_BG_1.Name = "Cmd_2CIP_BG_1"
        Me.Cmd_2CIP_BG_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmd_2CIP_BG_1.Size = New System.Drawing.Size(81, 25)
        Me.Cmd_2CIP_BG_1.TabIndex = 60
        Me.Cmd_2CIP_BG_1.Text = "２軸ＢＧ　①"
        Me.Cmd_2CIP_BG_1.UseVisualStyleBackColor = False
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.Cmd_3CIP)
        Me.Frame2.Controls.Add(Me.Cmd_2CIP_2)
        Me.Frame2.Controls.Add(Me.Cmd_2CIP_1)
        Me.Frame2.Controls.Add(Me.Label5)
        Me.Frame2.Controls.Add(Me.Label4)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(32, 216)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(264, 177)
        Me.Frame2.TabIndex = 59
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "連続補間"
        '
        'Cmd_3CIP
        '
        Me.Cmd_3CIP.BackColor = System.Drawing.SystemColors.Control
        Me.Cmd_3CIP.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmd_3CIP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_3CIP.Location = New System.Drawing.Point(32, 136)
        Me.Cmd_3CIP.Name = "Cmd_3CIP"
        Me.Cmd_3CIP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmd_3CIP.Size = New System.Drawing.Size(81, 25)
        Me.Cmd_3CIP.TabIndex = 47
        Me.Cmd_3CIP.Text = "３軸"
        Me.Cmd_3CIP.UseVisualStyleBackColor = False
        '
        'Cmd_2CIP_2
        '
        Me.Cmd_2CIP_2.BackColor = System.Drawing.SystemColors.Control
        Me.Cmd_2CIP_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmd_2CIP_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_2CIP_2.Location = New System.Drawing.Point(32, 104)
        Me.Cmd_2CIP_2.Name = "Cmd_2CIP_2"
        Me.Cmd_2CIP_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmd_2CIP_2.Size = New System.Drawing.Size(81, 25)
        Me.Cmd_2CIP_2.TabIndex = 46
        Me.Cmd_2CIP_2.Text = "２軸　②"
        Me.Cmd_2CIP_2.UseVisualStyleBackColor = False
        '
        'Cmd_2CIP_1
        '
        Me.Cmd_2CIP_1.BackColor = System.Drawing.SystemColors.Control
        Me.Cmd_2CIP_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmd_2CIP_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_2CIP_1.Location = New System.Drawing.Point(32, 40)
        Me.Cmd_2CIP_1.Name = "Cmd_2CIP_1"
        Me.Cmd_2CIP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmd_2CIP_1.Size = New System.Drawing.Size(81, 25)
        Me.Cmd_2CIP_1.TabIndex = 45
        Me.Cmd_2CIP_1.Text = "２軸　①"
        Me.Cmd_2CIP_1.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(16, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(97, 17)
        Me.Label5.TabIndex = 44
        Me.Label5.Text = "■速度変更無し"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(16, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(97, 17)
        Me.Label4.TabIndex = 43
        Me.Label4.Text = "■速度変更有り"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(376, 432)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(296, 17)
        Me.Label6.TabIndex = 64
        Me.Label6.Text = "       補間実行中に他の補間処理を実行しないで下さい。"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(376, 416)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(281, 17)
        Me.Label9.TabIndex = 63
        Me.Label9.Text = "注 ： BGは補間処理をバックグラウンドで実行します。"
        '
        'ChkBdDisp
        '
        Me.ChkBdDisp.BackColor = System.Drawing.SystemColors.Control
        Me.ChkBdDisp.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChkBdDisp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChkBdDisp.Location = New System.Drawing.Point(264, 416)
        Me.ChkBdDisp.Name = "ChkBdDisp"
        Me.ChkBdDisp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChkBdDisp.Size = New System.Drawing.Size(80, 40)
        Me.ChkBdDisp.TabIndex = 65
        Me.ChkBdDisp.Text = "受信ﾎﾞｰﾄﾞ番号表示"
        Me.ChkBdDisp.UseVisualStyleBackColor = False
        '
        'FormF
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(720, 478)
        Me.Controls.Add(Me.ChkBdDisp)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Cmd_3CIP_BG)
        Me.Controls.Add(Me.Cmd_2CIP_BG_2)
        Me.Controls.Add(Me.Cmd_2CIP_BG_1)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Cmd_LpClr)
        Me.Controls.Add(Me.Cmd_IP_Stop)
        Me.Controls.Add(Me.LABEL_U_SPD)
        Me.Controls.Add(Me.LABEL_Z_SPD)
        Me.Controls.Add(Me.LABEL_Y_SPD)
        Me.Controls.Add(Me.LABEL_X_SPD)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Line4)
        Me.Controls.Add(Me.Line3)
        Me.Controls.Add(Me.Line2)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me._Label3_12)
        Me.Controls.Add(Me._Label3_9)
        Me.Controls.Add(Me._Label3_8)
        Me.Controls.Add(Me._Label3_7)
        Me.Controls.Add(Me._Label3_6)
        Me.Controls.Add(Me._Label3_5)
        Me.Controls.Add(Me._Label3_0)
        Me.Controls.Add(Me._Label3_1)
        Me.Controls.Add(Me._Label3_2)
        Me.Controls.Add(Me._Label3_3)
        Me.Controls.Add(Me._Label3_4)
        Me.Controls.Add(Me._Label3_10)
        Me.Controls.Add(Me._Label3_11)
        Me.Controls.Add(Me._Label1_8)
        Me.Controls.Add(Me._Label1_9)
        Me.Controls.Add(Me._Label1_10)
        Me.Controls.Add(Me._Label1_11)
        Me.Controls.Add(Me._Label3_18)
        Me.Controls.Add(Me._Label3_19)
        Me.Controls.Add(Me.LABEL_RR0)
        Me.Controls.Add(Me.LABEL_X_RR1)
        Me.Controls.Add(Me.LABEL_X_RR2)
        Me.Controls.Add(Me.LABEL_X_LP)
        Me.Controls.Add(Me.LABEL_Y_RR1)
        Me.Controls.Add(Me.LABEL_Y_RR2)
        Me.Controls.Add(Me.LABEL_Y_LP)
        Me.Controls.Add(Me.LABEL_Z_RR1)
        Me.Controls.Add(Me.LABEL_Z_RR2)
        Me.Controls.Add(Me.LABEL_Z_LP)
        Me.Controls.Add(Me.LABEL_U_RR1)
        Me.Controls.Add(Me.LABEL_U_RR2)
        Me.Controls.Add(Me.LABEL_U_LP)
        Me.Controls.Add(Me.LABEL_RR4)
        Me.Controls.Add(Me.LABEL_RR5)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "MCボード　サンプルＦ　ＢＰ補間と連続補間"
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame1.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
