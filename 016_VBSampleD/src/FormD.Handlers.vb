' Event handlers for a form that drives a motion board opened as board 0. Form1_Load initialises
' board info, opens the board, disables the controls the detected hardware cannot use and then
' starts Timer1. Each Run button validates its speed and pulse text, then sends speed, pulse count
' and a drive command for one IC and axis, while each Stop button sends CMD_STOP_DEC. Timer1_Tick
' polls each IC's status registers and positions and redraws only the labels whose values changed,
' showing registers through ChgStrFromInt. gBdOpenFlg records whether the board is open so
' Form1_Closed stops the timer and closes the board only once, and the port check boxes keep a bit
' image per port that is written whole on every change.
Option Strict Off
Option Explicit On
Partial Friend Class FormD
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' Returns one shared form instance, creating a fresh FormD whenever none exists yet or the
    ''' previous one has been disposed, so a caller after a close gets a new live form rather than
    ''' the disposed one; the setter replaces the shared instance outright.
    ''' </summary>
    Public Shared Property DefInstance() As FormD
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' m_InitializingDefInstance is True only while the constructor call below runs and
                ' is cleared right after it.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New FormD
                m_InitializingDefInstance = False
            End If
            ' Assigning to the property name inside Get sets the value that Get returns.
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As FormD)
            m_vb6FormDefInstance = Value
        End Set
    End Property

#End Region


    '*----------------------------------------------------------------------------*
    '* チェック関数
    '*----------------------------------------------------------------------------*
    'パルス値チェック（返り値 False:範囲外として繰越禁止）
    Private Function CheckPulse(ByRef PulseStr As String) As Boolean
        ' The accepted range is 0 to 4294967295 inclusive, the largest value an unsigned 32-bit
        ' count can hold; Val reads the leading number, so "-1" or "4294967296" fail, while text
        ' with no number reads as 0 and passes.
        If Val(PulseStr) < 0 Or Val(PulseStr) > 4294967295# Then
            MsgBox("距離が範囲外です。")
            CheckPulse = False
        Else
            CheckPulse = True
        End If
    End Function


    '速度チェック（返り値 False:範囲外として繰越禁止）
    Private Function CheckSpeed(ByRef SpeedStr As String) As Boolean
        Dim Speed As Double

        ' Val returns a Double and Math.Round rounds it to a whole number, so "0.6" becomes 1 and
        ' "8000.4" becomes 8000, and both pass.
        Speed = Math.Round(Val(SpeedStr))
        ' Values that round to 0, such as "0.4" or non-numeric text that Val reads as 0, are
        ' rejected along with anything above 8000.
        If Speed < 1 Or Speed > 8000 Then
            MsgBox("速度が範囲外です。速度は、1～8000です。")
            CheckSpeed = False
        Else
            CheckSpeed = True
        End If
    End Function


    '*----------------------------------------------------------------------------*
    '* 右移動ボタンをクリックしたときの処理
    '*----------------------------------------------------------------------------*
    Private Sub COMMAND_BUTTON_X_RUN_M_Click( _
         ByVal eventSender As System.Object, _
         ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_X_RUN_M.Click

        ' IcNo is the control-array index of the clicked button; it selects both the IC passed to
        ' the board calls and which speed and pulse text boxes are read.
        Dim IcNo As Short ' IC番号

        ' COMMAND_BUTTON_X_RUN[Index]
        IcNo = COMMAND_BUTTON_X_RUN_M.GetIndex(eventSender)

        '入力チェック
        If CheckSpeed(TEXT_X_SPD(IcNo).Text) = True Then
            ' Speed is checked before pulse, so with both invalid only the speed message appears
            ' and no board call is made.
            If CheckPulse(TEXT_X_PLS(IcNo).Text) = True Then
                ' Speed and pulse count are loaded before the drive command so the command starts
                ' with these values; the third argument 1 is the axis value every X handler uses,
                ' as 2, 4 and 8 are used by the Y, Z and U handlers.
                Call Nmc_Speed(0, IcNo, 1, Val(TEXT_X_SPD(IcNo).Text))
                Call Nmc_Pulse_VB(0, IcNo, 1, Val(TEXT_X_PLS(IcNo).Text))
                ' The "-" buttons send CMD_F_DRV_M and the "+" buttons CMD_F_DRV_P. That is the only
                ' difference between each pair of handlers.
                Call Nmc_Command(0, IcNo, 1, CMD_F_DRV_M)
            End If
        End If

    End Sub


    '*----------------------------------------------------------------------------*
    '* 左移動ボタンをクリックしたときの処理
    '*----------------------------------------------------------------------------*
    Private Sub COMMAND_BUTTON_X_RUN_P_Click( _
         ByVal eventSender As System.Object, _
         ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_X_RUN_P.Click

        ' Same index lookup as the minus-direction X handler, so the same IcNo picks the same text
        ' boxes.
        Dim IcNo As Short ' IC番号

        ' COMMAND_BUTTON_X_RUN[Index]
        IcNo = COMMAND_BUTTON_X_RUN_P.GetIndex(eventSender)

        '入力チェック
        If CheckSpeed(TEXT_X_SPD(IcNo).Text) = True Then
            If CheckPulse(TEXT_X_PLS(IcNo).Text) = True Then
                Call Nmc_Speed(0, IcNo, 1, Val(TEXT_X_SPD(IcNo).Text))
                Call Nmc_Pulse_VB(0, IcNo, 1, Val(TEXT_X_PLS(IcNo).Text))
                ' Only this command differs from the minus-direction X handler.
                Call Nmc_Command(0, IcNo, 1, CMD_F_DRV_P)
            End If
        End If

    End Sub


    '*----------------------------------------------------------------------------*
    '* 前移動ボタンをクリックしたときの処理
    '*----------------------------------------------------------------------------*
    Private Sub COMMAND_BUTTON_Y_RUN_M_Click( _
         ByVal eventSender As System.Object, _
         ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_Y_RUN_M.Click

        ' The Y handlers read TEXT_Y_SPD and TEXT_Y_PLS at the button's index.
        Dim IcNo As Short ' IC番号

        ' COMMAND_BUTTON_Y_RUN[Index]
        IcNo = COMMAND_BUTTON_Y_RUN_M.GetIndex(eventSender)

        '入力チェック
        If CheckSpeed(TEXT_Y_SPD(IcNo).Text) = True Then
            If CheckPulse(TEXT_Y_PLS(IcNo).Text) = True Then
                ' Axis value 2 is passed to all three calls so speed, pulse and command reach the
                ' same axis.
                Call Nmc_Speed(0, IcNo, 2, Val(TEXT_Y_SPD(IcNo).Text))
                Call Nmc_Pulse_VB(0, IcNo, 2, Val(TEXT_Y_PLS(IcNo).Text))
                Call Nmc_Command(0, IcNo, 2, CMD_F_DRV_M)
            End If
        End If

    End Sub


    '*----------------------------------------------------------------------------*
    '* 後ろ移動ボタンをクリックしたときの処理
    '*----------------------------------------------------------------------------*
    Private Sub COMMAND_BUTTON_Y_RUN_P_Click( _
         ByVal eventSender As System.Object, _
         ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_Y_RUN_P.Click

        ' Same index lookup as the minus-direction Y handler.
        Dim IcNo As Short ' IC番号

        ' COMMAND_BUTTON_Y_RUN[Index]
        IcNo = COMMAND_BUTTON_Y_RUN_P.GetIndex(eventSender)

        '入力チェック
        If CheckSpeed(TEXT_Y_SPD(IcNo).Text) = True Then
            If CheckPulse(TEXT_Y_PLS(IcNo).Text) = True Then
                Call Nmc_Speed(0, IcNo, 2, Val(TEXT_Y_SPD(IcNo).Text))
                Call Nmc_Pulse_VB(0, IcNo, 2, Val(TEXT_Y_PLS(IcNo).Text))
                Call Nmc_Command(0, IcNo, 2, CMD_F_DRV_P)
            End If
        End If

    End Sub


    '*----------------------------------------------------------------------------*
    '* 上移動ボタンをクリックしたときの処理
    '*----------------------------------------------------------------------------*
    Private Sub COMMAND_BUTTON_Z_RUN_M_Click( _
         ByVal eventSender As System.Object, _
         ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_Z_RUN_M.Click

        ' The Z handlers read TEXT_Z_SPD and TEXT_Z_PLS at the button's index.
        Dim IcNo As Short ' IC番号

        ' COMMAND_BUTTON_Z_RUN[Index]
        IcNo = COMMAND_BUTTON_Z_RUN_M.GetIndex(eventSender)

        '入力チェック
        If CheckSpeed(TEXT_Z_SPD(IcNo).Text) = True Then
            If CheckPulse(TEXT_Z_PLS(IcNo).Text) = True Then
                ' Z handlers use axis value 4 in all three calls.
                Call Nmc_Speed(0, IcNo, 4, Val(TEXT_Z_SPD(IcNo).Text))
                Call Nmc_Pulse_VB(0, IcNo, 4, Val(TEXT_Z_PLS(IcNo).Text))
                Call Nmc_Command(0, IcNo, 4, CMD_F_DRV_M)
            End If
        End If


    End Sub


    '*----------------------------------------------------------------------------*
    '* 下移動ボタンをクリックしたときの処理
    '*----------------------------------------------------------------------------*
    Private Sub COMMAND_BUTTON_Z_RUN_P_Click( _
         ByVal eventSender As System.Object, _
         ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_Z_RUN_P.Click

        ' Same index lookup as the minus-direction Z handler.
        Dim IcNo As Short ' IC番号

        ' COMMAND_BUTTON_Z_RUN[Index]
        IcNo = COMMAND_BUTTON_Z_RUN_P.GetIndex(eventSender)

        '入力チェック
        If CheckSpeed(TEXT_Z_SPD(IcNo).Text) = True Then
            If CheckPulse(TEXT_Z_PLS(IcNo).Text) = True Then
                Call Nmc_Speed(0, IcNo, 4, Val(TEXT_Z_SPD(IcNo).Text))
                Call Nmc_Pulse_VB(0, IcNo, 4, Val(TEXT_Z_PLS(IcNo).Text))
                Call Nmc_Command(0, IcNo, 4, CMD_F_DRV_P)
            End If
        End If

    End Sub


    '*----------------------------------------------------------------------------*
    '* U軸移動ボタンをクリックしたときの処理
    '*----------------------------------------------------------------------------*
    Private Sub COMMAND_BUTTON_U_RUN_M_Click( _
         ByVal eventSender As System.Object, _
         ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_U_RUN_M.Click

        ' The U handlers read TEXT_U_SPD and TEXT_U_PLS at the button's index.
        Dim IcNo As Short ' IC番号

        ' COMMAND_BUTTON_U_RUN[Index]
        IcNo = COMMAND_BUTTON_U_RUN_M.GetIndex(eventSender)

        '入力チェック
        If CheckSpeed(TEXT_U_SPD(IcNo).Text) = True Then
            If CheckPulse(TEXT_U_PLS(IcNo).Text) = True Then
                ' U handlers use axis value 8 in all three calls.
                Call Nmc_Speed(0, IcNo, 8, Val(TEXT_U_SPD(IcNo).Text))
                Call Nmc_Pulse_VB(0, IcNo, 8, Val(TEXT_U_PLS(IcNo).Text))
                Call Nmc_Command(0, IcNo, 8, CMD_F_DRV_M)
            End If
        End If


    End Sub


    '*----------------------------------------------------------------------------*
    '* U軸移動ボタンをクリックしたときの処理
    '*----------------------------------------------------------------------------*
    Private Sub COMMAND_BUTTON_U_RUN_P_Click( _
         ByVal eventSender As System.Object, _
         ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_U_RUN_P.Click

        ' Same index lookup as the minus-direction U handler.
        Dim IcNo As Short ' IC番号

        ' COMMAND_BUTTON_U_RUN[Index]
        IcNo = COMMAND_BUTTON_U_RUN_P.GetIndex(eventSender)

        '入力チェック
        If CheckSpeed(TEXT_U_SPD(IcNo).Text) = True Then
            If CheckPulse(TEXT_U_PLS(IcNo).Text) = True Then
                Call Nmc_Speed(0, IcNo, 8, Val(TEXT_U_SPD(IcNo).Text))
                Call Nmc_Pulse_VB(0, IcNo, 8, Val(TEXT_U_PLS(IcNo).Text))
                Call Nmc_Command(0, IcNo, 8, CMD_F_DRV_P)
            End If
        End If

    End Sub


    '*----------------------------------------------------------------------------*
    '* X軸停止ボタンをクリックしたときの処理
    '*----------------------------------------------------------------------------*
    Private Sub COMMAND_X_STOP_Click( _
         ByVal eventSender As System.Object, _
         ByVal eventArgs As System.EventArgs) Handles COMMAND_X_STOP.Click

        Dim IcNo As Short ' IC番号

        ' The stop button's index picks the IC, the same way the X Run buttons do.
        IcNo = COMMAND_X_STOP.GetIndex(eventSender)

        ' Only a command is sent; no validation is needed because no text box values are read.
        Call Nmc_Command(0, IcNo, 1, CMD_STOP_DEC)

    End Sub


    '*----------------------------------------------------------------------------*
    '* Y軸停止ボタンをクリックしたときの処理
    '*----------------------------------------------------------------------------*
    Private Sub COMMAND_Y_STOP_Click( _
         ByVal eventSender As System.Object, _
         ByVal eventArgs As System.EventArgs) Handles COMMAND_Y_STOP.Click

        Dim IcNo As Short ' IC番号

        IcNo = COMMAND_Y_STOP.GetIndex(eventSender)

        ' Axis value 2 matches the Y Run handlers.
        Call Nmc_Command(0, IcNo, 2, CMD_STOP_DEC)

    End Sub


    '*----------------------------------------------------------------------------*
    '* Z軸停止ボタンをクリックしたときの処理
    '*----------------------------------------------------------------------------*
    Private Sub COMMAND_Z_STOP_Click( _
         ByVal eventSender As System.Object, _
         ByVal eventArgs As System.EventArgs) Handles COMMAND_Z_STOP.Click

        Dim IcNo As Short ' IC番号

        IcNo = COMMAND_Z_STOP.GetIndex(eventSender)

        ' Axis value 4 matches the Z Run handlers.
        Call Nmc_Command(0, IcNo, 4, CMD_STOP_DEC)

    End Sub


    '*----------------------------------------------------------------------------*
    '* U軸停止ボタンをクリックしたときの処理
    '*----------------------------------------------------------------------------*
    Private Sub COMMAND_U_STOP_Click( _
         ByVal eventSender As System.Object, _
         ByVal eventArgs As System.EventArgs) Handles COMMAND_U_STOP.Click

        Dim IcNo As Short ' IC番号

        IcNo = COMMAND_U_STOP.GetIndex(eventSender)

        ' Axis value 8 matches the U Run handlers.
        Call Nmc_Command(0, IcNo, 8, CMD_STOP_DEC)

    End Sub


    '*----------------------------------------------------------------------------*
    '* フォーム[Form1]をロードしたときの処理
    '*----------------------------------------------------------------------------*
    Private Sub Form1_Load( _
         ByVal eventSender As System.Object, _
         ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Call InitBdInfo() 'ボード情報初期化

        ' The caption is read and written through DefInstance rather than Me, and the board number
        ' 0 is concatenated into it as text before the open is attempted.
        FormD.DefInstance.Text = FormD.DefInstance.Text & _
                "　　[ ボード " & 0 & " ]"
        'ボードのオープン
        If MC_Open(0, 0) = True Then
            ' This flag is what Form1_Closed checks before closing the board.
            gBdOpenFlg = True
            ' With one IC or fewer, the index-1 text boxes, buttons and labels listed in
            ' EnableCtrl_B are disabled, leaving the index-0 controls usable.
            If gIcCnt <= 1 Then
                Call EnableCtrl_B(False)
            End If
            ' The port A, B and C check boxes stay enabled only when gDeviceID is ID_MC8080P or
            ' ID_MC8082P.
            If gDeviceID <> ID_MC8080P And gDeviceID <> ID_MC8082P Then
                Call EnableCtrl_PortABC(False)
            End If

            ' The timer is enabled here only after a successful open.
            Timer1.Enabled = True
        Else
            ' On failure the flag is cleared and End then terminates the application immediately.
            gBdOpenFlg = False
            End
        End If

    End Sub


    '*----------------------------------------------------------------------------*
    '* B系統コントロールの使用可/不能設定
    '*----------------------------------------------------------------------------*
    Private Sub EnableCtrl_B(ByVal bEnable As Boolean)
        'テキストボックス
        Me.TEXT_X_SPD(1).Enabled = bEnable
        ' Index 1 in every control array belongs to the second IC, the same index Timer1_Tick and
        ' the click handlers use for it; these lines toggle its controls together.
        Me.TEXT_Y_SPD(1).Enabled = bEnable
        Me.TEXT_Z_SPD(1).Enabled = bEnable
        Me.TEXT_U_SPD(1).Enabled = bEnable
        Me.TEXT_X_PLS(1).Enabled = bEnable
        Me.TEXT_Y_PLS(1).Enabled = bEnable
        Me.TEXT_Z_PLS(1).Enabled = bEnable
        Me.TEXT_U_PLS(1).Enabled = bEnable
        ' ボタン(+)
        Me.COMMAND_BUTTON_X_RUN_P(1).Enabled = bEnable
        Me.COMMAND_BUTTON_Y_RUN_P(1).Enabled = bEnable
        Me.COMMAND_BUTTON_Z_RUN_P(1).Enabled = bEnable
        Me.COMMAND_BUTTON_U_RUN_P(1).Enabled = bEnable
        ' ボタン(STOP)   
        Me.COMMAND_X_STOP(1).Enabled = bEnable
        Me.COMMAND_Y_STOP(1).Enabled = bEnable
        Me.COMMAND_Z_STOP(1).Enabled = bEnable
        Me.COMMAND_U_STOP(1).Enabled = bEnable
        ' ボタン(-)
        Me.COMMAND_BUTTON_X_RUN_M(1).Enabled = bEnable
        Me.COMMAND_BUTTON_Y_RUN_M(1).Enabled = bEnable
        Me.COMMAND_BUTTON_Z_RUN_M(1).Enabled = bEnable
        Me.COMMAND_BUTTON_U_RUN_M(1).Enabled = bEnable
        ' ラベル
        Me.LABEL_X_RR1(1).Enabled = bEnable
        Me.LABEL_Y_RR1(1).Enabled = bEnable
        Me.LABEL_Z_RR1(1).Enabled = bEnable
        Me.LABEL_U_RR1(1).Enabled = bEnable
        Me.LABEL_X_RR2(1).Enabled = bEnable
        Me.LABEL_Y_RR2(1).Enabled = bEnable
        Me.LABEL_Z_RR2(1).Enabled = bEnable
        Me.LABEL_U_RR2(1).Enabled = bEnable
        Me.LABEL_X_LP(1).Enabled = bEnable
        Me.LABEL_Y_LP(1).Enabled = bEnable
        Me.LABEL_Z_LP(1).Enabled = bEnable
        Me.LABEL_U_LP(1).Enabled = bEnable
        ' The RR0, RR4 and RR5 labels exist per IC rather than per axis, matching the reads in
        ' Timer1_Tick that take no axis argument.
        Me.LABEL_RR0(1).Enabled = bEnable
        Me.LABEL_RR4(1).Enabled = bEnable
        Me.LABEL_RR5(1).Enabled = bEnable
    End Sub


    '*----------------------------------------------------------------------------*
    '* ポートA,B,Cコントロールの使用可/不能設定
    '*----------------------------------------------------------------------------*
    Private Sub EnableCtrl_PortABC(ByVal bEnable As Boolean)
        Dim i As Short

        ' Eight check boxes per port, indexes 0 to 7, one for each bit the port handlers write.
        For i = 0 To 7
            Me.CHECK_PortA(i).Enabled = bEnable
            Me.CHECK_PortB(i).Enabled = bEnable
            Me.CHECK_PortC(i).Enabled = bEnable
        Next i
    End Sub


    '*----------------------------------------------------------------------------*
    '* フォーム[Form1]が閉じられたときの処理
    '*----------------------------------------------------------------------------*
    Private Sub Form1_Closed( _
         ByVal eventSender As System.Object, _
         ByVal eventArgs As System.EventArgs) Handles Me.Closed

        ' Checking gBdOpenFlg keeps Nmc_Close from running when the open failed or the board is
        ' already closed.
        If gBdOpenFlg = True Then
            ' The timer is stopped before the close so no Tick reads registers from a board that
            ' is being closed.
            Timer1.Enabled = False
            Call Nmc_Close(0)
            gBdOpenFlg = False
        End If
    End Sub


    '*----------------------------------------------------------------------------*
    '* クロックイベントでの処理
    '*----------------------------------------------------------------------------*
    Private Sub Timer1_Tick( _
         ByVal eventSender As System.Object, _
         ByVal eventArgs As System.EventArgs) Handles Timer1.Tick

        ' Static arrays keep the last value shown for each IC between ticks; each has slots 0 and
        ' 1, indexed by the IC number i.
        Static svReg0(1) As Integer
        Static svReg4(1) As Integer
        Static svReg5(1) As Integer

        Static svX_RR1(1) As Integer
        Static svY_RR1(1) As Integer
        Static svZ_RR1(1) As Integer
        Static svU_RR1(1) As Integer

        Static svX_RR2(1) As Integer
        Static svY_RR2(1) As Integer
        Static svZ_RR2(1) As Integer
        Static svU_RR2(1) As Integer

        Static svX_LP(1) As Integer
        Static svY_LP(1) As Integer
        Static svZ_LP(1) As Integer
        Static svU_LP(1) As Integer

        Dim i As Integer

        Dim Reg0 As Integer
        Dim Reg4 As Integer
        Dim Reg5 As Integer
        Dim RegRR1 As Integer
        Dim RegRR2 As Integer
        Dim LP As Integer

        ' Nmc_ReadReg1 , Nmc_ReadReg2, 現在位置LPのリード
        For i = 0 To gIcCnt - 1

            ' RR0再描画処理
            Reg0 = Nmc_ReadReg0(0, i)
            ' A label is rewritten only when its register value differs from the cached one, so an
            ' unchanged register costs a read but no text update.
            If (Reg0 <> svReg0(i)) Then
                Me.LABEL_RR0(i).Text = ChgStrFromInt(Reg0)
                svReg0(i) = Reg0
            End If

            ' RR4再描画処理
            Reg4 = Nmc_ReadReg4(0, i)
            If (Reg4 <> svReg4(i)) Then
                Me.LABEL_RR4(i).Text = ChgStrFromInt(Reg4)
                svReg4(i) = Reg4
            End If

            ' RR5再描画処理
            Reg5 = Nmc_ReadReg5(0, i)
            If (Reg5 <> svReg5(i)) Then
                Me.LABEL_RR5(i).Text = ChgStrFromInt(Reg5)
                svReg5(i) = Reg5
            End If

            ' X軸
            ' RR1再描画処理
            RegRR1 = Nmc_ReadReg1(0, i, 1)
            ' RR1, RR2 and LP are read per axis with axis values 1, 2, 4 and 8, the same values
            ' the Run and Stop handlers use for X, Y, Z and U.
            If (RegRR1 <> svX_RR1(i)) Then
                Me.LABEL_X_RR1(i).Text = ChgStrFromInt(RegRR1)
                svX_RR1(i) = RegRR1
            End If

            ' RR2再描画処理
            RegRR2 = Nmc_ReadReg2(0, i, 1)
            If (RegRR2 <> svX_RR2(i)) Then
                Me.LABEL_X_RR2(i).Text = ChgStrFromInt(RegRR2)
                svX_RR2(i) = RegRR2
            End If

            ' 現在位置LPの表示
            LP = Nmc_ReadLp(0, i, 1)
            If (LP <> svX_LP(i)) Then
                ' LP is shown as a plain decimal number; Option Strict Off lets the Integer
                ' convert to text implicitly, unlike the registers, which go through
                ' ChgStrFromInt.
                Me.LABEL_X_LP(i).Text = LP
                svX_LP(i) = LP
            End If

            ' Y軸
            ' RR1再描画処理
            RegRR1 = Nmc_ReadReg1(0, i, 2)
            If (RegRR1 <> svY_RR1(i)) Then
                Me.LABEL_Y_RR1(i).Text = ChgStrFromInt(RegRR1)
                svY_RR1(i) = RegRR1
            End If

            ' RR2再描画処理
            RegRR2 = Nmc_ReadReg2(0, i, 2)
            If (RegRR2 <> svY_RR2(i)) Then
                Me.LABEL_Y_RR2(i).Text = ChgStrFromInt(RegRR2)
                svY_RR2(i) = RegRR2
            End If

            ' 現在位置LPの表示
            LP = Nmc_ReadLp(0, i, 2)
            If (LP <> svY_LP(i)) Then
                Me.LABEL_Y_LP(i).Text = LP
                svY_LP(i) = LP
            End If

            ' Z軸
            ' RR1再描画処理
            RegRR1 = Nmc_ReadReg1(0, i, 4)
            If (RegRR1 <> svZ_RR1(i)) Then
                Me.LABEL_Z_RR1(i).Text = ChgStrFromInt(RegRR1)
                svZ_RR1(i) = RegRR1
            End If

            ' RR2再描画処理
            RegRR2 = Nmc_ReadReg2(0, i, 4)
            If (RegRR2 <> svZ_RR2(i)) Then
                Me.LABEL_Z_RR2(i).Text = ChgStrFromInt(RegRR2)
                svZ_RR2(i) = RegRR2
            End If

            ' 現在位置LPの表示
            LP = Nmc_ReadLp(0, i, 4)
            If (LP <> svZ_LP(i)) Then
                Me.LABEL_Z_LP(i).Text = LP
                svZ_LP(i) = LP
            End If
            ' U軸
            ' RR1再描画処理
            RegRR1 = Nmc_ReadReg1(0, i, 8)
            If (RegRR1 <> svU_RR1(i)) Then
                Me.LABEL_U_RR1(i).Text = ChgStrFromInt(RegRR1)
                svU_RR1(i) = RegRR1
            End If

            ' RR2再描画処理
            RegRR2 = Nmc_ReadReg2(0, i, 8)
            If (RegRR2 <> svU_RR2(i)) Then
                Me.LABEL_U_RR2(i).Text = ChgStrFromInt(RegRR2)
                svU_RR2(i) = RegRR2
            End If

            ' 現在位置LPの表示
            LP = Nmc_ReadLp(0, i, 8)
            If (LP <> svU_LP(i)) Then
                Me.LABEL_U_LP(i).Text = LP
                svU_LP(i) = LP
            End If
        Next i

    End Sub


    '*----------------------------------------------------------------------------*
    '* 整数値（16進数）から表示文字列への変換
    '*----------------------------------------------------------------------------*
    Function ChgStrFromInt(ByRef IntData As Integer) As String
        Dim sTmp As String
        Dim Idx As Short
        Dim bData As Integer

        ' Builds the display from bit 15 down to bit 0, ● for a set bit and ○ for a clear one, and
        ' bits above 15 are ignored; for example 257 (bits 8 and 0 set) gives seven ○, one ●, the
        ' space, seven ○ and one ●.
        sTmp = ""
        For Idx = 15 To 0 Step -1
            ' 2 ^ Idx is a Double that converts implicitly to Integer; the And result is nonzero,
            ' and so True, only when that bit is set.
            bData = (2 ^ Idx)
            If (IntData And bData) Then
                sTmp = sTmp & "●" ' ON(黒丸)
            Else
                sTmp = sTmp & "○" ' OFF(白丸)
            End If
            ' The break falls after bit 8, so the first group holds bits 15 to 8 and the second
            ' bits 7 to 0.
            If Idx = 8 Then
                sTmp = sTmp & "　" ' 他との区切りに空白を挿入
            End If
        Next Idx

        ChgStrFromInt = sTmp
    End Function


    '*----------------------------------------------------------------------------*
    '* チェックボックスのクリックイベント(ポートA)
    '*----------------------------------------------------------------------------*
    Private Sub CHECK_PortA_CheckedChanged( _
          ByVal sender As Object, ByVal e As System.EventArgs) Handles CHECK_PortA.CheckedChanged
        ' The Static value keeps the bits of all eight port A boxes between events, starting at 0;
        ' the whole value is written each time so that changing one box keeps the other bits.
        Static gPortA As Integer
        Dim pos As Short
        Dim Bit As Integer
        Dim BdNo As Integer

        pos = CHECK_PortA.GetIndex(sender)
        ' pos 0 to 7 maps to bit 2^pos; for example, with boxes 0 and 3 checked the value is 1 Or
        ' 8 = 9.
        Bit = (2 ^ pos)
        If CHECK_PortA(pos).Checked = True Then
            gPortA = gPortA Or Bit
        Else
            ' And Not Bit clears only this box's bit and leaves the rest as they were.
            gPortA = gPortA And Not Bit
        End If

        BdNo = 0
        ' The write goes to board 0, the board opened in Form1_Load.
        Call MC_Out_PortA(BdNo, gPortA)
    End Sub


    '*----------------------------------------------------------------------------*
    '* チェックボックスのクリックイベント(ポートB)
    '*----------------------------------------------------------------------------*
    Private Sub CHECK_PortB_CheckedChanged( _
          ByVal sender As Object, ByVal e As System.EventArgs) Handles CHECK_PortB.CheckedChanged
        ' Works like the port A handler, with its own Static bit image for port B.
        Static gPortB As Integer
        Dim pos As Short
        Dim Bit As Integer
        Dim BdNo As Integer

        pos = CHECK_PortB.GetIndex(sender)
        Bit = (2 ^ pos)
        If CHECK_PortB(pos).Checked = True Then
            gPortB = gPortB Or Bit
        Else
            gPortB = gPortB And Not Bit
        End If

        BdNo = 0
        ' The full port B image is sent on every change.
        Call MC_Out_PortB(BdNo, gPortB)
    End Sub


End Class
