Namespace MC_SampleH
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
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
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.COMMAND_BUTTON_X_RUN = New System.Windows.Forms.Button
        Me.COMMAND_BUTTON_X_STOP = New System.Windows.Forms.Button
        Me.COMMAND_BUTTON_Y_RUN = New System.Windows.Forms.Button
        Me.COMMAND_BUTTON_Z_RUN = New System.Windows.Forms.Button
        Me.COMMAND_BUTTON_U_RUN = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(components)
        Me.COMMAND_BUTTON_CLEAR = New System.Windows.Forms.Button
        Me.COMMAND_BUTTON_U_STOP = New System.Windows.Forms.Button
        Me.COMMAND_BUTTON_Z_STOP = New System.Windows.Forms.Button
        Me.COMMAND_BUTTON_Y_STOP = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.LABEL_RR5 = New System.Windows.Forms.Label
        Me.LABEL_RR4 = New System.Windows.Forms.Label
        Me.LABEL_RR0 = New System.Windows.Forms.Label
        Me.LABEL_U_SPD = New System.Windows.Forms.Label
        Me.LABEL_Z_SPD = New System.Windows.Forms.Label
        Me.LABEL_Y_SPD = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.LABEL_X_SPD = New System.Windows.Forms.Label
        Me.LABEL_U_LP = New System.Windows.Forms.Label
        Me.LABEL_Z_LP = New System.Windows.Forms.Label
        Me.LABEL_Y_LP = New System.Windows.Forms.Label
        Me.LABEL_X_LP = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.LABEL_U_RR2 = New System.Windows.Forms.Label
        Me.LABEL_U_RR1 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.LABEL_Z_RR2 = New System.Windows.Forms.Label
        Me.LABEL_Z_RR1 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.LABEL_Y_RR2 = New System.Windows.Forms.Label
        Me.LABEL_Y_RR1 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.LABEL_X_RR2 = New System.Windows.Forms.Label
        Me.LABEL_X_RR1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'COMMAND_BUTTON_X_RUN
        '
        Me.COMMAND_BUTTON_X_RUN.BackColor = System.Drawing.SystemColors.Control
        Me.COMMAND_BUTTON_X_RUN.Cursor = System.Windows.Forms.Cursors.Default
        Me.COMMAND_BUTTON_X_RUN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_BUTTON_X_RUN.Location = New System.Drawing.Point(56, 64)
        Me.COMMAND_BUTTON_X_RUN.Name = "COMMAND_BUTTON_X_RUN"
        Me.COMMAND_BUTTON_X_RUN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.COMMAND_BUTTON_X_RUN.Size = New System.Drawing.Size(41, 41)
        Me.COMMAND_BUTTON_X_RUN.TabIndex = 46
        Me.COMMAND_BUTTON_X_RUN.Text = "実行"
        '
        'COMMAND_BUTTON_X_STOP
        '
        Me.COMMAND_BUTTON_X_STOP.BackColor = System.Drawing.SystemColors.Control
        Me.COMMAND_BUTTON_X_STOP.Cursor = System.Windows.Forms.Cursors.Default
        Me.COMMAND_BUTTON_X_STOP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_BUTTON_X_STOP.Location = New System.Drawing.Point(112, 64)
        Me.COMMAND_BUTTON_X_STOP.Name = "COMMAND_BUTTON_X_STOP"
        Me.COMMAND_BUTTON_X_STOP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.COMMAND_BUTTON_X_STOP.Size = New System.Drawing.Size(41, 41)
        Me.COMMAND_BUTTON_X_STOP.TabIndex = 45
        Me.COMMAND_BUTTON_X_STOP.Text = "停止"
        '
        'COMMAND_BUTTON_Y_RUN
        '
        Me.COMMAND_BUTTON_Y_RUN.BackColor = System.Drawing.SystemColors.Control
        Me.COMMAND_BUTTON_Y_RUN.Cursor = System.Windows.Forms.Cursors.Default
        Me.COMMAND_BUTTON_Y_RUN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_BUTTON_Y_RUN.Location = New System.Drawing.Point(56, 120)
        Me.COMMAND_BUTTON_Y_RUN.Name = "COMMAND_BUTTON_Y_RUN"
        Me.COMMAND_BUTTON_Y_RUN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.COMMAND_BUTTON_Y_RUN.Size = New System.Drawing.Size(41, 41)
        Me.COMMAND_BUTTON_Y_RUN.TabIndex = 44
        Me.COMMAND_BUTTON_Y_RUN.Text = "実行"
        '
        'COMMAND_BUTTON_Z_RUN
        '
        Me.COMMAND_BUTTON_Z_RUN.BackColor = System.Drawing.SystemColors.Control
        Me.COMMAND_BUTTON_Z_RUN.Cursor = System.Windows.Forms.Cursors.Default
        Me.COMMAND_BUTTON_Z_RUN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_BUTTON_Z_RUN.Location = New System.Drawing.Point(56, 176)
        Me.COMMAND_BUTTON_Z_RUN.Name = "COMMAND_BUTTON_Z_RUN"
        Me.COMMAND_BUTTON_Z_RUN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.COMMAND_BUTTON_Z_RUN.Size = New System.Drawing.Size(41, 41)
        Me.COMMAND_BUTTON_Z_RUN.TabIndex = 43
        Me.COMMAND_BUTTON_Z_RUN.Text = "実行"
        '
        'COMMAND_BUTTON_U_RUN
        '
        Me.COMMAND_BUTTON_U_RUN.BackColor = System.Drawing.SystemColors.Control
        Me.COMMAND_BUTTON_U_RUN.Cursor = System.Windows.Forms.Cursors.Default
        Me.COMMAND_BUTTON_U_RUN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_BUTTON_U_RUN.Location = New System.Drawing.Point(56, 232)
        Me.COMMAND_BUTTON_U_RUN.Name = "COMMAND_BUTTON_U_RUN"
        Me.COMMAND_BUTTON_U_RUN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.COMMAND_BUTTON_U_RUN.Size = New System.Drawing.Size(41, 41)
        Me.COMMAND_BUTTON_U_RUN.TabIndex = 42
        Me.COMMAND_BUTTON_U_RUN.Text = "実行"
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
        Me.COMMAND_BUTTON_CLEAR.Location = New System.Drawing.Point(456, 280)
        Me.COMMAND_BUTTON_CLEAR.Name = "COMMAND_BUTTON_CLEAR"
        Me.COMMAND_BUTTON_CLEAR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.COMMAND_BUTTON_CLEAR.Size = New System.Drawing.Size(145, 33)
        Me.COMMAND_BUTTON_CLEAR.TabIndex = 40
        Me.COMMAND_BUTTON_CLEAR.Text = "論理位置カウンタクリア"
        '
        'COMMAND_BUTTON_U_STOP
        '
        Me.COMMAND_BUTTON_U_STOP.BackColor = System.Drawing.SystemColors.Control
        Me.COMMAND_BUTTON_U_STOP.Cursor = System.Windows.Forms.Cursors.Default
        Me.COMMAND_BUTTON_U_STOP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_BUTTON_U_STOP.Location = New System.Drawing.Point(112, 232)
        Me.COMMAND_BUTTON_U_STOP.Name = "COMMAND_BUTTON_U_STOP"
        Me.COMMAND_BUTTON_U_STOP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.COMMAND_BUTTON_U_STOP.Size = New System.Drawing.Size(41, 41)
        Me.COMMAND_BUTTON_U_STOP.TabIndex = 6
        Me.COMMAND_BUTTON_U_STOP.Text = "停止"
        '
        'COMMAND_BUTTON_Z_STOP
        '
        Me.COMMAND_BUTTON_Z_STOP.BackColor = System.Drawing.SystemColors.Control
        Me.COMMAND_BUTTON_Z_STOP.Cursor = System.Windows.Forms.Cursors.Default
        Me.COMMAND_BUTTON_Z_STOP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_BUTTON_Z_STOP.Location = New System.Drawing.Point(112, 176)
        Me.COMMAND_BUTTON_Z_STOP.Name = "COMMAND_BUTTON_Z_STOP"
        Me.COMMAND_BUTTON_Z_STOP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.COMMAND_BUTTON_Z_STOP.Size = New System.Drawing.Size(41, 41)
        Me.COMMAND_BUTTON_Z_STOP.TabIndex = 5
        Me.COMMAND_BUTTON_Z_STOP.Text = "停止"
        '
        'COMMAND_BUTTON_Y_STOP
        '
        Me.COMMAND_BUTTON_Y_STOP.BackColor = System.Drawing.SystemColors.Control
        Me.COMMAND_BUTTON_Y_STOP.Cursor = System.Windows.Forms.Cursors.Default
        Me.COMMAND_BUTTON_Y_STOP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_BUTTON_Y_STOP.Location = New System.Drawing.Point(112, 120)
        Me.COMMAND_BUTTON_Y_STOP.Name = "COMMAND_BUTTON_Y_STOP"
        Me.COMMAND_BUTTON_Y_STOP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.COMMAND_BUTTON_Y_STOP.Size = New System.Drawing.Size(41, 41)
        Me.COMMAND_BUTTON_Y_STOP.TabIndex = 4
        Me.COMMAND_BUTTON_Y_STOP.Text = "停止"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(56, 384)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(513, 33)
        Me.Label19.TabIndex = 41
        Me.Label19.Text = "本プログラムは、MCX314As取扱説明書" & _
            New String("　"c, 37) & _
            " 「2.5.7　自動原点出しの実例　■原点近傍、原点、Z相信号による原点出し例」を実行します。" & _
            vbCrLf
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(184, 344)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(32, 17)
        Me.Label18.TabIndex = 39
        Me.Label18.Text = "RR5"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(184, 320)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(32, 17)
        Me.Label17.TabIndex = 38
        Me.Label17.Text = "RR4"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(184, 296)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(32, 17)
        Me.Label16.TabIndex = 37
        Me.Label16.Text = "RR0"
        '
        'LABEL_RR5
        '
        Me.LABEL_RR5.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_RR5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_RR5.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_RR5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_RR5.Location = New System.Drawing.Point(216, 344)
        Me.LABEL_RR5.Name = "LABEL_RR5"
        Me.LABEL_RR5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_RR5.Size = New System.Drawing.Size(216, 17)
        Me.LABEL_RR5.TabIndex = 36
        Me.LABEL_RR5.Text = "○○○○○○○○　○○○○○○○○"
        Me.LABEL_RR5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LABEL_RR4
        '
        Me.LABEL_RR4.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_RR4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_RR4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_RR4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_RR4.Location = New System.Drawing.Point(216, 320)
        Me.LABEL_RR4.Name = "LABEL_RR4"
        Me.LABEL_RR4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_RR4.Size = New System.Drawing.Size(216, 17)
        Me.LABEL_RR4.TabIndex = 35
        Me.LABEL_RR4.Text = "○○○○○○○○　○○○○○○○○"
        Me.LABEL_RR4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LABEL_RR0
        '
        Me.LABEL_RR0.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_RR0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_RR0.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_RR0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_RR0.Location = New System.Drawing.Point(216, 296)
        Me.LABEL_RR0.Name = "LABEL_RR0"
        Me.LABEL_RR0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_RR0.Size = New System.Drawing.Size(216, 17)
        Me.LABEL_RR0.TabIndex = 34
        Me.LABEL_RR0.Text = "○○○○○○○○　○○○○○○○○"
        Me.LABEL_RR0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LABEL_U_SPD
        '
        Me.LABEL_U_SPD.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_U_SPD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_U_SPD.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_U_SPD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_U_SPD.Location = New System.Drawing.Point(552, 232)
        Me.LABEL_U_SPD.Name = "LABEL_U_SPD"
        Me.LABEL_U_SPD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_U_SPD.Size = New System.Drawing.Size(57, 17)
        Me.LABEL_U_SPD.TabIndex = 33
        Me.LABEL_U_SPD.Text = "0"
        Me.LABEL_U_SPD.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LABEL_Z_SPD
        '
        Me.LABEL_Z_SPD.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_Z_SPD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_Z_SPD.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_Z_SPD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Z_SPD.Location = New System.Drawing.Point(552, 176)
        Me.LABEL_Z_SPD.Name = "LABEL_Z_SPD"
        Me.LABEL_Z_SPD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_Z_SPD.Size = New System.Drawing.Size(57, 17)
        Me.LABEL_Z_SPD.TabIndex = 32
        Me.LABEL_Z_SPD.Text = "0"
        Me.LABEL_Z_SPD.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LABEL_Y_SPD
        '
        Me.LABEL_Y_SPD.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_Y_SPD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_Y_SPD.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_Y_SPD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Y_SPD.Location = New System.Drawing.Point(552, 120)
        Me.LABEL_Y_SPD.Name = "LABEL_Y_SPD"
        Me.LABEL_Y_SPD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_Y_SPD.Size = New System.Drawing.Size(57, 17)
        Me.LABEL_Y_SPD.TabIndex = 31
        Me.LABEL_Y_SPD.Text = "0"
        Me.LABEL_Y_SPD.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(552, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(64, 17)
        Me.Label15.TabIndex = 30
        Me.Label15.Text = "ﾄﾞﾗｲﾌﾞ速度"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LABEL_X_SPD
        '
        Me.LABEL_X_SPD.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_X_SPD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_X_SPD.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_X_SPD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_X_SPD.Location = New System.Drawing.Point(552, 64)
        Me.LABEL_X_SPD.Name = "LABEL_X_SPD"
        Me.LABEL_X_SPD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_X_SPD.Size = New System.Drawing.Size(57, 17)
        Me.LABEL_X_SPD.TabIndex = 29
        Me.LABEL_X_SPD.Text = "0"
        Me.LABEL_X_SPD.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LABEL_U_LP
        '
        Me.LABEL_U_LP.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_U_LP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_U_LP.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_U_LP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_U_LP.Location = New System.Drawing.Point(456, 232)
        Me.LABEL_U_LP.Name = "LABEL_U_LP"
        Me.LABEL_U_LP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_U_LP.Size = New System.Drawing.Size(73, 17)
        Me.LABEL_U_LP.TabIndex = 28
        Me.LABEL_U_LP.Text = "0"
        Me.LABEL_U_LP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LABEL_Z_LP
        '
        Me.LABEL_Z_LP.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_Z_LP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_Z_LP.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_Z_LP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Z_LP.Location = New System.Drawing.Point(456, 176)
        Me.LABEL_Z_LP.Name = "LABEL_Z_LP"
        Me.LABEL_Z_LP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_Z_LP.Size = New System.Drawing.Size(73, 17)
        Me.LABEL_Z_LP.TabIndex = 27
        Me.LABEL_Z_LP.Text = "0"
        Me.LABEL_Z_LP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LABEL_Y_LP
        '
        Me.LABEL_Y_LP.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_Y_LP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_Y_LP.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_Y_LP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Y_LP.Location = New System.Drawing.Point(456, 120)
        Me.LABEL_Y_LP.Name = "LABEL_Y_LP"
        Me.LABEL_Y_LP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_Y_LP.Size = New System.Drawing.Size(73, 17)
        Me.LABEL_Y_LP.TabIndex = 26
        Me.LABEL_Y_LP.Text = "0"
        Me.LABEL_Y_LP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LABEL_X_LP
        '
        Me.LABEL_X_LP.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_X_LP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_X_LP.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_X_LP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_X_LP.Location = New System.Drawing.Point(456, 64)
        Me.LABEL_X_LP.Name = "LABEL_X_LP"
        Me.LABEL_X_LP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_X_LP.Size = New System.Drawing.Size(73, 17)
        Me.LABEL_X_LP.TabIndex = 25
        Me.LABEL_X_LP.Text = "0"
        Me.LABEL_X_LP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(448, 40)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(89, 17)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "論理位置ｶｳﾝﾀ"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(184, 256)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(32, 17)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "RR2"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(184, 232)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(32, 17)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "RR1"
        '
        'LABEL_U_RR2
        '
        Me.LABEL_U_RR2.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_U_RR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_U_RR2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_U_RR2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_U_RR2.Location = New System.Drawing.Point(216, 256)
        Me.LABEL_U_RR2.Name = "LABEL_U_RR2"
        Me.LABEL_U_RR2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_U_RR2.Size = New System.Drawing.Size(216, 17)
        Me.LABEL_U_RR2.TabIndex = 21
        Me.LABEL_U_RR2.Text = "○○○○○○○○　○○○○○○○○"
        Me.LABEL_U_RR2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LABEL_U_RR1
        '
        Me.LABEL_U_RR1.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_U_RR1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_U_RR1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_U_RR1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_U_RR1.Location = New System.Drawing.Point(216, 232)
        Me.LABEL_U_RR1.Name = "LABEL_U_RR1"
        Me.LABEL_U_RR1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_U_RR1.Size = New System.Drawing.Size(216, 17)
        Me.LABEL_U_RR1.TabIndex = 20
        Me.LABEL_U_RR1.Text = "○○○○○○○○　○○○○○○○○"
        Me.LABEL_U_RR1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(184, 200)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(32, 17)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "RR2"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(184, 176)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(32, 17)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "RR1"
        '
        'LABEL_Z_RR2
        '
        Me.LABEL_Z_RR2.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_Z_RR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_Z_RR2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_Z_RR2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Z_RR2.Location = New System.Drawing.Point(216, 200)
        Me.LABEL_Z_RR2.Name = "LABEL_Z_RR2"
        Me.LABEL_Z_RR2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_Z_RR2.Size = New System.Drawing.Size(216, 17)
        Me.LABEL_Z_RR2.TabIndex = 17
        Me.LABEL_Z_RR2.Text = "○○○○○○○○　○○○○○○○○"
        Me.LABEL_Z_RR2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LABEL_Z_RR1
        '
        Me.LABEL_Z_RR1.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_Z_RR1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_Z_RR1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_Z_RR1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Z_RR1.Location = New System.Drawing.Point(216, 176)
        Me.LABEL_Z_RR1.Name = "LABEL_Z_RR1"
        Me.LABEL_Z_RR1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_Z_RR1.Size = New System.Drawing.Size(216, 17)
        Me.LABEL_Z_RR1.TabIndex = 16
        Me.LABEL_Z_RR1.Text = "○○○○○○○○　○○○○○○○○"
        Me.LABEL_Z_RR1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(184, 144)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(32, 17)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "RR2"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(184, 120)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(32, 17)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "RR1"
        '
        'LABEL_Y_RR2
        '
        Me.LABEL_Y_RR2.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_Y_RR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_Y_RR2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_Y_RR2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Y_RR2.Location = New System.Drawing.Point(216, 144)
        Me.LABEL_Y_RR2.Name = "LABEL_Y_RR2"
        Me.LABEL_Y_RR2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_Y_RR2.Size = New System.Drawing.Size(216, 17)
        Me.LABEL_Y_RR2.TabIndex = 13
        Me.LABEL_Y_RR2.Text = "○○○○○○○○　○○○○○○○○"
        Me.LABEL_Y_RR2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LABEL_Y_RR1
        '
        Me.LABEL_Y_RR1.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_Y_RR1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_Y_RR1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_Y_RR1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Y_RR1.Location = New System.Drawing.Point(216, 120)
        Me.LABEL_Y_RR1.Name = "LABEL_Y_RR1"
        Me.LABEL_Y_RR1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_Y_RR1.Size = New System.Drawing.Size(216, 17)
        Me.LABEL_Y_RR1.TabIndex = 12
        Me.LABEL_Y_RR1.Text = "○○○○○○○○　○○○○○○○○"
        Me.LABEL_Y_RR1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(184, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(32, 17)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "RR2"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(184, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(32, 17)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "RR1"
        '
        'LABEL_X_RR2
        '
        Me.LABEL_X_RR2.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_X_RR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_X_RR2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_X_RR2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_X_RR2.Location = New System.Drawing.Point(216, 88)
        Me.LABEL_X_RR2.Name = "LABEL_X_RR2"
        Me.LABEL_X_RR2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_X_RR2.Size = New System.Drawing.Size(216, 17)
        Me.LABEL_X_RR2.TabIndex = 9
        Me.LABEL_X_RR2.Text = "○○○○○○○○　○○○○○○○○"
        Me.LABEL_X_RR2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LABEL_X_RR1
        '
        Me.LABEL_X_RR1.BackColor = System.Drawing.SystemColors.Control
        Me.LABEL_X_RR1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LABEL_X_RR1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LABEL_X_RR1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_X_RR1.Location = New System.Drawing.Point(216, 64)
        Me.LABEL_X_RR1.Name = "LABEL_X_RR1"
        Me.LABEL_X_RR1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LABEL_X_RR1.Size = New System.Drawing.Size(216, 17)
        Me.LABEL_X_RR1.TabIndex = 8
        Me.LABEL_X_RR1.Text = "○○○○○○○○　○○○○○○○○"
        Me.LABEL_X_RR1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(56, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(97, 17)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "自動原点出し"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(32, 240)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(17, 17)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "U"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(32, 184)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(17, 17)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Z"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(32, 128)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(17, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Y"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(32, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(17, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "X"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(632, 438)
        Me.Controls.Add(Me.COMMAND_BUTTON_X_RUN)
        Me.Controls.Add(Me.COMMAND_BUTTON_X_STOP)
        Me.Controls.Add(Me.COMMAND_BUTTON_Y_RUN)
        Me.Controls.Add(Me.COMMAND_BUTTON_Z_RUN)
        Me.Controls.Add(Me.COMMAND_BUTTON_U_RUN)
        Me.Controls.Add(Me.COMMAND_BUTTON_CLEAR)
        Me.Controls.Add(Me.COMMAND_BUTTON_U_STOP)
        Me.Controls.Add(Me.COMMAND_BUTTON_Z_STOP)
        Me.Controls.Add(Me.COMMAND_BUTTON_Y_STOP)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.LABEL_RR5)
        Me.Controls.Add(Me.LABEL_RR4)
        Me.Controls.Add(Me.LABEL_RR0)
        Me.Controls.Add(Me.LABEL_U_SPD)
        Me.Controls.Add(Me.LABEL_Z_SPD)
        Me.Controls.Add(Me.LABEL_Y_SPD)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.LABEL_X_SPD)
        Me.Controls.Add(Me.LABEL_U_LP)
        Me.Controls.Add(Me.LABEL_Z_LP)
        Me.Controls.Add(Me.LABEL_Y_LP)
        Me.Controls.Add(Me.LABEL_X_LP)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.LABEL_U_RR2)
        Me.Controls.Add(Me.LABEL_U_RR1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.LABEL_Z_RR2)
        Me.Controls.Add(Me.LABEL_Z_RR1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.LABEL_Y_RR2)
        Me.Controls.Add(Me.LABEL_Y_RR1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LABEL_X_RR2)
        Me.Controls.Add(Me.LABEL_X_RR1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "MC8043P SampleH"
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents COMMAND_BUTTON_X_RUN As System.Windows.Forms.Button
    Public WithEvents COMMAND_BUTTON_X_STOP As System.Windows.Forms.Button
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents COMMAND_BUTTON_Y_RUN As System.Windows.Forms.Button
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents LABEL_X_RR1 As System.Windows.Forms.Label
    Public WithEvents LABEL_X_RR2 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents LABEL_Y_RR1 As System.Windows.Forms.Label
    Public WithEvents LABEL_Y_RR2 As System.Windows.Forms.Label
    Public WithEvents COMMAND_BUTTON_Z_RUN As System.Windows.Forms.Button
    Public WithEvents COMMAND_BUTTON_U_RUN As System.Windows.Forms.Button
    Public WithEvents LABEL_X_SPD As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents LABEL_Z_LP As System.Windows.Forms.Label
    Public WithEvents LABEL_Z_RR1 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents LABEL_Y_SPD As System.Windows.Forms.Label
    Public WithEvents LABEL_Z_SPD As System.Windows.Forms.Label
    Public WithEvents LABEL_U_SPD As System.Windows.Forms.Label
    Public WithEvents LABEL_Z_RR2 As System.Windows.Forms.Label
    Public WithEvents LABEL_RR0 As System.Windows.Forms.Label
    Public WithEvents LABEL_RR4 As System.Windows.Forms.Label
    Public WithEvents LABEL_RR5 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents LABEL_Y_LP As System.Windows.Forms.Label
    Public WithEvents COMMAND_BUTTON_Y_STOP As System.Windows.Forms.Button
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents COMMAND_BUTTON_Z_STOP As System.Windows.Forms.Button
    Public WithEvents COMMAND_BUTTON_U_STOP As System.Windows.Forms.Button
    Public WithEvents COMMAND_BUTTON_CLEAR As System.Windows.Forms.Button
    Public WithEvents LABEL_X_LP As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents LABEL_U_LP As System.Windows.Forms.Label
    Public WithEvents LABEL_U_RR2 As System.Windows.Forms.Label
    Public WithEvents LABEL_U_RR1 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
End Class
End Namespace
