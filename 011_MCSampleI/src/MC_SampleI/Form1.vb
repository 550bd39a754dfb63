' Runs a Windows Forms panel that opens a board through MC8043P_Open when the form loads, offers
' four preset example runs plus clear and stop buttons, and polls eight per-axis readings on a
' timer. Each example handler first locks the buttons through SetButtonStateForRun, then makes a
' fixed sequence of Nmc_* calls ending in Nmc_Command. Only the stop handler hands control back
' through SetButtonStateForIdle. Every board call passes the shared gBoardNo, and Form1_Closed
' resets and closes the board when the form goes away.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Namespace MC_SampleI
Friend Class Form1
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared default instance in the VB6 style, created on demand by DefInstance or recorded by
    ''' the constructor.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As Form1
    ''' <summary>
    ''' True only while DefInstance is constructing a form, so the constructor knows to record that
    ''' new form as the default.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean

    Private Const SAMPLEI_EX_NORUN As Short = 0
    Private Const SAMPLEI_EX_1 As Short = 1
    Private Const SAMPLEI_EX_2 As Short = 2
    Private Const SAMPLEI_EX_3 As Short = 3
    Private Const SAMPLEI_EX_4 As Short = 4

    ''' <summary>
    ''' The form created here becomes the default instance, because the constructor sees that the
    ''' entry point's declaring type is Form1.
    ''' </summary>
    <System.STAThread()> Public Shared Sub Main()
        Application.Run(New Form1)
    End Sub

    Public Sub New()
        MyBase.New()
        ' The first qualifying instance wins; later forms never replace an existing default here.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' Any exception from the reflection lookup is swallowed, and then no default is
                ' recorded.
                Try
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        InitializeComponent()
    End Sub

    Public Shared Property DefInstance() As Form1
        Get
            ' Replaces a missing or disposed default by raising the flag around construction, so
            ' the new form stores itself in the shared field.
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

    Private Sub COMMAND_BUTTON_CLEAR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_CLEAR.Click
        ' \[\e$B?tCM$r%/%j%"$9$k\e(B
        Call Nmc_Lp(gBoardNo, AXIS_ALL, 0)
    End Sub
    ''' <summary>
    ''' The Or-combined axis mask lets one call apply identical range, acceleration, start speed and
    ''' speed settings to both Y and Z.
    ''' </summary>
    Private Sub COMMAND_BUTTON_EXP1_RUN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_EXP1_RUN.Click
        ' \[\e$BNc(B\e(B1\[\e$B$NELCf\e(B
        Call SetButtonStateForRun()
        Call Nmc_Range(gBoardNo, AXIS_Y Or AXIS_Z, 800000)
        Call Nmc_Acc(gBoardNo, AXIS_Y Or AXIS_Z, 400)
        Call Nmc_StartSpd(gBoardNo, AXIS_Y Or AXIS_Z, 50)
        Call Nmc_Speed(gBoardNo, AXIS_Y Or AXIS_Z, 3000)

        ' \[\e$B9TA0=hM}\e(B
        Call Nmc_Pulse_VB(gBoardNo, AXIS_Y, 50000)
        ' Y and Z get different values here, unlike the shared settings above.
        Call Nmc_Pulse_VB(gBoardNo, AXIS_Z, 10000)

        ' \[\e$B%[%`\e(BOK\[\e$B%\!<%I$GF0:n\e(B
        Call Nmc_CompP(gBoardNo, AXIS_Y, 15000)
        ' Both axes are zeroed and their sync modes written before the single command, which is
        ' sent to Y alone.
        Call Nmc_Lp(gBoardNo, AXIS_Y Or AXIS_Z, 0)
        Call Nmc_SyncMode(gBoardNo, AXIS_Y, &H2001, 0)
        Call Nmc_SyncMode(gBoardNo, AXIS_Z, 0, 1)
        Call Nmc_Command(gBoardNo, AXIS_Y, CMD_F_DRV_P)

    End Sub
    Private Sub COMMAND_BUTTON_EXP2_RUN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_EXP2_RUN.Click
        ' \[\e$BNc(B\e(B2\[\e$B$NELCf\e(B
        Call SetButtonStateForRun()
        ' Same preset values as example 1, but applied to X, Y and Z.
        Call Nmc_Range(gBoardNo, AXIS_X Or AXIS_Y Or AXIS_Z, 800000)
        Call Nmc_Acc(gBoardNo, AXIS_X Or AXIS_Y Or AXIS_Z, 400)
        Call Nmc_StartSpd(gBoardNo, AXIS_X Or AXIS_Y Or AXIS_Z, 50)
        Call Nmc_Speed(gBoardNo, AXIS_X Or AXIS_Y Or AXIS_Z, 3000)

        ' \[\e$B9TA0=hM}\e(B
        Call Nmc_Pulse_VB(gBoardNo, AXIS_X, 500000)

        ' \[\e$B%[%`\e(BOK\[\e$B%\!<%I$GF0:n\e(B
        Call Nmc_CompM(gBoardNo, AXIS_X, -320000)
        Call Nmc_Lp(gBoardNo, AXIS_X, 0)
        Call Nmc_SyncMode(gBoardNo, AXIS_X, &H6004, 0)
        ' Y and Z share one mode value and get their command before X gets its own command.
        Call Nmc_SyncMode(gBoardNo, AXIS_Y Or AXIS_Z, 0, &H10)
        Call Nmc_Command(gBoardNo, AXIS_Y Or AXIS_Z, CMD_C_DRV_P)
        Call Nmc_Command(gBoardNo, AXIS_X, CMD_F_DRV_M)

    End Sub

    Private Sub COMMAND_BUTTON_EXP3_RUN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_EXP3_RUN.Click
        ' \[\e$BNc(B\e(B3\[\e$B$NELCf\e(B
        ' \[\e$BL\MC8043P_BRD_0OB=hM}\e(B
        Call SetButtonStateForRun()
        Call Nmc_Range(gBoardNo, AXIS_X Or AXIS_Y Or AXIS_Z, 800000)
        Call Nmc_Acc(gBoardNo, AXIS_X Or AXIS_Y Or AXIS_Z, 400)
        Call Nmc_StartSpd(gBoardNo, AXIS_X Or AXIS_Y Or AXIS_Z, 50)
        Call Nmc_Speed(gBoardNo, AXIS_X Or AXIS_Y Or AXIS_Z, 3000)

        ' \[\e$B%[%`\e(BOK\[\e$B%\!<%I$GF0:n\e(B
        Call Nmc_Lp(gBoardNo, AXIS_X Or AXIS_Y Or AXIS_Z, 0)
        ' X gets a mode value of its own, while all three axes share the second argument &H40; one
        ' Nmc_Command then covers all three.
        Call Nmc_SyncMode(gBoardNo, AXIS_X, &H6080, &H40)
        Call Nmc_SyncMode(gBoardNo, AXIS_Y Or AXIS_Z, 0, &H40)
        Call Nmc_Command(gBoardNo, AXIS_X Or AXIS_Y Or AXIS_Z, CMD_C_DRV_P)

    End Sub

    Private Sub COMMAND_BUTTON_EXP4_RUN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_EXP4_RUN.Click
        ' \[\e$BNc(B\e(B4\[\e$B$NELCf\e(B
        ' \[\e$BL\MC8043P_BRD_0OB=hM}\e(B
        Call SetButtonStateForRun()
        Call Nmc_Range(gBoardNo, AXIS_X, 800000)
        Call Nmc_Acc(gBoardNo, AXIS_X, 400)
        Call Nmc_StartSpd(gBoardNo, AXIS_X, 50)
        Call Nmc_Speed(gBoardNo, AXIS_X, 3000)

        ' \[\e$B9TA0=hM}\e(B
        Call Nmc_Lp(gBoardNo, AXIS_X, 0)
        Call Nmc_Pulse_VB(gBoardNo, AXIS_X, 15000)

        ' \[\e$B%[%`\e(BOK\[\e$B%\!<%I$GF0:n\e(B
        Call Nmc_SyncMode(gBoardNo, AXIS_X, &H20, &H402)
        ' Both register writes fall between setting the sync mode and issuing the command.
        Call Nmc_WriteReg6(gBoardNo, 5000)
        Call Nmc_WriteReg7(gBoardNo, 0)
        Call Nmc_Command(gBoardNo, AXIS_X, CMD_F_DRV_P)

    End Sub
    Private Sub COMMAND_BUTTON_STOP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_STOP.Click
        ' \[\e$BCf;_\e(B/\[\e$B=*N;\e(B
        Call Nmc_SyncMode(gBoardNo, AXIS_ALL, 0, 0)
        Call Nmc_Command(gBoardNo, AXIS_ALL, CMD_STOP_DEC)
        ' The buttons return to idle right after the command is issued, because nothing here waits
        ' for the axes.
        Call SetButtonStateForIdle()
    End Sub
    Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Form\[\e$B$N=i4|2==hM}\e(B
        ' \[\e$B$PL\%i%$%V%i%j\e(BOB\[\e$B$r@ug2r$7$F$$$^$9\e(B
        If VB.UBound(System.Diagnostics.Process.GetProcessesByName(System.Diagnostics.Process.GetCurrentProcess.ProcessName)) > 0 Then
            '\[\e$B$PL\A>=EJ#F0:nBh$Bq;_$N$?$a\e(BVB\[\e$B:n@.\e(B
            '\[\e$B$PL\%W%m%;%9\e(B1\[\e$BHV$O\e(B .exe \[\e$B%U%!%$%k!"\e(B2\[\e$BHVL\CM0J9_$O\e(BVB\[\e$B%U%!%$%k\e(B
            ' \[\e$B$PL\%W%m%;%9Bg\e(B 1\[\e$B$,@.N)$7$F;D$C$F$$$k>r7o$G$OCf;_\e(B
            End
        End If

        ' A nonzero return is the success path and enables the buttons and polling; a zero return
        ' ends the application.
        If (MC8043P_Open() <> 0) Then

            Call SetButtonStateForIdle()
            Timer1.Enabled = True

        Else
            ' \[\e$B%*!<%W%s;~$K%(%i!<H/@8;~$N=hM}\e(B
            End
        End If
    End Sub
    Private Sub Form1_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
        ' Form\[\e$B$N=*N;=h9`\e(B
        Call Nmc_Reset(gBoardNo)
        Call MC8043P_Close()
    End Sub
    ''' <summary>
    ''' Last values shown for each axis reading. Each starts at 0, so a first reading of 0 never
    ''' rewrites its label.
    ''' </summary>
    Dim m_U_LP As Integer
    Dim m_U_SB As Integer
    Dim m_Z_LP As Integer
    Dim m_Z_SB As Integer
    Dim m_Y_LP As Integer
    Dim m_Y_SB As Integer
    Dim m_X_LP As Integer
    Dim m_X_SB As Integer
    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        ' \[\e$BO@M}0LCV%+%&%s%?\e(BX
        ' \[\e$BN.$l8~$1$r=PNO$9$k\e(B
        Dim lp_Ret As Integer
        ' The same read, compare and cache pattern repeats for each axis, and a label is written
        ' only when its value changed.
        lp_Ret = Nmc_ReadLp(gBoardNo, AXIS_X)
        If lp_Ret <> m_X_LP Then
            LABEL_X_LP.Text = lp_Ret
            m_X_LP = lp_Ret
        End If

        ' \[\e$BO@M}0LCV%+%&%s%?\e(BY
        ' \[\e$BN.$l8~$1$r=PNO$9$k\e(B
        lp_Ret = Nmc_ReadLp(gBoardNo, AXIS_Y)
        If lp_Ret <> m_Y_LP Then
            LABEL_Y_LP.Text = lp_Ret
            m_Y_LP = lp_Ret
        End If

        ' \[\e$BO@M}0LCV%+%&%s%?\e(BZ
        ' \[\e$BN.$l8~$1$r=PNO$9$k\e(B
        lp_Ret = Nmc_ReadLp(gBoardNo, AXIS_Z)
        If lp_Ret <> m_Z_LP Then
            LABEL_Z_LP.Text = lp_Ret
            m_Z_LP = lp_Ret
        End If

        ' \[\e$BO@M}0LCV%+%&%s%?\e(BU
        ' \[\e$BN.$l8~$1$r=PNO$9$k\e(B
        lp_Ret = Nmc_ReadLp(gBoardNo, AXIS_U)
        If lp_Ret <> m_U_LP Then
            LABEL_U_LP.Text = lp_Ret
            m_U_LP = lp_Ret
        End If

        ' \[\e$BF14|%P%C%U%!%l%8%9%?\e(BX
        ' \[\e$BN.$l8~$1$r=PNO$9$k\e(B
        Dim sb_Ret As Integer
        ' The second group of four uses Nmc_ReadSyncBuff with its own cached fields, separate from
        ' the Nmc_ReadLp values above.
        sb_Ret = Nmc_ReadSyncBuff(gBoardNo, AXIS_X)
        If sb_Ret <> m_X_SB Then
            LABEL_X_SB.Text = sb_Ret
            m_X_SB = sb_Ret
        End If

        ' \[\e$BF14|%P%C%U%!%l%8%9%?\e(BY
        ' \[\e$BN.$l8~$1$r=PNO$9$k\e(B
        sb_Ret = Nmc_ReadSyncBuff(gBoardNo, AXIS_Y)
        If sb_Ret <> m_Y_SB Then
            LABEL_Y_SB.Text = sb_Ret
            m_Y_SB = sb_Ret
        End If

        ' \[\e$BF1%P%C%U%!%l%8%9%?\e(BZ
        ' \[\e$BN.$l8~$1$r=PNO$9$k\e(B
        sb_Ret = Nmc_ReadSyncBuff(gBoardNo, AXIS_Z)
        If sb_Ret <> m_Z_SB Then
            LABEL_Z_SB.Text = sb_Ret
            m_Z_SB = sb_Ret
        End If

        ' \[\e$BF1%P%C%U%!%l%8%9%?\e(BU
        ' \[\e$BN.$l8~$1$r=PNO$9$k\e(B
        sb_Ret = Nmc_ReadSyncBuff(gBoardNo, AXIS_U)
        If sb_Ret <> m_U_SB Then
            LABEL_U_SB.Text = sb_Ret
            m_U_SB = sb_Ret
        End If

    End Sub
    ''' <summary>
    ''' Disables all four run buttons and the clear button, so no other example can start until Stop
    ''' is pressed.
    ''' </summary>
    Private Sub SetButtonStateForRun()
        COMMAND_BUTTON_EXP1_RUN.Enabled = False
        COMMAND_BUTTON_EXP2_RUN.Enabled = False
        COMMAND_BUTTON_EXP3_RUN.Enabled = False
        COMMAND_BUTTON_EXP4_RUN.Enabled = False
        COMMAND_BUTTON_CLEAR.Enabled = False
        COMMAND_BUTTON_STOP.Enabled = True
    End Sub
    ''' <summary>
    ''' Mirror of SetButtonStateForRun. Only Form1_Load and the stop handler call it.
    ''' </summary>
    Private Sub SetButtonStateForIdle()
        COMMAND_BUTTON_EXP1_RUN.Enabled = True
        COMMAND_BUTTON_EXP2_RUN.Enabled = True
        COMMAND_BUTTON_EXP3_RUN.Enabled = True
        COMMAND_BUTTON_EXP4_RUN.Enabled = True
        COMMAND_BUTTON_CLEAR.Enabled = True
        COMMAND_BUTTON_STOP.Enabled = False
    End Sub
End Class
End Namespace
