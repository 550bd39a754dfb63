' Defines a Windows Forms window whose Main runs the message loop on a new instance, and whose
' constructor may record itself in a shared default-instance field before building its controls.
' The controls come in sets of a pulse text box and three buttons, suffixed 13 to 15.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Namespace VBSampleC
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
    Public Sub New()
        MyBase.New()
        ' Only the first instance can become the default; later instances leave the shared field
        ' unchanged.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' Any exception here is swallowed, so construction still reaches
                ' InitializeComponent, just without recording a default instance.
                Try
                    'フォームの他のインスタンスの For 文中に、フォームのデフォルト インスタンスが
                    '作成される Visual Basic 6 の実行時動作をエミュレートします。
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub
    '注意 : 次のプロシージャは Windows フォーム デザイナで必要です。
    '        変更するには Windows フォーム デザイナを使用してください。
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Contained components are released only on explicit disposal, not during finalization.
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    ' メインライン： アプリケーションの起動ポイント
    <STAThread()> _
    Public Shared Sub Main()
        ' Blocks until this form closes, which then ends the application.
        Application.Run(New Form1)
    End Sub
    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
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
#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As Form1
    Private Shared m_InitializingDefInstance As Boolean
#End Region
#End Region
    'UPGRADE_WARNING: 配列の下限は 0 に設定されます。新しい下限を考慮体でコードを見直してください。 : アップグレードの警告をクリックしてください。
    Dim gBdOpenFlg(16) As Boolean
End Class
End Namespace
