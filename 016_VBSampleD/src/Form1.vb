' Declares state for a Windows Forms form: a tooltip, a shared default-instance slot with its
' initializing flag, and board settings.
Option Strict Off
Option Explicit On 

Imports System.string
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form

	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip

	Private Shared m_vb6FormDefInstance As Form1
	Private Shared m_InitializingDefInstance As Boolean

	Const gBoardNo As Integer = 0 '制御対象のカード番号
	''' <summary>
	''' Class-level Dim is private and starts False.
	''' </summary>
	Dim gBdOpenFlg As Boolean '扱うカード番号のオープンスタート

End Class
