''' <summary>
''' Drives the forms as a person would under Xvfb: pumps their messages, and answers the message
''' boxes they show, keeping each box's text. Also sets what the board stand-in reports.
''' </summary>
Public Module Ui
    Private ReadOnly MessageText As Reflection.FieldInfo =
        GetType(Form).Assembly.GetType("System.Windows.Forms.MessageBox+MessageBoxForm").GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)

    ''' <summary>Texts of the message boxes that were answered since the last Open.</summary>
    Public ReadOnly Messages As New List(Of String)

    <ThreadStatic> Private Answerer As Timer
    Private ReadOnly Answered As New HashSet(Of Form)

    ''' <summary>Answers the boxes from the message loop of the thread that runs the test.</summary>
    Private Sub Answer()
        If Answerer IsNot Nothing Then Return
        Answerer = New Timer With {.Interval = 20, .Enabled = True}
        AddHandler Answerer.Tick, AddressOf Answerer_Tick
    End Sub

    Private Sub Answerer_Tick(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If MessageText.DeclaringType.IsInstanceOfType(f) Then
                If Answered.Add(f) Then Messages.Add(CStr(MessageText.GetValue(f)))
                f.DialogResult = DialogResult.OK
                f.Close()
            End If
        Next
    End Sub

    ''' <summary>Lets the forms run until the condition holds; false if it did not within the time.</summary>
    Public Function PumpUntil(condition As Func(Of Boolean), Optional timeoutMs As Integer = 5000) As Boolean
        Answer()
        Dim watch = Diagnostics.Stopwatch.StartNew()
        Do
            Application.DoEvents()
            If condition() Then Return True
            Threading.Thread.Sleep(5)
        Loop While watch.ElapsedMilliseconds < timeoutMs
        Return False
    End Function

    ''' <summary>Lets the forms run for the given time.</summary>
    Public Sub Pump(ms As Integer)
        PumpUntil(Function() False, ms)
    End Sub

    ''' <summary>What the board stand-in reports: the device ID of its boards and how many are present.</summary>
    Public Sub Boards(id As Integer, Optional count As Integer = 1)
        Environment.SetEnvironmentVariable("MCX_BOARD_ID", id.ToString())
        Environment.SetEnvironmentVariable("MCX_BOARDS", count.ToString())
    End Sub

    ''' <summary>Shows the form as its program's start does, and lets its Load run.</summary>
    Public Function Open(Of T As Form)(form As T) As T
        Messages.Clear()
        Answer()
        form.Show()
        Pump(50)
        Return form
    End Function
End Module
