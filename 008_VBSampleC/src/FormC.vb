' Declares part of a Windows Forms form, with its component container, a tooltip and shared
' default-instance state.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Namespace VBSampleC
Partial Friend Class FormC
	Inherits System.Windows.Forms.Form

	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' Both shared fields start as Nothing and False.
	''' </summary>
	Private Shared m_vb6FormDefInstance As FormC
	Private Shared m_InitializingDefInstance As Boolean

End Class
End Namespace
