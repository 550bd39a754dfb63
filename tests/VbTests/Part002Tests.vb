Imports FormH = VBSampleH.FormH
Imports HomeForm = MC_SampleH.Form1

''' <summary>002: VBSampleH.FormH (synchronous actions, MC8000P) and MC_SampleH.Form1 (home search, MC8043P).</summary>
Public Class Part002Tests
    Private Const MC8043P As Integer = &HA0A2
    Private Const MC8080P As Integer = &HA07D

    ''' <summary>Opens FormH as its Main does: the form that Main runs is the default instance.</summary>
    Private Shared Function OpenH(Optional id As Integer = MC8043P) As FormH
        Ui.Boards(id)
        Dim f As New FormH()
        FormH.DefInstance = f
        Return Ui.Open(f)
    End Function

    Private Shared Function Lp(f As FormH) As Integer()
        Return {CInt(f.LABEL_X_LP.Text), CInt(f.LABEL_Y_LP.Text), CInt(f.LABEL_Z_LP.Text), CInt(f.LABEL_U_LP.Text)}
    End Function

    Private Shared Function Idle(f As FormH) As Boolean
        Return f.COMMAND_BUTTON_EXP1_RUN.Enabled AndAlso f.COMMAND_BUTTON_EXP4_RUN.Enabled AndAlso
            f.COMMAND_BUTTON_CLEAR.Enabled AndAlso Not f.COMMAND_BUTTON_STOP.Enabled
    End Function

    ' Signs of the X, Y, Z counters each example's drives give (a drive the device would start or
    ' stop on its own sync signal is not simulated).
    <Theory>
    <InlineData(1, 0, 1, 0)>
    <InlineData(2, -1, 1, 1)>
    <InlineData(3, 1, 1, 1)>
    <InlineData(4, 1, 0, 0)>
    Public Sub FormH_Example_StartsItsDrives(example As Integer, x As Integer, y As Integer, z As Integer)
        Dim f = OpenH()
        Try
            Dim run = {f.COMMAND_BUTTON_EXP1_RUN, f.COMMAND_BUTTON_EXP2_RUN, f.COMMAND_BUTTON_EXP3_RUN, f.COMMAND_BUTTON_EXP4_RUN}(example - 1)
            run.PerformClick()
            Assert.False(run.Enabled OrElse f.COMMAND_BUTTON_CLEAR.Enabled)
            Assert.True(f.COMMAND_BUTTON_STOP.Enabled)
            Assert.True(Ui.PumpUntil(Function() Math.Abs(Lp(f)(0)) + Math.Abs(Lp(f)(1)) + Math.Abs(Lp(f)(2)) > 1000))
            Assert.Equal({x, y, z, 0}, Lp(f).Select(Function(v) Math.Sign(v)).ToArray())
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub FormH_Stop_EndsEveryDriveAndEnablesTheButtons()
        Dim f = OpenH()
        Try
            f.COMMAND_BUTTON_EXP3_RUN.PerformClick()
            Assert.True(Ui.PumpUntil(Function() Lp(f)(0) > 0))
            f.COMMAND_BUTTON_STOP.PerformClick()
            Assert.True(Idle(f))
            Ui.Pump(100)
            Dim stopped = Lp(f)
            Ui.Pump(200)
            Assert.Equal(stopped, Lp(f))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub FormH_Clear_SetsTheCountersTo0()
        Dim f = OpenH()
        Try
            f.COMMAND_BUTTON_EXP3_RUN.PerformClick()
            Assert.True(Ui.PumpUntil(Function() Lp(f)(2) > 0))
            f.COMMAND_BUTTON_STOP.PerformClick()
            f.COMMAND_BUTTON_CLEAR.PerformClick()
            Assert.True(Ui.PumpUntil(Function() Lp(f).All(Function(v) v = 0)))
        Finally
            f.Close()
        End Try
    End Sub

    ' The timer shows each axis's position counter and sync buffer (example 4 writes 5000 to WR6).
    <Fact>
    Public Sub FormH_Timer_ShowsCountersAndSyncBuffers()
        Dim f = OpenH()
        Try
            f.COMMAND_BUTTON_EXP4_RUN.PerformClick()
            Assert.True(Ui.PumpUntil(Function() f.LABEL_X_LP.Text = "15000"))
            Assert.Equal({"5000", "5000", "5000", "5000"}, {f.LABEL_X_SB.Text, f.LABEL_Y_SB.Text, f.LABEL_Z_SB.Text, f.LABEL_U_SB.Text})
        Finally
            f.Close()
        End Try
    End Sub

    ' Only an MC8043P (MCX314AS) has the sync functions; a two-IC board's title names IC-A.
    <Theory>
    <InlineData(MC8043P, False, "[ ボード 0 ]  MC8043P")>
    <InlineData(MC8080P, True, "[ ボード 0 ]  MC8080P ( IC-A )")>
    Public Sub FormH_Load_WarnsOfBoardsWithoutSyncAndTitlesTheBoard(id As Integer, warns As Boolean, title As String)
        Dim f = OpenH(id)
        Try
            Assert.EndsWith(title, f.Text)
            Assert.Equal(warns, Ui.Messages.Any(Function(m) m.Contains("同期動作機能がありません")))
            Assert.True(Idle(f))
        Finally
            f.Close()
        End Try
    End Sub

    ' MC_Open fails, with its message, when no board opens or the board is not in the table, and
    ' leaves no board open.
    <Theory>
    <InlineData(0, MC8043P, "ボードをオープンできません！")>
    <InlineData(1, &HA808, "このデバイスＩＤのボード情報はありません。")>
    Public Sub FormH_MC_Open_FailsWithItsMessage(boards As Integer, id As Integer, message As String)
        Ui.Boards(id, boards)
        Ui.Messages.Clear()
        Ui.Pump(0)
        Try
            VBSampleH.Module1.InitBdInfo()
            Assert.False(VBSampleH.Module1.MC_Open(0, 0))
            Assert.Equal({message}, Ui.Messages)
            Dim id2 As Short
            Assert.Equal(0, VBSampleK.MC8000P_DLL.Nmc_GetBoardInfo(0, id2))
        Finally
            Ui.Boards(MC8043P)
        End Try
    End Sub

    ' ---- MC_SampleH.Form1 ----

    Private Shared Function OpenHome() As HomeForm
        Ui.Boards(MC8043P)
        Return Ui.Open(New HomeForm())
    End Function

    Private Shared Function Axis(f As HomeForm, n As Integer) As (Run As Button, [Stop] As Button, Lp As Label, Spd As Label)
        Select Case n
            Case 1 : Return (f.COMMAND_BUTTON_X_RUN, f.COMMAND_BUTTON_X_STOP, f.LABEL_X_LP, f.LABEL_X_SPD)
            Case 2 : Return (f.COMMAND_BUTTON_Y_RUN, f.COMMAND_BUTTON_Y_STOP, f.LABEL_Y_LP, f.LABEL_Y_SPD)
            Case 4 : Return (f.COMMAND_BUTTON_Z_RUN, f.COMMAND_BUTTON_Z_STOP, f.LABEL_Z_LP, f.LABEL_Z_SPD)
            Case Else : Return (f.COMMAND_BUTTON_U_RUN, f.COMMAND_BUTTON_U_STOP, f.LABEL_U_LP, f.LABEL_U_SPD)
        End Select
    End Function

    ' Home search moves the axis, and the stand-in ends it at 0.
    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    <InlineData(4)>
    <InlineData(8)>
    Public Sub MC_SampleH_Run_HomeSearchEndsAt0(n As Integer)
        Dim f = OpenHome()
        Try
            Dim a = Axis(f, n)
            a.Run.PerformClick()
            Assert.True(Ui.PumpUntil(Function() CInt(a.Lp.Text) < 0 AndAlso a.Spd.Text = "2000"))
            Assert.True(Ui.PumpUntil(Function() a.Spd.Text = "0" AndAlso a.Lp.Text = "0"))
        Finally
            f.Close()
        End Try
    End Sub

    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    <InlineData(4)>
    <InlineData(8)>
    Public Sub MC_SampleH_Stop_EndsTheSearchOfItsAxis(n As Integer)
        Dim f = OpenHome()
        Try
            Dim a = Axis(f, n)
            a.Run.PerformClick()
            Assert.True(Ui.PumpUntil(Function() CInt(a.Lp.Text) < 0))
            a.Stop.PerformClick()
            Assert.True(Ui.PumpUntil(Function() a.Spd.Text = "0"))
            Dim lp = a.Lp.Text
            Ui.Pump(300)
            Assert.Equal(lp, a.Lp.Text)
            Assert.NotEqual("0", lp)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub MC_SampleH_Clear_SetsTheCountersTo0()
        Dim f = OpenHome()
        Try
            f.COMMAND_BUTTON_Z_RUN.PerformClick()
            Assert.True(Ui.PumpUntil(Function() CInt(f.LABEL_Z_LP.Text) < 0))
            f.COMMAND_BUTTON_Z_STOP.PerformClick()
            Ui.Pump(50)
            Assert.NotEqual("0", f.LABEL_Z_LP.Text)
            f.COMMAND_BUTTON_CLEAR.PerformClick()
            Assert.True(Ui.PumpUntil(Function() f.LABEL_Z_LP.Text = "0"))
        Finally
            f.Close()
        End Try
    End Sub

    ' The display shows each register bit 15 to 0 as ● (1) or ○ (0), a space between the bytes.
    <Fact>
    Public Sub MC_SampleH_Timer_ShowsRegistersPositionAndSpeed()
        Dim f = OpenHome()
        Try
            f.COMMAND_BUTTON_Y_RUN.PerformClick()
            Assert.True(Ui.PumpUntil(Function() f.LABEL_RR0.Text = "○○○○○○○○　○○○○○○●○" AndAlso f.LABEL_Y_SPD.Text <> "0"))
        Finally
            f.Close()
        End Try
    End Sub
End Class
