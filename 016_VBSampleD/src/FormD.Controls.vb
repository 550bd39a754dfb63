' Declares, as one part of the partial FormD window class, the labels, buttons, text boxes and
' group box that the form's other code works with. Every control is a Public WithEvents field, so
' any code in the assembly that holds a FormD can read or replace it. Handlers declared with
' Handles clauses on these fields stay attached when a field is reassigned. The fields fall into
' groups that share a letter (X, Y, Z or U) and a trailing index (_0 or _1). Renaming one field
' means updating every Handles clause and reference that uses it.
Partial Friend Class FormD
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
    ''' <summary>
    ''' The _1 labels for X, Y, Z and U follow one pattern, RR1, RR2 and LP for each letter, twelve
    ''' in all; _Label3_ and _Label1_ fields are interleaved with them, so the declaration order
    ''' does not match the grouping.
    ''' </summary>
    Public WithEvents _LABEL_X_RR1_1 As System.Windows.Forms.Label
    Public WithEvents _Label3_16 As System.Windows.Forms.Label
    Public WithEvents _LABEL_X_RR2_1 As System.Windows.Forms.Label
    Public WithEvents _Label3_15 As System.Windows.Forms.Label
    Public WithEvents _Label1_4 As System.Windows.Forms.Label
    Public WithEvents _LABEL_X_LP_1 As System.Windows.Forms.Label
    Public WithEvents _LABEL_Y_RR1_1 As System.Windows.Forms.Label
    Public WithEvents _LABEL_Y_RR2_1 As System.Windows.Forms.Label
    Public WithEvents _LABEL_Y_LP_1 As System.Windows.Forms.Label
    Public WithEvents _LABEL_Z_RR1_1 As System.Windows.Forms.Label
    Public WithEvents _LABEL_Z_RR2_1 As System.Windows.Forms.Label
    Public WithEvents _LABEL_Z_LP_1 As System.Windows.Forms.Label
    Public WithEvents _LABEL_U_RR1_1 As System.Windows.Forms.Label
    Public WithEvents _LABEL_U_RR2_1 As System.Windows.Forms.Label
    Public WithEvents _LABEL_U_LP_1 As System.Windows.Forms.Label
    ''' <summary>
    ''' RR4 and RR5 carry no axis letter and exist in both _1 and _0 forms, unlike RR0, which
    ''' appears only with suffix _0.
    ''' </summary>
    Public WithEvents _LABEL_RR4_1 As System.Windows.Forms.Label
    Public WithEvents _Label3_14 As System.Windows.Forms.Label
    Public WithEvents _LABEL_RR5_1 As System.Windows.Forms.Label
    Public WithEvents _Label3_13 As System.Windows.Forms.Label
    ''' <summary>
    ''' This is the only GroupBox declared; declaring it does not make other controls its children,
    ''' which depends on where they are added to its Controls collection.
    ''' </summary>
    Public WithEvents _FrameIc_1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' X, Y, Z and U each get the same five controls in the same order: a RUN_M button, a STOP
    ''' button, a RUN_P button, then PLS and SPD text boxes. A change to one letter's set usually
    ''' needs matching changes to the other three.
    ''' </summary>
    Public WithEvents _COMMAND_BUTTON_U_RUN_M_0 As System.Windows.Forms.Button
    Public WithEvents _COMMAND_U_STOP_0 As System.Windows.Forms.Button
    Public WithEvents _COMMAND_BUTTON_U_RUN_P_0 As System.Windows.Forms.Button
    ''' <summary>
    ''' TextBox.Text is always a string, so code that reads a PLS or SPD box as a number must
    ''' convert it and deal with empty or non-numeric input.
    ''' </summary>
    Public WithEvents _TEXT_U_PLS_0 As System.Windows.Forms.TextBox
    Public WithEvents _TEXT_U_SPD_0 As System.Windows.Forms.TextBox
    Public WithEvents _COMMAND_BUTTON_Z_RUN_M_0 As System.Windows.Forms.Button
    Public WithEvents _COMMAND_Z_STOP_0 As System.Windows.Forms.Button
    Public WithEvents _COMMAND_BUTTON_Z_RUN_P_0 As System.Windows.Forms.Button
    Public WithEvents _TEXT_Z_PLS_0 As System.Windows.Forms.TextBox
    Public WithEvents _TEXT_Z_SPD_0 As System.Windows.Forms.TextBox
    Public WithEvents _COMMAND_BUTTON_Y_RUN_M_0 As System.Windows.Forms.Button
    Public WithEvents _COMMAND_Y_STOP_0 As System.Windows.Forms.Button
    Public WithEvents _COMMAND_BUTTON_Y_RUN_P_0 As System.Windows.Forms.Button
    Public WithEvents _TEXT_Y_PLS_0 As System.Windows.Forms.TextBox
    Public WithEvents _TEXT_Y_SPD_0 As System.Windows.Forms.TextBox
    Public WithEvents _COMMAND_BUTTON_X_RUN_M_0 As System.Windows.Forms.Button
    Public WithEvents _COMMAND_X_STOP_0 As System.Windows.Forms.Button
    Public WithEvents _COMMAND_BUTTON_X_RUN_P_0 As System.Windows.Forms.Button
    Public WithEvents _TEXT_X_PLS_0 As System.Windows.Forms.TextBox
    Public WithEvents _TEXT_X_SPD_0 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' From here the _0 counterparts of the RR4, RR5 and letter labels begin, listed in the reverse
    ''' letter order U, Z, Y, X.
    ''' </summary>
    Public WithEvents _Label3_19 As System.Windows.Forms.Label
    Public WithEvents _LABEL_RR5_0 As System.Windows.Forms.Label
    Public WithEvents _Label3_18 As System.Windows.Forms.Label
    Public WithEvents _LABEL_RR4_0 As System.Windows.Forms.Label
    Public WithEvents _LABEL_U_LP_0 As System.Windows.Forms.Label
    Public WithEvents _LABEL_U_RR2_0 As System.Windows.Forms.Label
    Public WithEvents _LABEL_U_RR1_0 As System.Windows.Forms.Label
    Public WithEvents _LABEL_Z_LP_0 As System.Windows.Forms.Label
    Public WithEvents _LABEL_Z_RR2_0 As System.Windows.Forms.Label
    Public WithEvents _LABEL_Z_RR1_0 As System.Windows.Forms.Label
    Public WithEvents _LABEL_Y_LP_0 As System.Windows.Forms.Label
    Public WithEvents _LABEL_Y_RR2_0 As System.Windows.Forms.Label
    Public WithEvents _LABEL_Y_RR1_0 As System.Windows.Forms.Label
    Public WithEvents _LABEL_X_LP_0 As System.Windows.Forms.Label
    Public WithEvents _Label1_8 As System.Windows.Forms.Label
    Public WithEvents _Label3_11 As System.Windows.Forms.Label
    Public WithEvents _LABEL_X_RR2_0 As System.Windows.Forms.Label
    Public WithEvents _Label3_10 As System.Windows.Forms.Label
    Public WithEvents _LABEL_X_RR1_0 As System.Windows.Forms.Label
    Public WithEvents _Label3_4 As System.Windows.Forms.Label
    Public WithEvents _LABEL_RR0_0 As System.Windows.Forms.Label
    Public WithEvents _Label3_3 As System.Windows.Forms.Label
    Public WithEvents _Label2_3 As System.Windows.Forms.Label
    Public WithEvents _Label1_3 As System.Windows.Forms.Label
    Public WithEvents _Label3_2 As System.Windows.Forms.Label
    Public WithEvents _Label2_2 As System.Windows.Forms.Label
    Public WithEvents _Label1_2 As System.Windows.Forms.Label
    Public WithEvents _Label3_1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Because these fields are Public, code outside the form can overwrite them; a replacement
    ''' Label that is not also placed in a Controls collection will not appear on screen.
    ''' </summary>
    Public WithEvents _Label2_1 As System.Windows.Forms.Label
#End Region 
End Class
