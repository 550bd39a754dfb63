Imports FormH = VBSampleH.FormH
Imports HomeForm = MC_SampleH.Form1

''' <summary>002: VBSampleH.FormH (synchronous actions, MC8000P) and MC_SampleH.Form1 (home search, MC8043P).</summary>
Public Class Part002Tests
    ''' <summary>
    ''' Device ID given to Ui.Boards for an MC8043P; OpenH uses it by default, and Part004 expects
    ''' an MC8043P to be warned that it lacks what FormK needs.
    ''' </summary>
    Private Const MC8043P As Integer = &HA0A2
    Private Const MC8080P As Integer = &HA07D

    ''' <summary>Opens FormH as its Main does: the form that Main runs is the default instance.</summary>
    Private Shared Function OpenH(Optional id As Integer = MC8043P) As FormH
        ' DefInstance is set before Ui.Open, as Main does, so any code that goes through
        ' FormH.DefInstance acts on the form this test reads.
        Ui.Boards(id)
        Dim f As New FormH()
        FormH.DefInstance = f
        Return Ui.Open(f)
    End Function

    Private Shared Function Lp(f As FormH) As Integer()
        ' The order X, Y, Z, U matches Shown(f, "LP"), so Lp(f)(0) is X and Lp(f)(2) is Z.
        Return {CInt(f.LABEL_X_LP.Text), CInt(f.LABEL_Y_LP.Text), CInt(f.LABEL_Z_LP.Text), CInt(f.LABEL_U_LP.Text)}
    End Function

    Private Shared Function Idle(f As FormH) As Boolean
        ' Idle checks only EXP1 and EXP4 of the run buttons, together with Clear on and Stop off.
        Return f.COMMAND_BUTTON_EXP1_RUN.Enabled AndAlso f.COMMAND_BUTTON_EXP4_RUN.Enabled AndAlso
            f.COMMAND_BUTTON_CLEAR.Enabled AndAlso Not f.COMMAND_BUTTON_STOP.Enabled
    End Function

    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    <InlineData(3)>
    <InlineData(4)>
    Public Sub FormH_Example_DoesWhatItsLabelSays(example As Integer)
        Dim f = OpenH()
        Try
            ' example - 1 turns the 1-based example number into an array index; for example, 3
            ' picks COMMAND_BUTTON_EXP3_RUN.
            Dim run = {f.COMMAND_BUTTON_EXP1_RUN, f.COMMAND_BUTTON_EXP2_RUN, f.COMMAND_BUTTON_EXP3_RUN, f.COMMAND_BUTTON_EXP4_RUN}(example - 1)
            ' The started check runs right after the click and before any pumping, so it sees the
            ' state the click handler itself left: run and Clear off, Stop on.
            RunSyncExample(f, example, Sub()
                                           Assert.False(run.Enabled OrElse f.COMMAND_BUTTON_CLEAR.Enabled)
                                           Assert.True(f.COMMAND_BUTTON_STOP.Enabled)
                                       End Sub)
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>The position counters (LP) or sync buffers (SB) that FormH and MC_SampleI.Form1 show, X to U.</summary>
    Private Shared Function Shown(f As Form, kind As String) As Integer()
        ' Each label is found by name anywhere in the form; for example, a = "Y" and kind = "SB"
        ' give LABEL_Y_SB, and CInt reads its text as the count.
        Return {"X", "Y", "Z", "U"}.Select(Function(a) CInt(f.Controls.Find("LABEL_" & a & "_" & kind, True)(0).Text)).ToArray()
    End Function

    ''' <summary>
    ''' Runs a synchronous-action example of FormH or MC_SampleI.Form1 (the same values and labels)
    ''' and checks through the counters what its label says; started runs right after the click.
    ''' </summary>
    Friend Shared Sub RunSyncExample(f As Form, example As Integer, Optional started As Action = Nothing)
        ' Buttons are looked up by name, so the same code drives FormH and MC_SampleI.Form1
        ' without their types.
        Dim button = Function(name As String) CType(f.Controls.Find(name, True)(0), Button)
        button("COMMAND_BUTTON_EXP" & example & "_RUN").PerformClick()
        started?.Invoke()
        Select Case example
            Case 1   ' Y passes 15000: Z's 10000-pulse + drive starts
                ' -1 marks that Z has not yet been seen leaving 0.
                Dim yAtZStart = -1
                Assert.True(Ui.PumpUntil(Function()
                                             Dim v = Shown(f, "LP")
                                             ' Only the first sample with Z above 0 is kept,
                                             ' because the yAtZStart < 0 test blocks later
                                             ' overwrites.
                                             If yAtZStart < 0 AndAlso v(2) > 0 Then yAtZStart = v(1)
                                             Return v(1) = 50000 AndAlso v(2) = 10000
                                         End Function))
                ' Z's start is only seen at the next poll, so Y may have moved on past 15000; the
                ' bound of 20000 leaves room for that.
                Assert.InRange(yAtZStart, 14900, 20000)
            Case 2   ' X passes -320000: Y and Z stop there, X runs on to -500000
                Assert.True(Ui.PumpUntil(Function() Shown(f, "LP")(0) = -500000, 20000))
                ' The 1000-pulse range leaves room for Y and Z to stop a little after X passes
                ' -320000.
                Assert.InRange(Shown(f, "LP")(1), 320000, 321000)
                Assert.InRange(Shown(f, "LP")(2), 320000, 321000)
            Case 3   ' X, Y, Z run +; XIN3 never falls here, so nothing is saved
                ' Take(3) leaves out U; all of X, Y and Z must pass 1000.
                Assert.True(Ui.PumpUntil(Function() Shown(f, "LP").Take(3).All(Function(v) v > 1000)))
            Case 4   ' after its 15000 pulses X runs 5000-pulse - drives one after another until Stop
                Dim peak = 0
                Assert.True(Ui.PumpUntil(Function()
                                             Dim x = Shown(f, "LP")(0)
                                             ' peak keeps X's highest reading, which should come
                                             ' from the first 15000-pulse drive; 14000 allows for
                                             ' a poll that misses the turn.
                                             peak = Math.Max(peak, x)
                                             ' Reaching -10000 from 15000 means X has moved 25000
                                             ' back, for example five 5000-pulse drives.
                                             Return x <= -10000
                                         End Function))
                Assert.InRange(peak, 14000, 15000)
                button("COMMAND_BUTTON_STOP").PerformClick()
                ' 50 ms lets the drive halt after Stop; matching readings taken 200 ms apart show
                ' that no further drive was started.
                Ui.Pump(50)
                Dim stopped = Shown(f, "LP")(0)
                Ui.Pump(200)
                Assert.Equal(stopped, Shown(f, "LP")(0))
        End Select
        ' Every example must leave the sync buffers of all four axes at 0.
        Assert.Equal({0, 0, 0, 0}, Shown(f, "SB"))
    End Sub

    <Fact>
    Public Sub FormH_Stop_EndsEveryDriveAndEnablesTheButtons()
        Dim f = OpenH()
        Try
            f.COMMAND_BUTTON_EXP3_RUN.PerformClick()
            Assert.True(Ui.PumpUntil(Function() Lp(f)(0) > 0))
            f.COMMAND_BUTTON_STOP.PerformClick()
            ' Idle is checked without pumping, so the Stop click handler itself must re-enable the
            ' buttons.
            Assert.True(Idle(f))
            Ui.Pump(100)
            Dim stopped = Lp(f)
            Ui.Pump(200)
            ' Counters that are equal 200 ms apart show that every axis has stopped, not only X.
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
            ' Clear follows Stop with no pumping; the labels read 0 only after the timer rewrites
            ' them, hence PumpUntil.
            f.COMMAND_BUTTON_CLEAR.PerformClick()
            Assert.True(Ui.PumpUntil(Function() Lp(f).All(Function(v) v = 0)))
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
            ' Any message containing the no-sync text counts, so other load messages do not affect
            ' the result.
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
        ' boards = 0 leaves no board to open; boards = 1 with an ID outside the table makes the
        ' open fail on lookup.
        Ui.Boards(id, boards)
        Ui.Messages.Clear()
        Ui.Pump(0)
        Try
            VBSampleH.Module1.InitBdInfo()
            Assert.False(VBSampleH.Module1.MC_Open(0, 0))
            Assert.Equal({message}, Ui.Messages)
            Dim id2 As Short
            ' Nmc_GetBoardInfo returning 0 for board 0 is taken to mean that no board was left
            ' open.
            Assert.Equal(0, VBSampleK.MC8000P_DLL.Nmc_GetBoardInfo(0, id2))
        Finally
            ' One MC8043P is restored so that later tests start from the usual board.
            Ui.Boards(MC8043P)
        End Try
    End Sub

    ' ---- MC_SampleH.Form1 ----

    Private Shared Function OpenHome() As HomeForm
        Ui.Boards(MC8043P)
        Return Ui.Open(New HomeForm())
    End Function

    ''' <summary>
    ''' Axes are chosen by bit value: 1 X, 2 Y, 4 Z; Case Else takes 8, and any other value, as U.
    ''' </summary>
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
            ' A running search shows a negative counter at speed 2000, so it moves in the minus
            ' direction.
            Assert.True(Ui.PumpUntil(Function() CInt(a.Lp.Text) < 0 AndAlso a.Spd.Text = "2000"))
            ' Speed 0 and counter 0 must hold in the same poll.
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
            ' The counter is unchanged 300 ms after speed reaches 0 and is not 0, so the search
            ' stopped short instead of finishing at 0.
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
            ' Stopping Z first leaves a nonzero counter, so the later 0 comes from Clear and not
            ' from a finished search.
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
            ' The low byte ○○○○○○●○ has only bit 1 set, value 2, the same as Y's axis value.
            Assert.True(Ui.PumpUntil(Function() f.LABEL_RR0.Text = "○○○○○○○○　○○○○○○●○" AndAlso f.LABEL_Y_SPD.Text <> "0"))
        Finally
            f.Close()
        End Try
    End Sub
End Class
