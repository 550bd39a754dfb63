Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me._CHECK_PortA_0 = New System.Windows.Forms.CheckBox
        Me._CHECK_PortA_1 = New System.Windows.Forms.CheckBox
        Me._CHECK_PortA_2 = New System.Windows.Forms.CheckBox
        Me._CHECK_PortA_3 = New System.Windows.Forms.CheckBox
        Me._CHECK_PortA_4 = New System.Windows.Forms.CheckBox
        Me._CHECK_PortA_5 = New System.Windows.Forms.CheckBox
        Me._CHECK_PortA_6 = New System.Windows.Forms.CheckBox
        Me._CHECK_PortA_7 = New System.Windows.Forms.CheckBox
        Me._CHECK_PortB_0 = New System.Windows.Forms.CheckBox
        Me._CHECK_PortB_1 = New System.Windows.Forms.CheckBox
        Me._CHECK_PortB_2 = New System.Windows.Forms.CheckBox
        Me._CHECK_PortB_3 = New System.Windows.Forms.CheckBox
        Me._CHECK_PortB_4 = New System.Windows.Forms.CheckBox
        Me._CHECK_PortB_5 = New System.Windows.Forms.CheckBox
        Me._CHECK_PortB_6 = New System.Windows.Forms.CheckBox
        Me._CHECK_PortB_7 = New System.Windows.Forms.CheckBox
        Me._CHECK_PortC_0 = New System.Windows.Forms.CheckBox
        Me._CHECK_PortC_1 = New System.Windows.Forms.CheckBox
        Me._CHECK_PortC_2 = New System.Windows.Forms.CheckBox
        Me._CHECK_PortC_3 = New System.Windows.Forms.CheckBox
        Me._CHECK_PortC_4 = New System.Windows.Forms.CheckBox
        Me._CHECK_PortC_5 = New System.Windows.Forms.CheckBox
        Me._CHECK_PortC_6 = New System.Windows.Forms.CheckBox
        Me._CHECK_PortC_7 = New System.Windows.Forms.CheckBox
        Me._Label1_16 = New System.Windows.Forms.Label
        Me._Label1_17 = New System.Windows.Forms.Label
        Me._Label1_18 = New System.Windows.Forms.Label
        Me._FrameIc_1 = New System.Windows.Forms.GroupBox
        Me._TEXT_X_SPD_1 = New System.Windows.Forms.TextBox
        Me._TEXT_X_PLS_1 = New System.Windows.Forms.TextBox
        Me._COMMAND_BUTTON_X_RUN_P_1 = New System.Windows.Forms.Button
        Me._COMMAND_X_STOP_1 = New System.Windows.Forms.Button
        Me._COMMAND_BUTTON_X_RUN_M_1 = New System.Windows.Forms.Button
        Me._TEXT_Y_SPD_1 = New System.Windows.Forms.TextBox
        Me._TEXT_Y_PLS_1 = New System.Windows.Forms.TextBox
        Me._COMMAND_BUTTON_Y_RUN_P_1 = New System.Windows.Forms.Button
        Me._COMMAND_Y_STOP_1 = New System.Windows.Forms.Button
        Me._COMMAND_BUTTON_Y_RUN_M_1 = New System.Windows.Forms.Button
        Me._TEXT_Z_SPD_1 = New System.Windows.Forms.TextBox
        Me._TEXT_Z_PLS_1 = New System.Windows.Forms.TextBox
        Me._COMMAND_BUTTON_Z_RUN_P_1 = New System.Windows.Forms.Button
        Me._COMMAND_Z_STOP_1 = New System.Windows.Forms.Button
        Me._COMMAND_BUTTON_Z_RUN_M_1 = New System.Windows.Forms.Button
        Me._TEXT_U_SPD_1 = New System.Windows.Forms.TextBox
        Me._TEXT_U_PLS_1 = New System.Windows.Forms.TextBox
        Me._COMMAND_BUTTON_U_RUN_P_1 = New System.Windows.Forms.Button
        Me._COMMAND_U_STOP_1 = New System.Windows.Forms.Button
        Me._COMMAND_BUTTON_U_RUN_M_1 = New System.Windows.Forms.Button
        Me._Label3_29 = New System.Windows.Forms.Label
        Me._Label3_28 = New System.Windows.Forms.Label
        Me._Label3_27 = New System.Windows.Forms.Label
        Me._Label3_26 = New System.Windows.Forms.Label
        Me._Label3_25 = New System.Windows.Forms.Label
        Me._Label3_24 = New System.Windows.Forms.Label
        Me._Label1_9 = New System.Windows.Forms.Label
        Me._Label2_7 = New System.Windows.Forms.Label
        Me._Label3_23 = New System.Windows.Forms.Label
        Me._Label1_7 = New System.Windows.Forms.Label
        Me._Label2_6 = New System.Windows.Forms.Label
        Me._Label3_22 = New System.Windows.Forms.Label
        Me._Label1_6 = New System.Windows.Forms.Label
        Me._Label2_5 = New System.Windows.Forms.Label
        Me._Label3_21 = New System.Windows.Forms.Label
        Me._Label1_5 = New System.Windows.Forms.Label
        Me._Label2_4 = New System.Windows.Forms.Label
        Me._Label3_20 = New System.Windows.Forms.Label
        Me._LABEL_RR0_1 = New System.Windows.Forms.Label
        Me._Label3_17 = New System.Windows.Forms.Label
        Me._LABEL_X_RR1_1 = New System.Windows.Forms.Label
        Me._Label3_16 = New System.Windows.Forms.Label
        Me._LABEL_X_RR2_1 = New System.Windows.Forms.Label
        Me._Label3_15 = New System.Windows.Forms.Label
        Me._Label1_4 = New System.Windows.Forms.Label
        Me._LABEL_X_LP_1 = New System.Windows.Forms.Label
        Me._LABEL_Y_RR1_1 = New System.Windows.Forms.Label
        Me._LABEL_Y_RR2_1 = New System.Windows.Forms.Label
        Me._LABEL_Y_LP_1 = New System.Windows.Forms.Label
        Me._LABEL_Z_RR1_1 = New System.Windows.Forms.Label
        Me._LABEL_Z_RR2_1 = New System.Windows.Forms.Label
        Me._LABEL_Z_LP_1 = New System.Windows.Forms.Label
        Me._LABEL_U_RR1_1 = New System.Windows.Forms.Label
        Me._LABEL_U_RR2_1 = New System.Windows.Forms.Label
        Me._LABEL_U_LP_1 = New System.Windows.Forms.Label
        Me._LABEL_RR4_1 = New System.Windows.Forms.Label
        Me._Label3_14 = New System.Windows.Forms.Label
        Me._LABEL_RR5_1 = New System.Windows.Forms.Label
        Me._Label3_13 = New System.Windows.Forms.Label
        Me._FrameIc_0 = New System.Windows.Forms.GroupBox
        Me._COMMAND_BUTTON_U_RUN_M_0 = New System.Windows.Forms.Button
        Me._COMMAND_U_STOP_0 = New System.Windows.Forms.Button
        Me._COMMAND_BUTTON_U_RUN_P_0 = New System.Windows.Forms.Button
        Me._TEXT_U_PLS_0 = New System.Windows.Forms.TextBox
        Me._TEXT_U_SPD_0 = New System.Windows.Forms.TextBox
        Me._COMMAND_BUTTON_Z_RUN_M_0 = New System.Windows.Forms.Button
        Me._COMMAND_Z_STOP_0 = New System.Windows.Forms.Button
        Me._COMMAND_BUTTON_Z_RUN_P_0 = New System.Windows.Forms.Button
        Me._TEXT_Z_PLS_0 = New System.Windows.Forms.TextBox
        Me._TEXT_Z_SPD_0 = New System.Windows.Forms.TextBox
        Me._COMMAND_BUTTON_Y_RUN_M_0 = New System.Windows.Forms.Button
        Me._COMMAND_Y_STOP_0 = New System.Windows.Forms.Button
        Me._COMMAND_BUTTON_Y_RUN_P_0 = New System.Windows.Forms.Button
        Me._TEXT_Y_PLS_0 = New System.Windows.Forms.TextBox
        Me._TEXT_Y_SPD_0 = New System.Windows.Forms.TextBox
        Me._COMMAND_BUTTON_X_RUN_M_0 = New System.Windows.Forms.Button
        Me._COMMAND_X_STOP_0 = New System.Windows.Forms.Button
        Me._COMMAND_BUTTON_X_RUN_P_0 = New System.Windows.Forms.Button
        Me._TEXT_X_PLS_0 = New System.Windows.Forms.TextBox
        Me._TEXT_X_SPD_0 = New System.Windows.Forms.TextBox
        Me._Label3_19 = New System.Windows.Forms.Label
        Me._LABEL_RR5_0 = New System.Windows.Forms.Label
        Me._Label3_18 = New System.Windows.Forms.Label
        Me._LABEL_RR4_0 = New System.Windows.Forms.Label
        Me._LABEL_U_LP_0 = New System.Windows.Forms.Label
        Me._LABEL_U_RR2_0 = New System.Windows.Forms.Label
        Me._LABEL_U_RR1_0 = New System.Windows.Forms.Label
        Me._LABEL_Z_LP_0 = New System.Windows.Forms.Label
        Me._LABEL_Z_RR2_0 = New System.Windows.Forms.Label
        Me._LABEL_Z_RR1_0 = New System.Windows.Forms.Label
        Me._LABEL_Y_LP_0 = New System.Windows.Forms.Label
        Me._LABEL_Y_RR2_0 = New System.Windows.Forms.Label
        Me._LABEL_Y_RR1_0 = New System.Windows.Forms.Label
        Me._LABEL_X_LP_0 = New System.Windows.Forms.Label
        Me._Label1_8 = New System.Windows.Forms.Label
        Me._Label3_11 = New System.Windows.Forms.Label
        Me._LABEL_X_RR2_0 = New System.Windows.Forms.Label
        Me._Label3_10 = New System.Windows.Forms.Label
        Me._LABEL_X_RR1_0 = New System.Windows.Forms.Label
        Me._Label3_4 = New System.Windows.Forms.Label
        Me._LABEL_RR0_0 = New System.Windows.Forms.Label
        Me._Label3_3 = New System.Windows.Forms.Label
        Me._Label2_3 = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me._Label3_2 = New System.Windows.Forms.Label
        Me._Label2_2 = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me._Label3_1 = New System.Windows.Forms.Label
        Me._Label2_1 = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me._Label3_0 = New System.Windows.Forms.Label
        Me._Label2_0 = New System.Windows.Forms.Label
        Me._Label1_0 = New System.Windows.Forms.Label
        Me._Label3_5 = New System.Windows.Forms.Label
        Me._Label3_6 = New System.Windows.Forms.Label
        Me._Label3_7 = New System.Windows.Forms.Label
        Me._Label3_8 = New System.Windows.Forms.Label
        Me._Label3_9 = New System.Windows.Forms.Label
        Me._Label3_12 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CHECK_PortA = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.CHECK_PortB = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.CHECK_PortC = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.COMMAND_BUTTON_U_RUN_M = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.COMMAND_BUTTON_U_RUN_P = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.COMMAND_BUTTON_X_RUN_M = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.COMMAND_BUTTON_X_RUN_P = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.COMMAND_BUTTON_Y_RUN_M = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.COMMAND_BUTTON_Y_RUN_P = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.COMMAND_BUTTON_Z_RUN_M = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.COMMAND_BUTTON_Z_RUN_P = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.COMMAND_U_STOP = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.COMMAND_X_STOP = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.COMMAND_Y_STOP = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.COMMAND_Z_STOP = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.FrameIc = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.LABEL_RR0 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.LABEL_RR4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.LABEL_RR5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.LABEL_U_LP = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.LABEL_U_RR1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.LABEL_U_RR2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.LABEL_X_LP = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.LABEL_X_RR1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.LABEL_X_RR2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.LABEL_Y_LP = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.LABEL_Y_RR1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.LABEL_Y_RR2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.LABEL_Z_LP = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.LABEL_Z_RR1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.LABEL_Z_RR2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.TEXT_U_PLS = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.TEXT_U_SPD = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.TEXT_X_PLS = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.TEXT_X_SPD = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.TEXT_Y_PLS = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.TEXT_Y_SPD = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.TEXT_Z_PLS = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.TEXT_Z_SPD = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Frame1.SuspendLayout()
        Me._FrameIc_1.SuspendLayout()
        Me._FrameIc_0.SuspendLayout()
        CType(Me.CHECK_PortA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CHECK_PortB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CHECK_PortC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.COMMAND_BUTTON_U_RUN_M, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.COMMAND_BUTTON_U_RUN_P, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.COMMAND_BUTTON_X_RUN_M, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.COMMAND_BUTTON_X_RUN_P, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.COMMAND_BUTTON_Y_RUN_M, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.COMMAND_BUTTON_Y_RUN_P, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.COMMAND_BUTTON_Z_RUN_M, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.COMMAND_BUTTON_Z_RUN_P, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.COMMAND_U_STOP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.COMMAND_X_STOP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.COMMAND_Y_STOP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.COMMAND_Z_STOP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrameIc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LABEL_RR0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LABEL_RR4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LABEL_RR5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LABEL_U_LP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LABEL_U_RR1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LABEL_U_RR2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LABEL_X_LP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LABEL_X_RR1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LABEL_X_RR2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LABEL_Y_LP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LABEL_Y_RR1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LABEL_Y_RR2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LABEL_Z_LP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LABEL_Z_RR1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LABEL_Z_RR2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEXT_U_PLS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEXT_U_SPD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEXT_X_PLS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEXT_X_SPD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEXT_Y_PLS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEXT_Y_SPD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEXT_Z_PLS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEXT_Z_SPD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me._CHECK_PortA_0)
        Me.Frame1.Controls.Add(Me._CHECK_PortA_1)
        Me.Frame1.Controls.Add(Me._CHECK_PortA_2)
        Me.Frame1.Controls.Add(Me._CHECK_PortA_3)
        Me.Frame1.Controls.Add(Me._CHECK_PortA_4)
        Me.Frame1.Controls.Add(Me._CHECK_PortA_5)
        Me.Frame1.Controls.Add(Me._CHECK_PortA_6)
        Me.Frame1.Controls.Add(Me._CHECK_PortA_7)
        Me.Frame1.Controls.Add(Me._CHECK_PortB_0)
        Me.Frame1.Controls.Add(Me._CHECK_PortB_1)
        Me.Frame1.Controls.Add(Me._CHECK_PortB_2)
        Me.Frame1.Controls.Add(Me._CHECK_PortB_3)
        Me.Frame1.Controls.Add(Me._CHECK_PortB_4)
        Me.Frame1.Controls.Add(Me._CHECK_PortB_5)
        Me.Frame1.Controls.Add(Me._CHECK_PortB_6)
        Me.Frame1.Controls.Add(Me._CHECK_PortB_7)
        Me.Frame1.Controls.Add(Me._CHECK_PortC_0)
        Me.Frame1.Controls.Add(Me._CHECK_PortC_1)
        Me.Frame1.Controls.Add(Me._CHECK_PortC_2)
        Me.Frame1.Controls.Add(Me._CHECK_PortC_3)
        Me.Frame1.Controls.Add(Me._CHECK_PortC_4)
        Me.Frame1.Controls.Add(Me._CHECK_PortC_5)
        Me.Frame1.Controls.Add(Me._CHECK_PortC_6)
        Me.Frame1.Controls.Add(Me._CHECK_PortC_7)
        Me.Frame1.Controls.Add(Me._Label1_16)
        Me.Frame1.Controls.Add(Me._Label1_17)
        Me.Frame1.Controls.Add(Me._Label1_18)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(22, 536)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(258, 104)
        Me.Frame1.TabIndex = 124
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "nOut1, 2, 3 出力 ( MC8080P, MC8082P専用 )"
        '
        '_CHECK_PortA_0
        '
        Me._CHECK_PortA_0.Appearance = System.Windows.Forms.Appearance.Button
        Me._CHECK_PortA_0.BackColor = System.Drawing.SystemColors.Control
        Me._CHECK_PortA_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._CHECK_PortA_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHECK_PortA.SetIndex(Me._CHECK_PortA_0, CType(0, Short))
        Me._CHECK_PortA_0.Location = New System.Drawing.Point(88, 24)
        Me._CHECK_PortA_0.Name = "_CHECK_PortA_0"
        Me._CHECK_PortA_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CHECK_PortA_0.Size = New System.Drawing.Size(16, 19)
        Me._CHECK_PortA_0.TabIndex = 150
        Me._CHECK_PortA_0.Text = "0"
        Me._CHECK_PortA_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_CHECK_PortA_1
        '
        Me._CHECK_PortA_1.Appearance = System.Windows.Forms.Appearance.Button
        Me._CHECK_PortA_1.BackColor = System.Drawing.SystemColors.Control
        Me._CHECK_PortA_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._CHECK_PortA_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHECK_PortA.SetIndex(Me._CHECK_PortA_1, CType(1, Short))
        Me._CHECK_PortA_1.Location = New System.Drawing.Point(104, 24)
        Me._CHECK_PortA_1.Name = "_CHECK_PortA_1"
        Me._CHECK_PortA_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CHECK_PortA_1.Size = New System.Drawing.Size(16, 19)
        Me._CHECK_PortA_1.TabIndex = 149
        Me._CHECK_PortA_1.Text = "1"
        Me._CHECK_PortA_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_CHECK_PortA_2
        '
        Me._CHECK_PortA_2.Appearance = System.Windows.Forms.Appearance.Button
        Me._CHECK_PortA_2.BackColor = System.Drawing.SystemColors.Control
        Me._CHECK_PortA_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._CHECK_PortA_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHECK_PortA.SetIndex(Me._CHECK_PortA_2, CType(2, Short))
        Me._CHECK_PortA_2.Location = New System.Drawing.Point(120, 24)
        Me._CHECK_PortA_2.Name = "_CHECK_PortA_2"
        Me._CHECK_PortA_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CHECK_PortA_2.Size = New System.Drawing.Size(16, 19)
        Me._CHECK_PortA_2.TabIndex = 148
        Me._CHECK_PortA_2.Text = "2"
        Me._CHECK_PortA_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_CHECK_PortA_3
        '
        Me._CHECK_PortA_3.Appearance = System.Windows.Forms.Appearance.Button
        Me._CHECK_PortA_3.BackColor = System.Drawing.SystemColors.Control
        Me._CHECK_PortA_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._CHECK_PortA_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHECK_PortA.SetIndex(Me._CHECK_PortA_3, CType(3, Short))
        Me._CHECK_PortA_3.Location = New System.Drawing.Point(136, 24)
        Me._CHECK_PortA_3.Name = "_CHECK_PortA_3"
        Me._CHECK_PortA_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CHECK_PortA_3.Size = New System.Drawing.Size(16, 19)
        Me._CHECK_PortA_3.TabIndex = 147
        Me._CHECK_PortA_3.Text = "3"
        Me._CHECK_PortA_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_CHECK_PortA_4
        '
        Me._CHECK_PortA_4.Appearance = System.Windows.Forms.Appearance.Button
        Me._CHECK_PortA_4.BackColor = System.Drawing.SystemColors.Control
        Me._CHECK_PortA_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._CHECK_PortA_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHECK_PortA.SetIndex(Me._CHECK_PortA_4, CType(4, Short))
        Me._CHECK_PortA_4.Location = New System.Drawing.Point(152, 24)
        Me._CHECK_PortA_4.Name = "_CHECK_PortA_4"
        Me._CHECK_PortA_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CHECK_PortA_4.Size = New System.Drawing.Size(16, 19)
        Me._CHECK_PortA_4.TabIndex = 146
        Me._CHECK_PortA_4.Text = "4"
        Me._CHECK_PortA_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_CHECK_PortA_5
        '
        Me._CHECK_PortA_5.Appearance = System.Windows.Forms.Appearance.Button
        Me._CHECK_PortA_5.BackColor = System.Drawing.SystemColors.Control
        Me._CHECK_PortA_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._CHECK_PortA_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHECK_PortA.SetIndex(Me._CHECK_PortA_5, CType(5, Short))
        Me._CHECK_PortA_5.Location = New System.Drawing.Point(168, 24)
        Me._CHECK_PortA_5.Name = "_CHECK_PortA_5"
        Me._CHECK_PortA_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CHECK_PortA_5.Size = New System.Drawing.Size(16, 19)
        Me._CHECK_PortA_5.TabIndex = 145
        Me._CHECK_PortA_5.Text = "5"
        Me._CHECK_PortA_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_CHECK_PortA_6
        '
        Me._CHECK_PortA_6.Appearance = System.Windows.Forms.Appearance.Button
        Me._CHECK_PortA_6.BackColor = System.Drawing.SystemColors.Control
        Me._CHECK_PortA_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._CHECK_PortA_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHECK_PortA.SetIndex(Me._CHECK_PortA_6, CType(6, Short))
        Me._CHECK_PortA_6.Location = New System.Drawing.Point(184, 24)
        Me._CHECK_PortA_6.Name = "_CHECK_PortA_6"
        Me._CHECK_PortA_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CHECK_PortA_6.Size = New System.Drawing.Size(16, 19)
        Me._CHECK_PortA_6.TabIndex = 144
        Me._CHECK_PortA_6.Text = "6"
        Me._CHECK_PortA_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_CHECK_PortA_7
        '
        Me._CHECK_PortA_7.Appearance = System.Windows.Forms.Appearance.Button
        Me._CHECK_PortA_7.BackColor = System.Drawing.SystemColors.Control
        Me._CHECK_PortA_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._CHECK_PortA_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHECK_PortA.SetIndex(Me._CHECK_PortA_7, CType(7, Short))
        Me._CHECK_PortA_7.Location = New System.Drawing.Point(200, 24)
        Me._CHECK_PortA_7.Name = "_CHECK_PortA_7"
        Me._CHECK_PortA_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CHECK_PortA_7.Size = New System.Drawing.Size(16, 19)
        Me._CHECK_PortA_7.TabIndex = 143
        Me._CHECK_PortA_7.Text = "7"
        Me._CHECK_PortA_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_CHECK_PortB_0
        '
        Me._CHECK_PortB_0.Appearance = System.Windows.Forms.Appearance.Button
        Me._CHECK_PortB_0.BackColor = System.Drawing.SystemColors.Control
        Me._CHECK_PortB_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._CHECK_PortB_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHECK_PortB.SetIndex(Me._CHECK_PortB_0, CType(0, Short))
        Me._CHECK_PortB_0.Location = New System.Drawing.Point(88, 48)
        Me._CHECK_PortB_0.Name = "_CHECK_PortB_0"
        Me._CHECK_PortB_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CHECK_PortB_0.Size = New System.Drawing.Size(16, 19)
        Me._CHECK_PortB_0.TabIndex = 140
        Me._CHECK_PortB_0.Text = "0"
        Me._CHECK_PortB_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_CHECK_PortB_1
        '
        Me._CHECK_PortB_1.Appearance = System.Windows.Forms.Appearance.Button
        Me._CHECK_PortB_1.BackColor = System.Drawing.SystemColors.Control
        Me._CHECK_PortB_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._CHECK_PortB_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHECK_PortB.SetIndex(Me._CHECK_PortB_1, CType(1, Short))
        Me._CHECK_PortB_1.Location = New System.Drawing.Point(104, 48)
        Me._CHECK_PortB_1.Name = "_CHECK_PortB_1"
        Me._CHECK_PortB_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CHECK_PortB_1.Size = New System.Drawing.Size(16, 19)
        Me._CHECK_PortB_1.TabIndex = 139
        Me._CHECK_PortB_1.Text = "1"
        Me._CHECK_PortB_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_CHECK_PortB_2
        '
        Me._CHECK_PortB_2.Appearance = System.Windows.Forms.Appearance.Button
        Me._CHECK_PortB_2.BackColor = System.Drawing.SystemColors.Control
        Me._CHECK_PortB_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._CHECK_PortB_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHECK_PortB.SetIndex(Me._CHECK_PortB_2, CType(2, Short))
        Me._CHECK_PortB_2.Location = New System.Drawing.Point(120, 48)
        Me._CHECK_PortB_2.Name = "_CHECK_PortB_2"
        Me._CHECK_PortB_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CHECK_PortB_2.Size = New System.Drawing.Size(16, 19)
        Me._CHECK_PortB_2.TabIndex = 138
        Me._CHECK_PortB_2.Text = "2"
        Me._CHECK_PortB_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_CHECK_PortB_3
        '
        Me._CHECK_PortB_3.Appearance = System.Windows.Forms.Appearance.Button
        Me._CHECK_PortB_3.BackColor = System.Drawing.SystemColors.Control
        Me._CHECK_PortB_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._CHECK_PortB_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHECK_PortB.SetIndex(Me._CHECK_PortB_3, CType(3, Short))
        Me._CHECK_PortB_3.Location = New System.Drawing.Point(136, 48)
        Me._CHECK_PortB_3.Name = "_CHECK_PortB_3"
        Me._CHECK_PortB_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CHECK_PortB_3.Size = New System.Drawing.Size(16, 19)
        Me._CHECK_PortB_3.TabIndex = 137
        Me._CHECK_PortB_3.Text = "3"
        Me._CHECK_PortB_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_CHECK_PortB_4
        '
        Me._CHECK_PortB_4.Appearance = System.Windows.Forms.Appearance.Button
        Me._CHECK_PortB_4.BackColor = System.Drawing.SystemColors.Control
        Me._CHECK_PortB_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._CHECK_PortB_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHECK_PortB.SetIndex(Me._CHECK_PortB_4, CType(4, Short))
        Me._CHECK_PortB_4.Location = New System.Drawing.Point(152, 48)
        Me._CHECK_PortB_4.Name = "_CHECK_PortB_4"
        Me._CHECK_PortB_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CHECK_PortB_4.Size = New System.Drawing.Size(16, 19)
        Me._CHECK_PortB_4.TabIndex = 136
        Me._CHECK_PortB_4.Text = "4"
        Me._CHECK_PortB_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_CHECK_PortB_5
        '
        Me._CHECK_PortB_5.Appearance = System.Windows.Forms.Appearance.Button
        Me._CHECK_PortB_5.BackColor = System.Drawing.SystemColors.Control
        Me._CHECK_PortB_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._CHECK_PortB_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHECK_PortB.SetIndex(Me._CHECK_PortB_5, CType(5, Short))
        Me._CHECK_PortB_5.Location = New System.Drawing.Point(168, 48)
        Me._CHECK_PortB_5.Name = "_CHECK_PortB_5"
        Me._CHECK_PortB_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CHECK_PortB_5.Size = New System.Drawing.Size(16, 19)
        Me._CHECK_PortB_5.TabIndex = 135
        Me._CHECK_PortB_5.Text = "5"
        Me._CHECK_PortB_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_CHECK_PortB_6
        '
        Me._CHECK_PortB_6.Appearance = System.Windows.Forms.Appearance.Button
        Me._CHECK_PortB_6.BackColor = System.Drawing.SystemColors.Control
        Me._CHECK_PortB_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._CHECK_PortB_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHECK_PortB.SetIndex(Me._CHECK_PortB_6, CType(6, Short))
        Me._CHECK_PortB_6.Location = New System.Drawing.Point(184, 48)
        Me._CHECK_PortB_6.Name = "_CHECK_PortB_6"
        Me._CHECK_PortB_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CHECK_PortB_6.Size = New System.Drawing.Size(16, 19)
        Me._CHECK_PortB_6.TabIndex = 134
        Me._CHECK_PortB_6.Text = "6"
        Me._CHECK_PortB_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_CHECK_PortB_7
        '
        Me._CHECK_PortB_7.Appearance = System.Windows.Forms.Appearance.Button
        Me._CHECK_PortB_7.BackColor = System.Drawing.SystemColors.Control
        Me._CHECK_PortB_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._CHECK_PortB_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHECK_PortB.SetIndex(Me._CHECK_PortB_7, CType(7, Short))
        Me._CHECK_PortB_7.Location = New System.Drawing.Point(200, 48)
        Me._CHECK_PortB_7.Name = "_CHECK_PortB_7"
        Me._CHECK_PortB_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CHECK_PortB_7.Size = New System.Drawing.Size(16, 19)
        Me._CHECK_PortB_7.TabIndex = 133
        Me._CHECK_PortB_7.Text = "7"
        Me._CHECK_PortB_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_CHECK_PortC_0
        '
        Me._CHECK_PortC_0.Appearance = System.Windows.Forms.Appearance.Button
        Me._CHECK_PortC_0.BackColor = System.Drawing.SystemColors.Control
        Me._CHECK_PortC_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._CHECK_PortC_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHECK_PortC.SetIndex(Me._CHECK_PortC_0, CType(0, Short))
        Me._CHECK_PortC_0.Location = New System.Drawing.Point(88, 72)
        Me._CHECK_PortC_0.Name = "_CHECK_PortC_0"
        Me._CHECK_PortC_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CHECK_PortC_0.Size = New System.Drawing.Size(16, 19)
        Me._CHECK_PortC_0.TabIndex = 132
        Me._CHECK_PortC_0.Text = "0"
        Me._CHECK_PortC_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_CHECK_PortC_1
        '
        Me._CHECK_PortC_1.Appearance = System.Windows.Forms.Appearance.Button
        Me._CHECK_PortC_1.BackColor = System.Drawing.SystemColors.Control
        Me._CHECK_PortC_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._CHECK_PortC_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHECK_PortC.SetIndex(Me._CHECK_PortC_1, CType(1, Short))
        Me._CHECK_PortC_1.Location = New System.Drawing.Point(104, 72)
        Me._CHECK_PortC_1.Name = "_CHECK_PortC_1"
        Me._CHECK_PortC_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CHECK_PortC_1.Size = New System.Drawing.Size(16, 19)
        Me._CHECK_PortC_1.TabIndex = 131
        Me._CHECK_PortC_1.Text = "1"
        Me._CHECK_PortC_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_CHECK_PortC_2
        '
        Me._CHECK_PortC_2.Appearance = System.Windows.Forms.Appearance.Button
        Me._CHECK_PortC_2.BackColor = System.Drawing.SystemColors.Control
        Me._CHECK_PortC_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._CHECK_PortC_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHECK_PortC.SetIndex(Me._CHECK_PortC_2, CType(2, Short))
        Me._CHECK_PortC_2.Location = New System.Drawing.Point(120, 72)
        Me._CHECK_PortC_2.Name = "_CHECK_PortC_2"
        Me._CHECK_PortC_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CHECK_PortC_2.Size = New System.Drawing.Size(16, 19)
        Me._CHECK_PortC_2.TabIndex = 130
        Me._CHECK_PortC_2.Text = "2"
        Me._CHECK_PortC_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_CHECK_PortC_3
        '
        Me._CHECK_PortC_3.Appearance = System.Windows.Forms.Appearance.Button
        Me._CHECK_PortC_3.BackColor = System.Drawing.SystemColors.Control
        Me._CHECK_PortC_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._CHECK_PortC_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHECK_PortC.SetIndex(Me._CHECK_PortC_3, CType(3, Short))
        Me._CHECK_PortC_3.Location = New System.Drawing.Point(136, 72)
        Me._CHECK_PortC_3.Name = "_CHECK_PortC_3"
        Me._CHECK_PortC_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CHECK_PortC_3.Size = New System.Drawing.Size(16, 19)
        Me._CHECK_PortC_3.TabIndex = 129
        Me._CHECK_PortC_3.Text = "3"
        Me._CHECK_PortC_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_CHECK_PortC_4
        '
        Me._CHECK_PortC_4.Appearance = System.Windows.Forms.Appearance.Button
        Me._CHECK_PortC_4.BackColor = System.Drawing.SystemColors.Control
        Me._CHECK_PortC_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._CHECK_PortC_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHECK_PortC.SetIndex(Me._CHECK_PortC_4, CType(4, Short))
        Me._CHECK_PortC_4.Location = New System.Drawing.Point(152, 72)
        Me._CHECK_PortC_4.Name = "_CHECK_PortC_4"
        Me._CHECK_PortC_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CHECK_PortC_4.Size = New System.Drawing.Size(16, 19)
        Me._CHECK_PortC_4.TabIndex = 128
        Me._CHECK_PortC_4.Text = "4"
        Me._CHECK_PortC_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_CHECK_PortC_5
        '
        Me._CHECK_PortC_5.Appearance = System.Windows.Forms.Appearance.Button
        Me._CHECK_PortC_5.BackColor = System.Drawing.SystemColors.Control
        Me._CHECK_PortC_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._CHECK_PortC_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHECK_PortC.SetIndex(Me._CHECK_PortC_5, CType(5, Short))
        Me._CHECK_PortC_5.Location = New System.Drawing.Point(168, 72)
        Me._CHECK_PortC_5.Name = "_CHECK_PortC_5"
        Me._CHECK_PortC_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CHECK_PortC_5.Size = New System.Drawing.Size(16, 19)
        Me._CHECK_PortC_5.TabIndex = 127
        Me._CHECK_PortC_5.Text = "5"
        Me._CHECK_PortC_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_CHECK_PortC_6
        '
        Me._CHECK_PortC_6.Appearance = System.Windows.Forms.Appearance.Button
        Me._CHECK_PortC_6.BackColor = System.Drawing.SystemColors.Control
        Me._CHECK_PortC_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._CHECK_PortC_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHECK_PortC.SetIndex(Me._CHECK_PortC_6, CType(6, Short))
        Me._CHECK_PortC_6.Location = New System.Drawing.Point(184, 72)
        Me._CHECK_PortC_6.Name = "_CHECK_PortC_6"
        Me._CHECK_PortC_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CHECK_PortC_6.Size = New System.Drawing.Size(16, 19)
        Me._CHECK_PortC_6.TabIndex = 126
        Me._CHECK_PortC_6.Text = "6"
        Me._CHECK_PortC_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_CHECK_PortC_7
        '
        Me._CHECK_PortC_7.Appearance = System.Windows.Forms.Appearance.Button
        Me._CHECK_PortC_7.BackColor = System.Drawing.SystemColors.Control
        Me._CHECK_PortC_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._CHECK_PortC_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHECK_PortC.SetIndex(Me._CHECK_PortC_7, CType(7, Short))
        Me._CHECK_PortC_7.Location = New System.Drawing.Point(200, 72)
        Me._CHECK_PortC_7.Name = "_CHECK_PortC_7"
        Me._CHECK_PortC_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CHECK_PortC_7.Size = New System.Drawing.Size(16, 19)
        Me._CHECK_PortC_7.TabIndex = 125
        Me._CHECK_PortC_7.Text = "7"
        Me._CHECK_PortC_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label1_16
        '
        Me._Label1_16.AutoSize = True
        Me._Label1_16.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_16, CType(16, Short))
        Me._Label1_16.Location = New System.Drawing.Point(48, 24)
        Me._Label1_16.Name = "_Label1_16"
        Me._Label1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_16.Size = New System.Drawing.Size(35, 15)
        Me._Label1_16.TabIndex = 151
        Me._Label1_16.Text = "PortA"
        Me._Label1_16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label1_17
        '
        Me._Label1_17.AutoSize = True
        Me._Label1_17.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_17, CType(17, Short))
        Me._Label1_17.Location = New System.Drawing.Point(48, 48)
        Me._Label1_17.Name = "_Label1_17"
        Me._Label1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_17.Size = New System.Drawing.Size(35, 15)
        Me._Label1_17.TabIndex = 142
        Me._Label1_17.Text = "PortB"
        Me._Label1_17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label1_18
        '
        Me._Label1_18.AutoSize = True
        Me._Label1_18.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_18, CType(18, Short))
        Me._Label1_18.Location = New System.Drawing.Point(48, 72)
        Me._Label1_18.Name = "_Label1_18"
        Me._Label1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_18.Size = New System.Drawing.Size(35, 15)
        Me._Label1_18.TabIndex = 141
        Me._Label1_18.Text = "PortC"
        Me._Label1_18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_FrameIc_1
        '
        Me._FrameIc_1.BackColor = System.Drawing.SystemColors.Control
        Me._FrameIc_1.Controls.Add(Me._TEXT_X_SPD_1)
        Me._FrameIc_1.Controls.Add(Me._TEXT_X_PLS_1)
        Me._FrameIc_1.Controls.Add(Me._COMMAND_BUTTON_X_RUN_P_1)
        Me._FrameIc_1.Controls.Add(Me._COMMAND_X_STOP_1)
        Me._FrameIc_1.Controls.Add(Me._COMMAND_BUTTON_X_RUN_M_1)
        Me._FrameIc_1.Controls.Add(Me._TEXT_Y_SPD_1)
        Me._FrameIc_1.Controls.Add(Me._TEXT_Y_PLS_1)
        Me._FrameIc_1.Controls.Add(Me._COMMAND_BUTTON_Y_RUN_P_1)
        Me._FrameIc_1.Controls.Add(Me._COMMAND_Y_STOP_1)
        Me._FrameIc_1.Controls.Add(Me._COMMAND_BUTTON_Y_RUN_M_1)
        Me._FrameIc_1.Controls.Add(Me._TEXT_Z_SPD_1)
        Me._FrameIc_1.Controls.Add(Me._TEXT_Z_PLS_1)
        Me._FrameIc_1.Controls.Add(Me._COMMAND_BUTTON_Z_RUN_P_1)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
#End Region
End Class
