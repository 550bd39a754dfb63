' Opens board 0 when the form loads, polls its status registers on every timer tick, and shows
' them as bit patterns or numbers. Buttons start the interpolation routines of the other part of
' this class, either on the UI thread or on a new thread. gBdOpenFlg records whether the open
' succeeded, so the close handler only shuts down a board that was opened. Each start button sets
' gBG_Flg just before its routine runs, and the routine uses it to pick either the
' message-reporting (_BG) call or the direct board call. The timer is enabled only after a
' successful open and is disabled before the close, so polling runs only while the board is open.
Option Strict Off
Option Explicit On
Friend Class FormF
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' True only between a successful MC_Open in Load and Nmc_Close in Closed; clearing it in
	''' Closed means the close runs at most once.
	''' </summary>
	Private gBdOpenFlg As Boolean
	''' <summary>
	''' Every start button sets this before its routine reads it. True selects the _BG call, which
	''' reports completion to this form as a window message. False selects the plain call, which
	''' these buttons make on a worker thread.
	''' </summary>
	Private gBG_Flg As Boolean

#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As FormF
	Private Shared m_InitializingDefInstance As Boolean
	''' <summary>
	''' Returns one shared form, and builds a new one when none exists or the previous one was
	''' disposed, so a caller after the form closed gets a fresh instance. The setter just replaces
	''' the stored reference.
	''' </summary>
	Public Shared Property DefInstance() As FormF
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' This flag is True only while the constructor runs.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New FormF()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As FormF)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region
	
	Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Three slots are declared, but only indices 0 and 1 are filled, and only IcNames(0)
        ' reaches the title.
        Dim IcNames(2) As String

		InitBdInfo()

        ' Opens board 0, IC 0. If the open fails, End stops the program at once, so the timer is
        ' never started.
        If MC_Open(0, 0) Then
            gBdOpenFlg = True

            ' This is only a warning: the form still finishes loading and the timer still starts
            ' when the IC type differs.
            If gIcName <> IC_MCX314AS Then
                MsgBox("このボードは " & gBoardName & " です。補間機能がありません。" & vbCr & "サンプルプログラムを終了して下さい。", MsgBoxStyle.Exclamation)
            End If

            IcNames(0) = "IC-A"
            IcNames(1) = "IC-B"
            ' With two or more ICs the title also names the IC this form drives, for example "[
            ' ボード 0 ] name ( IC-A )"; with one IC the part in parentheses is left out.
            If gIcCnt >= 2 Then
                DefInstance.Text = DefInstance.Text & "　　[ ボード " & 0 & " ]  " & gBoardName & " ( " & IcNames(0) & " )"
            Else
                DefInstance.Text = DefInstance.Text & "　　[ ボード " & 0 & " ]  " & gBoardName
            End If

            Timer1.Enabled = True

        Else
            gBdOpenFlg = False
            End
        End If
    End Sub
	
	Private Sub Form1_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Closed

        ' Stopping the timer before Nmc_Close keeps a tick from reading the registers of a closed
        ' board.
        If gBdOpenFlg Then
            Timer1.Enabled = False
            Nmc_Close(0)
            gBdOpenFlg = False
        End If

    End Sub
    
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        ' Static locals keep the last shown value of each register between ticks, so a label is
        ' rewritten only when its value changes. They start at 0, so a register that reads 0 on
        ' the first tick leaves its label unchanged until the value moves.
        Static OldRR4 As Integer
        Static OldRR5 As Integer
        Static OldRR0 As Integer
        Static OldXRR1 As Integer
        Static OldXRR2 As Integer
        Static OldXLP As Integer
        Static OldXSPD As Integer
        Static OldYRR1 As Integer
        Static OldYRR2 As Integer
        Static OldYLP As Integer
        Static OldYSPD As Integer
        Static OldZRR1 As Integer
        Static OldZRR2 As Integer
        Static OldZLP As Integer
        Static OldZSPD As Integer
        Static OldURR1 As Integer
        Static OldURR2 As Integer
        Static OldULP As Integer
        Static OldUSPD As Integer
        Dim Ret As System.Int32

        '運動中レジスタの表示
        Ret = Nmc_ReadReg0(0, 0)
        ' RR0, RR4 and RR5 are read once for board 0, IC 0, while the per-axis registers below
        ' also take an axis bit as a third argument.
        If Ret <> OldRR0 Then
            LABEL_RR0.Text = ChgStrFromInt(Ret)
            OldRR0 = Ret
        End If

        '全軸運動終了レジスタの表示
        Ret = Nmc_ReadReg4(0, 0)
        If Ret <> OldRR4 Then
            LABEL_RR4.Text = ChgStrFromInt(Ret)
            OldRR4 = Ret
        End If

        '全軸補間中レジスタの表示
        Ret = Nmc_ReadReg5(0, 0)
        If Ret <> OldRR5 Then
            LABEL_RR5.Text = ChgStrFromInt(Ret)
            OldRR5 = Ret
        End If

        'Ｘ軸運動ステータス１の表示
        Ret = Nmc_ReadReg1(0, 0, 1)
        ' Axis bits: 1 selects X, 2 Y, 4 Z and 8 U. Their sum, 15, is the mask used elsewhere to
        ' address all four axes at once.
        If Ret <> OldXRR1 Then
            LABEL_X_RR1.Text = ChgStrFromInt(Ret)
            OldXRR1 = Ret
        End If

        'Ｘ軸運動ステータス２の表示
        Ret = Nmc_ReadReg2(0, 0, 1)
        If Ret <> OldXRR2 Then
            LABEL_X_RR2.Text = ChgStrFromInt(Ret)
            OldXRR2 = Ret
        End If

        '論理位置カウンタ
        Ret = Nmc_ReadLp(0, 0, 1)
        ' Position and speed are shown as signed decimal text rather than as bit patterns.
        If Ret <> OldXLP Then
            LABEL_X_LP.Text = CStr(Ret)
            OldXLP = Ret
        End If

        '現在速度
        Ret = Nmc_ReadSpeed(0, 0, 1)
        If Ret <> OldXSPD Then
            LABEL_X_SPD.Text = CStr(Ret)
            OldXSPD = Ret
        End If

        'Ｙ軸運動ステータス１の表示
        Ret = Nmc_ReadReg1(0, 0, 2)
        If Ret <> OldYRR1 Then
            LABEL_Y_RR1.Text = ChgStrFromInt(Ret)
            OldYRR1 = Ret
        End If

        'Ｙ軸運動ステータス２の表示
        Ret = Nmc_ReadReg2(0, 0, 2)
        If Ret <> OldYRR2 Then
            LABEL_Y_RR2.Text = ChgStrFromInt(Ret)
            OldYRR2 = Ret
        End If

        '論理位置カウンタ
        Ret = Nmc_ReadLp(0, 0, 2)
        If Ret <> OldYLP Then
            LABEL_Y_LP.Text = CStr(Ret)
            OldYLP = Ret
        End If

        '現在速度
        Ret = Nmc_ReadSpeed(0, 0, 2)
        If Ret <> OldYSPD Then
            LABEL_Y_SPD.Text = CStr(Ret)
            OldYSPD = Ret
        End If

        'Ｚ軸運動ステータス１の表示
        Ret = Nmc_ReadReg1(0, 0, 4)
        If Ret <> OldZRR1 Then
            LABEL_Z_RR1.Text = ChgStrFromInt(Ret)
            OldZRR1 = Ret
        End If

        'Ｚ軸運動ステータス２の表示
        Ret = Nmc_ReadReg2(0, 0, 4)
        If Ret <> OldZRR2 Then
            LABEL_Z_RR2.Text = ChgStrFromInt(Ret)
            OldZRR2 = Ret
        End If

        '論理位置カウンタ
        Ret = Nmc_ReadLp(0, 0, 4)
        If Ret <> OldZLP Then
            LABEL_Z_LP.Text = CStr(Ret)
            OldZLP = Ret
        End If

        '現在速度
        Ret = Nmc_ReadSpeed(0, 0, 4)
        If Ret <> OldZSPD Then
            LABEL_Z_SPD.Text = CStr(Ret)
            OldZSPD = Ret
        End If

        'Ｕ軸運動ステータス１の表示
        Ret = Nmc_ReadReg1(0, 0, 8)
        If Ret <> OldURR1 Then
            LABEL_U_RR1.Text = ChgStrFromInt(Ret)
            OldURR1 = Ret
        End If

        'Ｕ軸運動ステータス２の表示
        Ret = Nmc_ReadReg2(0, 0, 8)
        If Ret <> OldURR2 Then
            LABEL_U_RR2.Text = ChgStrFromInt(Ret)
            OldURR2 = Ret
        End If

        '論理位置カウンタ
        Ret = Nmc_ReadLp(0, 0, 8)
        If Ret <> OldULP Then
            LABEL_U_LP.Text = CStr(Ret)
            OldULP = Ret
        End If

        '現在速度
        Ret = Nmc_ReadSpeed(0, 0, 8)
        If Ret <> OldUSPD Then
            LABEL_U_SPD.Text = CStr(Ret)
            OldUSPD = Ret
        End If

    End Sub

	Public Function ChgStrFromInt(ByVal IntData As System.Int32) As String

		Dim RegStr As String = ""
		Dim BitMask As System.Int32
		Dim Bit As Short
		For Bit = 15 To 0 Step -1

			' 2 ^ Bit yields a Double, which is converted to Int32 under Option Strict Off.
			BitMask = 2 ^ Bit
			' The And result is nonzero exactly when that bit of IntData is set, and a nonzero
			' value counts as True.
			If IntData And BitMask Then
				RegStr = RegStr & "●"
			Else
				RegStr = RegStr & "○"
			End If

			If Bit = 8 Then
				RegStr = RegStr & "　"
			End If

		Next

		ChgStrFromInt = RegStr

	End Function

	'**********************************************************************
	' ＢＰ補間処理
	'**********************************************************************
	Private Sub Cmd_2BP_BG_1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_2BP_BG_1.Click
		' Runs on the UI thread. With gBG_Flg True the routine passes this window's handle to the
		' board call, and WndProc handles the WM_BP_END message.
		gBG_Flg = True
		'２軸ＢＰ補間（１）
		BP2Exec_1()
	End Sub		

	Private Sub Cmd_2BP_BG_2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_2BP_BG_2.Click
		gBG_Flg = True
		'２軸ＢＰ補間（２）
		BP2Exec_2()
	End Sub		

	Private Sub Cmd_3BP_BG_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_3BP_BG.Click
		gBG_Flg = True
		'３軸BP補間
		BP3Exec()
	End Sub
    '**********************************************************************
	' 連続補間処理
	'**********************************************************************
	Private Sub Cmd_2CIP_BG_1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_2CIP_BG_1.Click
		' Same pattern for continuous interpolation, whose end message WndProc handles as
		' WM_CIP_END.
		gBG_Flg = True
        '２軸ＣＩＰ（１）
        CIP2Exec_1()
    End Sub

    Private Sub Cmd_2CIP_BG_2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_2CIP_BG_2.Click
        gBG_Flg = True
        '２軸ＣＩＰ（２）
        CIP2Exec_2()
    End Sub

    Private Sub Cmd_3CIP_BG_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_3CIP_BG.Click
        gBG_Flg = True
        '３軸ＣＩＰ
        CIP3Exec()
    End Sub

    '**********************************************************************
    ' スレッドによる補間処理
    '**********************************************************************
    Private Sub Cmd_2BP_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_2BP_1.Click
        ' The flag is set before Start, so the new thread's routine already sees False and makes
        ' the direct call, while this handler returns to the UI right away.
        gBG_Flg = False
        Dim ExecThread As New System.Threading.Thread(AddressOf BP2Exec_1)
        ExecThread.Start()
    End Sub

    Private Sub Cmd_2BP_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_2BP_2.Click
        gBG_Flg = False
        Dim ExecThread As New System.Threading.Thread(AddressOf BP2Exec_2)
        ExecThread.Start()
    End Sub

    Private Sub Cmd_3BP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_3BP.Click
        gBG_Flg = False
        Dim ExecThread As New System.Threading.Thread(AddressOf BP3Exec)
        ExecThread.Start()
    End Sub

    Private Sub Cmd_2CIP_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_2CIP_1.Click
        gBG_Flg = False
        Dim ExecThread As New System.Threading.Thread(AddressOf CIP2Exec_1)
        ExecThread.Start()
    End Sub

    Private Sub Cmd_2CIP_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_2CIP_2.Click
        gBG_Flg = False
        Dim ExecThread As New System.Threading.Thread(AddressOf CIP2Exec_2)
        ExecThread.Start()
    End Sub

    Private Sub Cmd_3CIP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_3CIP.Click
        gBG_Flg = False
        Dim ExecThread As New System.Threading.Thread(AddressOf CIP3Exec)
        ExecThread.Start()
    End Sub
	
End Class
