' Declares the start-up part of a Windows Forms window that holds per-board control sets (stop,
' plus and minus buttons and a pulse text box, numbered 0 to 15), plus an end button, a timer and
' two labels. Main starts the message loop on the form obtained through My.Forms. The constructor
' first records a shared default instance and then builds the controls. Dispose releases the
' component container before handing over to the base form. gBdOpenFlg keeps one Boolean per board
' number for the rest of the form's code to read and set.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Namespace VBSampleC
Partial Friend Class FormC
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' STAThread puts the UI thread in a single-threaded apartment, which Windows Forms needs for
    ''' COM-based features such as the clipboard and common dialogs.
    ''' </summary>
    <System.STAThread()> Public Shared Sub Main()
        ' Reading My.Forms.FormC creates the form on first access, so the constructor below runs
        ' here. Application.Run returns only once that form closes, which ends the program.
        System.Windows.Forms.Application.Run(My.Forms.FormC)
    End Sub

    ''' <summary>
    ''' VB gives the upper bound, so this holds 17 flags, indices 0 to 16, all False at start; the
    ''' board controls are numbered 0 to 15.
    ''' </summary>
    Dim gBdOpenFlg(MAX_BD_CNT) As Boolean

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor by default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        ' Only the first instance created can become the default; later instances find the field
        ' already set and skip this block.
        If m_vb6FormDefInstance Is Nothing Then
            ' When m_InitializingDefInstance is set, this instance becomes the default without
            ' checking the entry point.
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' Any exception from the reflection lookup is swallowed, so the default simply
                ' stays unset. For example, EntryPoint is Nothing when the executing assembly has
                ' no entry point.
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        ' The type that declares Main is FormC, so an instance created on the
                        ' start-up path passes this check.
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub
    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' The container is disposed only on an explicit Dispose call (Disposing True), not on the
        ' finalizer path, where other managed objects may already be gone.
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base call runs whether or not Disposing is set, so the form's own handle and
        ' controls are always released.
        MyBase.Dispose(Disposing)
    End Sub
    ''' <summary>
    ''' The suffix is the board number; each board has a stop, plus and minus button and a pulse box
    ''' with the same suffix.
    ''' </summary>
    Public WithEvents _CmdDrvStop_15 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvPls_15 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvMns_15 As System.Windows.Forms.Button
    Public WithEvents _TextPulse_15 As System.Windows.Forms.TextBox
    Public WithEvents _CmdDrvStop_14 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvPls_14 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvMns_14 As System.Windows.Forms.Button
    Public WithEvents _TextPulse_14 As System.Windows.Forms.TextBox
    Public WithEvents _CmdDrvStop_13 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvPls_13 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvMns_13 As System.Windows.Forms.Button
    Public WithEvents _TextPulse_13 As System.Windows.Forms.TextBox
    Public WithEvents _CmdDrvStop_12 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvPls_12 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvMns_12 As System.Windows.Forms.Button
    Public WithEvents _TextPulse_12 As System.Windows.Forms.TextBox
    Public WithEvents _CmdDrvStop_11 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvPls_11 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvMns_11 As System.Windows.Forms.Button
    Public WithEvents _TextPulse_11 As System.Windows.Forms.TextBox
    Public WithEvents _CmdDrvStop_10 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvPls_10 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvMns_10 As System.Windows.Forms.Button
    Public WithEvents _TextPulse_10 As System.Windows.Forms.TextBox
    Public WithEvents _CmdDrvStop_9 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvPls_9 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvMns_9 As System.Windows.Forms.Button
    Public WithEvents _TextPulse_9 As System.Windows.Forms.TextBox
    Public WithEvents _CmdDrvStop_8 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvPls_8 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvMns_8 As System.Windows.Forms.Button
    Public WithEvents _TextPulse_8 As System.Windows.Forms.TextBox
    Public WithEvents _CmdDrvStop_7 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvPls_7 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvMns_7 As System.Windows.Forms.Button
    Public WithEvents _TextPulse_7 As System.Windows.Forms.TextBox
    Public WithEvents _CmdDrvStop_6 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvPls_6 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvMns_6 As System.Windows.Forms.Button
    Public WithEvents _TextPulse_6 As System.Windows.Forms.TextBox
    Public WithEvents _CmdDrvStop_5 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvPls_5 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvMns_5 As System.Windows.Forms.Button
    Public WithEvents _TextPulse_5 As System.Windows.Forms.TextBox
    Public WithEvents _CmdDrvStop_4 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvPls_4 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvMns_4 As System.Windows.Forms.Button
    Public WithEvents _TextPulse_4 As System.Windows.Forms.TextBox
    Public WithEvents _CmdDrvStop_3 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvPls_3 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvMns_3 As System.Windows.Forms.Button
    Public WithEvents _TextPulse_3 As System.Windows.Forms.TextBox
    Public WithEvents _CmdDrvStop_2 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvPls_2 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvMns_2 As System.Windows.Forms.Button
    Public WithEvents _TextPulse_2 As System.Windows.Forms.TextBox
    Public WithEvents _CmdDrvStop_1 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvPls_1 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvMns_1 As System.Windows.Forms.Button
    Public WithEvents _TextPulse_1 As System.Windows.Forms.TextBox
    Public WithEvents _CmdDrvStop_0 As System.Windows.Forms.Button
    ''' <summary>
    ''' CmdEnd is declared among board 0's controls but does not follow the per-board naming.
    ''' </summary>
    Public WithEvents CmdEnd As System.Windows.Forms.Button
    Public WithEvents _TextPulse_0 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Timer1 is a Windows Forms timer, so its Tick handler runs on the UI thread and can touch
    ''' these controls directly.
    ''' </summary>
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents _CmdDrvMns_0 As System.Windows.Forms.Button
    Public WithEvents _CmdDrvPls_0 As System.Windows.Forms.Button
    ''' <summary>
    ''' Only boards 15 and 14 have a label field here.
    ''' </summary>
    Public WithEvents _lblLp_15 As System.Windows.Forms.Label
    Public WithEvents _lblLp_14 As System.Windows.Forms.Label
#End Region 
End Class
End Namespace
