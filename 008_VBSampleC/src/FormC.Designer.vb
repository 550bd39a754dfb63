Namespace VBSampleC
Partial Class FormC
    Inherits System.Windows.Forms.Form

    Public WithEvents Lbl_No As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents TextPulse As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents lblLMTM As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblLMTP As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblLp As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
End Class
End Namespace
