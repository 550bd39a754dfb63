' Starts the application by running a new Form1, and holds the form's setup code and control
' fields. The constructor first records the instance in the shared m_vb6FormDefInstance field if
' no default instance exists yet. It then calls InitializeComponent. Dispose releases the
' components container before handing off to the base form. The WithEvents fields let event
' handlers declared with Handles attach to each control.
Imports Microsoft.VisualBasic
Imports System
Imports System.Drawing
Imports System.ComponentModel
Imports System.Windows.Forms

Partial Friend Class Form1
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Windows Forms needs a single-threaded COM apartment on the UI thread for features such as
    ''' the clipboard and common dialogs, so Main carries this attribute.
    ''' </summary>
    <System.STAThread()> _
    Public Shared Sub Main()
        ' Application.Run shows the form and blocks in the message loop until that form closes,
        ' which ends Main and the process.
        System.Windows.Forms.Application.Run(New Form1)
    End Sub

    Public Sub New()
        MyBase.New()
        ' Only the first qualifying instance becomes the default; any later Form1 leaves the
        ' stored reference unchanged.
        If m_vb6FormDefInstance Is Nothing Then
            ' When the initializing flag is set, the instance is being built to serve as the
            ' default, so it is stored without the entry-point check.
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' If the assembly has no entry point, EntryPoint is Nothing and reading
                ' DeclaringType throws. The empty Catch swallows this and leaves the default
                ' instance unset.
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Components are disposed only on an explicit Dispose (Disposing True), not from the
        ' finalizer path, where other managed objects may already be finalized.
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base Form is always disposed, whatever Disposing is, so its window handle and
        ' resources are released in both paths.
        MyBase.Dispose(Disposing)
    End Sub

    ''' <summary>
    ''' Twenty-four check boxes follow, eight each for PortA, PortB and PortC. They are suffixed 0
    ''' to 7 within each port.
    ''' </summary>
    Public WithEvents _CHECK_PortA_0 As System.Windows.Forms.CheckBox
    Public WithEvents _CHECK_PortA_1 As System.Windows.Forms.CheckBox
    Public WithEvents _CHECK_PortA_2 As System.Windows.Forms.CheckBox
    Public WithEvents _CHECK_PortA_3 As System.Windows.Forms.CheckBox
    Public WithEvents _CHECK_PortA_4 As System.Windows.Forms.CheckBox
    Public WithEvents _CHECK_PortA_5 As System.Windows.Forms.CheckBox
    Public WithEvents _CHECK_PortA_6 As System.Windows.Forms.CheckBox
    Public WithEvents _CHECK_PortA_7 As System.Windows.Forms.CheckBox
    Public WithEvents _CHECK_PortB_0 As System.Windows.Forms.CheckBox
    Public WithEvents _CHECK_PortB_1 As System.Windows.Forms.CheckBox
    Public WithEvents _CHECK_PortB_2 As System.Windows.Forms.CheckBox
    Public WithEvents _CHECK_PortB_3 As System.Windows.Forms.CheckBox
    Public WithEvents _CHECK_PortB_4 As System.Windows.Forms.CheckBox
    Public WithEvents _CHECK_PortB_5 As System.Windows.Forms.CheckBox
    Public WithEvents _CHECK_PortB_6 As System.Windows.Forms.CheckBox
    Public WithEvents _CHECK_PortB_7 As System.Windows.Forms.CheckBox
    Public WithEvents _CHECK_PortC_0 As System.Windows.Forms.CheckBox
    Public WithEvents _CHECK_PortC_1 As System.Windows.Forms.CheckBox
    Public WithEvents _CHECK_PortC_2 As System.Windows.Forms.CheckBox
    Public WithEvents _CHECK_PortC_3 As System.Windows.Forms.CheckBox
    Public WithEvents _CHECK_PortC_4 As System.Windows.Forms.CheckBox
    Public WithEvents _CHECK_PortC_5 As System.Windows.Forms.CheckBox
    Public WithEvents _CHECK_PortC_6 As System.Windows.Forms.CheckBox
    Public WithEvents _CHECK_PortC_7 As System.Windows.Forms.CheckBox
    Public WithEvents _Label1_16 As System.Windows.Forms.Label
    Public WithEvents _Label1_17 As System.Windows.Forms.Label
    Public WithEvents _Label1_18 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Five controls follow for each of X, Y, Z and U in that order: a SPD text box, a PLS text
    ''' box, RUN_P and RUN_M buttons, and a STOP button between them.
    ''' </summary>
    Public WithEvents _TEXT_X_SPD_1 As System.Windows.Forms.TextBox
    Public WithEvents _TEXT_X_PLS_1 As System.Windows.Forms.TextBox
    Public WithEvents _COMMAND_BUTTON_X_RUN_P_1 As System.Windows.Forms.Button
    Public WithEvents _COMMAND_X_STOP_1 As System.Windows.Forms.Button
    Public WithEvents _COMMAND_BUTTON_X_RUN_M_1 As System.Windows.Forms.Button
    Public WithEvents _TEXT_Y_SPD_1 As System.Windows.Forms.TextBox
    Public WithEvents _TEXT_Y_PLS_1 As System.Windows.Forms.TextBox
    Public WithEvents _COMMAND_BUTTON_Y_RUN_P_1 As System.Windows.Forms.Button
    Public WithEvents _COMMAND_Y_STOP_1 As System.Windows.Forms.Button
    Public WithEvents _COMMAND_BUTTON_Y_RUN_M_1 As System.Windows.Forms.Button
    Public WithEvents _TEXT_Z_SPD_1 As System.Windows.Forms.TextBox
    Public WithEvents _TEXT_Z_PLS_1 As System.Windows.Forms.TextBox
    Public WithEvents _COMMAND_BUTTON_Z_RUN_P_1 As System.Windows.Forms.Button
    Public WithEvents _COMMAND_Z_STOP_1 As System.Windows.Forms.Button
    Public WithEvents _COMMAND_BUTTON_Z_RUN_M_1 As System.Windows.Forms.Button
    Public WithEvents _TEXT_U_SPD_1 As System.Windows.Forms.TextBox
    Public WithEvents _TEXT_U_PLS_1 As System.Windows.Forms.TextBox
    Public WithEvents _COMMAND_BUTTON_U_RUN_P_1 As System.Windows.Forms.Button
    Public WithEvents _COMMAND_U_STOP_1 As System.Windows.Forms.Button
    Public WithEvents _COMMAND_BUTTON_U_RUN_M_1 As System.Windows.Forms.Button
    ''' <summary>
    ''' These labels keep their numeric suffixes as declared, so the order here does not follow the
    ''' numbers.
    ''' </summary>
    Public WithEvents _Label3_29 As System.Windows.Forms.Label
    Public WithEvents _Label3_28 As System.Windows.Forms.Label
    Public WithEvents _Label3_27 As System.Windows.Forms.Label
    Public WithEvents _Label3_26 As System.Windows.Forms.Label
    Public WithEvents _Label3_25 As System.Windows.Forms.Label
    Public WithEvents _Label3_24 As System.Windows.Forms.Label
    Public WithEvents _Label1_9 As System.Windows.Forms.Label
    Public WithEvents _Label2_7 As System.Windows.Forms.Label
    Public WithEvents _Label3_23 As System.Windows.Forms.Label

#End Region

End Class
