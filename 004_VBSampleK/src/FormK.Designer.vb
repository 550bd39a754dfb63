<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormK
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Cmd_HELI2_RUN = New System.Windows.Forms.Button()
        Me.Label_X_LP = New System.Windows.Forms.Label()
        Me.Label_Y_LP = New System.Windows.Forms.Label()
        Me.Label_Z_LP = New System.Windows.Forms.Label()
        Me.Label_U_LP = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label_CHLN = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label_HLV = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label_SPD = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Cmd_HELI1_RUN = New System.Windows.Forms.Button()
        Me.Cmd_HELI3_RUN = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CmdStop = New System.Windows.Forms.Button()
        Me.Cmd_LpClr = New System.Windows.Forms.Button()
        Me.Label_X_RR2 = New System.Windows.Forms.Label()
        Me.Label_X_RR3 = New System.Windows.Forms.Label()
        Me.Label_Y_RR2 = New System.Windows.Forms.Label()
        Me.Label_Y_RR3 = New System.Windows.Forms.Label()
        Me.Label_Z_RR2 = New System.Windows.Forms.Label()
        Me.Label_Z_RR3 = New System.Windows.Forms.Label()
        Me.Label_U_RR2 = New System.Windows.Forms.Label()
        Me.Label_U_RR3 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label_RR0 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Cmd_HELI2_RUN
        '
        Me.Cmd_HELI2_RUN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmd_HELI2_RUN.Location = New System.Drawing.Point(20, 64)
        Me.Cmd_HELI2_RUN.Name = "Cmd_HELI2_RUN"
        Me.Cmd_HELI2_RUN.Size = New System.Drawing.Size(59, 40)
        Me.Cmd_HELI2_RUN.TabIndex = 0
        Me.Cmd_HELI2_RUN.Text = "例２"
        Me.Cmd_HELI2_RUN.UseVisualStyleBackColor = True
        '
        'Label_X_LP
        '
        Me.Label_X_LP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_X_LP.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_X_LP.Location = New System.Drawing.Point(354, 185)
        Me.Label_X_LP.Name = "Label_X_LP"
        Me.Label_X_LP.Size = New System.Drawing.Size(103, 18)
        Me.Label_X_LP.TabIndex = 1
        Me.Label_X_LP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Y_LP
        '
        Me.Label_Y_LP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Y_LP.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Y_LP.Location = New System.Drawing.Point(354, 232)
        Me.Label_Y_LP.Name = "Label_Y_LP"
        Me.Label_Y_LP.Size = New System.Drawing.Size(103, 18)
        Me.Label_Y_LP.TabIndex = 2
        Me.Label_Y_LP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Z_LP
        '
        Me.Label_Z_LP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Z_LP.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Z_LP.Location = New System.Drawing.Point(354, 275)
        Me.Label_Z_LP.Name = "Label_Z_LP"
        Me.Label_Z_LP.Size = New System.Drawing.Size(103, 18)
        Me.Label_Z_LP.TabIndex = 3
        Me.Label_Z_LP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_U_LP
        '
        Me.Label_U_LP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_U_LP.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_U_LP.Location = New System.Drawing.Point(354, 325)
        Me.Label_U_LP.Name = "Label_U_LP"
        Me.Label_U_LP.Size = New System.Drawing.Size(103, 18)
        Me.Label_U_LP.TabIndex = 4
        Me.Label_U_LP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Timer1
        '
        Me.Timer1.Interval = 20
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(224, 409)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 12)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "現在ヘリカル回転数"
        '
        'Label_CHLN
        '
        Me.Label_CHLN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_CHLN.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_CHLN.Location = New System.Drawing.Point(354, 403)
        Me.Label_CHLN.Name = "Label_CHLN"
        Me.Label_CHLN.Size = New System.Drawing.Size(103, 18)
        Me.Label_CHLN.TabIndex = 6
        Me.Label_CHLN.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(248, 435)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 12)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "ヘリカル演算値"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(318, 427)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_HLV
        '
        Me.Label_HLV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_HLV.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_HLV.Location = New System.Drawing.Point(354, 429)
        Me.Label_HLV.Name = "Label_HLV"
        Me.Label_HLV.Size = New System.Drawing.Size(103, 18)
        Me.Label_HLV.TabIndex = 9
        Me.Label_HLV.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(41, 191)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 12)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "X軸"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(41, 238)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(23, 12)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Y軸"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(41, 284)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 12)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Z軸"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(41, 332)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 12)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "U軸"
        '
        'Label_SPD
        '
        Me.Label_SPD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_SPD.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_SPD.Location = New System.Drawing.Point(463, 185)
        Me.Label_SPD.Name = "Label_SPD"
        Me.Label_SPD.Size = New System.Drawing.Size(103, 18)
        Me.Label_SPD.TabIndex = 14
        Me.Label_SPD.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(463, 168)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 12)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "ドライブ速度"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Cmd_HELI1_RUN
        '
        Me.Cmd_HELI1_RUN.Location = New System.Drawing.Point(20, 18)
        Me.Cmd_HELI1_RUN.Name = "Cmd_HELI1_RUN"
        Me.Cmd_HELI1_RUN.Size = New System.Drawing.Size(59, 40)
        Me.Cmd_HELI1_RUN.TabIndex = 16
        Me.Cmd_HELI1_RUN.Text = "例１"
        Me.Cmd_HELI1_RUN.UseVisualStyleBackColor = True
        '
        'Cmd_HELI3_RUN
        '
        Me.Cmd_HELI3_RUN.Location = New System.Drawing.Point(20, 111)
        Me.Cmd_HELI3_RUN.Name = "Cmd_HELI3_RUN"
        Me.Cmd_HELI3_RUN.Size = New System.Drawing.Size(59, 40)
        Me.Cmd_HELI3_RUN.TabIndex = 17
        Me.Cmd_HELI3_RUN.Text = "例３"
        Me.Cmd_HELI3_RUN.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(354, 168)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(103, 12)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "論理位置カウンタ"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CmdStop
        '
        Me.CmdStop.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdStop.Location = New System.Drawing.Point(435, 458)
        Me.CmdStop.Name = "CmdStop"
        Me.CmdStop.Size = New System.Drawing.Size(147, 27)
        Me.CmdStop.TabIndex = 19
        Me.CmdStop.Text = "停止"
        Me.CmdStop.UseVisualStyleBackColor = False
        '
        'Cmd_LpClr
        '
        Me.Cmd_LpClr.AutoSize = True
        Me.Cmd_LpClr.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmd_LpClr.Location = New System.Drawing.Point(265, 458)
        Me.Cmd_LpClr.Name = "Cmd_LpClr"
        Me.Cmd_LpClr.Size = New System.Drawing.Size(147, 27)
        Me.Cmd_LpClr.TabIndex = 20
        Me.Cmd_LpClr.Text = "論理位置カウンタクリア"
        Me.Cmd_LpClr.UseVisualStyleBackColor = False
        '
        'Label_X_RR2
        '
        Me.Label_X_RR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_X_RR2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_X_RR2.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label_X_RR2.Location = New System.Drawing.Point(111, 185)
        Me.Label_X_RR2.Name = "Label_X_RR2"
        Me.Label_X_RR2.Size = New System.Drawing.Size(226, 18)
        Me.Label_X_RR2.TabIndex = 21
        Me.Label_X_RR2.Text = "○○○○○○○○　○○○○○○○○"
        Me.Label_X_RR2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label_X_RR3
        '
        Me.Label_X_RR3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_X_RR3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_X_RR3.Location = New System.Drawing.Point(111, 203)
        Me.Label_X_RR3.Name = "Label_X_RR3"
        Me.Label_X_RR3.Size = New System.Drawing.Size(226, 18)
        Me.Label_X_RR3.TabIndex = 22
        Me.Label_X_RR3.Text = "○○○○○○○○　○○○○○○○○"
        Me.Label_X_RR3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label_Y_RR2
        '
        Me.Label_Y_RR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Y_RR2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Y_RR2.Location = New System.Drawing.Point(111, 232)
        Me.Label_Y_RR2.Name = "Label_Y_RR2"
        Me.Label_Y_RR2.Size = New System.Drawing.Size(226, 18)
        Me.Label_Y_RR2.TabIndex = 23
        Me.Label_Y_RR2.Text = "○○○○○○○○　○○○○○○○○"
        Me.Label_Y_RR2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label_Y_RR3
        '
        Me.Label_Y_RR3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Y_RR3.Location = New System.Drawing.Point(111, 250)
        Me.Label_Y_RR3.Name = "Label_Y_RR3"
        Me.Label_Y_RR3.Size = New System.Drawing.Size(226, 18)
        Me.Label_Y_RR3.TabIndex = 24
        Me.Label_Y_RR3.Text = "○○○○○○○○　○○○○○○○○"
        Me.Label_Y_RR3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label_Z_RR2
        '
        Me.Label_Z_RR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Z_RR2.Location = New System.Drawing.Point(111, 278)
        Me.Label_Z_RR2.Name = "Label_Z_RR2"
        Me.Label_Z_RR2.Size = New System.Drawing.Size(226, 18)
        Me.Label_Z_RR2.TabIndex = 25
        Me.Label_Z_RR2.Text = "○○○○○○○○　○○○○○○○○"
        Me.Label_Z_RR2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label_Z_RR3
        '
        Me.Label_Z_RR3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Z_RR3.Location = New System.Drawing.Point(111, 296)
        Me.Label_Z_RR3.Name = "Label_Z_RR3"
        Me.Label_Z_RR3.Size = New System.Drawing.Size(226, 18)
        Me.Label_Z_RR3.TabIndex = 26
        Me.Label_Z_RR3.Text = "○○○○○○○○　○○○○○○○○"
        Me.Label_Z_RR3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label_U_RR2
        '
        Me.Label_U_RR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_U_RR2.Location = New System.Drawing.Point(111, 325)
        Me.Label_U_RR2.Name = "Label_U_RR2"
        Me.Label_U_RR2.Size = New System.Drawing.Size(226, 18)
        Me.Label_U_RR2.TabIndex = 27
        Me.Label_U_RR2.Text = "○○○○○○○○　○○○○○○○○"
        Me.Label_U_RR2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label_U_RR3
        '
        Me.Label_U_RR3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_U_RR3.Location = New System.Drawing.Point(111, 343)
        Me.Label_U_RR3.Name = "Label_U_RR3"
        Me.Label_U_RR3.Size = New System.Drawing.Size(226, 18)
        Me.Label_U_RR3.TabIndex = 28
        Me.Label_U_RR3.Text = "○○○○○○○○　○○○○○○○○"
        Me.Label_U_RR3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(80, 189)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(23, 12)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "RR2"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(80, 207)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(23, 12)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "RR3"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(80, 236)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(23, 12)
        Me.Label12.TabIndex = 31
        Me.Label12.Text = "RR2"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(80, 254)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(23, 12)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "RR3"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(80, 281)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(23, 12)
        Me.Label14.TabIndex = 33
        Me.Label14.Text = "RR2"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(80, 300)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 12)
        Me.Label15.TabIndex = 34
        Me.Label15.Text = "RR3"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(80, 329)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(23, 12)
        Me.Label16.TabIndex = 35
        Me.Label16.Text = "RR2"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(80, 347)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(23, 12)
        Me.Label17.TabIndex = 36
        Me.Label17.Text = "RR3"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(80, 380)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(23, 12)
        Me.Label18.TabIndex = 37
        Me.Label18.Text = "RR0"
        '
        'Label_RR0
        '
        Me.Label_RR0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_RR0.Location = New System.Drawing.Point(111, 376)
        Me.Label_RR0.Name = "Label_RR0"
        Me.Label_RR0.Size = New System.Drawing.Size(226, 18)
        Me.Label_RR0.TabIndex = 38
        Me.Label_RR0.Text = "○○○○○○○○　○○○○○○○○"
        Me.Label_RR0.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Cmd_HELI1_RUN)
        Me.GroupBox1.Controls.Add(Me.Cmd_HELI2_RUN)
        Me.GroupBox1.Controls.Add(Me.Cmd_HELI3_RUN)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(23, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(559, 153)
        Me.GroupBox1.TabIndex = 39
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ヘリカル補間"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(111, 124)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(233, 12)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "Z,U両軸によるヘリカル補間（X,Y,Z,U軸）"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(111, 78)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(203, 12)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "複数回転のヘリカル補間（X,Y,Z軸）"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(111, 33)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(203, 12)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "１週未満のヘリカル補間（X,Y,Z軸）"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(21, 497)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(461, 12)
        Me.Label22.TabIndex = 40
        Me.Label22.Text = "本プログラムで使用する例１～３はMCX514取扱説明書「3.3.9 ヘリカル補間の実例の"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(21, 541)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(473, 12)
        Me.Label23.TabIndex = 41
        Me.Label23.Text = "本プログラムはパラメータ設定、モード設定関数を使用してヘリカル補間を行います。"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(20, 518)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(161, 12)
        Me.Label24.TabIndex = 42
        Me.Label24.Text = "３つの例に対応しています。"
        '
        'FormK
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(629, 562)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label_RR0)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label_U_RR3)
        Me.Controls.Add(Me.Label_U_RR2)
        Me.Controls.Add(Me.Label_Z_RR3)
        Me.Controls.Add(Me.Label_Z_RR2)
        Me.Controls.Add(Me.Label_Y_RR3)
        Me.Controls.Add(Me.Label_Y_RR2)
        Me.Controls.Add(Me.Label_X_RR3)
        Me.Controls.Add(Me.Label_X_RR2)
        Me.Controls.Add(Me.Cmd_LpClr)
        Me.Controls.Add(Me.CmdStop)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label_SPD)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label_HLV)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label_CHLN)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label_U_LP)
        Me.Controls.Add(Me.Label_Z_LP)
        Me.Controls.Add(Me.Label_Y_LP)
        Me.Controls.Add(Me.Label_X_LP)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "FormK"
        Me.Text = "MCボード　サンプルK　ヘリカル補間"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Cmd_HELI2_RUN As System.Windows.Forms.Button
    Public WithEvents Label_X_LP As System.Windows.Forms.Label
    Public WithEvents Label_Y_LP As System.Windows.Forms.Label
    Public WithEvents Label_Z_LP As System.Windows.Forms.Label
    Public WithEvents Label_U_LP As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label_CHLN As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label_HLV As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label_SPD As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Cmd_HELI1_RUN As System.Windows.Forms.Button
    Public WithEvents Cmd_HELI3_RUN As System.Windows.Forms.Button
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents CmdStop As System.Windows.Forms.Button
    Public WithEvents Cmd_LpClr As System.Windows.Forms.Button
    Public WithEvents Label_X_RR2 As System.Windows.Forms.Label
    Public WithEvents Label_X_RR3 As System.Windows.Forms.Label
    Public WithEvents Label_Y_RR2 As System.Windows.Forms.Label
    Protected WithEvents Label_Y_RR3 As System.Windows.Forms.Label
    Public WithEvents Label_Z_RR2 As System.Windows.Forms.Label
    Public WithEvents Label_Z_RR3 As System.Windows.Forms.Label
    Public WithEvents Label_U_RR2 As System.Windows.Forms.Label
    Public WithEvents Label_U_RR3 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label_RR0 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label

End Class
