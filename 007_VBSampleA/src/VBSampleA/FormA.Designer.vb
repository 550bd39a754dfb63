Namespace VBSampleA
Partial Class FormA
	Inherits System.Windows.Forms.Form
    'Dispose メソッドのオーバーロード
	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Windows フォーム デザイナで必要
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Timer1 As System.Windows.Forms.Timer
	Public WithEvents Command3 As System.Windows.Forms.Button
	Public WithEvents _CmdDrvStop_0 As System.Windows.Forms.Button
    Public WithEvents _TextPulse_0 As System.Windows.Forms.TextBox
    Public WithEvents _CmdDrvMns_0 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvPls_0 As System.Windows.Forms.Button
    Public WithEvents _lblXLp_0 As System.Windows.Forms.Label
    Public WithEvents _lblX_Status_0 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents _lblXLMTM_0 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents _lblXLMTP_0 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents _CmdDrvPls_1 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvMns_1 As System.Windows.Forms.Button
    Public WithEvents _TextPulse_1 As System.Windows.Forms.TextBox
    Public WithEvents _CmdDrvStop_1 As System.Windows.Forms.Button
    Public WithEvents _lblXLp_1 As System.Windows.Forms.Label
    Public WithEvents _lblXLMTP_1 As System.Windows.Forms.Label
    Public WithEvents _lblXLMTM_1 As System.Windows.Forms.Label
    Public WithEvents _Lbl_IC_B_0 As System.Windows.Forms.Label
    Public WithEvents _lblX_Status_1 As System.Windows.Forms.Label
    Public WithEvents _Lbl_IC_B_1 As System.Windows.Forms.Label
    Public WithEvents _Lbl_IC_B_2 As System.Windows.Forms.Label
    Public WithEvents _Lbl_IC_B_3 As System.Windows.Forms.Label
    Public WithEvents _Lbl_IC_B_4 As System.Windows.Forms.Label
    Public WithEvents Frame_IC_B As System.Windows.Forms.GroupBox
    Public WithEvents CmdDrvMns As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents CmdDrvPls As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents CmdDrvStop As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents Lbl_IC_B As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents TextPulse As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents lblXLMTM As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblXLMTP As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblXLp As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblX_Status As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Command3 = New System.Windows.Forms.Button()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me._CmdDrvStop_0 = New System.Windows.Forms.Button()
        Me._TextPulse_0 = New System.Windows.Forms.TextBox()
        Me._CmdDrvMns_0 = New System.Windows.Forms.Button()
        Me._CmdDrvPls_0 = New System.Windows.Forms.Button()
        Me._lblXLp_0 = New System.Windows.Forms.Label()
        Me._lblX_Status_0 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me._lblXLMTM_0 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me._lblXLMTP_0 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Frame_IC_B = New System.Windows.Forms.GroupBox()
        Me._CmdDrvPls_1 = New System.Windows.Forms.Button()
        Me._CmdDrvMns_1 = New System.Windows.Forms.Button()
        Me._TextPulse_1 = New System.Windows.Forms.TextBox()
        Me._CmdDrvStop_1 = New System.Windows.Forms.Button()
        Me._lblXLp_1 = New System.Windows.Forms.Label()
        Me._lblXLMTP_1 = New System.Windows.Forms.Label()
        Me._lblXLMTM_1 = New System.Windows.Forms.Label()
        Me._Lbl_IC_B_0 = New System.Windows.Forms.Label()
        Me._lblX_Status_1 = New System.Windows.Forms.Label()
        Me._Lbl_IC_B_1 = New System.Windows.Forms.Label()
        Me._Lbl_IC_B_2 = New System.Windows.Forms.Label()
        Me._Lbl_IC_B_3 = New System.Windows.Forms.Label()
        Me._Lbl_IC_B_4 = New System.Windows.Forms.Label()
        Me.CmdDrvMns = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.CmdDrvPls = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.CmdDrvStop = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Lbl_IC_B = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.TextPulse = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.lblXLMTM = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblXLMTP = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblXLp = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblX_Status = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Frame1.SuspendLayout()
        Me.Frame_IC_B.SuspendLayout()
        CType(Me.CmdDrvMns, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmdDrvPls, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmdDrvStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lbl_IC_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextPulse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblXLMTM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblXLMTP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblXLp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblX_Status, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 20
        '
        'Command3
        '
        Me.Command3.BackColor = System.Drawing.SystemColors.Control
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Location = New System.Drawing.Point(512, 8)
        Me.Command3.Name = "Command3"
        Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3.Size = New System.Drawing.Size(65, 33)
        Me.Command3.TabIndex = 26
        Me.Command3.Text = "終了"
        Me.Command3.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me._CmdDrvStop_0)
        Me.Frame1.Controls.Add(Me._TextPulse_0)
        Me.Frame1.Controls.Add(Me._CmdDrvMns_0)
        Me.Frame1.Controls.Add(Me._CmdDrvPls_0)
        Me.Frame1.Controls.Add(Me._lblXLp_0)
        Me.Frame1.Controls.Add(Me._lblX_Status_0)
        Me.Frame1.Controls.Add(Me.Label4)
        Me.Frame1.Controls.Add(Me._lblXLMTM_0)
        Me.Frame1.Controls.Add(Me.Label7)
        Me.Frame1.Controls.Add(Me.Label2)
        Me.Frame1.Controls.Add(Me._lblXLMTP_0)
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(16, 48)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(273, 257)
        Me.Frame1.TabIndex = 13
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "IC - A"
        '
        '_CmdDrvStop_0
        '
        Me._CmdDrvStop_0.BackColor = System.Drawing.SystemColors.Control
        Me._CmdDrvStop_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._CmdDrvStop_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._CmdDrvStop_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdDrvStop.SetIndex(Me._CmdDrvStop_0, CType(0, Short))
        Me._CmdDrvStop_0.Location = New System.Drawing.Point(192, 200)
        Me._CmdDrvStop_0.Name = "_CmdDrvStop_0"
        Me._CmdDrvStop_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CmdDrvStop_0.Size = New System.Drawing.Size(49, 33)
        Me._CmdDrvStop_0.TabIndex = 17
        Me._CmdDrvStop_0.Text = "停止"
        Me._CmdDrvStop_0.UseVisualStyleBackColor = False
        '
        '_TextPulse_0
        '
        Me._TextPulse_0.AcceptsReturn = True
        Me._TextPulse_0.BackColor = System.Drawing.SystemColors.Window
        Me._TextPulse_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPulse_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TextPulse_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextPulse.SetIndex(Me._TextPulse_0, CType(0, Short))
        Me._TextPulse_0.Location = New System.Drawing.Point(160, 160)
        Me._TextPulse_0.MaxLength = 0
        Me._TextPulse_0.Name = "_TextPulse_0"
        Me._TextPulse_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPulse_0.Size = New System.Drawing.Size(97, 25)
        Me._TextPulse_0.TabIndex = 16
        Me._TextPulse_0.Text = "10000"
        Me._TextPulse_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_CmdDrvMns_0
        '
        Me._CmdDrvMns_0.BackColor = System.Drawing.SystemColors.Control
        Me._CmdDrvMns_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._CmdDrvMns_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._CmdDrvMns_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdDrvMns.SetIndex(Me._CmdDrvMns_0, CType(0, Short))
        Me._CmdDrvMns_0.Location = New System.Drawing.Point(120, 200)
        Me._CmdDrvMns_0.Name = "_CmdDrvMns_0"
        Me._CmdDrvMns_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CmdDrvMns_0.Size = New System.Drawing.Size(49, 33)
        Me._CmdDrvMns_0.TabIndex = 15
        Me._CmdDrvMns_0.Text = "-"
        Me._CmdDrvMns_0.UseVisualStyleBackColor = False
        '
        '_CmdDrvPls_0
        '
        Me._CmdDrvPls_0.BackColor = System.Drawing.SystemColors.Control
        Me._CmdDrvPls_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._CmdDrvPls_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._CmdDrvPls_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdDrvPls.SetIndex(Me._CmdDrvPls_0, CType(0, Short))
        Me._CmdDrvPls_0.Location = New System.Drawing.Point(48, 200)
        Me._CmdDrvPls_0.Name = "_CmdDrvPls_0"
        Me._CmdDrvPls_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CmdDrvPls_0.Size = New System.Drawing.Size(49, 33)
        Me._CmdDrvPls_0.TabIndex = 14
        Me._CmdDrvPls_0.Text = "+"
        Me._CmdDrvPls_0.UseVisualStyleBackColor = False
        '
        '_lblXLp_0
        '
        Me._lblXLp_0.BackColor = System.Drawing.Color.White
        Me._lblXLp_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._lblXLp_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblXLp_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblXLp_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblXLp.SetIndex(Me._lblXLp_0, CType(0, Short))
        Me._lblXLp_0.Location = New System.Drawing.Point(160, 128)
        Me._lblXLp_0.Name = "_lblXLp_0"
        Me._lblXLp_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblXLp_0.Size = New System.Drawing.Size(97, 25)
        Me._lblXLp_0.TabIndex = 31
        Me._lblXLp_0.Text = "0"
        Me._lblXLp_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_lblX_Status_0
        '
        Me._lblX_Status_0.BackColor = System.Drawing.Color.White
        Me._lblX_Status_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._lblX_Status_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblX_Status_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblX_Status_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblX_Status.SetIndex(Me._lblX_Status_0, CType(0, Short))
        Me._lblX_Status_0.Location = New System.Drawing.Point(160, 32)
        Me._lblX_Status_0.Name = "_lblX_Status_0"
        Me._lblX_Status_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblX_Status_0.Size = New System.Drawing.Size(97, 25)
        Me._lblX_Status_0.TabIndex = 25
        Me._lblX_Status_0.Text = "エラー無し"
        Me._lblX_Status_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(8, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(145, 25)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "X軸 ｽﾃｰﾀｽ(RR0, D4)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblXLMTM_0
        '
        Me._lblXLMTM_0.BackColor = System.Drawing.Color.White
        Me._lblXLMTM_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._lblXLMTM_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblXLMTM_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblXLMTM_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblXLMTM.SetIndex(Me._lblXLMTM_0, CType(0, Short))
        Me._lblXLMTM_0.Location = New System.Drawing.Point(160, 96)
        Me._lblXLMTM_0.Name = "_lblXLMTM_0"
        Me._lblXLMTM_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblXLMTM_0.Size = New System.Drawing.Size(57, 25)
        Me._lblXLMTM_0.TabIndex = 23
        Me._lblXLMTM_0.Text = "OFF"
        Me._lblXLMTM_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(8, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(145, 25)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "X軸LMT-"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(8, 128)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(145, 25)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "X軸論理位置カウンタ"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblXLMTP_0
        '
        Me._lblXLMTP_0.BackColor = System.Drawing.Color.White
        Me._lblXLMTP_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._lblXLMTP_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblXLMTP_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblXLMTP_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblXLMTP.SetIndex(Me._lblXLMTP_0, CType(0, Short))
        Me._lblXLMTP_0.Location = New System.Drawing.Point(160, 64)
        Me._lblXLMTP_0.Name = "_lblXLMTP_0"
        Me._lblXLMTP_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblXLMTP_0.Size = New System.Drawing.Size(57, 25)
        Me._lblXLMTP_0.TabIndex = 20
        Me._lblXLMTP_0.Text = "OFF"
        Me._lblXLMTP_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(8, 160)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(145, 25)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "出力パルス数"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(145, 25)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "X軸LMT+"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frame_IC_B
        '
        Me.Frame_IC_B.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_IC_B.Controls.Add(Me._CmdDrvPls_1)
        Me.Frame_IC_B.Controls.Add(Me._CmdDrvMns_1)
        Me.Frame_IC_B.Controls.Add(Me._TextPulse_1)
        Me.Frame_IC_B.Controls.Add(Me._CmdDrvStop_1)
        Me.Frame_IC_B.Controls.Add(Me._lblXLp_1)
        Me.Frame_IC_B.Controls.Add(Me._lblXLMTP_1)
        Me.Frame_IC_B.Controls.Add(Me._lblXLMTM_1)
        Me.Frame_IC_B.Controls.Add(Me._Lbl_IC_B_0)
        Me.Frame_IC_B.Controls.Add(Me._lblX_Status_1)
        Me.Frame_IC_B.Controls.Add(Me._Lbl_IC_B_1)
        Me.Frame_IC_B.Controls.Add(Me._Lbl_IC_B_2)
        Me.Frame_IC_B.Controls.Add(Me._Lbl_IC_B_3)
        Me.Frame_IC_B.Controls.Add(Me._Lbl_IC_B_4)
        Me.Frame_IC_B.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame_IC_B.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame_IC_B.Location = New System.Drawing.Point(304, 48)
        Me.Frame_IC_B.Name = "Frame_IC_B"
        Me.Frame_IC_B.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame_IC_B.Size = New System.Drawing.Size(273, 257)
        Me.Frame_IC_B.TabIndex = 0
        Me.Frame_IC_B.TabStop = False
        Me.Frame_IC_B.Text = "IC - B"
        '
        '_CmdDrvPls_1
        '
        Me._CmdDrvPls_1.BackColor = System.Drawing.SystemColors.Control
        Me._CmdDrvPls_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._CmdDrvPls_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._CmdDrvPls_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdDrvPls.SetIndex(Me._CmdDrvPls_1, CType(1, Short))
        Me._CmdDrvPls_1.Location = New System.Drawing.Point(48, 200)
        Me._CmdDrvPls_1.Name = "_CmdDrvPls_1"
        Me._CmdDrvPls_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CmdDrvPls_1.Size = New System.Drawing.Size(49, 33)
        Me._CmdDrvPls_1.TabIndex = 4
        Me._CmdDrvPls_1.Text = "+"
        Me._CmdDrvPls_1.UseVisualStyleBackColor = False
        '
        '_CmdDrvMns_1
        '
        Me._CmdDrvMns_1.BackColor = System.Drawing.SystemColors.Control
        Me._CmdDrvMns_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._CmdDrvMns_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._CmdDrvMns_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdDrvMns.SetIndex(Me._CmdDrvMns_1, CType(1, Short))
        Me._CmdDrvMns_1.Location = New System.Drawing.Point(120, 200)
        Me._CmdDrvMns_1.Name = "_CmdDrvMns_1"
        Me._CmdDrvMns_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CmdDrvMns_1.Size = New System.Drawing.Size(49, 33)
        Me._CmdDrvMns_1.TabIndex = 3
        Me._CmdDrvMns_1.Text = "-"
        Me._CmdDrvMns_1.UseVisualStyleBackColor = False
        '
        '_TextPulse_1
        '
        Me._TextPulse_1.AcceptsReturn = True
        Me._TextPulse_1.BackColor = System.Drawing.SystemColors.Window
        Me._TextPulse_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPulse_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TextPulse_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextPulse.SetIndex(Me._TextPulse_1, CType(1, Short))
        Me._TextPulse_1.Location = New System.Drawing.Point(160, 160)
        Me._TextPulse_1.MaxLength = 0
        Me._TextPulse_1.Name = "_TextPulse_1"
        Me._TextPulse_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPulse_1.Size = New System.Drawing.Size(97, 25)
        Me._TextPulse_1.TabIndex = 2
        Me._TextPulse_1.Text = "10000"
        Me._TextPulse_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_CmdDrvStop_1
        '
        Me._CmdDrvStop_1.BackColor = System.Drawing.SystemColors.Control
        Me._CmdDrvStop_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._CmdDrvStop_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._CmdDrvStop_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdDrvStop.SetIndex(Me._CmdDrvStop_1, CType(1, Short))
        Me._CmdDrvStop_1.Location = New System.Drawing.Point(192, 200)
        Me._CmdDrvStop_1.Name = "_CmdDrvStop_1"
        Me._CmdDrvStop_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CmdDrvStop_1.Size = New System.Drawing.Size(49, 33)
        Me._CmdDrvStop_1.TabIndex = 1
        Me._CmdDrvStop_1.Text = "停止"
        Me._CmdDrvStop_1.UseVisualStyleBackColor = False
        '
        '_lblXLp_1
        '
        Me._lblXLp_1.BackColor = System.Drawing.Color.White
        Me._lblXLp_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._lblXLp_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblXLp_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblXLp_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblXLp.SetIndex(Me._lblXLp_1, CType(1, Short))
        Me._lblXLp_1.Location = New System.Drawing.Point(160, 128)
        Me._lblXLp_1.Name = "_lblXLp_1"
        Me._lblXLp_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblXLp_1.Size = New System.Drawing.Size(97, 25)
        Me._lblXLp_1.TabIndex = 32
        Me._lblXLp_1.Text = "0"
        Me._lblXLp_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_lblXLMTP_1
        '
        Me._lblXLMTP_1.BackColor = System.Drawing.Color.White
        Me._lblXLMTP_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._lblXLMTP_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblXLMTP_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblXLMTP_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblXLMTP.SetIndex(Me._lblXLMTP_1, CType(1, Short))
        Me._lblXLMTP_1.Location = New System.Drawing.Point(160, 64)
        Me._lblXLMTP_1.Name = "_lblXLMTP_1"
        Me._lblXLMTP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblXLMTP_1.Size = New System.Drawing.Size(57, 25)
        Me._lblXLMTP_1.TabIndex = 12
        Me._lblXLMTP_1.Text = "OFF"
        Me._lblXLMTP_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_lblXLMTM_1
        '
        Me._lblXLMTM_1.BackColor = System.Drawing.Color.White
        Me._lblXLMTM_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._lblXLMTM_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblXLMTM_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblXLMTM_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblXLMTM.SetIndex(Me._lblXLMTM_1, CType(1, Short))
        Me._lblXLMTM_1.Location = New System.Drawing.Point(160, 96)
        Me._lblXLMTM_1.Name = "_lblXLMTM_1"
        Me._lblXLMTM_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblXLMTM_1.Size = New System.Drawing.Size(57, 25)
        Me._lblXLMTM_1.TabIndex = 11
        Me._lblXLMTM_1.Text = "OFF"
        Me._lblXLMTM_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lbl_IC_B_0
        '
        Me._Lbl_IC_B_0.BackColor = System.Drawing.SystemColors.Control
        Me._Lbl_IC_B_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lbl_IC_B_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lbl_IC_B_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_IC_B.SetIndex(Me._Lbl_IC_B_0, CType(0, Short))
        Me._Lbl_IC_B_0.Location = New System.Drawing.Point(8, 32)
        Me._Lbl_IC_B_0.Name = "_Lbl_IC_B_0"
        Me._Lbl_IC_B_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lbl_IC_B_0.Size = New System.Drawing.Size(145, 25)
        Me._Lbl_IC_B_0.TabIndex = 10
        Me._Lbl_IC_B_0.Text = "X軸 ｽﾃｰﾀｽ(RR0, D4)"
        Me._Lbl_IC_B_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblX_Status_1
        '
        Me._lblX_Status_1.BackColor = System.Drawing.Color.White
        Me._lblX_Status_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._lblX_Status_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblX_Status_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblX_Status_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblX_Status.SetIndex(Me._lblX_Status_1, CType(1, Short))
        Me._lblX_Status_1.Location = New System.Drawing.Point(160, 32)
        Me._lblX_Status_1.Name = "_lblX_Status_1"
        Me._lblX_Status_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblX_Status_1.Size = New System.Drawing.Size(97, 25)
        Me._lblX_Status_1.TabIndex = 9
        Me._lblX_Status_1.Text = "エラー無し"
        Me._lblX_Status_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Lbl_IC_B_1
        '
        Me._Lbl_IC_B_1.BackColor = System.Drawing.SystemColors.Control
        Me._Lbl_IC_B_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lbl_IC_B_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lbl_IC_B_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_IC_B.SetIndex(Me._Lbl_IC_B_1, CType(1, Short))
        Me._Lbl_IC_B_1.Location = New System.Drawing.Point(8, 64)
        Me._Lbl_IC_B_1.Name = "_Lbl_IC_B_1"
        Me._Lbl_IC_B_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lbl_IC_B_1.Size = New System.Drawing.Size(145, 25)
        Me._Lbl_IC_B_1.TabIndex = 8
        Me._Lbl_IC_B_1.Text = "X軸LMT+"
        Me._Lbl_IC_B_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Lbl_IC_B_2
        '
        Me._Lbl_IC_B_2.BackColor = System.Drawing.SystemColors.Control
        Me._Lbl_IC_B_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lbl_IC_B_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lbl_IC_B_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_IC_B.SetIndex(Me._Lbl_IC_B_2, CType(2, Short))
        Me._Lbl_IC_B_2.Location = New System.Drawing.Point(8, 96)
        Me._Lbl_IC_B_2.Name = "_Lbl_IC_B_2"
        Me._Lbl_IC_B_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lbl_IC_B_2.Size = New System.Drawing.Size(145, 25)
        Me._Lbl_IC_B_2.TabIndex = 7
        Me._Lbl_IC_B_2.Text = "X軸LMT-"
        Me._Lbl_IC_B_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Lbl_IC_B_3
        '
        Me._Lbl_IC_B_3.BackColor = System.Drawing.SystemColors.Control
        Me._Lbl_IC_B_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lbl_IC_B_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lbl_IC_B_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_IC_B.SetIndex(Me._Lbl_IC_B_3, CType(3, Short))
        Me._Lbl_IC_B_3.Location = New System.Drawing.Point(8, 128)
        Me._Lbl_IC_B_3.Name = "_Lbl_IC_B_3"
        Me._Lbl_IC_B_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lbl_IC_B_3.Size = New System.Drawing.Size(145, 25)
        Me._Lbl_IC_B_3.TabIndex = 6
        Me._Lbl_IC_B_3.Text = "X軸論理位置カウンタ"
        Me._Lbl_IC_B_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Lbl_IC_B_4
        '
        Me._Lbl_IC_B_4.BackColor = System.Drawing.SystemColors.Control
        Me._Lbl_IC_B_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lbl_IC_B_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lbl_IC_B_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_IC_B.SetIndex(Me._Lbl_IC_B_4, CType(4, Short))
        Me._Lbl_IC_B_4.Location = New System.Drawing.Point(8, 160)
        Me._Lbl_IC_B_4.Name = "_Lbl_IC_B_4"
        Me._Lbl_IC_B_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lbl_IC_B_4.Size = New System.Drawing.Size(145, 25)
        Me._Lbl_IC_B_4.TabIndex = 5
        Me._Lbl_IC_B_4.Text = "出力パルス数"
        Me._Lbl_IC_B_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(594, 320)
        Me.Controls.Add(Me.Command3)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Frame_IC_B)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "ＭＣボード  サンプルＡ　　定量ドライブとリミット表示"
        Me.Frame1.ResumeLayout(False)
        Me.Frame_IC_B.ResumeLayout(False)
        CType(Me.CmdDrvMns, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmdDrvPls, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmdDrvStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lbl_IC_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextPulse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblXLMTM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblXLMTP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblXLp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblX_Status, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
