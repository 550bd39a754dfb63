' Declares part of a Windows Forms class holding a ToolTip, a Timer, several labels and, for each
' of the X, Y, Z and U groups, two text boxes and three buttons. The constructor may record the
' first suitable instance as a shared default instance before InitializeComponent builds the
' controls.
Option Strict Off
Option Explicit On
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	''' <summary>
	''' Shared default instance of the form, assigned at most once by the constructor while it is
	''' still Nothing.
	''' </summary>
	Private Shared m_vb6FormDefInstance As Form1
	Private Shared m_InitializingDefInstance As Boolean
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			' When the shared initializing flag is set, whichever instance is being built becomes
			' the default, with no entry-point check.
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
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'Form は dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Managed components are released only on an explicit Dispose (Disposing True); in both
		' cases the base form is disposed afterwards.
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Timer1 As System.Windows.Forms.Timer
	''' <summary>
	''' Declared WithEvents so event handlers elsewhere can bind to these controls with Handles
	''' clauses.
	''' </summary>
	Public WithEvents TEXT_X_SPD As System.Windows.Forms.TextBox
	Public WithEvents TEXT_X_PLS As System.Windows.Forms.TextBox
	Public WithEvents COMMAND_BUTTON_X_RUN_P As System.Windows.Forms.Button
	Public WithEvents COMMAND_X_STOP As System.Windows.Forms.Button
	Public WithEvents COMMAND_BUTTON_X_RUN_M As System.Windows.Forms.Button
	Public WithEvents TEXT_Y_SPD As System.Windows.Forms.TextBox
	Public WithEvents TEXT_Y_PLS As System.Windows.Forms.TextBox
	Public WithEvents COMMAND_BUTTON_Y_RUN_P As System.Windows.Forms.Button
	Public WithEvents COMMAND_Y_STOP As System.Windows.Forms.Button
	Public WithEvents COMMAND_BUTTON_Y_RUN_M As System.Windows.Forms.Button
	Public WithEvents TEXT_Z_SPD As System.Windows.Forms.TextBox
	Public WithEvents TEXT_Z_PLS As System.Windows.Forms.TextBox
	Public WithEvents COMMAND_BUTTON_Z_RUN_P As System.Windows.Forms.Button
	Public WithEvents COMMAND_Z_STOP As System.Windows.Forms.Button
	Public WithEvents COMMAND_BUTTON_Z_RUN_M As System.Windows.Forms.Button
	Public WithEvents TEXT_U_SPD As System.Windows.Forms.TextBox
	Public WithEvents TEXT_U_PLS As System.Windows.Forms.TextBox
	Public WithEvents COMMAND_BUTTON_U_RUN_P As System.Windows.Forms.Button
	Public WithEvents COMMAND_U_STOP As System.Windows.Forms.Button
	Public WithEvents COMMAND_BUTTON_U_RUN_M As System.Windows.Forms.Button
	Public WithEvents _Label3_12 As System.Windows.Forms.Label
	Public WithEvents _Label3_9 As System.Windows.Forms.Label
	Public WithEvents _Label3_8 As System.Windows.Forms.Label
	Public WithEvents _Label3_7 As System.Windows.Forms.Label
	Public WithEvents _Label3_6 As System.Windows.Forms.Label
	Public WithEvents _Label3_5 As System.Windows.Forms.Label
#End Region
End Class
