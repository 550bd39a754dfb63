Imports VBSampleK

''' <summary>008 VBSampleC: FormC, boards 0-15, a fixed-pulse drive of each board's X axis, on the board stand-in.</summary>
Public Class Part008Tests
    ''' <summary>
    ''' Device ID of the board type used throughout this file; the board table theory also runs
    ''' other IDs.
    ''' </summary>
    Private Const MC8043P As Integer = &HA0A2

    ''' <summary>Types the pulse count into board <paramref name="no"/>'s row and presses its + or - button.</summary>
    Private Shared Sub Drive(f As VBSampleC.FormC, no As Short, pulses As String, plus As Boolean)
        f.TextPulse(no).Text = pulses
        ' On this form the minus buttons live in the field CmdDrvMns_Renamed, not CmdDrvMns.
        If plus Then f.CmdDrvPls(no).PerformClick() Else f.CmdDrvMns_Renamed(no).PerformClick()
    End Sub

    <Fact>
    Public Sub Load_OpensTheBoardsPresentAndDisablesTheOtherRows()
        ' Two boards are presented, so the loop expects rows 0 and 1 enabled and rows 2 to 15
        ' disabled.
        Ui.Boards(MC8043P, 2)
        Dim f = Ui.Open(New VBSampleC.FormC())
        Try
            For no As Short = 0 To 15
                Assert.Equal(no < 2, f.CmdDrvPls(no).Enabled)
                Assert.Equal(no < 2, f.TextPulse(no).Enabled)
                Assert.Equal(no < 2, f.lblLp(no).Enabled)
            Next
            ' Each open board's pulse box starts at "10000", while a row with no board keeps "0".
            Assert.Equal({"10000", "10000", "0"}, {f.TextPulse(0).Text, f.TextPulse(1).Text, f.TextPulse(2).Text})
            Assert.Empty(Ui.Messages)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub PlusMinus_DriveThatBoardsXAxisByThePulsesTyped()
        Ui.Boards(MC8043P, 2)
        Dim f = Ui.Open(New VBSampleC.FormC())
        Try
            ' Worked sequence on board 1: +500 and then -200 must leave its X counter at 300.
            Drive(f, 1, "500", True)
            Assert.True(Ui.PumpUntil(Function() f.lblLp(1).Text = "500"))
            Drive(f, 1, "200", False)
            Assert.True(Ui.PumpUntil(Function() f.lblLp(1).Text = "300"))
            Ui.Pump(100)
            ' Board 0's counter still reads "0", so each row drives only its own board.
            Assert.Equal({"0", "300"}, {f.lblLp(0).Text, f.lblLp(1).Text})
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Stop_EndsARunningDrive()
        Ui.Boards(MC8043P, 2)
        Dim f = Ui.Open(New VBSampleC.FormC())
        Try
            ' A target of 1,000,000 on board 0 keeps the drive running until stop is pressed.
            Drive(f, 0, "1000000", True)
            Assert.True(Ui.PumpUntil(Function() f.lblLp(0).Text <> "0"))
            f.CmdDrvStop(0).PerformClick()
            Ui.Pump(100)
            Dim stoppedAt = f.lblLp(0).Text
            Ui.Pump(200)
            Assert.Equal(stoppedAt, f.lblLp(0).Text)
            ' The counter must hold still for 200 ms after the stop and stay below the target.
            Assert.True(CInt(stoppedAt) < 1000000)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Timer_ShowsLimitsAndCounterOfEachOpenBoard()
        Ui.Boards(MC8043P, 2)
        Dim f = Ui.Open(New VBSampleC.FormC())
        Try
            ' Blanks the limit labels of open board 1 and of absent board 2, so the asserts show
            ' which rows the timer rewrites.
            For Each no As Short In {1, 2}
                f.lblLMTP(no).Text = ""
                f.lblLMTM(no).Text = ""
            Next
            ' Writes 77 into the X counter (axis mask 1) of IC 0 on board 1; the label showing
            ' "77" proves a timer tick ran after the blanking.
            MC8000P_DLL.Nmc_Lp(1, 0, 1, 77)
            Assert.True(Ui.PumpUntil(Function() f.lblLp(1).Text = "77"))
            Assert.Equal({"OFF", "OFF", "0"}, {f.lblLMTP(1).Text, f.lblLMTM(1).Text, f.lblLp(0).Text})
            ' Board 2's labels stay blank, so the timer refreshes only boards that are open.
            Assert.Equal({"", ""}, {f.lblLMTP(2).Text, f.lblLMTM(2).Text})
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>The exit button ends the process (End), which would end the test runner too: closing
    ''' the window takes the same reset and close of the boards, and the exit button itself was run by hand.</summary>
    <Fact>
    Public Sub Close_ClosesEveryBoard()
        Ui.Boards(MC8043P, 2)
        Dim f = Ui.Open(New VBSampleC.FormC())
        ' Closing the form must turn the timer off and close both open boards, which is checked by
        ' closing boards 0 and 1 again.
        f.Close()
        Assert.False(f.Timer1.Enabled)
        Assert.Equal(0, MC8000P_DLL.Nmc_Close(0))
        Assert.Equal(0, MC8000P_DLL.Nmc_Close(1))
    End Sub

    <Theory>
    <InlineData("-1", True)>
    <InlineData("4294967295", False)>
    Public Sub CheckPulse_RefusesACountOutOfRange(pulses As String, refused As Boolean)
        ' Only board 0 is needed for the range check, which uses the minus button this time.
        Ui.Boards(MC8043P)
        Dim f = Ui.Open(New VBSampleC.FormC())
        Try
            Drive(f, 0, pulses, False)
            Ui.Pump(100)
            Assert.Equal(If(refused, {"出力パルスが範囲外です。"}, {}), Ui.Messages.ToArray())
            ' A refused count leaves the counter at "0"; an accepted one starts a drive that moves
            ' it within 100 ms.
            Assert.Equal(refused, f.lblLp(0).Text = "0")
            ' Stops the accepted 4294967295-pulse drive before the form closes.
            f.CmdDrvStop(0).PerformClick()
        Finally
            f.Close()
        End Try
    End Sub

    <Theory>
    <InlineData(&HA0A2, "")>
    <InlineData(&HA07D, "")>
    <InlineData(&HA0D0, "")>
    <InlineData(&HA808, "このデバイスＩＤのボード情報はありません。")>
    Public Sub BoardTable_OpensTheBoardsItKnows(id As Integer, message As String)
        ' Each ID the form's board table knows enables row 0 and shows no message; &HA808 must
        ' leave row 0 disabled and show exactly the one message.
        Ui.Boards(id)
        Dim f = Ui.Open(New VBSampleC.FormC())
        Try
            Assert.Equal(message = "", f.CmdDrvPls(0).Enabled)
            ' An empty string in the data means no message is expected, so the expected list is
            ' empty.
            Assert.Equal(If(message = "", {}, {message}), Ui.Messages.ToArray())
        Finally
            f.Close()
        End Try
    End Sub
End Class
