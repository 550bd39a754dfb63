Option Strict Off
Option Explicit On

Namespace VBSampleA
#Disable Warning BC42105 ' この関数の最後のステートメントを経由しないで関数値が戻される可能性があります
#Disable Warning BC42105 ' この関数の最後のステートメントを経由しないで関数値が戻される可能性があります
Friend Class FormA
#Region "Windows フォーム デザイナによって生成されたコード "
    ''' <summary>
    ''' Sets itself as the default instance in two cases: when DefInstance builds it, or when it is
    ''' the first instance of the start-up form. The Catch discards any failure of the entry-point
    ''' check, such as an assembly with no entry point.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        '呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub
#End Region 
#Region "アップグレード サポート "
    Private Shared m_vb6FormDefInstance As FormA
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' Creates a new form lazily when none exists or the last one was disposed.
    ''' m_InitializingDefInstance is set around New so the constructor stores the new object itself.
    ''' </summary>
    Public Shared Property DefInstance() As FormA
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New FormA()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As FormA)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region 
#Region "VB6 のコードをポート"

    Const gBoardNo As Integer = 0

    Dim gBdOpenFlg As Boolean

	Private Sub CmdDrvStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdDrvStop.Click
        Dim Index As Short = CmdDrvStop.GetIndex(eventSender)

        Dim Ret As Integer
        ' The stop button sends code 39 to the axis matching the button's index, and the return
        ' value is not checked.
        Ret = Nmc_Command(gBoardNo, Index, 1, 39)
    End Sub

	Private Sub CmdDrvPls_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdDrvPls.Click
        Dim Index As Short = CmdDrvPls.GetIndex(eventSender)

        Dim Ret As Integer                  '関数戻り値
        Dim Pls As Double                   '入力パルス量取得
        Pls = Val(TextPulse.Item(Index).Text) 'TextBoxに入力されたパルス量を取得

        ' Val reads only the leading number and gives 0 for non-numeric text, so "abc" passes as 0
        ' and "12abc" as 12. The upper bound is the largest unsigned 32-bit value.
        If Pls < 0 Or Pls > 4294967295.0 Then
            MsgBox("出力パルス数が範囲外です。")
            Exit Sub
        End If

        ' The pulse count is set before the drive command, which uses code 32 here. The minus
        ' handler is the same except that it sends code 33.
        Ret = Nmc_Pulse_VB(gBoardNo, Index, 1, Pls) 'パルス量設定
        Ret = Nmc_Command(gBoardNo, Index, 1, 32)  'ドライブ方向設定

    End Sub

	Private Sub CmdDrvMns_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdDrvMns.Click
        Dim Index As Short = CmdDrvMns.GetIndex(eventSender)

        Dim Ret As Integer
        Dim Pls As Double

        Pls = Val(TextPulse.Item(Index).Text)

        If Pls < 0 Or Pls > 4294967295.0 Then
            MsgBox("出力パルス数が範囲外です。")
            Exit Sub
        End If

        Ret = Nmc_Pulse_VB(gBoardNo, Index, 1, Pls) 'パルス量設定
        Ret = Nmc_Command(gBoardNo, Index, 1, 33)  'ドライブ方向設定

    End Sub
    Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        InitBdInfo()               'ボード情報初期化
        DefInstance.Text = DefInstance.Text + "　　[ ボード " & (gBoardNo) & " ]"
        gBdOpenFlg = False         'ボードオープンフラグを偽

        ' If the open fails, End stops the program at once, so the form never runs without an open
        ' board.
        If (MC_Open(0, gBoardNo) = True) Then 'ボードをオープンする
            gBdOpenFlg = True       'ボードオープンフラグを真

            ' When gIcCnt is 1 or less, the index-1 controls are disabled. The timer starts only
            ' after a successful open.
            If gIcCnt <= 1 Then
                EnableCtrl_B(False) 'IC-Bの入力禁止
            End If

            Timer1.Enabled = True   'タイマーをONにする
        Else                        'オープンに失敗した
            End
        End If

    End Sub

    ''' <summary>
    ''' Enables or disables every index-1 control along with the five IC-B labels.
    ''' </summary>
    Private Sub EnableCtrl_B(ByVal bEnable As Boolean)
        Dim I As Short
        Frame_IC_B.Enabled = bEnable
        For I = 0 To 4
            Lbl_IC_B(I).Enabled = bEnable
        Next I
        lblX_Status.Item(1).Enabled = bEnable
        lblXLMTP.Item(1).Enabled = bEnable
        lblXLMTM.Item(1).Enabled = bEnable
        lblXLp.Item(1).Enabled = bEnable
        TextPulse.Item(1).Enabled = bEnable
        CmdDrvPls.Item(1).Enabled = bEnable
        CmdDrvMns.Item(1).Enabled = bEnable
        CmdDrvStop.Item(1).Enabled = bEnable
    End Sub

    Private Sub Form1_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed

        Dim Ret As Integer

        ' Command3 uses the same sequence. Stopping the timer first keeps Tick from reading a
        ' closed board. Clearing the flag stops a second path from closing it again. A return of 0
        ' is reported as a close error.
        If gBdOpenFlg = True Then '既にオープン済み
            Timer1.Enabled = False            ' タイマーをOFFにする

            Ret = Nmc_Close(gBoardNo)  'とりあえず、カードをクローズする

            gBdOpenFlg = False                '既にオープン済みフラグを偽にする
            If Ret = 0 Then
                MsgBox("クローズエラー")
            End If
        End If

    End Sub

	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
        Dim Ret As Integer

        If gBdOpenFlg = True Then '既にオープン済み
            Timer1.Enabled = False              ' タイマーをOFFにする

            Ret = Nmc_Close(gBoardNo)        'クローズファンクション呼び出し
            gBdOpenFlg = False                  '既にオープン済みフラグを偽にする
            If Ret = 0 Then
                MsgBox("クローズエラー")
            End If
        End If

        End      '終了

    End Sub

	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick

        Dim I As Integer, RegDt As Integer, RegDt2 As Integer, LpVal As Integer

        ' Reads axes 0 through gIcCnt - 1, so nothing is read or shown when gIcCnt is 0.
        For I = 0 To gIcCnt - 1
            '軸エラー・ステータスE2x(RR0レジスタ Bit4)取得
            RegDt = Nmc_ReadReg0(gBoardNo, I)
            ' With Option Strict Off, the masked Integer serves as the condition, and any nonzero
            ' result counts as True. For example, RegDt = 20 gives 20 And 16 = 16, which shows an
            ' error. For RegDt2 = 12, both limit labels show ON.
            If (RegDt And 16) Then
                lblX_Status.Item(I).Text = "エラー発生！"
            Else
                lblX_Status.Item(I).Text = "エラー無し"
            End If

            'リミット情報(RR2レジスタ Bit2L/Bit3L)の取得
            RegDt2 = Nmc_ReadReg2(gBoardNo, I, 1)
            '軸LMT+入力信号情報 (RR2レジスタ Bit2L)の取得
            If (RegDt2 And 4) Then
                lblXLMTP.Item(I).Text = "ON"
            Else
                lblXLMTP.Item(I).Text = "OFF"
            End If
            '軸LMT*-入力信号(PIO-)情報 (RR2レジスタ Bit3L)の取得
            If (RegDt2 And 8) Then
                lblXLMTM.Item(I).Text = "ON"
            Else
                lblXLMTM.Item(I).Text = "OFF"
            End If

            '論理カウンタの取得
            LpVal = Nmc_ReadLp(gBoardNo, I, 1)
            ' Refreshes the logical counter on each tick, using the same third argument 1 as the
            ' limit read.
            lblXLp.Item(I).Text = CStr(LpVal)

        Next I
    End Sub
#End Region 
End Class
End Namespace
#Enable Warning BC42105 ' この関数の最後のステートメントを経由しないで関数値が戻される可能性があります
#Enable Warning BC42105 ' この関数の最後のステートメントを経由しないで関数値が戻される可能性があります
