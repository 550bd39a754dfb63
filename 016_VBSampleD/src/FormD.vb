' Declares part of a Windows Forms form class: its tooltip, shared fields for tracking a default
' instance, a constant gBoardNo of zero, and the gBdOpenFlg flag.
Option Strict Off
Option Explicit On
Partial Friend Class FormD
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナ サポート コード "

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
#End Region
#Region "VB6 Upgrade Support Code"
    Private Shared m_vb6FormDefInstance As FormD
    Private Shared m_InitializingDefInstance As Boolean
#End Region

    Private Const gBoardNo As Integer = 0
    ''' <summary>
    ''' Starts as False, because Boolean fields default to False.
    ''' </summary>
    Private gBdOpenFlg As Boolean
End Class
