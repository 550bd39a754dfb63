' Starts the application with this form and keeps track of which instance of the form is the
' shared default. Main hands the form from My.Forms to the message loop. The constructor registers
' the default instance before InitializeComponent builds the controls declared below. Dispose
' releases the designer's components container and then the base form.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class FormD
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Windows Forms needs a single-threaded apartment on the UI thread, and Main is where that
	''' thread's apartment is set. Application.Run blocks until the form passed in closes, and then
	''' Main returns and the program ends.
	''' </summary>
	<System.STAThread()> _
	Public Shared Sub Main()
		System.Windows.Forms.Application.Run(My.Forms.FormD)
	End Sub

	Public Sub New()
		MyBase.New()
		' The shared default slot is filled only once; later instances leave it alone. If
		' m_InitializingDefInstance is set, the instance being built becomes the default
		' unconditionally.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' Otherwise this instance becomes the default only when the assembly's entry point
				' is declared on this form's own type, as it is when Main above started the
				' program. Assembly.EntryPoint is Nothing for an assembly without one, so the
				' empty Catch turns any such failure into simply not registering.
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
	End Sub
	
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is True only on an explicit Dispose call. On the finalizer path, managed
		' objects such as the components container are left untouched.
		If Disposing Then
			If Not components Is Nothing Then components.Dispose()
		End If
		' The base call runs in both cases so the form's own window resources are always released.
		MyBase.Dispose(Disposing)
	End Sub
	
    ''' <summary>
    ''' There are twenty-four check boxes in three groups, A, B and C, with indexes 0 through 7 in
    ''' each. WithEvents lets handlers elsewhere in the partial class attach to them with Handles
    ''' clauses.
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
    ''' There are four groups named X, Y, Z and U, declared in that order. Each group has the same
    ''' five controls: an SPD and a PLS text box, then RUN_P, STOP and RUN_M buttons.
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
    ''' The number suffixes on these labels are not contiguous and are not in order. Code that looks
    ''' a label up by its name must use the exact suffix.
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
    Public WithEvents _Label1_7 As System.Windows.Forms.Label
    Public WithEvents _Label2_6 As System.Windows.Forms.Label
    Public WithEvents _Label3_22 As System.Windows.Forms.Label
    Public WithEvents _Label1_6 As System.Windows.Forms.Label
    Public WithEvents _Label2_5 As System.Windows.Forms.Label
    Public WithEvents _Label3_21 As System.Windows.Forms.Label
    Public WithEvents _Label1_5 As System.Windows.Forms.Label
    Public WithEvents _Label2_4 As System.Windows.Forms.Label
    Public WithEvents _Label3_20 As System.Windows.Forms.Label
    ''' <summary>
    ''' _LABEL_RR0_1 is the only label declared with this name pattern. It is a plain Label field
    ''' like the others, with no extra behaviour defined here.
    ''' </summary>
    Public WithEvents _LABEL_RR0_1 As System.Windows.Forms.Label
    Public WithEvents _Label3_17 As System.Windows.Forms.Label
End Class
