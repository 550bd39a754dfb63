Imports Board = MC_SampleI.MC8043P_DLL

''' <summary>010: MC_SampleG.Form1 (BP and CIP interpolation, thread and BG runs, MC8043P).</summary>
Public Class Part010Tests
    ''' <summary>
    ''' Reads a counter label as an integer, so end points can be compared as numbers.
    ''' </summary>
    Private Shared Function Lp(label As Label) As Integer
        Return CInt(label.Text)
    End Function

    ''' <summary>Each run, from its thread button or its BG button, moves the counters, reports 正常終了 and ends at the end point of its data.</summary>
    <Theory>
    <InlineData("Cmd_2BP_1", 0, 0, 0)>
    <InlineData("Cmd_2BP_BG_1", 0, 0, 0)>
    <InlineData("Cmd_2BP_2", 20, 10, 0)>
    <InlineData("Cmd_2BP_BG_2", 20, 10, 0)>
    <InlineData("Cmd_3BP", 20, 10, -20)>
    <InlineData("Cmd_3BP_BG", 20, 10, -20)>
    <InlineData("Cmd_2CIP_1", 12000, 0, 0)>
    <InlineData("Cmd_2CIP_BG_1", 12000, 0, 0)>
    <InlineData("Cmd_2CIP_2", 0, 0, 0)>
    <InlineData("Cmd_2CIP_BG_2", 0, 0, 0)>
    <InlineData("Cmd_3CIP", -1500, 1000, 3000)>
    <InlineData("Cmd_3CIP_BG", -1500, 1000, 3000)>
    Public Sub Run_ReportsSuccess_AndEndsAtItsEndPoint(button As String, x As Integer, y As Integer, z As Integer)
        Ui.Boards(&HA0A2)
        Dim f = Ui.Open(New MC_SampleG.Form1())
        Try
            Board.Nmc_Range(0, 15, 80000)   ' 10 times the speeds the runs set, so that each ends within the test
            ' Starting all four counters at 5 instead of 0 makes a moved counter visible and
            ' shifts each end point by 5: Cmd_3BP must end at 25, 15, -15 and 5.
            Board.Nmc_Lp(0, 15, 5)
            Dim moved = False
            ' CallByName fetches the button property named in the data, so one theory covers all
            ' twelve thread and BG buttons.
            CType(CallByName(f, button, CallType.Get), Button).PerformClick()
            Assert.True(Ui.PumpUntil(Function()
                                         ' Records whether X or Y ever left 5 while waiting up to
                                         ' 30000 ms for the first message; runs whose end point is
                                         ' 0, 0 would otherwise look the same as runs that never
                                         ' moved.
                                         moved = moved OrElse Lp(f.LABEL_X_LP) <> 5 OrElse Lp(f.LABEL_Y_LP) <> 5
                                         Return Ui.Messages.Count > 0
                                     End Function, 30000), "the run reports")
            ' A further 100 ms lets any second message show before the single-message assert.
            Ui.Pump(100)
            Assert.True(moved)
            Assert.Equal({"正常終了"}, Ui.Messages)
            ' U is expected to stay at 5 in every run.
            Assert.Equal({5 + x, 5 + y, 5 + z, 5}, {Lp(f.LABEL_X_LP), Lp(f.LABEL_Y_LP), Lp(f.LABEL_Z_LP), Lp(f.LABEL_U_LP)})
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub IpStop_EndsABgRun_AsUserAbort()
        Ui.Boards(&HA0A2)
        Dim f = Ui.Open(New MC_SampleG.Form1())
        Try
            ' The stop is clicked right after the BG run starts, so the run is interrupted and
            ' must report the user-abort text instead of normal end.
            f.Cmd_2CIP_BG_2.PerformClick()
            f.Cmd_IP_Stop.PerformClick()
            Assert.True(Ui.PumpUntil(Function() Ui.Messages.Count > 0), "the run reports")
            Assert.Equal({"ユーザーが中断しました"}, Ui.Messages)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub LpClear_SetsAllCountersTo0()
        Ui.Boards(&HA0A2)
        Dim f = Ui.Open(New MC_SampleG.Form1())
        Try
            ' Sets all four counters (axis mask 15) to 123, so the clear has something to reset on
            ' every axis.
            Board.Nmc_Lp(0, 15, 123)
            Assert.True(Ui.PumpUntil(Function() f.LABEL_U_LP.Text = "123" AndAlso f.LABEL_X_LP.Text = "123"))
            f.Cmd_LpClr.PerformClick()
            ' All four counter labels must read "0" after the clear.
            Assert.True(Ui.PumpUntil(Function() {f.LABEL_X_LP, f.LABEL_Y_LP, f.LABEL_Z_LP, f.LABEL_U_LP}.All(Function(l) l.Text = "0")))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Timer_ShowsRegistersCountersAndSpeeds()
        Ui.Boards(&HA0A2)
        Dim f = Ui.Open(New MC_SampleG.Form1())
        Try
            Assert.True(f.Timer1.Enabled)
            Assert.Equal(50, f.Timer1.Interval)
            ' a continuous + drive of Z at the speed Open sets (1000)
            Board.Nmc_Command(0, 4, Board.CMD_C_DRV_P)
            ' Axis mask 4 is Z; while it drives, the speed label must show 1000, its counter must
            ' rise and RR0 must show the Z mark.
            Assert.True(Ui.PumpUntil(Function() f.LABEL_Z_SPD.Text = "1000" AndAlso Lp(f.LABEL_Z_LP) > 0 AndAlso f.LABEL_RR0.Text = "○○○○○○○○　○○○○○●○○"))
            Board.Nmc_Command(0, 4, Board.CMD_STOP_SUDDEN)
            ' After the sudden stop, the speed label must drop to "0" and RR0 must show no driving
            ' axis.
            Assert.True(Ui.PumpUntil(Function() f.LABEL_Z_SPD.Text = "0" AndAlso f.LABEL_RR0.Text = "○○○○○○○○　○○○○○○○○"))
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>Module1's result texts: each code shows its text, BG_ON / CIP_ON and unknown codes none.</summary>
    <Theory>
    <InlineData(&H101, Nothing, Nothing)>
    <InlineData(&H102, "正常終了", Nothing)>
    <InlineData(&H111, "指定した補間データ数が範囲外です", Nothing)>
    <InlineData(&H112, "既に補間実行中です", Nothing)>
    <InlineData(&H113, "スレッドを起動できませんでした", Nothing)>
    <InlineData(&H114, "メモリを確保できませんでした", Nothing)>
    <InlineData(&H121, "補間が途中で停止しました", Nothing)>
    <InlineData(&H122, "ユーザーが中断しました", Nothing)>
    <InlineData(&H123, "MC8043Pでエラー発生", Nothing)>
    <InlineData(&H115, Nothing, Nothing)>
    <InlineData(&H201, Nothing, Nothing)>
    <InlineData(&H202, Nothing, "正常終了")>
    <InlineData(&H211, Nothing, "指定した補間データ数が範囲外です")>
    <InlineData(&H212, Nothing, "既に補間実行中です")>
    <InlineData(&H213, Nothing, "スレッドを起動できませんでした")>
    <InlineData(&H214, Nothing, "メモリを確保できませんでした")>
    <InlineData(&H215, Nothing, "指定したコマンドが間違っています")>
    <InlineData(&H221, Nothing, "補間が途中で停止しました")>
    <InlineData(&H222, Nothing, "ユーザーが中断しました")>
    <InlineData(&H223, Nothing, "MC8043Pでエラー発生")>
    Public Sub CheckStatus_ShowsTheResultText(code As Integer, bpText As String, cipText As String)
        ' Clears messages left by earlier tests before the first check.
        Ui.Messages.Clear()
        Ui.Pump(1)
        ' The same code goes to both checkers: the data gives texts to &H1xx codes only in
        ' CheckStatus_BP and to &H2xx codes only in CheckStatus_CIP, no text for &H101, &H201 or
        ' &H115, and &H215 a text only in CheckStatus_CIP.
        MC_SampleG.Module1.CheckStatus_BP(code)
        Assert.Equal(If(bpText Is Nothing, {}, {bpText}), Ui.Messages)
        Ui.Messages.Clear()
        MC_SampleG.Module1.CheckStatus_CIP(code)
        Assert.Equal(If(cipText Is Nothing, {}, {cipText}), Ui.Messages)
    End Sub
End Class
