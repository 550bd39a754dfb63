' Runs a small four-axis motion controller monitor through the MC8043P_DLL calls, always
' addressing board 0. Buttons start a home search on the X, Y, Z or U axis, send a stop command to
' one axis, or zero every logical position counter. A timer started in Load polls the shared
' status registers and each axis's registers, logical position and speed, and shows them on
' labels. The Last* fields hold the last value shown for each reading, so a label is rewritten
' only when its reading changes. Load refuses a second running copy before calling MC8043P_Open,
' and Closed resets board 0 before calling MC8043P_Close.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Namespace MC_SampleH
Friend Class Form1
	Inherits System.Windows.Forms.Form

    '前回読み出したレジスタ及びカウンタの値

    Private LastData0, LastData4, LastData5 As Integer
    ''' <summary>
    ''' The digit in each name is the axis value that Timer1_Tick passes to the read calls: 1 for X,
    ''' 2 for Y, 4 for Z and 8 for U. Every cache starts at 0, so a first reading of 0 never
    ''' replaces the label's initial text.
    ''' </summary>
    Private LastData11, LastData12, LastDataLp1, LastDataSpd1 As Integer
    Private LastData21, LastData22, LastDataLp2, LastDataSpd2 As Integer
    Private LastData41, LastData42, LastDataLp4, LastDataSpd4 As Integer
    Private LastData81, LastData82, LastDataLp8, LastDataSpd8 As Integer

    <System.STAThread()> _
    Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New Form1())
    End Sub

    ''' <summary>
    ''' Registers this form as the default instance in two cases: DefInstance is creating it, or it
    ''' is the type that declares the entry point.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    ' Main is declared in Form1, so the form built by Main becomes the default
                    ' instance. Any reflection failure is swallowed, and the form then simply
                    ' stays unregistered.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        InitializeComponent()
    End Sub

#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As Form1
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' Creates a fresh Form1 when none exists or the current one is disposed. The flag set around
    ''' the constructor call tells New to store that instance.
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

    '自動原点出し関数
    Private Sub RunHomeSearch(ByRef Axis As Short)

        'モードを選択します。
        Call MC8043P_DLL.Nmc_WriteReg1(0, Axis, &H10)

        '原点近傍軸毎原点運動モード指定
        Call MC8043P_DLL.Nmc_ExpMode(0, Axis, &H5D00, &H495F)

        'パルス単位長を設定します。
        Call MC8043P_DLL.Nmc_Range(0, Axis, 800000)

        '加速率を設定します。
        Call MC8043P_DLL.Nmc_Acc(0, Axis, &H4C)

        '初速を設定します。
        Call MC8043P_DLL.Nmc_StartSpd(0, Axis, &H64)

        '定駆動速度を設定します。
        Call MC8043P_DLL.Nmc_Speed(0, Axis, 2000)

        'ホーム用定速度を設定します。
        Call MC8043P_DLL.Nmc_HomeSpd(0, Axis, 50)

        'ドライブパルス定数を設定します。
        Call MC8043P_DLL.Nmc_Pulse_VB(0, Axis, 3500)

        '駆動指令(スタート)を記憶する。
        Call MC8043P_DLL.Nmc_Command(0, Axis, MC8043P_DLL.CMD_HOME_EXEC)

    End Sub

	''' <summary>
	''' Writes 0 to the logical position counter of every axis at once. The labels show the new
	''' values on the next timer tick that sees a change.
	''' </summary>
	Private Sub COMMAND_BUTTON_CLEAR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_CLEAR.Click

		'論理位置カウンタをCL=0にする
		Call MC8043P_DLL.Nmc_Lp(0, MC8043P_DLL.AXIS_ALL, 0)

	End Sub

	''' <summary>
	''' RunHomeSearch first programs this axis's mode, range, acceleration and speeds. It then
	''' issues CMD_HOME_EXEC, so the motion starts only after all of those settings are written. The
	''' Y, Z and U buttons follow the same path.
	''' </summary>
	Private Sub COMMAND_BUTTON_X_RUN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_X_RUN.Click
		Call RunHomeSearch(MC8043P_DLL.AXIS_X)

	End Sub

	''' <summary>
	''' Sends CMD_STOP_DEC to the X axis only; other axes keep moving.
	''' </summary>
	Private Sub COMMAND_BUTTON_X_STOP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_X_STOP.Click

		'定速停止を行います。
		Call MC8043P_DLL.Nmc_Command(0, MC8043P_DLL.AXIS_X, MC8043P_DLL.CMD_STOP_DEC)

	End Sub

	Private Sub COMMAND_BUTTON_Y_RUN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_Y_RUN.Click
		Call RunHomeSearch(MC8043P_DLL.AXIS_Y)

	End Sub

	Private Sub COMMAND_BUTTON_Y_STOP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_Y_STOP.Click

		'定速停止を行います。
		Call MC8043P_DLL.Nmc_Command(0, MC8043P_DLL.AXIS_Y, MC8043P_DLL.CMD_STOP_DEC)

	End Sub

	Private Sub COMMAND_BUTTON_Z_RUN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_Z_RUN.Click
		Call RunHomeSearch(MC8043P_DLL.AXIS_Z)

	End Sub

	Private Sub COMMAND_BUTTON_Z_STOP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_Z_STOP.Click

		'定速停止を行います。
		Call MC8043P_DLL.Nmc_Command(0, MC8043P_DLL.AXIS_Z, MC8043P_DLL.CMD_STOP_DEC)

	End Sub

	Private Sub COMMAND_BUTTON_U_RUN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_U_RUN.Click
		Call RunHomeSearch(MC8043P_DLL.AXIS_U)
	End Sub

	Private Sub COMMAND_BUTTON_U_STOP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND_BUTTON_U_STOP.Click

		'定速停止を行います。
		Call MC8043P_DLL.Nmc_Command(0, MC8043P_DLL.AXIS_U, MC8043P_DLL.CMD_STOP_DEC)

	End Sub

	''' <summary>
	''' UBound above 0 means at least two processes share this name. The new copy ends here, before
	''' it opens the device or starts the timer.
	''' </summary>
	Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		'２重起動をチェックします。
		If UBound(Process.GetProcessesByName(Process.GetCurrentProcess().ProcessName)) > 0 Then
			End
			'このアプリケーションは、すでに起動されています。
		End If


		' The timer is enabled only after this call, so polling never starts before the open step.
		Call MC8043P_Open()

		'定周期実行を開始します。
		Timer1.Enabled = True

	End Sub

	Private Sub Form1_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed

		' Board 0 is reset before MC8043P_Close is called.
		Call MC8043P_DLL.Nmc_Reset(0)
		Call MC8043P_Close()

	End Sub

	''' <summary>
	''' Each reading follows the same pattern: read it, compare it with its cache, and update the
	''' label and cache only when the value differs. Register values are drawn as bit strings by
	''' ChgStrFromInt. Position and speed values are shown as decimal text.
	''' </summary>
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick

		'定周期にてレジスタ及びカウンタのデータを読み出し、モニタを行います。

		Dim i As Integer
		Dim s As Integer


		'レジスタ0(ステータスレジスタ)
		i = MC8043P_DLL.Nmc_ReadReg0(0)
		If i <> LastData0 Then
			LABEL_RR0.Text = ChgStrFromInt(i)
			LastData0 = i
		End If

		'レジスタ4(ステータスレジスタ)
		i = MC8043P_DLL.Nmc_ReadReg4(0)
		If i <> LastData4 Then
			LABEL_RR4.Text = ChgStrFromInt(i)
			LastData4 = i
		End If

		'レジスタ5(ステータスレジスタ)
		i = MC8043P_DLL.Nmc_ReadReg5(0)
		If i <> LastData5 Then
			LABEL_RR5.Text = ChgStrFromInt(i)
			LastData5 = i
		End If

		'【X軸】レジスタ１及び２を読みます。
		'レジスタ1
		i = MC8043P_DLL.Nmc_ReadReg1(0, 1)
		If i <> LastData11 Then
			LABEL_X_RR1.Text = ChgStrFromInt(i)
			LastData11 = i
		End If

		'レジスタ2
		i = MC8043P_DLL.Nmc_ReadReg2(0, 1)
		If i <> LastData12 Then
			LABEL_X_RR2.Text = ChgStrFromInt(i)
			LastData12 = i
		End If

		'論理位置カウンタを読みます。
		s = MC8043P_DLL.Nmc_ReadLp(0, 1)
		If s <> LastDataLp1 Then
			' Option Strict Off lets the Integer be assigned to Text, where it becomes its decimal
			' string, for example -1200 becomes "-1200".
			LABEL_X_LP.Text = s
			LastDataLp1 = s
		End If

		'速度カウンタを読みます。
		i = MC8043P_DLL.Nmc_ReadSpeed(0, 1)
		If i <> LastDataSpd1 Then
			LABEL_X_SPD.Text = i
			LastDataSpd1 = i
		End If

		'【Y軸】レジスタ１及び２を読みます。
		'レジスタ1
		i = MC8043P_DLL.Nmc_ReadReg1(0, 2)
		If i <> LastData21 Then
			LABEL_Y_RR1.Text = ChgStrFromInt(i)
			LastData21 = i
		End If

		'レジスタ2
		i = MC8043P_DLL.Nmc_ReadReg2(0, 2)
		If i <> LastData22 Then
			LABEL_Y_RR2.Text = ChgStrFromInt(i)
			LastData22 = i
		End If

		'論理位置カウンタを読みます。
		s = MC8043P_DLL.Nmc_ReadLp(0, 2)
		If s <> LastDataLp2 Then
			LABEL_Y_LP.Text = s
			LastDataLp2 = s
		End If

		'速度カウンタを読みます。
		i = MC8043P_DLL.Nmc_ReadSpeed(0, 2)
		If i <> LastDataSpd2 Then
			LABEL_Y_SPD.Text = i
			LastDataSpd2 = i
		End If

		'【Z軸】レジスタ１及び２を読みます。
		'レジスタ1
		i = MC8043P_DLL.Nmc_ReadReg1(0, 4)
		If i <> LastData41 Then
			LABEL_Z_RR1.Text = ChgStrFromInt(i)
			LastData41 = i
		End If

		'レジスタ2
		i = MC8043P_DLL.Nmc_ReadReg2(0, 4)
		If i <> LastData42 Then
			LABEL_Z_RR2.Text = ChgStrFromInt(i)
			LastData42 = i
		End If

		'論理位置カウンタを読みます。
		s = MC8043P_DLL.Nmc_ReadLp(0, 4)
		If s <> LastDataLp4 Then
			LABEL_Z_LP.Text = s
			LastDataLp4 = s
		End If

		'速度カウンタを読みます。
		i = MC8043P_DLL.Nmc_ReadSpeed(0, 4)
		If i <> LastDataSpd4 Then
			LABEL_Z_SPD.Text = i
			LastDataSpd4 = i
		End If

		'【U軸】レジスタ１及び２を読みます。
		'レジスタ1
		i = MC8043P_DLL.Nmc_ReadReg1(0, 8)
		If i <> LastData81 Then
			LABEL_U_RR1.Text = ChgStrFromInt(i)
			LastData81 = i
		End If

		'レジスタ2
		i = MC8043P_DLL.Nmc_ReadReg2(0, 8)
		If i <> LastData82 Then
			LABEL_U_RR2.Text = ChgStrFromInt(i)
			LastData82 = i
		End If

		'論理位置カウンタを読みます。
		s = MC8043P_DLL.Nmc_ReadLp(0, 8)
		If s <> LastDataLp8 Then
			LABEL_U_LP.Text = s
			LastDataLp8 = s
		End If

		'速度カウンタを読みます。
		i = MC8043P_DLL.Nmc_ReadSpeed(0, 8)
		If i <> LastDataSpd8 Then
			LABEL_U_SPD.Text = i
			LastDataSpd8 = i
		End If

	End Sub

	Function ChgStrFromInt(ByRef IntData As Integer) As String

		' Ａ群レジスタの状態をモニタ表示
		'  Ａ群レジスタのbit15からbit0に対して，●(1)／○(0)の文字列を作成します。
		'
		Dim RegStr As String
		Dim Bit As Short
		Dim BitMask As Integer
		RegStr = ""

		For Bit = 15 To 0 Step -1
			' 2 ^ Bit is a Double. Option Strict Off converts it to an Integer, so BitMask is an exact
			' power of two from 1 to 32768.
			BitMask = 2 ^ Bit
			' The masked result is nonzero when the bit is set, and a nonzero value converts to
			' True.
			If (IntData And BitMask) Then
				RegStr = RegStr & "●"
			Else
				RegStr = RegStr & "○"
			End If
			' Placing the space after bit 8 separates the upper byte (bits 15 to 8) from the lower
			' byte (bits 7 to 0).
			If Bit = 8 Then
				RegStr = RegStr & "　"
			End If
		Next Bit

		ChgStrFromInt = RegStr
	End Function
End Class
End Namespace
