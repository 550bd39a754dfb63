Namespace VBSampleI
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormI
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
        Me.Cmd_BUTTON_MLT_RUN = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label_X_LP_A = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label_X_LP_B = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label_Y_LP_A = New System.Windows.Forms.Label()
        Me.Label_Y_LP_B = New System.Windows.Forms.Label()
        Me.Cmd_BUTTON_MLTCON4_RUN = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label_Z_LP_A = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label_U_LP_A = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label_Z_LP_B = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label_U_LP_B = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label_X_RR2_A = New System.Windows.Forms.Label()
        Me.Label_X_RR3_A = New System.Windows.Forms.Label()
        Me.Label_Y_RR2_A = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label_Y_RR3_A = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label_Z_RR2_A = New System.Windows.Forms.Label()
        Me.Label_Z_RR3_A = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label_U_RR2_A = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label_U_RR3_A = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label_X_RR2_B = New System.Windows.Forms.Label()
        Me.Label_X_RR3_B = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label_Y_RR2_B = New System.Windows.Forms.Label()
        Me.Label_Y_RR3_B = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label_Z_RR2_B = New System.Windows.Forms.Label()
        Me.Label_Z_RR3_B = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label_U_RR2_B = New System.Windows.Forms.Label()
        Me.Label_U_RR3_B = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label_RR0_A = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label_RR0_B = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label_X_CV_A = New System.Windows.Forms.Label()
        Me.Label_Y_CV_A = New System.Windows.Forms.Label()
        Me.Label_Z_CV_A = New System.Windows.Forms.Label()
        Me.Label_U_CV_A = New System.Windows.Forms.Label()
        Me.Label_X_CV_B = New System.Windows.Forms.Label()
        Me.Label_Y_CV_B = New System.Windows.Forms.Label()
        Me.Label_Z_CV_B = New System.Windows.Forms.Label()
        Me.Label_U_CV_B = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Cmd_LpClr = New System.Windows.Forms.Button()
        Me.CmdStop = New System.Windows.Forms.Button()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox_MLT_RUN = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBox_MLTCON4_RUN = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Cmd_BUTTON_MLT_RUN
        '
        Me.Cmd_BUTTON_MLT_RUN.Location = New System.Drawing.Point(20, 18)
        Me.Cmd_BUTTON_MLT_RUN.Name = "Cmd_BUTTON_MLT_RUN"
        Me.Cmd_BUTTON_MLT_RUN.Size = New System.Drawing.Size(66, 50)
        Me.Cmd_BUTTON_MLT_RUN.TabIndex = 0
        Me.Cmd_BUTTON_MLT_RUN.Text = "4軸"
        Me.Cmd_BUTTON_MLT_RUN.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'Label_X_LP_A
        '
        Me.Label_X_LP_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_X_LP_A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_X_LP_A.Location = New System.Drawing.Point(331, 42)
        Me.Label_X_LP_A.Name = "Label_X_LP_A"
        Me.Label_X_LP_A.Size = New System.Drawing.Size(103, 18)
        Me.Label_X_LP_A.TabIndex = 1
        Me.Label_X_LP_A.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Location = New System.Drawing.Point(18, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "X軸"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 12)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Y軸"
        '
        'Label_X_LP_B
        '
        Me.Label_X_LP_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_X_LP_B.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_X_LP_B.Location = New System.Drawing.Point(331, 35)
        Me.Label_X_LP_B.Name = "Label_X_LP_B"
        Me.Label_X_LP_B.Size = New System.Drawing.Size(103, 18)
        Me.Label_X_LP_B.TabIndex = 4
        Me.Label_X_LP_B.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(18, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 12)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "X軸"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(18, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 12)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Y軸"
        '
        'Label_Y_LP_A
        '
        Me.Label_Y_LP_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Y_LP_A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Y_LP_A.Location = New System.Drawing.Point(331, 83)
        Me.Label_Y_LP_A.Name = "Label_Y_LP_A"
        Me.Label_Y_LP_A.Size = New System.Drawing.Size(103, 18)
        Me.Label_Y_LP_A.TabIndex = 7
        Me.Label_Y_LP_A.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Y_LP_B
        '
        Me.Label_Y_LP_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Y_LP_B.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Y_LP_B.Location = New System.Drawing.Point(331, 78)
        Me.Label_Y_LP_B.Name = "Label_Y_LP_B"
        Me.Label_Y_LP_B.Size = New System.Drawing.Size(103, 18)
        Me.Label_Y_LP_B.TabIndex = 8
        Me.Label_Y_LP_B.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Cmd_BUTTON_MLTCON4_RUN
        '
        Me.Cmd_BUTTON_MLTCON4_RUN.Location = New System.Drawing.Point(21, 18)
        Me.Cmd_BUTTON_MLTCON4_RUN.Name = "Cmd_BUTTON_MLTCON4_RUN"
        Me.Cmd_BUTTON_MLTCON4_RUN.Size = New System.Drawing.Size(66, 50)
        Me.Cmd_BUTTON_MLTCON4_RUN.TabIndex = 9
        Me.Cmd_BUTTON_MLTCON4_RUN.Text = "8軸"
        Me.Cmd_BUTTON_MLTCON4_RUN.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(18, 132)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(23, 12)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Z軸"
        '
        'Label_Z_LP_A
        '
        Me.Label_Z_LP_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Z_LP_A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Z_LP_A.Location = New System.Drawing.Point(331, 125)
        Me.Label_Z_LP_A.Name = "Label_Z_LP_A"
        Me.Label_Z_LP_A.Size = New System.Drawing.Size(103, 18)
        Me.Label_Z_LP_A.TabIndex = 11
        Me.Label_Z_LP_A.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(18, 177)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 12)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "U軸"
        '
        'Label_U_LP_A
        '
        Me.Label_U_LP_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_U_LP_A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_U_LP_A.Location = New System.Drawing.Point(331, 165)
        Me.Label_U_LP_A.Name = "Label_U_LP_A"
        Me.Label_U_LP_A.Size = New System.Drawing.Size(103, 18)
        Me.Label_U_LP_A.TabIndex = 13
        Me.Label_U_LP_A.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(18, 136)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 12)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Z軸"
        '
        'Label_Z_LP_B
        '
        Me.Label_Z_LP_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Z_LP_B.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Z_LP_B.Location = New System.Drawing.Point(331, 121)
        Me.Label_Z_LP_B.Name = "Label_Z_LP_B"
        Me.Label_Z_LP_B.Size = New System.Drawing.Size(103, 18)
        Me.Label_Z_LP_B.TabIndex = 15
        Me.Label_Z_LP_B.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(18, 179)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(23, 12)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "U軸"
        '
        'Label_U_LP_B
        '
        Me.Label_U_LP_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_U_LP_B.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_U_LP_B.Location = New System.Drawing.Point(331, 162)
        Me.Label_U_LP_B.Name = "Label_U_LP_B"
        Me.Label_U_LP_B.Size = New System.Drawing.Size(103, 18)
        Me.Label_U_LP_B.TabIndex = 17
        Me.Label_U_LP_B.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(52, 42)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(23, 12)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "RR2"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(52, 60)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(23, 12)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "RR3"
        '
        'Label_X_RR2_A
        '
        Me.Label_X_RR2_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_X_RR2_A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_X_RR2_A.Location = New System.Drawing.Point(81, 40)
        Me.Label_X_RR2_A.Name = "Label_X_RR2_A"
        Me.Label_X_RR2_A.Size = New System.Drawing.Size(233, 18)
        Me.Label_X_RR2_A.TabIndex = 20
        Me.Label_X_RR2_A.Text = "○○○○○○○○　○○○○○○○○"
        Me.Label_X_RR2_A.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label_X_RR3_A
        '
        Me.Label_X_RR3_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_X_RR3_A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_X_RR3_A.Location = New System.Drawing.Point(81, 58)
        Me.Label_X_RR3_A.Name = "Label_X_RR3_A"
        Me.Label_X_RR3_A.Size = New System.Drawing.Size(233, 18)
        Me.Label_X_RR3_A.TabIndex = 21
        Me.Label_X_RR3_A.Text = "○○○○○○○○　○○○○○○○○"
        Me.Label_X_RR3_A.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label_Y_RR2_A
        '
        Me.Label_Y_RR2_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Y_RR2_A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Y_RR2_A.Location = New System.Drawing.Point(81, 81)
        Me.Label_Y_RR2_A.Name = "Label_Y_RR2_A"
        Me.Label_Y_RR2_A.Size = New System.Drawing.Size(233, 18)
        Me.Label_Y_RR2_A.TabIndex = 22
        Me.Label_Y_RR2_A.Text = "○○○○○○○○　○○○○○○○○"
        Me.Label_Y_RR2_A.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(52, 85)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(23, 12)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "RR2"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(52, 101)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(23, 12)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "RR3"
        '
        'Label_Y_RR3_A
        '
        Me.Label_Y_RR3_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Y_RR3_A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Y_RR3_A.Location = New System.Drawing.Point(81, 99)
        Me.Label_Y_RR3_A.Name = "Label_Y_RR3_A"
        Me.Label_Y_RR3_A.Size = New System.Drawing.Size(233, 18)
        Me.Label_Y_RR3_A.TabIndex = 25
        Me.Label_Y_RR3_A.Text = "○○○○○○○○　○○○○○○○○"
        Me.Label_Y_RR3_A.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(52, 125)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(23, 12)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "RR2"
        '
        'Label_Z_RR2_A
        '
        Me.Label_Z_RR2_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Z_RR2_A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Z_RR2_A.Location = New System.Drawing.Point(81, 123)
        Me.Label_Z_RR2_A.Name = "Label_Z_RR2_A"
        Me.Label_Z_RR2_A.Size = New System.Drawing.Size(233, 18)
        Me.Label_Z_RR2_A.TabIndex = 27
        Me.Label_Z_RR2_A.Text = "○○○○○○○○　○○○○○○○○"
        Me.Label_Z_RR2_A.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label_Z_RR3_A
        '
        Me.Label_Z_RR3_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Z_RR3_A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Z_RR3_A.Location = New System.Drawing.Point(81, 141)
        Me.Label_Z_RR3_A.Name = "Label_Z_RR3_A"
        Me.Label_Z_RR3_A.Size = New System.Drawing.Size(233, 18)
        Me.Label_Z_RR3_A.TabIndex = 28
        Me.Label_Z_RR3_A.Text = "○○○○○○○○　○○○○○○○○"
        Me.Label_Z_RR3_A.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(52, 143)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(23, 12)
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "RR3"
        '
        'Label_U_RR2_A
        '
        Me.Label_U_RR2_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_U_RR2_A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_U_RR2_A.Location = New System.Drawing.Point(81, 163)
        Me.Label_U_RR2_A.Name = "Label_U_RR2_A"
        Me.Label_U_RR2_A.Size = New System.Drawing.Size(233, 18)
        Me.Label_U_RR2_A.TabIndex = 30
        Me.Label_U_RR2_A.Text = "○○○○○○○○　○○○○○○○○"
        Me.Label_U_RR2_A.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(52, 165)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 12)
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "RR2"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(52, 183)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(23, 12)
        Me.Label16.TabIndex = 32
        Me.Label16.Text = "RR3"
        '
        'Label_U_RR3_A
        '
        Me.Label_U_RR3_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_U_RR3_A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_U_RR3_A.Location = New System.Drawing.Point(81, 181)
        Me.Label_U_RR3_A.Name = "Label_U_RR3_A"
        Me.Label_U_RR3_A.Size = New System.Drawing.Size(233, 18)
        Me.Label_U_RR3_A.TabIndex = 33
        Me.Label_U_RR3_A.Text = "○○○○○○○○　○○○○○○○○"
        Me.Label_U_RR3_A.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(52, 41)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(23, 12)
        Me.Label17.TabIndex = 34
        Me.Label17.Text = "RR2"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(52, 59)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(23, 12)
        Me.Label18.TabIndex = 35
        Me.Label18.Text = "RR3"
        '
        'Label_X_RR2_B
        '
        Me.Label_X_RR2_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_X_RR2_B.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_X_RR2_B.Location = New System.Drawing.Point(81, 35)
        Me.Label_X_RR2_B.Name = "Label_X_RR2_B"
        Me.Label_X_RR2_B.Size = New System.Drawing.Size(233, 18)
        Me.Label_X_RR2_B.TabIndex = 36
        Me.Label_X_RR2_B.Text = "○○○○○○○○　○○○○○○○○"
        Me.Label_X_RR2_B.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label_X_RR3_B
        '
        Me.Label_X_RR3_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_X_RR3_B.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_X_RR3_B.Location = New System.Drawing.Point(81, 53)
        Me.Label_X_RR3_B.Name = "Label_X_RR3_B"
        Me.Label_X_RR3_B.Size = New System.Drawing.Size(233, 18)
        Me.Label_X_RR3_B.TabIndex = 37
        Me.Label_X_RR3_B.Text = "○○○○○○○○　○○○○○○○○"
        Me.Label_X_RR3_B.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(52, 84)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(23, 12)
        Me.Label19.TabIndex = 38
        Me.Label19.Text = "RR2"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(52, 102)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(23, 12)
        Me.Label20.TabIndex = 39
        Me.Label20.Text = "RR3"
        '
        'Label_Y_RR2_B
        '
        Me.Label_Y_RR2_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Y_RR2_B.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Y_RR2_B.Location = New System.Drawing.Point(81, 78)
        Me.Label_Y_RR2_B.Name = "Label_Y_RR2_B"
        Me.Label_Y_RR2_B.Size = New System.Drawing.Size(233, 18)
        Me.Label_Y_RR2_B.TabIndex = 40
        Me.Label_Y_RR2_B.Text = "○○○○○○○○　○○○○○○○○"
        Me.Label_Y_RR2_B.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label_Y_RR3_B
        '
        Me.Label_Y_RR3_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Y_RR3_B.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Y_RR3_B.Location = New System.Drawing.Point(81, 96)
        Me.Label_Y_RR3_B.Name = "Label_Y_RR3_B"
        Me.Label_Y_RR3_B.Size = New System.Drawing.Size(233, 18)
        Me.Label_Y_RR3_B.TabIndex = 41
        Me.Label_Y_RR3_B.Text = "○○○○○○○○　○○○○○○○○"
        Me.Label_Y_RR3_B.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(52, 127)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(23, 12)
        Me.Label21.TabIndex = 42
        Me.Label21.Text = "RR2"
        '
        'Label_Z_RR2_B
        '
        Me.Label_Z_RR2_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Z_RR2_B.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Z_RR2_B.Location = New System.Drawing.Point(81, 121)
        Me.Label_Z_RR2_B.Name = "Label_Z_RR2_B"
        Me.Label_Z_RR2_B.Size = New System.Drawing.Size(233, 18)
        Me.Label_Z_RR2_B.TabIndex = 43
        Me.Label_Z_RR2_B.Text = "○○○○○○○○　○○○○○○○○"
        Me.Label_Z_RR2_B.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label_Z_RR3_B
        '
        Me.Label_Z_RR3_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Z_RR3_B.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Z_RR3_B.Location = New System.Drawing.Point(81, 139)
        Me.Label_Z_RR3_B.Name = "Label_Z_RR3_B"
        Me.Label_Z_RR3_B.Size = New System.Drawing.Size(233, 18)
        Me.Label_Z_RR3_B.TabIndex = 44
        Me.Label_Z_RR3_B.Text = "○○○○○○○○　○○○○○○○○"
        Me.Label_Z_RR3_B.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(52, 145)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(23, 12)
        Me.Label22.TabIndex = 45
        Me.Label22.Text = "RR3"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(52, 168)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(23, 12)
        Me.Label23.TabIndex = 46
        Me.Label23.Text = "RR2"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(52, 187)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(23, 12)
        Me.Label24.TabIndex = 47
        Me.Label24.Text = "RR3"
        '
        'Label_U_RR2_B
        '
        Me.Label_U_RR2_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_U_RR2_B.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_U_RR2_B.Location = New System.Drawing.Point(81, 164)
        Me.Label_U_RR2_B.Name = "Label_U_RR2_B"
        Me.Label_U_RR2_B.Size = New System.Drawing.Size(233, 18)
        Me.Label_U_RR2_B.TabIndex = 48
        Me.Label_U_RR2_B.Text = "○○○○○○○○　○○○○○○○○"
        Me.Label_U_RR2_B.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label_U_RR3_B
        '
        Me.Label_U_RR3_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_U_RR3_B.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_U_RR3_B.Location = New System.Drawing.Point(81, 183)
        Me.Label_U_RR3_B.Name = "Label_U_RR3_B"
        Me.Label_U_RR3_B.Size = New System.Drawing.Size(233, 18)
        Me.Label_U_RR3_B.TabIndex = 49
        Me.Label_U_RR3_B.Text = "○○○○○○○○　○○○○○○○○"
        Me.Label_U_RR3_B.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(52, 208)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(23, 12)
        Me.Label25.TabIndex = 50
        Me.Label25.Text = "RR0"
        '
        'Label_RR0_A
        '
        Me.Label_RR0_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_RR0_A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_RR0_A.Location = New System.Drawing.Point(81, 208)
        Me.Label_RR0_A.Name = "Label_RR0_A"
        Me.Label_RR0_A.Size = New System.Drawing.Size(233, 18)
        Me.Label_RR0_A.TabIndex = 51
        Me.Label_RR0_A.Text = "○○○○○○○○　○○○○○○○○"
        Me.Label_RR0_A.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(52, 216)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(23, 12)
        Me.Label26.TabIndex = 52
        Me.Label26.Text = "RR0"
        '
        'Label_RR0_B
        '
        Me.Label_RR0_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_RR0_B.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_RR0_B.Location = New System.Drawing.Point(81, 212)
        Me.Label_RR0_B.Name = "Label_RR0_B"
        Me.Label_RR0_B.Size = New System.Drawing.Size(233, 18)
        Me.Label_RR0_B.TabIndex = 53
        Me.Label_RR0_B.Text = "○○○○○○○○　○○○○○○○○"
        Me.Label_RR0_B.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(333, 15)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(101, 12)
        Me.Label27.TabIndex = 54
        Me.Label27.Text = "論理位置カウンタ"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(333, 15)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(101, 12)
        Me.Label28.TabIndex = 55
        Me.Label28.Text = "論理位置カウンタ"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label_X_CV_A
        '
        Me.Label_X_CV_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_X_CV_A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_X_CV_A.Location = New System.Drawing.Point(444, 42)
        Me.Label_X_CV_A.Name = "Label_X_CV_A"
        Me.Label_X_CV_A.Size = New System.Drawing.Size(103, 18)
        Me.Label_X_CV_A.TabIndex = 56
        Me.Label_X_CV_A.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Y_CV_A
        '
        Me.Label_Y_CV_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Y_CV_A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Y_CV_A.Location = New System.Drawing.Point(444, 84)
        Me.Label_Y_CV_A.Name = "Label_Y_CV_A"
        Me.Label_Y_CV_A.Size = New System.Drawing.Size(103, 18)
        Me.Label_Y_CV_A.TabIndex = 57
        Me.Label_Y_CV_A.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Z_CV_A
        '
        Me.Label_Z_CV_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Z_CV_A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Z_CV_A.Location = New System.Drawing.Point(444, 125)
        Me.Label_Z_CV_A.Name = "Label_Z_CV_A"
        Me.Label_Z_CV_A.Size = New System.Drawing.Size(103, 18)
        Me.Label_Z_CV_A.TabIndex = 58
        Me.Label_Z_CV_A.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_U_CV_A
        '
        Me.Label_U_CV_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_U_CV_A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_U_CV_A.Location = New System.Drawing.Point(444, 165)
        Me.Label_U_CV_A.Name = "Label_U_CV_A"
        Me.Label_U_CV_A.Size = New System.Drawing.Size(103, 18)
        Me.Label_U_CV_A.TabIndex = 59
        Me.Label_U_CV_A.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_X_CV_B
        '
        Me.Label_X_CV_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_X_CV_B.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_X_CV_B.Location = New System.Drawing.Point(444, 35)
        Me.Label_X_CV_B.Name = "Label_X_CV_B"
        Me.Label_X_CV_B.Size = New System.Drawing.Size(103, 18)
        Me.Label_X_CV_B.TabIndex = 60
        Me.Label_X_CV_B.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Y_CV_B
        '
        Me.Label_Y_CV_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Y_CV_B.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Y_CV_B.Location = New System.Drawing.Point(444, 78)
        Me.Label_Y_CV_B.Name = "Label_Y_CV_B"
        Me.Label_Y_CV_B.Size = New System.Drawing.Size(103, 18)
        Me.Label_Y_CV_B.TabIndex = 61
        Me.Label_Y_CV_B.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Z_CV_B
        '
        Me.Label_Z_CV_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Z_CV_B.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Z_CV_B.Location = New System.Drawing.Point(444, 121)
        Me.Label_Z_CV_B.Name = "Label_Z_CV_B"
        Me.Label_Z_CV_B.Size = New System.Drawing.Size(103, 18)
        Me.Label_Z_CV_B.TabIndex = 62
        Me.Label_Z_CV_B.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_U_CV_B
        '
        Me.Label_U_CV_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_U_CV_B.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_U_CV_B.Location = New System.Drawing.Point(444, 162)
        Me.Label_U_CV_B.Name = "Label_U_CV_B"
        Me.Label_U_CV_B.Size = New System.Drawing.Size(103, 18)
        Me.Label_U_CV_B.TabIndex = 63
        Me.Label_U_CV_B.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(446, 15)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(101, 12)
        Me.Label29.TabIndex = 64
        Me.Label29.Text = "ドライブ速度"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(446, 15)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(101, 12)
        Me.Label30.TabIndex = 65
        Me.Label30.Text = "ドライブ速度"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Cmd_LpClr
        '
        Me.Cmd_LpClr.AutoSize = True
        Me.Cmd_LpClr.Location = New System.Drawing.Point(298, 613)
        Me.Cmd_LpClr.Name = "Cmd_LpClr"
        Me.Cmd_LpClr.Size = New System.Drawing.Size(147, 25)
        Me.Cmd_LpClr.TabIndex = 66
        Me.Cmd_LpClr.Text = "論理位置カウンタクリア"
        Me.Cmd_LpClr.UseVisualStyleBackColor = False
        '
        'CmdStop
        '
        Me.CmdStop.Location = New System.Drawing.Point(454, 613)
        Me.CmdStop.Name = "CmdStop"
        Me.CmdStop.Size = New System.Drawing.Size(140, 25)
        Me.CmdStop.TabIndex = 67
        Me.CmdStop.Text = "停止"
        Me.CmdStop.UseVisualStyleBackColor = False
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(29, 19)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(101, 12)
        Me.Label31.TabIndex = 68
        Me.Label31.Text = "マルチチップ補間"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(233, 19)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(251, 12)
        Me.Label32.TabIndex = 69
        Me.Label32.Text = "ICを2個使用して多軸の直線補間を行います。"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox_MLT_RUN)
        Me.GroupBox1.Controls.Add(Me.Cmd_BUTTON_MLT_RUN)
        Me.GroupBox1.Location = New System.Drawing.Point(31, 34)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(265, 85)
        Me.GroupBox1.TabIndex = 70
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "補間"
        '
        'TextBox_MLT_RUN
        '
        Me.TextBox_MLT_RUN.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_MLT_RUN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_MLT_RUN.Location = New System.Drawing.Point(109, 30)
        Me.TextBox_MLT_RUN.Multiline = True
        Me.TextBox_MLT_RUN.Name = "TextBox_MLT_RUN"
        Me.TextBox_MLT_RUN.Size = New System.Drawing.Size(126, 38)
        Me.TextBox_MLT_RUN.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox_MLTCON4_RUN)
        Me.GroupBox2.Controls.Add(Me.Cmd_BUTTON_MLTCON4_RUN)
        Me.GroupBox2.Location = New System.Drawing.Point(329, 34)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(265, 85)
        Me.GroupBox2.TabIndex = 71
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "連続補間"
        '
        'TextBox_MLTCON4_RUN
        '
        Me.TextBox_MLTCON4_RUN.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_MLTCON4_RUN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_MLTCON4_RUN.Location = New System.Drawing.Point(110, 30)
        Me.TextBox_MLTCON4_RUN.Multiline = True
        Me.TextBox_MLTCON4_RUN.Name = "TextBox_MLTCON4_RUN"
        Me.TextBox_MLTCON4_RUN.Size = New System.Drawing.Size(126, 38)
        Me.TextBox_MLTCON4_RUN.TabIndex = 10
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label_X_LP_A)
        Me.GroupBox3.Controls.Add(Me.Label_X_CV_A)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.Label_Y_LP_A)
        Me.GroupBox3.Controls.Add(Me.Label_Y_CV_A)
        Me.GroupBox3.Controls.Add(Me.Label_Z_LP_A)
        Me.GroupBox3.Controls.Add(Me.Label_Z_CV_A)
        Me.GroupBox3.Controls.Add(Me.Label_U_CV_A)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.Label_U_LP_A)
        Me.GroupBox3.Controls.Add(Me.Label_X_RR2_A)
        Me.GroupBox3.Controls.Add(Me.Label_X_RR3_A)
        Me.GroupBox3.Controls.Add(Me.Label_RR0_A)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Label_Y_RR2_A)
        Me.GroupBox3.Controls.Add(Me.Label_Y_RR3_A)
        Me.GroupBox3.Controls.Add(Me.Label_Z_RR2_A)
        Me.GroupBox3.Controls.Add(Me.Label_Z_RR3_A)
        Me.GroupBox3.Controls.Add(Me.Label_U_RR2_A)
        Me.GroupBox3.Controls.Add(Me.Label_U_RR3_A)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Location = New System.Drawing.Point(31, 125)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(563, 238)
        Me.GroupBox3.TabIndex = 72
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "IC_A"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.Label_RR0_B)
        Me.GroupBox4.Controls.Add(Me.Label_U_CV_B)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label_Z_CV_B)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.Label_Y_CV_B)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.Label_X_CV_B)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.Label_U_LP_B)
        Me.GroupBox4.Controls.Add(Me.Label_U_RR3_B)
        Me.GroupBox4.Controls.Add(Me.Label_Z_LP_B)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.Label_Y_LP_B)
        Me.GroupBox4.Controls.Add(Me.Label_U_RR2_B)
        Me.GroupBox4.Controls.Add(Me.Label_X_LP_B)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.Label_Z_RR3_B)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.Label_Z_RR2_B)
        Me.GroupBox4.Controls.Add(Me.Label_X_RR2_B)
        Me.GroupBox4.Controls.Add(Me.Label_Y_RR3_B)
        Me.GroupBox4.Controls.Add(Me.Label_X_RR3_B)
        Me.GroupBox4.Controls.Add(Me.Label_Y_RR2_B)
        Me.GroupBox4.Location = New System.Drawing.Point(31, 369)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(563, 238)
        Me.GroupBox4.TabIndex = 73
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "IC_B"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(83, 619)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(173, 12)
        Me.Label33.TabIndex = 74
        Me.Label33.Text = "RR3はページ1を表示しています"
        '
        'FormI
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(634, 662)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.CmdStop)
        Me.Controls.Add(Me.Cmd_LpClr)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "FormI"
        Me.Text = "MCボード　サンプルＩ マルチチップ補間"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Cmd_BUTTON_MLT_RUN As System.Windows.Forms.Button
    Public WithEvents Label_X_LP_A As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label_X_LP_B As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label_Y_LP_A As System.Windows.Forms.Label
    Public WithEvents Label_Y_LP_B As System.Windows.Forms.Label
    Public WithEvents Cmd_BUTTON_MLTCON4_RUN As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label_Z_LP_A As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label_U_LP_A As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label_Z_LP_B As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label_X_RR2_A As System.Windows.Forms.Label
    Public WithEvents Label_X_RR3_A As System.Windows.Forms.Label
    Public WithEvents Label_Y_RR2_A As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label_Y_RR3_A As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label_Z_RR2_A As System.Windows.Forms.Label
    Public WithEvents Label_Z_RR3_A As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label_U_RR2_A As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label_U_RR3_A As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label_X_RR2_B As System.Windows.Forms.Label
    Public WithEvents Label_X_RR3_B As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label_Y_RR2_B As System.Windows.Forms.Label
    Public WithEvents Label_Y_RR3_B As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label_Z_RR2_B As System.Windows.Forms.Label
    Public WithEvents Label_Z_RR3_B As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label_U_RR2_B As System.Windows.Forms.Label
    Friend WithEvents Label_U_RR3_B As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Label_RR0_A As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents Label_RR0_B As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label_X_CV_A As System.Windows.Forms.Label
    Public WithEvents Label_Y_CV_A As System.Windows.Forms.Label
    Public WithEvents Label_Z_CV_A As System.Windows.Forms.Label
    Public WithEvents Label_U_CV_A As System.Windows.Forms.Label
    Public WithEvents Label_X_CV_B As System.Windows.Forms.Label
    Public WithEvents Label_Y_CV_B As System.Windows.Forms.Label
    Public WithEvents Label_Z_CV_B As System.Windows.Forms.Label
    Public WithEvents Label_U_CV_B As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents Cmd_LpClr As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents CmdStop As System.Windows.Forms.Button
    Public WithEvents Label_U_LP_B As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_MLTCON4_RUN As System.Windows.Forms.TextBox
    Public WithEvents TextBox_MLT_RUN As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label

End Class
End Namespace
