' Runs sample continuous interpolation moves on board 0 of the MC8043P motion controller and shows
' its registers live on the form. Each move method fills a fixed array of segment structures,
' selects the axes in control register 5, sets the speeds and starts the move. Buttons named with
' _BG set gBG_Flg to True and call the method on the UI thread, so it uses the _BG call that takes
' the form's window handle and reports back through WndProc. The other buttons set gBG_Flg to
' False and run the same method on a new thread with the plain call. Timer1 polls the registers,
' counters and speeds of all four axes.
Option Strict Off
Option Explicit On
Friend Class Form1
#Region "Windows フォーム デザイナにより生成されたコード "

    ''' <summary>
    ''' Keeps the VB6-style default instance. The first Form1 becomes the default either because
    ''' DefInstance is building it or because Form1 is the type holding the entry point.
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
        'この呼び出しは(Windows フォーム デザイナで) 必要です。
        InitializeComponent()
    End Sub

    'デフォルト インスタンスを必要としないプロパティや、
    'アプリケーション機能のサポートのために VB 6.0 で必要とする
    '規定の型のフォームのデフォルト インスタンスを作成します。
    Private Shared m_vb6FormDefInstance As Form1
    ''' <summary>
    ''' True only while the DefInstance getter runs New Form1, so the constructor knows to register
    ''' itself as the default.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' Creates a fresh form the first time it is read, and again whenever the stored form has been
    ''' disposed. It never returns a disposed form.
    ''' </summary>
    Public Shared Property DefInstance() As Form1
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New Form1()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As Form1)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Set by every button handler before it starts a move method, and read by that method to
    ''' choose between the _BG call and the plain call.
    ''' </summary>
    Private gBG_Flg As Boolean

    ''' <summary>
    ''' The six _BG handlers follow the same pattern. They call the move method directly on the UI
    ''' thread, so Me.Handle is read on the thread that owns the form. The _BG call gets that
    ''' handle, and the finish status comes back as a window message.
    ''' </summary>
    Private Sub Cmd_2BP_BG_1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_2BP_BG_1.Click

        'バックグラウンド実行を決定
        gBG_Flg = True

        '２軸ＢＰ補間実行
        BP2Exec_1()
    End Sub

    Private Sub Cmd_2BP_BG_2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_2BP_BG_2.Click

        'バックグラウンド実行を決定
        gBG_Flg = True

        '２軸ＢＰ補間実行
        BP2Exec_2()
    End Sub

    Private Sub Cmd_3BP_BG_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_3BP_BG.Click

        'バックグラウンド実行を決定
        gBG_Flg = True

        '３軸ＢＰ補間実行
        BP3Exec()
    End Sub

    Private Sub Cmd_2CIP_BG_1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_2CIP_BG_1.Click

        'バックグラウンド実行を決定
        gBG_Flg = True

        '２軸ＣＩＰ補間実行
        CIP2Exec_1()
    End Sub

    Private Sub Cmd_2CIP_BG_2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_2CIP_BG_2.Click

        'バックグラウンド実行を決定
        gBG_Flg = True

        '２軸ＣＩＰ補間実行
        CIP2Exec_2()
    End Sub

    Private Sub Cmd_3CIP_BG_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_3CIP_BG.Click

        'バックグラウンド実行を決定
        gBG_Flg = True

        '３軸ＣＩＰ補間実行
        CIP3Exec()
    End Sub

    'ＢＰ連続補間－２軸－①
    Private Sub Cmd_2BP_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_2BP_1.Click

        'バックグラウンド実行を決定
        gBG_Flg = False

        ' The move, and the CheckStatus call after it, run off the UI thread. This leaves the
        ' message loop and Timer1 free while the call runs. The thread is started and never
        ' joined.
        Dim th As Object = New System.Threading.Thread(AddressOf BP2Exec_1)
        th.Start()

    End Sub

    'ＢＰ連続補間－２軸－②
    Private Sub Cmd_2BP_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_2BP_2.Click

        'バックグラウンド実行を決定
        gBG_Flg = False

        Dim th As Object = New System.Threading.Thread(AddressOf BP2Exec_2)
        th.Start()

    End Sub

    'ＢＰ連続補間－３軸－①
    Private Sub Cmd_3BP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_3BP.Click

        'バックグラウンド実行を決定
        gBG_Flg = False

        Dim th As Object = New System.Threading.Thread(AddressOf BP3Exec)
        th.Start()

    End Sub

    'ＣＩＰ連続補間－２軸－①
    Private Sub Cmd_2CIP_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_2CIP_1.Click

        'バックグラウンド実行を決定
        gBG_Flg = False

        Dim th As Object = New System.Threading.Thread(AddressOf CIP2Exec_1)
        th.Start()

    End Sub

    ' ＣＩＰ連続補間－２軸－②
    Private Sub Cmd_2CIP_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_2CIP_2.Click

        'バックグラウンド実行を決定
        gBG_Flg = False

        Dim th As Object = New System.Threading.Thread(AddressOf CIP2Exec_2)
        th.Start()

    End Sub

    'ＣＩＰ連続補間－３軸
    Private Sub Cmd_3CIP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_3CIP.Click

        'バックグラウンド実行を決定
        gBG_Flg = False

        Dim th As Object = New System.Threading.Thread(AddressOf CIP3Exec)
        th.Start()

    End Sub

    '２軸ＢＰ連続補間(X,Y軸)
    Private Sub BP2Exec_1()

        ' Dim ndata(3) gives four elements, indices 0 to 3, which matches the count 4 passed with
        ' ndata(0) below. DATA_2BP must be a structure, since its fields are assigned without New.
        Dim ndata(3) As MC8043P_DLL.DATA_2BP    'データ定義

        'データ設定
        ndata(0).Bp1p = 0
        ndata(0).Bp1m = 11263
        ndata(0).Bp2p = -44
        ndata(0).Bp2m = 0
        ndata(1).Bp1p = -2306
        ndata(1).Bp1m = 0
        ndata(1).Bp2p = 15
        ndata(1).Bp2m = 16320
        ndata(2).Bp1p = 8155
        ndata(2).Bp1m = 0
        ndata(2).Bp2p = 255
        ndata(2).Bp2m = -1024
        ndata(3).Bp1p = 16384
        ndata(3).Bp1m = 32757
        ndata(3).Bp2p = 0
        ndata(3).Bp2m = 2815

        ' ＸとＹの２軸を設定する
        Dim iAxis As Integer
        ' Register 5 gets this axis value first, and the same value is then passed to the
        ' interpolation call, so the two must stay in step.
        iAxis = MakeIp2Axis(IP_X, IP_Y)

        '制御レジスタ５を設定
        MC8043P_DLL.Nmc_WriteReg5(0, iAxis)

        '補間速度を設定
        MC8043P_DLL.Nmc_StartSpd(0, 15, 1)

        'その他の速度を設定
        MC8043P_DLL.Nmc_Speed(0, 15, 1)

        '２軸ＢＰ連続補間
        Dim ret As Integer
        ' Both branches take the same array, count and axes. Only the _BG form also gets the
        ' window handle as its first argument.
        If gBG_Flg Then
            ret = MC8043P_DLL.Nmc_2BPExec_BG(Me.Handle.ToInt32, 0, ndata(0), 4, iAxis, 0)
        Else
            ' Here the status comes back as the return value and goes straight to CheckStatus_BP.
            ' The _BG path instead checks the status when WM_BP_END arrives.
            ret = MC8043P_DLL.Nmc_2BPExec(0, ndata(0), 4, iAxis, 0)
        End If

        'ステータスチェック
        CheckStatus_BP(ret)

    End Sub

    '２軸ＢＰ連続補間(X,Z軸)
    Private Sub BP2Exec_2()

        Dim ndata(3) As MC8043P_DLL.DATA_2BP    'データ定義

        'データ設定
        ndata(0).Bp1p = -208
        ndata(0).Bp1m = 0
        ndata(0).Bp2p = 0
        ndata(0).Bp2m = -31489
        ndata(1).Bp1p = -21451
        ndata(1).Bp1m = 0
        ndata(1).Bp2p = -16384
        ndata(1).Bp2m = 14055
        ndata(2).Bp1p = 16191
        ndata(2).Bp1m = -16384
        ndata(2).Bp2p = -1062
        ndata(2).Bp2m = 0
        ndata(3).Bp1p = 0
        ndata(3).Bp1m = 7410
        ndata(3).Bp2p = -1
        ndata(3).Bp2m = 0

        ' ＸとＺの２軸を設定する
        Dim iAxis As Integer
        iAxis = MakeIp2Axis(IP_X, IP_Y)

        '制御レジスタ５を設定
        MC8043P_DLL.Nmc_WriteReg5(0, iAxis)

        '補間速度を設定
        MC8043P_DLL.Nmc_StartSpd(0, 15, 1)

        'その他の速度を設定
        MC8043P_DLL.Nmc_Speed(0, 15, 1)

        '２軸ＢＰ連続補間
        Dim ret As Integer
        If gBG_Flg Then
            ret = MC8043P_DLL.Nmc_2BPExec_BG(Me.Handle.ToInt32, 0, ndata(0), 4, iAxis, 0)
        Else
            ret = MC8043P_DLL.Nmc_2BPExec(0, ndata(0), 4, iAxis, 0)
        End If

        'ステータスチェック
        CheckStatus_BP(ret)

    End Sub
    '３軸ＢＰ連続補間(X,Y,Z軸)
    Private Sub BP3Exec()

        ' DATA_3BP carries a third pair of fields, Bp3p and Bp3m, beside the two of DATA_2BP. The
        ' three-axis call also takes four elements.
        Dim ndata(3) As MC8043P_DLL.DATA_3BP    'データ定義

        'データ設定
        ndata(0).Bp1p = -208
        ndata(0).Bp1m = 0
        ndata(0).Bp2p = 0
        ndata(0).Bp2m = -31489
        ndata(0).Bp3p = 0
        ndata(0).Bp3m = -21451
        ndata(1).Bp1p = -21451
        ndata(1).Bp1m = 0
        ndata(1).Bp2p = -16384
        ndata(1).Bp2m = 14055
        ndata(1).Bp3p = -16384
        ndata(1).Bp3m = 16191
        ndata(2).Bp1p = 16191
        ndata(2).Bp1m = -16384
        ndata(2).Bp2p = -1062
        ndata(2).Bp2m = 0
        ndata(2).Bp3p = 7410
        ndata(2).Bp3m = 0
        ndata(3).Bp1p = 0
        ndata(3).Bp1m = 7410
        ndata(3).Bp2p = -1
        ndata(3).Bp2m = 0
        ndata(3).Bp3p = 0
        ndata(3).Bp3m = -208

        'X,Y,Zを設定する
        Dim iAxis As Integer
        iAxis = MakeIp3Axis(IP_X, IP_Y, IP_Z)

        '制御レジスタ５を設定
        MC8043P_DLL.Nmc_WriteReg5(0, iAxis)

        '補間速度を設定
        MC8043P_DLL.Nmc_StartSpd(0, 15, 1)

        'その他の速度を設定
        MC8043P_DLL.Nmc_Speed(0, 15, 1)

        '３軸ＢＰ連続補間
        Dim ret As Integer
        If gBG_Flg Then
            '３軸ＢＰ連続補間実行(バックグラウンド)
            ret = MC8043P_DLL.Nmc_3BPExec_BG(Me.Handle.ToInt32, 0, ndata(0), 4, iAxis, 0)
        Else
            '３軸ＢＰ連続補間実行
            ret = MC8043P_DLL.Nmc_3BPExec(0, ndata(0), 4, iAxis, 0)
        End If

        'ステータスチェック
        CheckStatus_BP(ret)

    End Sub
    '２軸ＣＩＰ連続補間(X,Y軸)
    Private Sub CIP2Exec_1()

        ' Fields not assigned in an element keep their default of zero. For example, ndata(1) and
        ' ndata(2) send Center1 and Center2 as 0.
        Dim ndata(3) As MC8043P_DLL.DATA_2CIP   'データ定義

        'データ設定
        ndata(0).Cmd = 50
        ndata(0).EndP1 = 2000
        ndata(0).EndP2 = 2000
        ndata(0).Center1 = 2000
        ndata(0).Center2 = 0
        ndata(0).Speed = 200

        ' Elements 1 and 2 use Cmd 48 and set only end points and Speed. Elements 0 and 3 use Cmd
        ' 50 and also set Center1 and Center2.
        ndata(1).Cmd = 48
        ndata(1).EndP1 = 4000
        ndata(1).EndP2 = 2000
        ndata(1).Speed = 300

        ndata(2).Cmd = 48
        ndata(2).EndP1 = 4000
        ndata(2).EndP2 = -2000
        ndata(2).Speed = 0

        ndata(3).Cmd = 50
        ndata(3).EndP1 = 2000
        ndata(3).EndP2 = -2000
        ndata(3).Center1 = 0
        ndata(3).Center2 = -2000
        ndata(3).Speed = 150


        ' ＸとＹの２軸を設定する
        Dim iAxis As Integer
        iAxis = MakeIp2Axis(IP_X, IP_Y)

        '制御レジスタ５を設定
        MC8043P_DLL.Nmc_WriteReg5(0, iAxis)

        '補間速度を設定
        MC8043P_DLL.Nmc_StartSpd(0, 15, 8000)

        '２軸ＣＩＰ連続補間
        Dim ret As Integer
        If gBG_Flg Then
            ret = MC8043P_DLL.Nmc_2CIPExec_BG(Me.Handle.ToInt32, 0, ndata(0), 4, iAxis, 1, 0)
        Else
            ret = MC8043P_DLL.Nmc_2CIPExec(0, ndata(0), 4, iAxis, 1, 0)
        End If

        'ステータスチェック
        CheckStatus_CIP(ret)

    End Sub

    '２軸ＣＩＰ連続補間(X,Z軸)
    Private Sub CIP2Exec_2()

        ' This is the only move with eight segments. Cmd 48 elements set end points only, and Cmd
        ' 51 elements add a centre. The count passed below must stay 8, or the last elements are
        ' not run.
        Dim ndata(7) As MC8043P_DLL.DATA_2CIP   'データ定義

        'データ設定
        ndata(0).Cmd = 48
        ndata(0).EndP1 = 4500
        ndata(0).EndP2 = 0

        ndata(1).Cmd = 51
        ndata(1).EndP1 = 1500
        ndata(1).EndP2 = 1500
        ndata(1).Center1 = 0
        ndata(1).Center2 = 1500

        ndata(2).Cmd = 48
        ndata(2).EndP1 = 0
        ndata(2).EndP2 = 1500

        ndata(3).Cmd = 51
        ndata(3).EndP1 = -1500
        ndata(3).EndP2 = 1500
        ndata(3).Center1 = -1500
        ndata(3).Center2 = 0

        ndata(4).Cmd = 48
        ndata(4).EndP1 = -4500
        ndata(4).EndP2 = 0

        ndata(5).Cmd = 51
        ndata(5).EndP1 = -1500
        ndata(5).EndP2 = -1500
        ndata(5).Center1 = 0
        ndata(5).Center2 = -1500

        ndata(6).Cmd = 48
        ndata(6).EndP1 = 0
        ndata(6).EndP2 = -1500

        ndata(7).Cmd = 51
        ndata(7).EndP1 = 1500
        ndata(7).EndP2 = -1500
        ndata(7).Center1 = 1500
        ndata(7).Center2 = 0


        ' ＸとＺの２軸を設定する
        Dim iAxis As Integer
        iAxis = MakeIp2Axis(IP_X, IP_Y)

        '制御レジスタ５を設定
        MC8043P_DLL.Nmc_WriteReg5(0, iAxis)

        '補間速度を設定
        MC8043P_DLL.Nmc_StartSpd(0, 15, 8000)

        'その他の速度を設定
        MC8043P_DLL.Nmc_Speed(0, 15, 100)

        '２軸ＣＩＰ連続補間 
        Dim ret As Integer
        If gBG_Flg Then
            ' Compared with CIP2Exec_1, this call passes 8 for the count and 0 where that method
            ' passes 1. This method also sets Nmc_Speed, which CIP2Exec_1 does not.
            ret = MC8043P_DLL.Nmc_2CIPExec_BG(Me.Handle.ToInt32, 0, ndata(0), 8, iAxis, 0, 0)
        Else
            ret = MC8043P_DLL.Nmc_2CIPExec(0, ndata(0), 8, iAxis, 0, 0)
        End If

        'ステータスチェック
        CheckStatus_CIP(ret)

    End Sub

    '３軸ＣＩＰ連続補間(X,Y,Z軸)
    Private Sub CIP3Exec()

        ' Each of the four segments sets the three end points and Speed 0. DATA_3CIP has no Cmd or
        ' centre fields assigned here.
        Dim ndata(3) As MC8043P_DLL.DATA_3CIP   'データ定義

        'データ設定
        ndata(0).EndP1 = 1000
        ndata(0).EndP2 = 2000
        ndata(0).EndP3 = 3000
        ndata(0).Speed = 0

        ndata(1).EndP1 = 2000
        ndata(1).EndP2 = -1000
        ndata(1).EndP3 = 3000
        ndata(1).Speed = 0

        ndata(2).EndP1 = -1500
        ndata(2).EndP2 = -2500
        ndata(2).EndP3 = -2000
        ndata(2).Speed = 0

        ndata(3).EndP1 = -3000
        ndata(3).EndP2 = 2500
        ndata(3).EndP3 = -1000
        ndata(3).Speed = 0

        ' X,Y,Zを設定する
        Dim iAxis As Integer
        iAxis = MakeIp3Axis(IP_X, IP_Y, IP_Z)

        '制御レジスタ５を設定
        MC8043P_DLL.Nmc_WriteReg5(0, iAxis)

        '補間速度を設定
        MC8043P_DLL.Nmc_StartSpd(0, 15, 8000)

        'その他の速度を設定
        MC8043P_DLL.Nmc_Speed(0, 15, 100)

        '３軸ＣＩＰ連続補間
        Dim ret As Integer
        If gBG_Flg Then
            ret = MC8043P_DLL.Nmc_3CIPExec_BG(Me.Handle.ToInt32, 0, ndata(0), 4, iAxis, 0, 0)
        Else
            ret = MC8043P_DLL.Nmc_3CIPExec(0, ndata(0), 4, iAxis, 0, 0)
        End If

        'ステータスチェック
        CheckStatus_CIP(ret)

    End Sub

    ''' <summary>
    ''' Sends the stop request to board 0 only. The existing comment limits its effect to one mode.
    ''' </summary>
    Private Sub Cmd_IP_Stop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_IP_Stop.Click

        '補間中断(Nmc_Decモードの場合有効)
        MC8043P_DLL.Nmc_IPStop(0)

    End Sub

    ''' <summary>
    ''' Here &amp;HF combines the axis codes 1, 2, 4 and 8 that Timer1_Tick uses for X, Y, Z and U.
    ''' One call therefore sets the logical position of all four axes to 0.
    ''' </summary>
    Private Sub Cmd_LpClr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_LpClr.Click

        '論理位置カウンタを初期化
        MC8043P_DLL.Nmc_Lp(0, &HF, 0)

    End Sub

    ''' <summary>
    ''' If MC8043P_Open returns 0, End stops the program before Timer1 starts, so the polling never
    ''' touches an unopened board.
    ''' </summary>
    Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        'ボード番号0の初期化を行う
        If MC8043P_Open() = 0 Then
            End
        End If

        ' タイマーを動作させる
        Timer1.Enabled = True

    End Sub

    Private Sub Form1_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed

        ' Runs after the form closes, so the board is closed when the main form goes away.
        MC8043P_Close()

    End Sub

    ''' <summary>
    ''' Each tick reads 19 values from board 0: registers 0, 4 and 5, then RR1, RR2, logical
    ''' position and current speed for each of the four axes. A label is rewritten only when its
    ''' value differs from the last one shown.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        ' Static locals keep their values between ticks and start at 0. A reading of 0 on the
        ' first tick therefore leaves that label with its designer text until the value changes.
        Static oldRR0, oldRR4, oldRR5 As Integer
        Static oldXRR1, oldXRR2, oldXLp, oldXSpd As Integer
        Static oldYRR1, oldYRR2, oldYLp, oldYSpd As Integer
        Static oldZRR1, oldZRR2, oldZLp, oldZSpd As Integer
        Static oldURR1, oldURR2, oldULp, oldUSpd As Integer
        Dim readData As Integer

        '制御レジスタ０の値が変化したら
        readData = MC8043P_DLL.Nmc_ReadReg0(0)
        If readData <> oldRR0 Then
            LABEL_RR0.Text = ChgStrFromInt(readData)
            oldRR0 = readData
        End If

        '制御レジスタ４の値が変化したら
        readData = MC8043P_DLL.Nmc_ReadReg4(0)
        If readData <> oldRR4 Then
            LABEL_RR4.Text = ChgStrFromInt(readData)
            oldRR4 = readData
        End If

        '制御レジスタ５の値が変化したら
        readData = MC8043P_DLL.Nmc_ReadReg5(0)
        If readData <> oldRR5 Then
            LABEL_RR5.Text = ChgStrFromInt(readData)
            oldRR5 = readData
        End If


        'X軸ステータスの値が変化したら
        readData = MC8043P_DLL.Nmc_ReadReg1(0, 1)
        ' The second argument picks the axis: 1 for X, 2 for Y, 4 for Z and 8 for U. This is the
        ' same one-bit-per-axis form that &HF in Cmd_LpClr_Click combines.
        If readData <> oldXRR1 Then
            LABEL_X_RR1.Text = ChgStrFromInt(readData)
            oldXRR1 = readData
        End If

        'X軸入力信号レジスタの値が変化したら
        readData = MC8043P_DLL.Nmc_ReadReg2(0, 1)
        If readData <> oldXRR2 Then
            LABEL_X_RR2.Text = ChgStrFromInt(readData)
            oldXRR2 = readData
        End If

        'X軸論理位置カウンタが変化したら
        readData = MC8043P_DLL.Nmc_ReadLp(0, 1)
        If readData <> oldXLp Then
            ' Position and speed are shown as signed decimals, while register values go through
            ' ChgStrFromInt as bit patterns.
            LABEL_X_LP.Text = CStr(readData)
            oldXLp = readData
        End If

        'X軸現在速度が変化したら
        readData = MC8043P_DLL.Nmc_ReadSpeed(0, 1)
        If readData <> oldXSpd Then
            LABEL_X_SPD.Text = CStr(readData)
            oldXSpd = readData
        End If

        'Y軸ステータスの値が変化したら
        readData = MC8043P_DLL.Nmc_ReadReg1(0, 2)
        If readData <> oldYRR1 Then
            LABEL_Y_RR1.Text = ChgStrFromInt(readData)
            oldYRR1 = readData
        End If

        'Y軸入力信号レジスタの値が変化したら
        readData = MC8043P_DLL.Nmc_ReadReg2(0, 2)
        If readData <> oldYRR2 Then
            LABEL_Y_RR2.Text = ChgStrFromInt(readData)
            oldYRR2 = readData
        End If

        'Y軸論理位置カウンタが変化したら
        readData = MC8043P_DLL.Nmc_ReadLp(0, 2)
        If readData <> oldYLp Then
            LABEL_Y_LP.Text = CStr(readData)
            oldYLp = readData
        End If

        'Y軸現在速度が変化したら
        readData = MC8043P_DLL.Nmc_ReadSpeed(0, 2)
        If readData <> oldYSpd Then
            LABEL_Y_SPD.Text = CStr(readData)
            oldYSpd = readData
        End If

        'Z軸ステータスの値が変化したら
        readData = MC8043P_DLL.Nmc_ReadReg1(0, 4)
        If readData <> oldZRR1 Then
            LABEL_Z_RR1.Text = ChgStrFromInt(readData)
            oldZRR1 = readData
        End If

        'Z軸入力信号レジスタの値が変化したら
        readData = MC8043P_DLL.Nmc_ReadReg2(0, 4)
        If readData <> oldZRR2 Then
            LABEL_Z_RR2.Text = ChgStrFromInt(readData)
            oldZRR2 = readData
        End If

        'Z軸論理位置カウンタが変化したら
        readData = MC8043P_DLL.Nmc_ReadLp(0, 4)
        If readData <> oldZLp Then
            LABEL_Z_LP.Text = CStr(readData)
            oldZLp = readData
        End If

        'Z軸現在速度が変化したら
        readData = MC8043P_DLL.Nmc_ReadSpeed(0, 4)
        If readData <> oldZSpd Then
            LABEL_Z_SPD.Text = CStr(readData)
            oldZSpd = readData
        End If

        'Ｕ軸ステータスの値が変化したら
        readData = MC8043P_DLL.Nmc_ReadReg1(0, 8)
        If readData <> oldURR1 Then
            LABEL_U_RR1.Text = ChgStrFromInt(readData)
            oldURR1 = readData
        End If

        'Ｕ軸入力信号レジスタの値が変化したら
        readData = MC8043P_DLL.Nmc_ReadReg2(0, 8)
        If readData <> oldURR2 Then
            LABEL_U_RR2.Text = ChgStrFromInt(readData)
            oldURR2 = readData
        End If

        'Ｕ軸論理位置カウンタが変化したら
        readData = MC8043P_DLL.Nmc_ReadLp(0, 8)
        If readData <> oldULp Then
            LABEL_U_LP.Text = CStr(readData)
            oldULp = readData
        End If

        'Ｕ軸現在速度が変化したら
        readData = MC8043P_DLL.Nmc_ReadSpeed(0, 8)
        If readData <> oldUSpd Then
            LABEL_U_SPD.Text = CStr(readData)
            oldUSpd = readData
        End If
    End Sub


    'データをＢＩＴ表示文字列に変換(16桁)
    Function ChgStrFromInt(ByVal IntData As Integer) As String
        Dim sBit As Short
        Dim bmp As Integer
        Dim sData As String

        sData = ""
        ' Counts sBit from 15 down to 0, so the leftmost character is the highest bit.
        For sBit = &HF To 0 Step -1

            ' The ^ operator yields a Double. With Option Strict Off it is converted to Integer,
            ' which is exact for every power up to 2^15.
            bmp = 2 ^ sBit
            ' The And result is nonzero only when that bit is set. Without Option Strict it
            ' converts to True, so no explicit comparison is needed.
            If (IntData And bmp) Then
                sData = sData & "●"
            Else
                sData = sData & "○"
            End If

            ' The separator is added after bit 8's mark, so each side holds exactly eight marks.
            If sBit = &H8 Then
                sData = sData & "　"
            End If
        Next

        ' Always returns 17 characters: 16 marks and one separator.
        ChgStrFromInt = sData

    End Function

    ' 仮想関数のオーバーライド
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)

        'ユーザー定義メッセージを受け取ったらステータスエラーをチェック
        Select Case m.Msg
            ' WM_BP_END and WM_CIP_END are WM_USER+1 and WM_USER+2, where WM_USER is &H400. These are the
            ' messages the _BG calls post to the handle passed in, with the status in LParam.
            Case MC8043P_DLL.WM_BP_END
                'ＢＰ補間エラー
                CheckStatus_BP(m.LParam.ToInt32)
            ' After either status check, and for every other message, control falls through to
            ' MyBase.WndProc. This keeps normal window handling intact, and taking out that call
            ' would stop the form from working.
            Case MC8043P_DLL.WM_CIP_END
                'ＣＩＰ補間エラー
                CheckStatus_CIP(m.LParam.ToInt32)

        End Select

        'オリジナルの仮想関数を実行
        MyBase.WndProc(m)
    End Sub

End Class
