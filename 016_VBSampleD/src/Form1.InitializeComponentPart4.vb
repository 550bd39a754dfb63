Imports Microsoft.VisualBasic.Compatibility
Imports System.Threading 'ｶﾚﾝﾄｽﾚｯﾄﾞ関連

Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
#Region "フォームの設定"


    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Me._COMMAND_X_STOP_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._COMMAND_X_STOP_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._COMMAND_X_STOP_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_X_STOP.SetIndex(Me._COMMAND_X_STOP_0, CType(0, Short))
        Me._COMMAND_X_STOP_0.Location = New System.Drawing.Point(196, 33)
        Me._COMMAND_X_STOP_0.Name = "_COMMAND_X_STOP_0"
        Me._COMMAND_X_STOP_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._COMMAND_X_STOP_0.Size = New System.Drawing.Size(28, 35)
        Me._COMMAND_X_STOP_0.TabIndex = 4
        Me._COMMAND_X_STOP_0.Text = "■"

        Me._COMMAND_BUTTON_X_RUN_P_0.BackColor = System.Drawing.SystemColors.Control
        Me._COMMAND_BUTTON_X_RUN_P_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._COMMAND_BUTTON_X_RUN_P_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._COMMAND_BUTTON_X_RUN_P_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_BUTTON_X_RUN_P.SetIndex(Me._COMMAND_BUTTON_X_RUN_P_0, CType(0, Short))
        Me._COMMAND_BUTTON_X_RUN_P_0.Location = New System.Drawing.Point(161, 33)
        Me._COMMAND_BUTTON_X_RUN_P_0.Name = "_COMMAND_BUTTON_X_RUN_P_0"
        Me._COMMAND_BUTTON_X_RUN_P_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._COMMAND_BUTTON_X_RUN_P_0.Size = New System.Drawing.Size(28, 35)
        Me._COMMAND_BUTTON_X_RUN_P_0.TabIndex = 3
        Me._COMMAND_BUTTON_X_RUN_P_0.Text = "+"

        Me._TEXT_X_PLS_0.AcceptsReturn = True
        Me._TEXT_X_PLS_0.AutoSize = False
        Me._TEXT_X_PLS_0.BackColor = System.Drawing.SystemColors.Window
        Me._TEXT_X_PLS_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TEXT_X_PLS_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TEXT_X_PLS_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TEXT_X_PLS.SetIndex(Me._TEXT_X_PLS_0, CType(0, Short))
        Me._TEXT_X_PLS_0.Location = New System.Drawing.Point(70, 51)
        Me._TEXT_X_PLS_0.MaxLength = 0
        Me._TEXT_X_PLS_0.Name = "_TEXT_X_PLS_0"
        Me._TEXT_X_PLS_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TEXT_X_PLS_0.Size = New System.Drawing.Size(81, 18)
        Me._TEXT_X_PLS_0.TabIndex = 2
        Me._TEXT_X_PLS_0.Text = "10000"
        Me._TEXT_X_PLS_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        Me._TEXT_X_SPD_0.AcceptsReturn = True
        Me._TEXT_X_SPD_0.AutoSize = False
        Me._TEXT_X_SPD_0.BackColor = System.Drawing.SystemColors.Window
        Me._TEXT_X_SPD_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TEXT_X_SPD_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TEXT_X_SPD_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TEXT_X_SPD.SetIndex(Me._TEXT_X_SPD_0, CType(0, Short))
        Me._TEXT_X_SPD_0.Location = New System.Drawing.Point(70, 33)
        Me._TEXT_X_SPD_0.MaxLength = 0
        Me._TEXT_X_SPD_0.Name = "_TEXT_X_SPD_0"
        Me._TEXT_X_SPD_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TEXT_X_SPD_0.Size = New System.Drawing.Size(81, 18)
        Me._TEXT_X_SPD_0.TabIndex = 1
        Me._TEXT_X_SPD_0.Text = "1000"
        Me._TEXT_X_SPD_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        Me._Label3_19.AutoSize = True
        Me._Label3_19.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_19, CType(19, Short))
        Me._Label3_19.Location = New System.Drawing.Point(282, 219)
        Me._Label3_19.Name = "_Label3_19"
        Me._Label3_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_19.Size = New System.Drawing.Size(23, 15)
        Me._Label3_19.TabIndex = 59
        Me._Label3_19.Text = "RR5"

        Me._LABEL_RR5_0.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_RR5_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_RR5_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_RR5_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_RR5.SetIndex(Me._LABEL_RR5_0, CType(0, Short))
        Me._LABEL_RR5_0.Location = New System.Drawing.Point(307, 215)
        Me._LABEL_RR5_0.Name = "_LABEL_RR5_0"
        Me._LABEL_RR5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_RR5_0.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_RR5_0.TabIndex = 58
        Me._LABEL_RR5_0.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_RR5_0.TextAlign = System.Drawing.ContentAlignment.TopCenter

        Me._Label3_18.AutoSize = True
        Me._Label3_18.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_18, CType(18, Short))
        Me._Label3_18.Location = New System.Drawing.Point(282, 199)
        Me._Label3_18.Name = "_Label3_18"
        Me._Label3_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_18.Size = New System.Drawing.Size(23, 15)
        Me._Label3_18.TabIndex = 57
        Me._Label3_18.Text = "RR4"

        Me._LABEL_RR4_0.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_RR4_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_RR4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_RR4_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_RR4.SetIndex(Me._LABEL_RR4_0, CType(0, Short))
        Me._LABEL_RR4_0.Location = New System.Drawing.Point(307, 195)
        Me._LABEL_RR4_0.Name = "_LABEL_RR4_0"
        Me._LABEL_RR4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_RR4_0.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_RR4_0.TabIndex = 56
        Me._LABEL_RR4_0.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_RR4_0.TextAlign = System.Drawing.ContentAlignment.TopCenter

        Me._LABEL_U_LP_0.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_U_LP_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_U_LP_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_U_LP_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_U_LP.SetIndex(Me._LABEL_U_LP_0, CType(0, Short))
        Me._LABEL_U_LP_0.Location = New System.Drawing.Point(525, 150)
        Me._LABEL_U_LP_0.Name = "_LABEL_U_LP_0"
        Me._LABEL_U_LP_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_U_LP_0.Size = New System.Drawing.Size(75, 16)
        Me._LABEL_U_LP_0.TabIndex = 55
        Me._LABEL_U_LP_0.Text = "0"
        Me._LABEL_U_LP_0.TextAlign = System.Drawing.ContentAlignment.TopRight

        Me._LABEL_U_RR2_0.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_U_RR2_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_U_RR2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_U_RR2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_U_RR2.SetIndex(Me._LABEL_U_RR2_0, CType(0, Short))
        Me._LABEL_U_RR2_0.Location = New System.Drawing.Point(307, 168)
        Me._LABEL_U_RR2_0.Name = "_LABEL_U_RR2_0"
        Me._LABEL_U_RR2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_U_RR2_0.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_U_RR2_0.TabIndex = 54
        Me._LABEL_U_RR2_0.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_U_RR2_0.TextAlign = System.Drawing.ContentAlignment.TopCenter

        Me._LABEL_U_RR1_0.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_U_RR1_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_U_RR1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_U_RR1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_U_RR1.SetIndex(Me._LABEL_U_RR1_0, CType(0, Short))
        Me._LABEL_U_RR1_0.Location = New System.Drawing.Point(307, 149)
        Me._LABEL_U_RR1_0.Name = "_LABEL_U_RR1_0"
        Me._LABEL_U_RR1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_U_RR1_0.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_U_RR1_0.TabIndex = 53
        Me._LABEL_U_RR1_0.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_U_RR1_0.TextAlign = System.Drawing.ContentAlignment.TopCenter

        Me._LABEL_Z_LP_0.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_Z_LP_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_Z_LP_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_Z_LP_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Z_LP.SetIndex(Me._LABEL_Z_LP_0, CType(0, Short))
        Me._LABEL_Z_LP_0.Location = New System.Drawing.Point(525, 111)
        Me._LABEL_Z_LP_0.Name = "_LABEL_Z_LP_0"
        Me._LABEL_Z_LP_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_Z_LP_0.Size = New System.Drawing.Size(75, 16)
        Me._LABEL_Z_LP_0.TabIndex = 52
        Me._LABEL_Z_LP_0.Text = "0"
        Me._LABEL_Z_LP_0.TextAlign = System.Drawing.ContentAlignment.TopRight

        Me._LABEL_Z_RR2_0.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_Z_RR2_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_Z_RR2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_Z_RR2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Z_RR2.SetIndex(Me._LABEL_Z_RR2_0, CType(0, Short))
        Me._LABEL_Z_RR2_0.Location = New System.Drawing.Point(307, 126)
        Me._LABEL_Z_RR2_0.Name = "_LABEL_Z_RR2_0"
        Me._LABEL_Z_RR2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_Z_RR2_0.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_Z_RR2_0.TabIndex = 51
        Me._LABEL_Z_RR2_0.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_Z_RR2_0.TextAlign = System.Drawing.ContentAlignment.TopCenter

        Me._LABEL_Z_RR1_0.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_Z_RR1_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_Z_RR1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_Z_RR1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Z_RR1.SetIndex(Me._LABEL_Z_RR1_0, CType(0, Short))
        Me._LABEL_Z_RR1_0.Location = New System.Drawing.Point(307, 109)
        Me._LABEL_Z_RR1_0.Name = "_LABEL_Z_RR1_0"
        Me._LABEL_Z_RR1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_Z_RR1_0.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_Z_RR1_0.TabIndex = 50
        Me._LABEL_Z_RR1_0.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_Z_RR1_0.TextAlign = System.Drawing.ContentAlignment.TopCenter

        Me._LABEL_Y_LP_0.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_Y_LP_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_Y_LP_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_Y_LP_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Y_LP.SetIndex(Me._LABEL_Y_LP_0, CType(0, Short))
        Me._LABEL_Y_LP_0.Location = New System.Drawing.Point(525, 72)
        Me._LABEL_Y_LP_0.Name = "_LABEL_Y_LP_0"
        Me._LABEL_Y_LP_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_Y_LP_0.Size = New System.Drawing.Size(75, 16)
        Me._LABEL_Y_LP_0.TabIndex = 49
        Me._LABEL_Y_LP_0.Text = "0"
        Me._LABEL_Y_LP_0.TextAlign = System.Drawing.ContentAlignment.TopRight

        Me._LABEL_Y_RR2_0.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_Y_RR2_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_Y_RR2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_Y_RR2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Y_RR2.SetIndex(Me._LABEL_Y_RR2_0, CType(0, Short))
        Me._LABEL_Y_RR2_0.Location = New System.Drawing.Point(307, 87)
        Me._LABEL_Y_RR2_0.Name = "_LABEL_Y_RR2_0"
        Me._LABEL_Y_RR2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_Y_RR2_0.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_Y_RR2_0.TabIndex = 48
        Me._LABEL_Y_RR2_0.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_Y_RR2_0.TextAlign = System.Drawing.ContentAlignment.TopCenter

        Me._LABEL_Y_RR1_0.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_Y_RR1_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_Y_RR1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_Y_RR1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Y_RR1.SetIndex(Me._LABEL_Y_RR1_0, CType(0, Short))
        Me._LABEL_Y_RR1_0.Location = New System.Drawing.Point(307, 70)
        Me._LABEL_Y_RR1_0.Name = "_LABEL_Y_RR1_0"
        Me._LABEL_Y_RR1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_Y_RR1_0.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_Y_RR1_0.TabIndex = 47
        Me._LABEL_Y_RR1_0.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_Y_RR1_0.TextAlign = System.Drawing.ContentAlignment.TopCenter

        Me._LABEL_X_LP_0.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_X_LP_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_X_LP_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_X_LP_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_X_LP.SetIndex(Me._LABEL_X_LP_0, CType(0, Short))
        Me._LABEL_X_LP_0.Location = New System.Drawing.Point(525, 30)
        Me._LABEL_X_LP_0.Name = "_LABEL_X_LP_0"
        Me._LABEL_X_LP_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_X_LP_0.Size = New System.Drawing.Size(75, 16)
        Me._LABEL_X_LP_0.TabIndex = 46
        Me._LABEL_X_LP_0.Text = "0"
        Me._LABEL_X_LP_0.TextAlign = System.Drawing.ContentAlignment.TopRight

        Me._Label1_8.AutoSize = True
        Me._Label1_8.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_8, CType(8, Short))
        Me._Label1_8.Location = New System.Drawing.Point(525, 12)
        Me._Label1_8.Name = "_Label1_8"
        Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_8.Size = New System.Drawing.Size(79, 15)
        Me._Label1_8.TabIndex = 45
        Me._Label1_8.Text = "論理位置ｶｳﾝﾀ"
        Me._Label1_8.TextAlign = System.Drawing.ContentAlignment.TopCenter

        Me._Label3_11.AutoSize = True
        Me._Label3_11.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_11, CType(11, Short))
        Me._Label3_11.Location = New System.Drawing.Point(282, 51)
        Me._Label3_11.Name = "_Label3_11"
        Me._Label3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_11.Size = New System.Drawing.Size(23, 15)
        Me._Label3_11.TabIndex = 44
        Me._Label3_11.Text = "RR2"

        Me._LABEL_X_RR2_0.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_X_RR2_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_X_RR2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_X_RR2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_X_RR2.SetIndex(Me._LABEL_X_RR2_0, CType(0, Short))
        Me._LABEL_X_RR2_0.Location = New System.Drawing.Point(308, 48)
        Me._LABEL_X_RR2_0.Name = "_LABEL_X_RR2_0"
        Me._LABEL_X_RR2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_X_RR2_0.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_X_RR2_0.TabIndex = 43
        Me._LABEL_X_RR2_0.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_X_RR2_0.TextAlign = System.Drawing.ContentAlignment.TopCenter

        Me._Label3_10.AutoSize = True
        Me._Label3_10.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_10, CType(10, Short))
        Me._Label3_10.Location = New System.Drawing.Point(282, 33)
        Me._Label3_10.Name = "_Label3_10"
        Me._Label3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_10.Size = New System.Drawing.Size(23, 15)
        Me._Label3_10.TabIndex = 42
        Me._Label3_10.Text = "RR1"

        Me._LABEL_X_RR1_0.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_X_RR1_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_X_RR1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_X_RR1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_X_RR1.SetIndex(Me._LABEL_X_RR1_0, CType(0, Short))
        Me._LABEL_X_RR1_0.Location = New System.Drawing.Point(308, 30)
        Me._LABEL_X_RR1_0.Name = "_LABEL_X_RR1_0"
        Me._LABEL_X_RR1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_X_RR1_0.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_X_RR1_0.TabIndex = 41
        Me._LABEL_X_RR1_0.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_X_RR1_0.TextAlign = System.Drawing.ContentAlignment.TopCenter

        Me._Label3_4.AutoSize = True
        Me._Label3_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_4, CType(4, Short))
        Me._Label3_4.Location = New System.Drawing.Point(23, 212)
        Me._Label3_4.Name = "_Label3_4"
        Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_4.Size = New System.Drawing.Size(23, 15)
        Me._Label3_4.TabIndex = 40
        Me._Label3_4.Text = "RR0"

        Me._LABEL_RR0_0.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_RR0_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_RR0_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_RR0_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_RR0.SetIndex(Me._LABEL_RR0_0, CType(0, Short))
        Me._LABEL_RR0_0.Location = New System.Drawing.Point(48, 209)
        Me._LABEL_RR0_0.Name = "_LABEL_RR0_0"
        Me._LABEL_RR0_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_RR0_0.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_RR0_0.TabIndex = 39
        Me._LABEL_RR0_0.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_RR0_0.TextAlign = System.Drawing.ContentAlignment.TopCenter

        Me._Label3_3.AutoSize = True
        Me._Label3_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_3, CType(3, Short))
        Me._Label3_3.Location = New System.Drawing.Point(14, 162)
        Me._Label3_3.Name = "_Label3_3"
        Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_3.Size = New System.Drawing.Size(11, 15)
        Me._Label3_3.TabIndex = 38
        Me._Label3_3.Text = "U"

        Me._Label2_3.AutoSize = True
        Me._Label2_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_3, CType(3, Short))
        Me._Label2_3.Location = New System.Drawing.Point(42, 171)
        Me._Label2_3.Name = "_Label2_3"
        Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_3.Size = New System.Drawing.Size(29, 15)
        Me._Label2_3.TabIndex = 37
        Me._Label2_3.Text = "距離"

        Me._Label1_3.AutoSize = True
        Me._Label1_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
        Me._Label1_3.Location = New System.Drawing.Point(41, 153)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(29, 15)
        Me._Label1_3.TabIndex = 36
        Me._Label1_3.Text = "速度"

        Me._Label3_2.AutoSize = True
        Me._Label3_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_2, CType(2, Short))
        Me._Label3_2.Location = New System.Drawing.Point(15, 123)
        Me._Label3_2.Name = "_Label3_2"
        Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_2.Size = New System.Drawing.Size(11, 15)
        Me._Label3_2.TabIndex = 35
        Me._Label3_2.Text = "Z"

        Me._Label2_2.AutoSize = True
        Me._Label2_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_2, CType(2, Short))
        Me._Label2_2.Location = New System.Drawing.Point(42, 132)
        Me._Label2_2.Name = "_Label2_2"
        Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_2.Size = New System.Drawing.Size(29, 15)
        Me._Label2_2.TabIndex = 34
        Me._Label2_2.Text = "距離"

        Me._Label1_2.AutoSize = True
        Me._Label1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(42, 114)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(29, 15)
        Me._Label1_2.TabIndex = 33
        Me._Label1_2.Text = "速度"

        Me._Label3_1.AutoSize = True
        Me._Label3_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_1, CType(1, Short))
        Me._Label3_1.Location = New System.Drawing.Point(15, 84)
        Me._Label3_1.Name = "_Label3_1"
        Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_1.Size = New System.Drawing.Size(11, 15)
        Me._Label3_1.TabIndex = 32
        Me._Label3_1.Text = "Y"

        Me._Label2_1.AutoSize = True
        Me._Label2_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_1, CType(1, Short))
        Me._Label2_1.Location = New System.Drawing.Point(42, 93)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(29, 15)
        Me._Label2_1.TabIndex = 31
        Me._Label2_1.Text = "距離"

        Me._Label1_1.AutoSize = True
        Me._Label1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(42, 75)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(29, 15)
        Me._Label1_1.TabIndex = 30
        Me._Label1_1.Text = "速度"

        Me._Label3_0.AutoSize = True
        Me._Label3_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
        Me._Label3_0.Location = New System.Drawing.Point(15, 45)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_0.Size = New System.Drawing.Size(11, 15)
        Me._Label3_0.TabIndex = 29
        Me._Label3_0.Text = "X"

        Me._Label2_0.AutoSize = True
        Me._Label2_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))

    End Sub
#End Region

End Class
