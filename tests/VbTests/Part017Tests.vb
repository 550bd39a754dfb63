Imports VBSampleJ

''' <summary>017 VBSampleJ: FormJ, the helical examples through Nmc_HLExec, on the board stand-in (MC8541P).</summary>
Public Class Part017Tests
    ''' <summary>
    ''' Device ID of the board the helical examples are written for.
    ''' </summary>
    Private Const MC8541P As Integer = &HA808

    ''' <summary>The four position counters; a label the timer never wrote (its counter never left 0) reads as 0.</summary>
    Private Shared Function Counters(f As FormJ) As String
        ' Joins the four counters with commas so end points compare as one string, e.g.
        ' "0,0,3000,400".
        Return String.Join(",", {f.Label_X_LP, f.Label_Y_LP, f.Label_Z_LP, f.Label_U_LP}.Select(Function(l) If(l.Text = "", "0", l.Text)))
    End Function

    <Theory>
    <InlineData(&HA808, "MC8541P", False)>
    <InlineData(&HA0A2, "MC8043P", True)>
    Public Sub Load_TitleNamesBoard_WarnsWithoutMcx514(id As Integer, title As String, warns As Boolean)
        Ui.Boards(id)
        Dim f = Ui.Open(New FormJ())
        Try
            ' The title must end with the board number, a full-width space and the board's name.
            Assert.EndsWith("[ ボード 0 ]　" & title, f.Text)
            ' Only the MC8043P case must show the warning that begins with the board's name.
            Assert.Equal(warns, Ui.Messages.Any(Function(m) m.StartsWith("このボードは" & title & "です。")))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Timer_ShowsRegistersCountersSpeedAndTurns()
        Ui.Boards(MC8541P)
        Dim f = Ui.Open(New FormJ())
        Try
            f.Cmd_EXP1_RUN.PerformClick()
            ' While example 1 runs, the speed label must show 1000, the last three RR0 marks must
            ' be filled and Z's counter label must have been written.
            Assert.True(Ui.PumpUntil(Function() f.Label_SPD.Text = "1000" AndAlso f.Label_RR0.Text.EndsWith("●●●") AndAlso f.Label_Z_LP.Text <> ""))
            ' The CHLN label must read "0" at that point.
            Assert.Equal("0", f.Label_CHLN.Text)
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The three examples differ only in the DATA_HL they pass; at the 1000 pps they set the
    ''' stand-in runs example 1 in 35 s, example 3 (one turn, X, Y, Z and U) in 63 s.
    ''' </summary>
    <Theory>
    <InlineData(1, "-3490,19371,3000,0")>
    <InlineData(3, "0,0,3000,400")>
    Public Sub Example_DrivesToItsEndPoint(example As Integer, endPoint As String)
        Ui.Boards(MC8541P)
        Dim f = Ui.Open(New FormJ())
        Try
            ' Only examples 1 and 3 appear in the data, so any other number would take example 3's
            ' button.
            Dim run = If(example = 1, f.Cmd_EXP1_RUN, f.Cmd_EXP3_RUN)
            run.PerformClick()
            Assert.Empty(Ui.Messages)
            Assert.False(run.Enabled)
            ' Waits up to 70000 ms, more than the 63 s the summary gives for example 3, for the
            ' button to enable again and the counters to match.
            Assert.True(Ui.PumpUntil(Function() run.Enabled AndAlso Counters(f) = endPoint, 70000), Counters(f))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub CounterClear_SetsAllCountersToZero()
        Ui.Boards(MC8541P)
        Dim f = Ui.Open(New FormJ())
        Try
            ' Axis mask 15 writes 77 into all four counters.
            VBSampleK.MC8000P_DLL.Nmc_Lp(0, 0, 15, 77)
            Assert.True(Ui.PumpUntil(Function() Counters(f) = "77,77,77,77"))
            f.Cmd_LpClr.PerformClick()
            ' The joined texts must be "0000", so each label must actually read "0"; unlike
            ' Counters, a blank label does not pass.
            Assert.True(Ui.PumpUntil(Function() f.Label_X_LP.Text & f.Label_Y_LP.Text & f.Label_Z_LP.Text & f.Label_U_LP.Text = "0000"))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Stop_EndsRunningDrive()
        Ui.Boards(MC8541P)
        Dim f = Ui.Open(New FormJ())
        Try
            f.Cmd_EXP2_RUN.PerformClick()
            Assert.True(Ui.PumpUntil(Function() f.Label_Z_LP.Text <> ""))
            f.CmdStop.PerformClick()
            ' The stop must enable the run button again within 1000 ms.
            Assert.True(Ui.PumpUntil(Function() f.Cmd_EXP2_RUN.Enabled, 1000))
            Dim stopped = Counters(f)
            Ui.Pump(200)
            Assert.Equal(stopped, Counters(f))
            ' The counters must hold still for 200 ms and must not equal "0,0,3000,0".
            Assert.NotEqual("0,0,3000,0", stopped)
        Finally
            f.Close()
        End Try
    End Sub

    <Theory>
    <InlineData(&H301, Nothing)>
    <InlineData(&H311, "指定したデータ数が範囲外です")>
    <InlineData(&H312, "引数の値が正しくありません")>
    <InlineData(&H313, "指定したボードがオープンされていません")>
    <InlineData(&H314, "使用できない関数を使用しました")>
    <InlineData(&H315, "その他のエラーです")>
    Public Sub CheckStatus_HELI_ShowsTheErrorOfEachCode(status As Integer, message As String)
        Ui.Boards(MC8541P)
        Dim f = Ui.Open(New FormJ())
        Try
            ' &H301 must raise no message; each other code in the data must raise exactly its one
            ' message.
            f.CheckStatus_HELI(status)
            Assert.Equal(If(message Is Nothing, {}, {message}), Ui.Messages.ToArray())
        Finally
            f.Close()
        End Try
    End Sub
End Class
