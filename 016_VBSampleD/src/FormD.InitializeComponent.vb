Partial Friend Class FormD
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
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
        Me._CHECK_PortA_0.UseVisualStyleBackColor = False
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
        Me._CHECK_PortA_1.UseVisualStyleBackColor = False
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
        Me._CHECK_PortA_2.UseVisualStyleBackColor = False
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
        Me._CHECK_PortA_3.UseVisualStyleBackColor = False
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
        Me._CHECK_PortA_4.UseVisualStyleBackColor = False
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
        Me._CHECK_PortA_5.UseVisualStyleBackColor = False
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
        Me._CHECK_PortA_6.UseVisualStyleBackColor = False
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
        Me._CHECK_PortA_7.UseVisualStyleBackColor = False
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
        Me._CHECK_PortB_0.UseVisualStyleBackColor = False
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
        Me._CHECK_PortB_1.UseVisualStyleBackColor = False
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
        Me._CHECK_PortB_2.UseVisualStyleBackColor = False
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
        Me._CHECK_PortB_3.UseVisualStyleBackColor = False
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
        Me._CHECK_PortB_4.UseVisualStyleBackColor = False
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
        Me._CHECK_PortB_5.UseVisualStyleBackColor = False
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
        Me._CHECK_PortB_6.UseVisualStyleBackColor = False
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
        Me._CHECK_PortB_7.UseVisualStyleBackColor = False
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
        Me._CHECK_PortC_0.UseVisualStyleBackColor = False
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
        Me._CHECK_PortC_1.UseVisualStyleBackColor = False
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
        Me._CHECK_PortC_2.UseVisualStyleBackColor = False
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
        Me._CHECK_PortC_3.UseVisualStyleBackColor = False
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
        Me._CHECK_PortC_4.UseVisualStyleBackColor = False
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
        Me._CHECK_PortC_5.UseVisualStyleBackColor = False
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
        Me._CHECK_PortC_6.UseVisualStyleBackColor = False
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
        Me._CHECK_PortC_7.UseVisualStyleBackColor = False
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
        Me._Label1_16.Size = New System.Drawing.Size(35, 12)
        Me._Label1_16.TabIndex = 151
        Me._Label1_16.Text = "PortA"
        Me._Label1_16.TextAlign = System.Drawing.ContentAlignment.BottomCenter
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
        Me._Label1_17.Size = New System.Drawing.Size(35, 12)
        Me._Label1_17.TabIndex = 142
        Me._Label1_17.Text = "PortB"
        Me._Label1_17.TextAlign = System.Drawing.ContentAlignment.BottomCenter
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
        Me._Label1_18.Size = New System.Drawing.Size(35, 12)
        Me._Label1_18.TabIndex = 141
        Me._Label1_18.Text = "PortC"
        Me._Label1_18.TextAlign = System.Drawing.ContentAlignment.BottomCenter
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
        Me._FrameIc_1.Controls.Add(Me._COMMAND_Z_STOP_1)
        Me._FrameIc_1.Controls.Add(Me._COMMAND_BUTTON_Z_RUN_M_1)
        Me._FrameIc_1.Controls.Add(Me._TEXT_U_SPD_1)
        Me._FrameIc_1.Controls.Add(Me._TEXT_U_PLS_1)
        Me._FrameIc_1.Controls.Add(Me._COMMAND_BUTTON_U_RUN_P_1)
        Me._FrameIc_1.Controls.Add(Me._COMMAND_U_STOP_1)
        Me._FrameIc_1.Controls.Add(Me._COMMAND_BUTTON_U_RUN_M_1)
        Me._FrameIc_1.Controls.Add(Me._Label3_29)
        Me._FrameIc_1.Controls.Add(Me._Label3_28)
        Me._FrameIc_1.Controls.Add(Me._Label3_27)
        Me._FrameIc_1.Controls.Add(Me._Label3_26)
        Me._FrameIc_1.Controls.Add(Me._Label3_25)
        Me._FrameIc_1.Controls.Add(Me._Label3_24)
        Me._FrameIc_1.Controls.Add(Me._Label1_9)
        Me._FrameIc_1.Controls.Add(Me._Label2_7)
        Me._FrameIc_1.Controls.Add(Me._Label3_23)
        Me._FrameIc_1.Controls.Add(Me._Label1_7)
        Me._FrameIc_1.Controls.Add(Me._Label2_6)
        Me._FrameIc_1.Controls.Add(Me._Label3_22)
        Me._FrameIc_1.Controls.Add(Me._Label1_6)
        Me._FrameIc_1.Controls.Add(Me._Label2_5)
        Me._FrameIc_1.Controls.Add(Me._Label3_21)
        Me._FrameIc_1.Controls.Add(Me._Label1_5)
        Me._FrameIc_1.Controls.Add(Me._Label2_4)
        Me._FrameIc_1.Controls.Add(Me._Label3_20)
        Me._FrameIc_1.Controls.Add(Me._LABEL_RR0_1)
        Me._FrameIc_1.Controls.Add(Me._Label3_17)
        Me._FrameIc_1.Controls.Add(Me._LABEL_X_RR1_1)
        Me._FrameIc_1.Controls.Add(Me._Label3_16)
        Me._FrameIc_1.Controls.Add(Me._LABEL_X_RR2_1)
        Me._FrameIc_1.Controls.Add(Me._Label3_15)
        Me._FrameIc_1.Controls.Add(Me._Label1_4)
        Me._FrameIc_1.Controls.Add(Me._LABEL_X_LP_1)
        Me._FrameIc_1.Controls.Add(Me._LABEL_Y_RR1_1)
        Me._FrameIc_1.Controls.Add(Me._LABEL_Y_RR2_1)
        Me._FrameIc_1.Controls.Add(Me._LABEL_Y_LP_1)
        Me._FrameIc_1.Controls.Add(Me._LABEL_Z_RR1_1)
        Me._FrameIc_1.Controls.Add(Me._LABEL_Z_RR2_1)
        Me._FrameIc_1.Controls.Add(Me._LABEL_Z_LP_1)
        Me._FrameIc_1.Controls.Add(Me._LABEL_U_RR1_1)
        Me._FrameIc_1.Controls.Add(Me._LABEL_U_RR2_1)
        Me._FrameIc_1.Controls.Add(Me._LABEL_U_LP_1)
        Me._FrameIc_1.Controls.Add(Me._LABEL_RR4_1)
        Me._FrameIc_1.Controls.Add(Me._Label3_14)
        Me._FrameIc_1.Controls.Add(Me._LABEL_RR5_1)
        Me._FrameIc_1.Controls.Add(Me._Label3_13)
        Me._FrameIc_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameIc.SetIndex(Me._FrameIc_1, CType(1, Short))
        Me._FrameIc_1.Location = New System.Drawing.Point(21, 285)
        Me._FrameIc_1.Name = "_FrameIc_1"
        Me._FrameIc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FrameIc_1.Size = New System.Drawing.Size(617, 244)
        Me._FrameIc_1.TabIndex = 64
        Me._FrameIc_1.TabStop = False
        Me._FrameIc_1.Text = "IC-B"
        '
        '_TEXT_X_SPD_1
        '
        Me._TEXT_X_SPD_1.AcceptsReturn = True
        Me._TEXT_X_SPD_1.BackColor = System.Drawing.SystemColors.Window
        Me._TEXT_X_SPD_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TEXT_X_SPD_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TEXT_X_SPD_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TEXT_X_SPD.SetIndex(Me._TEXT_X_SPD_1, CType(1, Short))
        Me._TEXT_X_SPD_1.Location = New System.Drawing.Point(70, 33)
        Me._TEXT_X_SPD_1.MaxLength = 0
        Me._TEXT_X_SPD_1.Name = "_TEXT_X_SPD_1"
        Me._TEXT_X_SPD_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TEXT_X_SPD_1.Size = New System.Drawing.Size(81, 18)
        Me._TEXT_X_SPD_1.TabIndex = 84
        Me._TEXT_X_SPD_1.Text = "1000"
        Me._TEXT_X_SPD_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TEXT_X_PLS_1
        '
        Me._TEXT_X_PLS_1.AcceptsReturn = True
        Me._TEXT_X_PLS_1.BackColor = System.Drawing.SystemColors.Window
        Me._TEXT_X_PLS_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TEXT_X_PLS_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TEXT_X_PLS_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TEXT_X_PLS.SetIndex(Me._TEXT_X_PLS_1, CType(1, Short))
        Me._TEXT_X_PLS_1.Location = New System.Drawing.Point(70, 51)
        Me._TEXT_X_PLS_1.MaxLength = 0
        Me._TEXT_X_PLS_1.Name = "_TEXT_X_PLS_1"
        Me._TEXT_X_PLS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TEXT_X_PLS_1.Size = New System.Drawing.Size(81, 18)
        Me._TEXT_X_PLS_1.TabIndex = 83
        Me._TEXT_X_PLS_1.Text = "10000"
        Me._TEXT_X_PLS_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_COMMAND_BUTTON_X_RUN_P_1
        '
        Me._COMMAND_BUTTON_X_RUN_P_1.BackColor = System.Drawing.SystemColors.Control
        Me._COMMAND_BUTTON_X_RUN_P_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._COMMAND_BUTTON_X_RUN_P_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._COMMAND_BUTTON_X_RUN_P_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_BUTTON_X_RUN_P.SetIndex(Me._COMMAND_BUTTON_X_RUN_P_1, CType(1, Short))
        Me._COMMAND_BUTTON_X_RUN_P_1.Location = New System.Drawing.Point(161, 33)
        Me._COMMAND_BUTTON_X_RUN_P_1.Name = "_COMMAND_BUTTON_X_RUN_P_1"
        Me._COMMAND_BUTTON_X_RUN_P_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._COMMAND_BUTTON_X_RUN_P_1.Size = New System.Drawing.Size(28, 35)
        Me._COMMAND_BUTTON_X_RUN_P_1.TabIndex = 82
        Me._COMMAND_BUTTON_X_RUN_P_1.Text = "+"
        Me._COMMAND_BUTTON_X_RUN_P_1.UseVisualStyleBackColor = False
        '
        '_COMMAND_X_STOP_1
        '
        Me._COMMAND_X_STOP_1.BackColor = System.Drawing.SystemColors.Control
        Me._COMMAND_X_STOP_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._COMMAND_X_STOP_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._COMMAND_X_STOP_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_X_STOP.SetIndex(Me._COMMAND_X_STOP_1, CType(1, Short))
        Me._COMMAND_X_STOP_1.Location = New System.Drawing.Point(196, 33)
        Me._COMMAND_X_STOP_1.Name = "_COMMAND_X_STOP_1"
        Me._COMMAND_X_STOP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._COMMAND_X_STOP_1.Size = New System.Drawing.Size(28, 35)
        Me._COMMAND_X_STOP_1.TabIndex = 81
        Me._COMMAND_X_STOP_1.Text = "■"
        Me._COMMAND_X_STOP_1.UseVisualStyleBackColor = False
        '
        '_COMMAND_BUTTON_X_RUN_M_1
        '
        Me._COMMAND_BUTTON_X_RUN_M_1.BackColor = System.Drawing.SystemColors.Control
        Me._COMMAND_BUTTON_X_RUN_M_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._COMMAND_BUTTON_X_RUN_M_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._COMMAND_BUTTON_X_RUN_M_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_BUTTON_X_RUN_M.SetIndex(Me._COMMAND_BUTTON_X_RUN_M_1, CType(1, Short))
        Me._COMMAND_BUTTON_X_RUN_M_1.Location = New System.Drawing.Point(231, 33)
        Me._COMMAND_BUTTON_X_RUN_M_1.Name = "_COMMAND_BUTTON_X_RUN_M_1"
        Me._COMMAND_BUTTON_X_RUN_M_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._COMMAND_BUTTON_X_RUN_M_1.Size = New System.Drawing.Size(28, 35)
        Me._COMMAND_BUTTON_X_RUN_M_1.TabIndex = 80
        Me._COMMAND_BUTTON_X_RUN_M_1.Text = "-"
        Me._COMMAND_BUTTON_X_RUN_M_1.UseVisualStyleBackColor = False
        '
        '_TEXT_Y_SPD_1
        '
        Me._TEXT_Y_SPD_1.AcceptsReturn = True
        Me._TEXT_Y_SPD_1.BackColor = System.Drawing.SystemColors.Window
        Me._TEXT_Y_SPD_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TEXT_Y_SPD_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TEXT_Y_SPD_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TEXT_Y_SPD.SetIndex(Me._TEXT_Y_SPD_1, CType(1, Short))
        Me._TEXT_Y_SPD_1.Location = New System.Drawing.Point(70, 72)
        Me._TEXT_Y_SPD_1.MaxLength = 0
        Me._TEXT_Y_SPD_1.Name = "_TEXT_Y_SPD_1"
        Me._TEXT_Y_SPD_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TEXT_Y_SPD_1.Size = New System.Drawing.Size(81, 18)
        Me._TEXT_Y_SPD_1.TabIndex = 79
        Me._TEXT_Y_SPD_1.Text = "1000"
        Me._TEXT_Y_SPD_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TEXT_Y_PLS_1
        '
        Me._TEXT_Y_PLS_1.AcceptsReturn = True
        Me._TEXT_Y_PLS_1.BackColor = System.Drawing.SystemColors.Window
        Me._TEXT_Y_PLS_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TEXT_Y_PLS_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TEXT_Y_PLS_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TEXT_Y_PLS.SetIndex(Me._TEXT_Y_PLS_1, CType(1, Short))
        Me._TEXT_Y_PLS_1.Location = New System.Drawing.Point(70, 90)
        Me._TEXT_Y_PLS_1.MaxLength = 0
        Me._TEXT_Y_PLS_1.Name = "_TEXT_Y_PLS_1"
        Me._TEXT_Y_PLS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TEXT_Y_PLS_1.Size = New System.Drawing.Size(81, 18)
        Me._TEXT_Y_PLS_1.TabIndex = 78
        Me._TEXT_Y_PLS_1.Text = "10000"
        Me._TEXT_Y_PLS_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_COMMAND_BUTTON_Y_RUN_P_1
        '
        Me._COMMAND_BUTTON_Y_RUN_P_1.BackColor = System.Drawing.SystemColors.Control
        Me._COMMAND_BUTTON_Y_RUN_P_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._COMMAND_BUTTON_Y_RUN_P_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._COMMAND_BUTTON_Y_RUN_P_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_BUTTON_Y_RUN_P.SetIndex(Me._COMMAND_BUTTON_Y_RUN_P_1, CType(1, Short))
        Me._COMMAND_BUTTON_Y_RUN_P_1.Location = New System.Drawing.Point(161, 72)
        Me._COMMAND_BUTTON_Y_RUN_P_1.Name = "_COMMAND_BUTTON_Y_RUN_P_1"
        Me._COMMAND_BUTTON_Y_RUN_P_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._COMMAND_BUTTON_Y_RUN_P_1.Size = New System.Drawing.Size(28, 35)
        Me._COMMAND_BUTTON_Y_RUN_P_1.TabIndex = 77
        Me._COMMAND_BUTTON_Y_RUN_P_1.Text = "+"
        Me._COMMAND_BUTTON_Y_RUN_P_1.UseVisualStyleBackColor = False
        '
        '_COMMAND_Y_STOP_1
        '
        Me._COMMAND_Y_STOP_1.BackColor = System.Drawing.SystemColors.Control
        Me._COMMAND_Y_STOP_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._COMMAND_Y_STOP_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._COMMAND_Y_STOP_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_Y_STOP.SetIndex(Me._COMMAND_Y_STOP_1, CType(1, Short))
        Me._COMMAND_Y_STOP_1.Location = New System.Drawing.Point(196, 72)
        Me._COMMAND_Y_STOP_1.Name = "_COMMAND_Y_STOP_1"
        Me._COMMAND_Y_STOP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._COMMAND_Y_STOP_1.Size = New System.Drawing.Size(28, 35)
        Me._COMMAND_Y_STOP_1.TabIndex = 76
        Me._COMMAND_Y_STOP_1.Text = "■"
        Me._COMMAND_Y_STOP_1.UseVisualStyleBackColor = False
        '
        '_COMMAND_BUTTON_Y_RUN_M_1
        '
        Me._COMMAND_BUTTON_Y_RUN_M_1.BackColor = System.Drawing.SystemColors.Control
        Me._COMMAND_BUTTON_Y_RUN_M_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._COMMAND_BUTTON_Y_RUN_M_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._COMMAND_BUTTON_Y_RUN_M_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_BUTTON_Y_RUN_M.SetIndex(Me._COMMAND_BUTTON_Y_RUN_M_1, CType(1, Short))
        Me._COMMAND_BUTTON_Y_RUN_M_1.Location = New System.Drawing.Point(231, 72)
        Me._COMMAND_BUTTON_Y_RUN_M_1.Name = "_COMMAND_BUTTON_Y_RUN_M_1"
        Me._COMMAND_BUTTON_Y_RUN_M_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._COMMAND_BUTTON_Y_RUN_M_1.Size = New System.Drawing.Size(28, 35)
        Me._COMMAND_BUTTON_Y_RUN_M_1.TabIndex = 75
        Me._COMMAND_BUTTON_Y_RUN_M_1.Text = "-"
        Me._COMMAND_BUTTON_Y_RUN_M_1.UseVisualStyleBackColor = False
        '
        '_TEXT_Z_SPD_1
        '
        Me._TEXT_Z_SPD_1.AcceptsReturn = True
        Me._TEXT_Z_SPD_1.BackColor = System.Drawing.SystemColors.Window
        Me._TEXT_Z_SPD_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TEXT_Z_SPD_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TEXT_Z_SPD_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TEXT_Z_SPD.SetIndex(Me._TEXT_Z_SPD_1, CType(1, Short))
        Me._TEXT_Z_SPD_1.Location = New System.Drawing.Point(70, 111)
        Me._TEXT_Z_SPD_1.MaxLength = 0
        Me._TEXT_Z_SPD_1.Name = "_TEXT_Z_SPD_1"
        Me._TEXT_Z_SPD_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TEXT_Z_SPD_1.Size = New System.Drawing.Size(81, 18)
        Me._TEXT_Z_SPD_1.TabIndex = 74
        Me._TEXT_Z_SPD_1.Text = "1000"
        Me._TEXT_Z_SPD_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TEXT_Z_PLS_1
        '
        Me._TEXT_Z_PLS_1.AcceptsReturn = True
        Me._TEXT_Z_PLS_1.BackColor = System.Drawing.SystemColors.Window
        Me._TEXT_Z_PLS_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TEXT_Z_PLS_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TEXT_Z_PLS_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TEXT_Z_PLS.SetIndex(Me._TEXT_Z_PLS_1, CType(1, Short))
        Me._TEXT_Z_PLS_1.Location = New System.Drawing.Point(70, 129)
        Me._TEXT_Z_PLS_1.MaxLength = 0
        Me._TEXT_Z_PLS_1.Name = "_TEXT_Z_PLS_1"
        Me._TEXT_Z_PLS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TEXT_Z_PLS_1.Size = New System.Drawing.Size(81, 18)
        Me._TEXT_Z_PLS_1.TabIndex = 73
        Me._TEXT_Z_PLS_1.Text = "10000"
        Me._TEXT_Z_PLS_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_COMMAND_BUTTON_Z_RUN_P_1
        '
        Me._COMMAND_BUTTON_Z_RUN_P_1.BackColor = System.Drawing.SystemColors.Control
        Me._COMMAND_BUTTON_Z_RUN_P_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._COMMAND_BUTTON_Z_RUN_P_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._COMMAND_BUTTON_Z_RUN_P_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_BUTTON_Z_RUN_P.SetIndex(Me._COMMAND_BUTTON_Z_RUN_P_1, CType(1, Short))
        Me._COMMAND_BUTTON_Z_RUN_P_1.Location = New System.Drawing.Point(161, 111)
        Me._COMMAND_BUTTON_Z_RUN_P_1.Name = "_COMMAND_BUTTON_Z_RUN_P_1"
        Me._COMMAND_BUTTON_Z_RUN_P_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._COMMAND_BUTTON_Z_RUN_P_1.Size = New System.Drawing.Size(28, 35)
        Me._COMMAND_BUTTON_Z_RUN_P_1.TabIndex = 72
        Me._COMMAND_BUTTON_Z_RUN_P_1.Text = "+"
        Me._COMMAND_BUTTON_Z_RUN_P_1.UseVisualStyleBackColor = False
        '
        '_COMMAND_Z_STOP_1
        '
        Me._COMMAND_Z_STOP_1.BackColor = System.Drawing.SystemColors.Control
        Me._COMMAND_Z_STOP_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._COMMAND_Z_STOP_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._COMMAND_Z_STOP_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_Z_STOP.SetIndex(Me._COMMAND_Z_STOP_1, CType(1, Short))
        Me._COMMAND_Z_STOP_1.Location = New System.Drawing.Point(196, 111)
        Me._COMMAND_Z_STOP_1.Name = "_COMMAND_Z_STOP_1"
        Me._COMMAND_Z_STOP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._COMMAND_Z_STOP_1.Size = New System.Drawing.Size(28, 35)
        Me._COMMAND_Z_STOP_1.TabIndex = 71
        Me._COMMAND_Z_STOP_1.Text = "■"
        Me._COMMAND_Z_STOP_1.UseVisualStyleBackColor = False
        '
        '_COMMAND_BUTTON_Z_RUN_M_1
        '
        Me._COMMAND_BUTTON_Z_RUN_M_1.BackColor = System.Drawing.SystemColors.Control
        Me._COMMAND_BUTTON_Z_RUN_M_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._COMMAND_BUTTON_Z_RUN_M_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._COMMAND_BUTTON_Z_RUN_M_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_BUTTON_Z_RUN_M.SetIndex(Me._COMMAND_BUTTON_Z_RUN_M_1, CType(1, Short))
        Me._COMMAND_BUTTON_Z_RUN_M_1.Location = New System.Drawing.Point(231, 111)
        Me._COMMAND_BUTTON_Z_RUN_M_1.Name = "_COMMAND_BUTTON_Z_RUN_M_1"
        Me._COMMAND_BUTTON_Z_RUN_M_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._COMMAND_BUTTON_Z_RUN_M_1.Size = New System.Drawing.Size(28, 35)
        Me._COMMAND_BUTTON_Z_RUN_M_1.TabIndex = 70
        Me._COMMAND_BUTTON_Z_RUN_M_1.Text = "-"
        Me._COMMAND_BUTTON_Z_RUN_M_1.UseVisualStyleBackColor = False
        '
        '_TEXT_U_SPD_1
        '
        Me._TEXT_U_SPD_1.AcceptsReturn = True
        Me._TEXT_U_SPD_1.BackColor = System.Drawing.SystemColors.Window
        Me._TEXT_U_SPD_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TEXT_U_SPD_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TEXT_U_SPD_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TEXT_U_SPD.SetIndex(Me._TEXT_U_SPD_1, CType(1, Short))
        Me._TEXT_U_SPD_1.Location = New System.Drawing.Point(70, 150)
        Me._TEXT_U_SPD_1.MaxLength = 0
        Me._TEXT_U_SPD_1.Name = "_TEXT_U_SPD_1"
        Me._TEXT_U_SPD_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TEXT_U_SPD_1.Size = New System.Drawing.Size(81, 18)
        Me._TEXT_U_SPD_1.TabIndex = 69
        Me._TEXT_U_SPD_1.Text = "1000"
        Me._TEXT_U_SPD_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TEXT_U_PLS_1
        '
        Me._TEXT_U_PLS_1.AcceptsReturn = True
        Me._TEXT_U_PLS_1.BackColor = System.Drawing.SystemColors.Window
        Me._TEXT_U_PLS_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TEXT_U_PLS_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TEXT_U_PLS_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TEXT_U_PLS.SetIndex(Me._TEXT_U_PLS_1, CType(1, Short))
        Me._TEXT_U_PLS_1.Location = New System.Drawing.Point(70, 168)
        Me._TEXT_U_PLS_1.MaxLength = 0
        Me._TEXT_U_PLS_1.Name = "_TEXT_U_PLS_1"
        Me._TEXT_U_PLS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TEXT_U_PLS_1.Size = New System.Drawing.Size(81, 18)
        Me._TEXT_U_PLS_1.TabIndex = 68
        Me._TEXT_U_PLS_1.Text = "10000"
        Me._TEXT_U_PLS_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_COMMAND_BUTTON_U_RUN_P_1
        '
        Me._COMMAND_BUTTON_U_RUN_P_1.BackColor = System.Drawing.SystemColors.Control
        Me._COMMAND_BUTTON_U_RUN_P_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._COMMAND_BUTTON_U_RUN_P_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._COMMAND_BUTTON_U_RUN_P_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_BUTTON_U_RUN_P.SetIndex(Me._COMMAND_BUTTON_U_RUN_P_1, CType(1, Short))
        Me._COMMAND_BUTTON_U_RUN_P_1.Location = New System.Drawing.Point(161, 150)
        Me._COMMAND_BUTTON_U_RUN_P_1.Name = "_COMMAND_BUTTON_U_RUN_P_1"
        Me._COMMAND_BUTTON_U_RUN_P_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._COMMAND_BUTTON_U_RUN_P_1.Size = New System.Drawing.Size(28, 35)
        Me._COMMAND_BUTTON_U_RUN_P_1.TabIndex = 67
        Me._COMMAND_BUTTON_U_RUN_P_1.Text = "+"
        Me._COMMAND_BUTTON_U_RUN_P_1.UseVisualStyleBackColor = False
        '
        '_COMMAND_U_STOP_1
        '
        Me._COMMAND_U_STOP_1.BackColor = System.Drawing.SystemColors.Control
        Me._COMMAND_U_STOP_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._COMMAND_U_STOP_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._COMMAND_U_STOP_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_U_STOP.SetIndex(Me._COMMAND_U_STOP_1, CType(1, Short))
        Me._COMMAND_U_STOP_1.Location = New System.Drawing.Point(196, 150)
        Me._COMMAND_U_STOP_1.Name = "_COMMAND_U_STOP_1"
        Me._COMMAND_U_STOP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._COMMAND_U_STOP_1.Size = New System.Drawing.Size(28, 35)
        Me._COMMAND_U_STOP_1.TabIndex = 66
        Me._COMMAND_U_STOP_1.Text = "■"
        Me._COMMAND_U_STOP_1.UseVisualStyleBackColor = False
        '
        '_COMMAND_BUTTON_U_RUN_M_1
        '
        Me._COMMAND_BUTTON_U_RUN_M_1.BackColor = System.Drawing.SystemColors.Control
        Me._COMMAND_BUTTON_U_RUN_M_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._COMMAND_BUTTON_U_RUN_M_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._COMMAND_BUTTON_U_RUN_M_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.COMMAND_BUTTON_U_RUN_M.SetIndex(Me._COMMAND_BUTTON_U_RUN_M_1, CType(1, Short))
        Me._COMMAND_BUTTON_U_RUN_M_1.Location = New System.Drawing.Point(231, 150)
        Me._COMMAND_BUTTON_U_RUN_M_1.Name = "_COMMAND_BUTTON_U_RUN_M_1"
        Me._COMMAND_BUTTON_U_RUN_M_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._COMMAND_BUTTON_U_RUN_M_1.Size = New System.Drawing.Size(28, 35)
        Me._COMMAND_BUTTON_U_RUN_M_1.TabIndex = 65
        Me._COMMAND_BUTTON_U_RUN_M_1.Text = "-"
        Me._COMMAND_BUTTON_U_RUN_M_1.UseVisualStyleBackColor = False
        '
        '_Label3_29
        '
        Me._Label3_29.AutoSize = True
        Me._Label3_29.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_29, CType(29, Short))
        Me._Label3_29.Location = New System.Drawing.Point(282, 171)
        Me._Label3_29.Name = "_Label3_29"
        Me._Label3_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_29.Size = New System.Drawing.Size(23, 12)
        Me._Label3_29.TabIndex = 123
        Me._Label3_29.Text = "RR2"
        '
        '_Label3_28
        '
        Me._Label3_28.AutoSize = True
        Me._Label3_28.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_28, CType(28, Short))
        Me._Label3_28.Location = New System.Drawing.Point(282, 154)
        Me._Label3_28.Name = "_Label3_28"
        Me._Label3_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_28.Size = New System.Drawing.Size(23, 12)
        Me._Label3_28.TabIndex = 122
        Me._Label3_28.Text = "RR1"
        '
        '_Label3_27
        '
        Me._Label3_27.AutoSize = True
        Me._Label3_27.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_27, CType(27, Short))
        Me._Label3_27.Location = New System.Drawing.Point(282, 129)
        Me._Label3_27.Name = "_Label3_27"
        Me._Label3_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_27.Size = New System.Drawing.Size(23, 12)
        Me._Label3_27.TabIndex = 121
        Me._Label3_27.Text = "RR2"
        '
        '_Label3_26
        '
        Me._Label3_26.AutoSize = True
        Me._Label3_26.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_26, CType(26, Short))
        Me._Label3_26.Location = New System.Drawing.Point(282, 114)
        Me._Label3_26.Name = "_Label3_26"
        Me._Label3_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_26.Size = New System.Drawing.Size(23, 12)
        Me._Label3_26.TabIndex = 120
        Me._Label3_26.Text = "RR1"
        '
        '_Label3_25
        '
        Me._Label3_25.AutoSize = True
        Me._Label3_25.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_25, CType(25, Short))
        Me._Label3_25.Location = New System.Drawing.Point(282, 90)
        Me._Label3_25.Name = "_Label3_25"
        Me._Label3_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_25.Size = New System.Drawing.Size(23, 12)
        Me._Label3_25.TabIndex = 119
        Me._Label3_25.Text = "RR2"
        '
        '_Label3_24
        '
        Me._Label3_24.AutoSize = True
        Me._Label3_24.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_24, CType(24, Short))
        Me._Label3_24.Location = New System.Drawing.Point(282, 74)
        Me._Label3_24.Name = "_Label3_24"
        Me._Label3_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_24.Size = New System.Drawing.Size(23, 12)
        Me._Label3_24.TabIndex = 118
        Me._Label3_24.Text = "RR1"
        '
        '_Label1_9
        '
        Me._Label1_9.AutoSize = True
        Me._Label1_9.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_9, CType(9, Short))
        Me._Label1_9.Location = New System.Drawing.Point(41, 36)
        Me._Label1_9.Name = "_Label1_9"
        Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_9.Size = New System.Drawing.Size(29, 12)
        Me._Label1_9.TabIndex = 117
        Me._Label1_9.Text = "速度"
        '
        '_Label2_7
        '
        Me._Label2_7.AutoSize = True
        Me._Label2_7.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_7, CType(7, Short))
        Me._Label2_7.Location = New System.Drawing.Point(42, 54)
        Me._Label2_7.Name = "_Label2_7"
        Me._Label2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_7.Size = New System.Drawing.Size(29, 12)
        Me._Label2_7.TabIndex = 116
        Me._Label2_7.Text = "距離"
        '
        '_Label3_23
        '
        Me._Label3_23.AutoSize = True
        Me._Label3_23.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_23, CType(23, Short))
        Me._Label3_23.Location = New System.Drawing.Point(15, 45)
        Me._Label3_23.Name = "_Label3_23"
        Me._Label3_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_23.Size = New System.Drawing.Size(11, 12)
        Me._Label3_23.TabIndex = 115
        Me._Label3_23.Text = "X"
        '
        '_Label1_7
        '
        Me._Label1_7.AutoSize = True
        Me._Label1_7.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_7, CType(7, Short))
        Me._Label1_7.Location = New System.Drawing.Point(42, 75)
        Me._Label1_7.Name = "_Label1_7"
        Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_7.Size = New System.Drawing.Size(29, 12)
        Me._Label1_7.TabIndex = 114
        Me._Label1_7.Text = "速度"
        '
        '_Label2_6
        '
        Me._Label2_6.AutoSize = True
        Me._Label2_6.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_6, CType(6, Short))
        Me._Label2_6.Location = New System.Drawing.Point(42, 93)
        Me._Label2_6.Name = "_Label2_6"
        Me._Label2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_6.Size = New System.Drawing.Size(29, 12)
        Me._Label2_6.TabIndex = 113
        Me._Label2_6.Text = "距離"
        '
        '_Label3_22
        '
        Me._Label3_22.AutoSize = True
        Me._Label3_22.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_22, CType(22, Short))
        Me._Label3_22.Location = New System.Drawing.Point(15, 84)
        Me._Label3_22.Name = "_Label3_22"
        Me._Label3_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_22.Size = New System.Drawing.Size(11, 12)
        Me._Label3_22.TabIndex = 112
        Me._Label3_22.Text = "Y"
        '
        '_Label1_6
        '
        Me._Label1_6.AutoSize = True
        Me._Label1_6.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_6, CType(6, Short))
        Me._Label1_6.Location = New System.Drawing.Point(42, 114)
        Me._Label1_6.Name = "_Label1_6"
        Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_6.Size = New System.Drawing.Size(29, 12)
        Me._Label1_6.TabIndex = 111
        Me._Label1_6.Text = "速度"
        '
        '_Label2_5
        '
        Me._Label2_5.AutoSize = True
        Me._Label2_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_5, CType(5, Short))
        Me._Label2_5.Location = New System.Drawing.Point(42, 132)
        Me._Label2_5.Name = "_Label2_5"
        Me._Label2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_5.Size = New System.Drawing.Size(29, 12)
        Me._Label2_5.TabIndex = 110
        Me._Label2_5.Text = "距離"
        '
        '_Label3_21
        '
        Me._Label3_21.AutoSize = True
        Me._Label3_21.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_21, CType(21, Short))
        Me._Label3_21.Location = New System.Drawing.Point(15, 123)
        Me._Label3_21.Name = "_Label3_21"
        Me._Label3_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_21.Size = New System.Drawing.Size(11, 12)
        Me._Label3_21.TabIndex = 109
        Me._Label3_21.Text = "Z"
        '
        '_Label1_5
        '
        Me._Label1_5.AutoSize = True
        Me._Label1_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
        Me._Label1_5.Location = New System.Drawing.Point(41, 153)
        Me._Label1_5.Name = "_Label1_5"
        Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_5.Size = New System.Drawing.Size(29, 12)
        Me._Label1_5.TabIndex = 108
        Me._Label1_5.Text = "速度"
        '
        '_Label2_4
        '
        Me._Label2_4.AutoSize = True
        Me._Label2_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_4, CType(4, Short))
        Me._Label2_4.Location = New System.Drawing.Point(42, 171)
        Me._Label2_4.Name = "_Label2_4"
        Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_4.Size = New System.Drawing.Size(29, 12)
        Me._Label2_4.TabIndex = 107
        Me._Label2_4.Text = "距離"
        '
        '_Label3_20
        '
        Me._Label3_20.AutoSize = True
        Me._Label3_20.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_20, CType(20, Short))
        Me._Label3_20.Location = New System.Drawing.Point(14, 162)
        Me._Label3_20.Name = "_Label3_20"
        Me._Label3_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_20.Size = New System.Drawing.Size(11, 12)
        Me._Label3_20.TabIndex = 106
        Me._Label3_20.Text = "U"
        '
        '_LABEL_RR0_1
        '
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
        Me._LABEL_RR0_1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        '_Label3_17
        '
        Me._Label3_17.AutoSize = True
        Me._Label3_17.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_17, CType(17, Short))
        Me._Label3_17.Location = New System.Drawing.Point(23, 212)
        Me._Label3_17.Name = "_Label3_17"
        Me._Label3_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_17.Size = New System.Drawing.Size(23, 12)
        Me._Label3_17.TabIndex = 104
        Me._Label3_17.Text = "RR0"
        '
        '_LABEL_X_RR1_1
        '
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
        Me._LABEL_X_RR1_1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        '_Label3_16
        '
        Me._Label3_16.AutoSize = True
        Me._Label3_16.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_16, CType(16, Short))
        Me._Label3_16.Location = New System.Drawing.Point(282, 34)
        Me._Label3_16.Name = "_Label3_16"
        Me._Label3_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_16.Size = New System.Drawing.Size(23, 12)
        Me._Label3_16.TabIndex = 102
        Me._Label3_16.Text = "RR1"
        '
        '_LABEL_X_RR2_1
        '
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
        Me._LABEL_X_RR2_1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        '_Label3_15
        '
        Me._Label3_15.AutoSize = True
        Me._Label3_15.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_15, CType(15, Short))
        Me._Label3_15.Location = New System.Drawing.Point(282, 51)
        Me._Label3_15.Name = "_Label3_15"
        Me._Label3_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_15.Size = New System.Drawing.Size(23, 12)
        Me._Label3_15.TabIndex = 100
        Me._Label3_15.Text = "RR2"
        '
        '_Label1_4
        '
        Me._Label1_4.AutoSize = True
        Me._Label1_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
        Me._Label1_4.Location = New System.Drawing.Point(525, 12)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(77, 12)
        Me._Label1_4.TabIndex = 99
        Me._Label1_4.Text = "論理位置ｶｳﾝﾀ"
        Me._Label1_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_LABEL_X_LP_1
        '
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
        '
        '_LABEL_Y_RR1_1
        '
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
        Me._LABEL_Y_RR1_1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        '_LABEL_Y_RR2_1
        '
        Me._LABEL_Y_RR2_1.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_Y_RR2_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_Y_RR2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_Y_RR2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Y_RR2.SetIndex(Me._LABEL_Y_RR2_1, CType(1, Short))
        Me._LABEL_Y_RR2_1.Location = New System.Drawing.Point(307, 88)
        Me._LABEL_Y_RR2_1.Name = "_LABEL_Y_RR2_1"
        Me._LABEL_Y_RR2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_Y_RR2_1.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_Y_RR2_1.TabIndex = 96
        Me._LABEL_Y_RR2_1.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_Y_RR2_1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        '_LABEL_Y_LP_1
        '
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
        '
        '_LABEL_Z_RR1_1
        '
        Me._LABEL_Z_RR1_1.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_Z_RR1_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_Z_RR1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_Z_RR1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Z_RR1.SetIndex(Me._LABEL_Z_RR1_1, CType(1, Short))
        Me._LABEL_Z_RR1_1.Location = New System.Drawing.Point(307, 110)
        Me._LABEL_Z_RR1_1.Name = "_LABEL_Z_RR1_1"
        Me._LABEL_Z_RR1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_Z_RR1_1.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_Z_RR1_1.TabIndex = 94
        Me._LABEL_Z_RR1_1.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_Z_RR1_1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        '_LABEL_Z_RR2_1
        '
        Me._LABEL_Z_RR2_1.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_Z_RR2_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_Z_RR2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_Z_RR2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Z_RR2.SetIndex(Me._LABEL_Z_RR2_1, CType(1, Short))
        Me._LABEL_Z_RR2_1.Location = New System.Drawing.Point(307, 128)
        Me._LABEL_Z_RR2_1.Name = "_LABEL_Z_RR2_1"
        Me._LABEL_Z_RR2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_Z_RR2_1.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_Z_RR2_1.TabIndex = 93
        Me._LABEL_Z_RR2_1.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_Z_RR2_1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        '_LABEL_Z_LP_1
        '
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
        '
        '_LABEL_U_RR1_1
        '
        Me._LABEL_U_RR1_1.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_U_RR1_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_U_RR1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_U_RR1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_U_RR1.SetIndex(Me._LABEL_U_RR1_1, CType(1, Short))
        Me._LABEL_U_RR1_1.Location = New System.Drawing.Point(307, 150)
        Me._LABEL_U_RR1_1.Name = "_LABEL_U_RR1_1"
        Me._LABEL_U_RR1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_U_RR1_1.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_U_RR1_1.TabIndex = 91
        Me._LABEL_U_RR1_1.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_U_RR1_1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        '_LABEL_U_RR2_1
        '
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
        Me._LABEL_U_RR2_1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        '_LABEL_U_LP_1
        '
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
        '
        '_LABEL_RR4_1
        '
        Me._LABEL_RR4_1.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_RR4_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_RR4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_RR4_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_RR4.SetIndex(Me._LABEL_RR4_1, CType(1, Short))
        Me._LABEL_RR4_1.Location = New System.Drawing.Point(307, 197)
        Me._LABEL_RR4_1.Name = "_LABEL_RR4_1"
        Me._LABEL_RR4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_RR4_1.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_RR4_1.TabIndex = 88
        Me._LABEL_RR4_1.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_RR4_1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        '_Label3_14
        '
        Me._Label3_14.AutoSize = True
        Me._Label3_14.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_14, CType(14, Short))
        Me._Label3_14.Location = New System.Drawing.Point(282, 200)
        Me._Label3_14.Name = "_Label3_14"
        Me._Label3_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_14.Size = New System.Drawing.Size(23, 12)
        Me._Label3_14.TabIndex = 87
        Me._Label3_14.Text = "RR4"
        '
        '_LABEL_RR5_1
        '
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
        Me._LABEL_RR5_1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        '_Label3_13
        '
        Me._Label3_13.AutoSize = True
        Me._Label3_13.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_13, CType(13, Short))
        Me._Label3_13.Location = New System.Drawing.Point(282, 217)
        Me._Label3_13.Name = "_Label3_13"
        Me._Label3_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_13.Size = New System.Drawing.Size(23, 12)
        Me._Label3_13.TabIndex = 85
        Me._Label3_13.Text = "RR5"
        '
        '_FrameIc_0
        '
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
        '
        '_COMMAND_BUTTON_U_RUN_M_0
        '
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
        Me._COMMAND_BUTTON_U_RUN_M_0.UseVisualStyleBackColor = False
        '
        '_COMMAND_U_STOP_0
        '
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
        Me._COMMAND_U_STOP_0.UseVisualStyleBackColor = False
        '
        '_COMMAND_BUTTON_U_RUN_P_0
        '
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
        Me._COMMAND_BUTTON_U_RUN_P_0.UseVisualStyleBackColor = False
        '
        '_TEXT_U_PLS_0
        '
        Me._TEXT_U_PLS_0.AcceptsReturn = True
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
        '
        '_TEXT_U_SPD_0
        '
        Me._TEXT_U_SPD_0.AcceptsReturn = True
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
        '
        '_COMMAND_BUTTON_Z_RUN_M_0
        '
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
        Me._COMMAND_BUTTON_Z_RUN_M_0.UseVisualStyleBackColor = False
        '
        '_COMMAND_Z_STOP_0
        '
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
        Me._COMMAND_Z_STOP_0.UseVisualStyleBackColor = False
        '
        '_COMMAND_BUTTON_Z_RUN_P_0
        '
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
        Me._COMMAND_BUTTON_Z_RUN_P_0.UseVisualStyleBackColor = False
        '
        '_TEXT_Z_PLS_0
        '
        Me._TEXT_Z_PLS_0.AcceptsReturn = True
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
        '
        '_TEXT_Z_SPD_0
        '
        Me._TEXT_Z_SPD_0.AcceptsReturn = True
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
        '
        '_COMMAND_BUTTON_Y_RUN_M_0
        '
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
        Me._COMMAND_BUTTON_Y_RUN_M_0.UseVisualStyleBackColor = False
        '
        '_COMMAND_Y_STOP_0
        '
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
        Me._COMMAND_Y_STOP_0.UseVisualStyleBackColor = False
        '
        '_COMMAND_BUTTON_Y_RUN_P_0
        '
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
        Me._COMMAND_BUTTON_Y_RUN_P_0.UseVisualStyleBackColor = False
        '
        '_TEXT_Y_PLS_0
        '
        Me._TEXT_Y_PLS_0.AcceptsReturn = True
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
        '
        '_TEXT_Y_SPD_0
        '
        Me._TEXT_Y_SPD_0.AcceptsReturn = True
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
        '
        '_COMMAND_BUTTON_X_RUN_M_0
        '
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
        Me._COMMAND_BUTTON_X_RUN_M_0.UseVisualStyleBackColor = False
        '
        '_COMMAND_X_STOP_0
        '
        Me._COMMAND_X_STOP_0.BackColor = System.Drawing.SystemColors.Control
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
        Me._COMMAND_X_STOP_0.UseVisualStyleBackColor = False
        '
        '_COMMAND_BUTTON_X_RUN_P_0
        '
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
        Me._COMMAND_BUTTON_X_RUN_P_0.UseVisualStyleBackColor = False
        '
        '_TEXT_X_PLS_0
        '
        Me._TEXT_X_PLS_0.AcceptsReturn = True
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
        '
        '_TEXT_X_SPD_0
        '
        Me._TEXT_X_SPD_0.AcceptsReturn = True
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
        '
        '_Label3_19
        '
        Me._Label3_19.AutoSize = True
        Me._Label3_19.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_19, CType(19, Short))
        Me._Label3_19.Location = New System.Drawing.Point(282, 217)
        Me._Label3_19.Name = "_Label3_19"
        Me._Label3_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_19.Size = New System.Drawing.Size(23, 12)
        Me._Label3_19.TabIndex = 59
        Me._Label3_19.Text = "RR5"
        '
        '_LABEL_RR5_0
        '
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
        Me._LABEL_RR5_0.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        '_Label3_18
        '
        Me._Label3_18.AutoSize = True
        Me._Label3_18.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_18, CType(18, Short))
        Me._Label3_18.Location = New System.Drawing.Point(282, 200)
        Me._Label3_18.Name = "_Label3_18"
        Me._Label3_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_18.Size = New System.Drawing.Size(23, 12)
        Me._Label3_18.TabIndex = 57
        Me._Label3_18.Text = "RR4"
        '
        '_LABEL_RR4_0
        '
        Me._LABEL_RR4_0.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_RR4_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_RR4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_RR4_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_RR4.SetIndex(Me._LABEL_RR4_0, CType(0, Short))
        Me._LABEL_RR4_0.Location = New System.Drawing.Point(307, 197)
        Me._LABEL_RR4_0.Name = "_LABEL_RR4_0"
        Me._LABEL_RR4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_RR4_0.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_RR4_0.TabIndex = 56
        Me._LABEL_RR4_0.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_RR4_0.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        '_LABEL_U_LP_0
        '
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
        '
        '_LABEL_U_RR2_0
        '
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
        Me._LABEL_U_RR2_0.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        '_LABEL_U_RR1_0
        '
        Me._LABEL_U_RR1_0.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_U_RR1_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_U_RR1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_U_RR1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_U_RR1.SetIndex(Me._LABEL_U_RR1_0, CType(0, Short))
        Me._LABEL_U_RR1_0.Location = New System.Drawing.Point(307, 150)
        Me._LABEL_U_RR1_0.Name = "_LABEL_U_RR1_0"
        Me._LABEL_U_RR1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_U_RR1_0.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_U_RR1_0.TabIndex = 53
        Me._LABEL_U_RR1_0.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_U_RR1_0.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        '_LABEL_Z_LP_0
        '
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
        '
        '_LABEL_Z_RR2_0
        '
        Me._LABEL_Z_RR2_0.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_Z_RR2_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_Z_RR2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_Z_RR2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Z_RR2.SetIndex(Me._LABEL_Z_RR2_0, CType(0, Short))
        Me._LABEL_Z_RR2_0.Location = New System.Drawing.Point(307, 128)
        Me._LABEL_Z_RR2_0.Name = "_LABEL_Z_RR2_0"
        Me._LABEL_Z_RR2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_Z_RR2_0.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_Z_RR2_0.TabIndex = 51
        Me._LABEL_Z_RR2_0.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_Z_RR2_0.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        '_LABEL_Z_RR1_0
        '
        Me._LABEL_Z_RR1_0.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_Z_RR1_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_Z_RR1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_Z_RR1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Z_RR1.SetIndex(Me._LABEL_Z_RR1_0, CType(0, Short))
        Me._LABEL_Z_RR1_0.Location = New System.Drawing.Point(307, 110)
        Me._LABEL_Z_RR1_0.Name = "_LABEL_Z_RR1_0"
        Me._LABEL_Z_RR1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_Z_RR1_0.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_Z_RR1_0.TabIndex = 50
        Me._LABEL_Z_RR1_0.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_Z_RR1_0.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        '_LABEL_Y_LP_0
        '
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
        '
        '_LABEL_Y_RR2_0
        '
        Me._LABEL_Y_RR2_0.BackColor = System.Drawing.SystemColors.Control
        Me._LABEL_Y_RR2_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LABEL_Y_RR2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LABEL_Y_RR2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LABEL_Y_RR2.SetIndex(Me._LABEL_Y_RR2_0, CType(0, Short))
        Me._LABEL_Y_RR2_0.Location = New System.Drawing.Point(307, 88)
        Me._LABEL_Y_RR2_0.Name = "_LABEL_Y_RR2_0"
        Me._LABEL_Y_RR2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LABEL_Y_RR2_0.Size = New System.Drawing.Size(212, 17)
        Me._LABEL_Y_RR2_0.TabIndex = 48
        Me._LABEL_Y_RR2_0.Text = "○○○○○○○○　○○○○○○○○"
        Me._LABEL_Y_RR2_0.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        '_LABEL_Y_RR1_0
        '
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
        Me._LABEL_Y_RR1_0.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        '_LABEL_X_LP_0
        '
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
        '
        '_Label1_8
        '
        Me._Label1_8.AutoSize = True
        Me._Label1_8.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_8, CType(8, Short))
        Me._Label1_8.Location = New System.Drawing.Point(525, 12)
        Me._Label1_8.Name = "_Label1_8"
        Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_8.Size = New System.Drawing.Size(77, 12)
        Me._Label1_8.TabIndex = 45
        Me._Label1_8.Text = "論理位置ｶｳﾝﾀ"
        Me._Label1_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label3_11
        '
        Me._Label3_11.AutoSize = True
        Me._Label3_11.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_11, CType(11, Short))
        Me._Label3_11.Location = New System.Drawing.Point(282, 50)
        Me._Label3_11.Name = "_Label3_11"
        Me._Label3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_11.Size = New System.Drawing.Size(23, 12)
        Me._Label3_11.TabIndex = 44
        Me._Label3_11.Text = "RR2"
        '
        '_LABEL_X_RR2_0
        '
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
        Me._LABEL_X_RR2_0.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        '_Label3_10
        '
        Me._Label3_10.AutoSize = True
        Me._Label3_10.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_10, CType(10, Short))
        Me._Label3_10.Location = New System.Drawing.Point(282, 34)
        Me._Label3_10.Name = "_Label3_10"
        Me._Label3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_10.Size = New System.Drawing.Size(23, 12)
        Me._Label3_10.TabIndex = 42
        Me._Label3_10.Text = "RR1"
        '
        '_LABEL_X_RR1_0
        '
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
        Me._LABEL_X_RR1_0.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        '_Label3_4
        '
        Me._Label3_4.AutoSize = True
        Me._Label3_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_4, CType(4, Short))
        Me._Label3_4.Location = New System.Drawing.Point(23, 212)
        Me._Label3_4.Name = "_Label3_4"
        Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_4.Size = New System.Drawing.Size(23, 12)
        Me._Label3_4.TabIndex = 40
        Me._Label3_4.Text = "RR0"
        '
        '_LABEL_RR0_0
        '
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
        Me._LABEL_RR0_0.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        '_Label3_3
        '
        Me._Label3_3.AutoSize = True
        Me._Label3_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_3, CType(3, Short))
        Me._Label3_3.Location = New System.Drawing.Point(14, 162)
        Me._Label3_3.Name = "_Label3_3"
        Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_3.Size = New System.Drawing.Size(11, 12)
        Me._Label3_3.TabIndex = 38
        Me._Label3_3.Text = "U"
        '
        '_Label2_3
        '
        Me._Label2_3.AutoSize = True
        Me._Label2_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_3, CType(3, Short))
        Me._Label2_3.Location = New System.Drawing.Point(42, 171)
        Me._Label2_3.Name = "_Label2_3"
        Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_3.Size = New System.Drawing.Size(29, 12)
        Me._Label2_3.TabIndex = 37
        Me._Label2_3.Text = "距離"
        '
        '_Label1_3
        '
        Me._Label1_3.AutoSize = True
        Me._Label1_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
        Me._Label1_3.Location = New System.Drawing.Point(41, 153)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(29, 12)
        Me._Label1_3.TabIndex = 36
        Me._Label1_3.Text = "速度"
        '
        '_Label3_2
        '
        Me._Label3_2.AutoSize = True
        Me._Label3_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_2, CType(2, Short))
        Me._Label3_2.Location = New System.Drawing.Point(15, 123)
        Me._Label3_2.Name = "_Label3_2"
        Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_2.Size = New System.Drawing.Size(11, 12)
        Me._Label3_2.TabIndex = 35
        Me._Label3_2.Text = "Z"
        '
        '_Label2_2
        '
        Me._Label2_2.AutoSize = True
        Me._Label2_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_2, CType(2, Short))
        Me._Label2_2.Location = New System.Drawing.Point(42, 132)
        Me._Label2_2.Name = "_Label2_2"
        Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_2.Size = New System.Drawing.Size(29, 12)
        Me._Label2_2.TabIndex = 34
        Me._Label2_2.Text = "距離"
        '
        '_Label1_2
        '
        Me._Label1_2.AutoSize = True
        Me._Label1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(42, 114)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(29, 12)
        Me._Label1_2.TabIndex = 33
        Me._Label1_2.Text = "速度"
        '
        '_Label3_1
        '
        Me._Label3_1.AutoSize = True
        Me._Label3_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_1, CType(1, Short))
        Me._Label3_1.Location = New System.Drawing.Point(15, 84)
        Me._Label3_1.Name = "_Label3_1"
        Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_1.Size = New System.Drawing.Size(11, 12)
        Me._Label3_1.TabIndex = 32
        Me._Label3_1.Text = "Y"
        '
        '_Label2_1
        '
        Me._Label2_1.AutoSize = True
        Me._Label2_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_1, CType(1, Short))
        Me._Label2_1.Location = New System.Drawing.Point(42, 93)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(29, 12)
        Me._Label2_1.TabIndex = 31
        Me._Label2_1.Text = "距離"
        '
        '_Label1_1
        '
        Me._Label1_1.AutoSize = True
        Me._Label1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(42, 75)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(29, 12)
        Me._Label1_1.TabIndex = 30
        Me._Label1_1.Text = "速度"
        '
        '_Label3_0
        '
        Me._Label3_0.AutoSize = True
        Me._Label3_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
        Me._Label3_0.Location = New System.Drawing.Point(15, 45)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_0.Size = New System.Drawing.Size(11, 12)
        Me._Label3_0.TabIndex = 29
        Me._Label3_0.Text = "X"
        '
        '_Label2_0
        '
        Me._Label2_0.AutoSize = True
        Me._Label2_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_0, CType(0, Short))
        Me._Label2_0.Location = New System.Drawing.Point(42, 54)
        Me._Label2_0.Name = "_Label2_0"
        Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_0.Size = New System.Drawing.Size(29, 12)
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
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(41, 36)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(29, 12)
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
        Me.Label3.SetIndex(Me._Label3_5, CType(5, Short))
        Me._Label3_5.Location = New System.Drawing.Point(282, 74)
        Me._Label3_5.Name = "_Label3_5"
        Me._Label3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_5.Size = New System.Drawing.Size(23, 12)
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
        Me.Label3.SetIndex(Me._Label3_6, CType(6, Short))
        Me._Label3_6.Location = New System.Drawing.Point(282, 90)
        Me._Label3_6.Name = "_Label3_6"
        Me._Label3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_6.Size = New System.Drawing.Size(23, 12)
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
        Me.Label3.SetIndex(Me._Label3_7, CType(7, Short))
        Me._Label3_7.Location = New System.Drawing.Point(282, 114)
        Me._Label3_7.Name = "_Label3_7"
        Me._Label3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_7.Size = New System.Drawing.Size(23, 12)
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
        Me.Label3.SetIndex(Me._Label3_8, CType(8, Short))
        Me._Label3_8.Location = New System.Drawing.Point(282, 130)
        Me._Label3_8.Name = "_Label3_8"
        Me._Label3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_8.Size = New System.Drawing.Size(23, 12)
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
        Me.Label3.SetIndex(Me._Label3_9, CType(9, Short))
        Me._Label3_9.Location = New System.Drawing.Point(282, 154)
        Me._Label3_9.Name = "_Label3_9"
        Me._Label3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_9.Size = New System.Drawing.Size(23, 12)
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
        Me.Label3.SetIndex(Me._Label3_12, CType(12, Short))
        Me._Label3_12.Location = New System.Drawing.Point(282, 170)
        Me._Label3_12.Name = "_Label3_12"
        Me._Label3_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_12.Size = New System.Drawing.Size(23, 12)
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
        Me.Frame1.PerformLayout()
        Me._FrameIc_1.ResumeLayout(False)
        Me._FrameIc_1.PerformLayout()
        Me._FrameIc_0.ResumeLayout(False)
        Me._FrameIc_0.PerformLayout()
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
