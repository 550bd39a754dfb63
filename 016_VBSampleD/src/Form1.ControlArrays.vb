' Declares the form's VB6-style control arrays as event-enabled fields: SPD and PLS text box
' arrays for each of the axis letters U, X, Y and Z, plus several label arrays. Option Strict Off
' in this file allows late binding and implicit narrowing conversions.
Option Strict Off
Option Explicit On

Partial Friend Class Form1
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' Each TextBoxArray groups indexed text boxes so that one WithEvents handler can serve every
    ''' member, and the array's index lookup on the sender tells which box raised the event.
    ''' </summary>
    Public WithEvents TEXT_Z_SPD As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents TEXT_Z_PLS As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents TEXT_Y_SPD As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents TEXT_Y_PLS As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents TEXT_X_SPD As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents TEXT_X_PLS As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents TEXT_U_SPD As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents TEXT_U_PLS As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    ''' <summary>
    ''' Label arrays work the same way, and the Z and Y axes each get LP, RR1 and RR2 label arrays.
    ''' </summary>
    Public WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents LABEL_Z_RR2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents LABEL_Z_RR1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents LABEL_Z_LP As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents LABEL_Y_RR2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents LABEL_Y_RR1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents LABEL_Y_LP As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents LABEL_X_RR2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
#End Region
End Class
