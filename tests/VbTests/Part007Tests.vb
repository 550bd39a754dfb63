Imports VBSampleK

''' <summary>007 VBSampleA: Form1, fixed-pulse drives of IC-A and IC-B and the limit display, on the board stand-in.</summary>
Public Class Part007Tests
    ''' <summary>
    ''' Device ID handed to Ui.Boards before each form opens; the load theory below shows that a
    ''' board with this ID gets the IC-B panel enabled.
    ''' </summary>
    Private Const MC8080P As Integer = &HA07D

    ''' <summary>Types the pulse count into IC <paramref name="ic"/>'s box and presses its + or - button.</summary>
    Private Shared Sub Drive(f As VBSampleA.Form1, ic As Short, pulses As String, plus As Boolean)
        f.TextPulse(ic).Text = pulses
        If plus Then f.CmdDrvPls(ic).PerformClick() Else f.CmdDrvMns(ic).PerformClick()
    End Sub

    <Fact>
    Public Sub PlusMinus_DriveEachIcByThePulsesTyped()
        Ui.Boards(MC8080P)
        Dim f = Ui.Open(New VBSampleA.Form1())
        Try
            ' Worked sequence: IC-A goes +500 and then -200, so its counter must read 300, while
            ' IC-B's -400 must leave IC-A untouched and show "-400" on its own label.
            Drive(f, 0, "500", True)
            Assert.True(Ui.PumpUntil(Function() f.lblXLp(0).Text = "500"))
            Drive(f, 0, "200", False)
            Drive(f, 1, "400", False)
            Assert.True(Ui.PumpUntil(Function() f.lblXLp(0).Text = "300" AndAlso f.lblXLp(1).Text = "-400"))
            ' Pumps another 100 ms after both counters reach their targets, so a drive that kept
            ' going or ran twice would show as a changed value in the next assert.
            Ui.Pump(100)
            Assert.Equal({"300", "-400"}, {f.lblXLp(0).Text, f.lblXLp(1).Text})
            ' Valid counts must not raise any message box; the out-of-range theory checks the
            ' refusal case.
            Assert.Empty(Ui.Messages)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Stop_EndsARunningDrive()
        Ui.Boards(MC8080P)
        Dim f = Ui.Open(New VBSampleA.Form1())
        Try
            ' A target of 1,000,000 pulses keeps the drive running when stop is pressed, so the
            ' stop has something to end.
            Drive(f, 1, "1000000", True)
            Assert.True(Ui.PumpUntil(Function() f.lblXLp(1).Text <> "0"))
            f.CmdDrvStop(1).PerformClick()
            Ui.Pump(100)
            ' The counter is read 100 ms after the stop and compared after a further 200 ms; an
            ' unchanged value shows that no pulses were output after the stop.
            Dim stoppedAt = f.lblXLp(1).Text
            Ui.Pump(200)
            Assert.Equal(stoppedAt, f.lblXLp(1).Text)
            ' A stopped value below the target shows the stop cut the drive short rather than the
            ' drive finishing on its own.
            Assert.True(CInt(stoppedAt) < 1000000)
            ' Bit 0 of IC 1's register 0 on board 0 must read clear after the stop, so the board's
            ' own state agrees with the frozen label.
            Assert.Equal(0, MC8000P_DLL.Nmc_ReadReg0(0, 1) And 1)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Timer_ShowsErrorLimitsAndCounterOfEachIc()
        Ui.Boards(MC8080P)
        Dim f = Ui.Open(New VBSampleA.Form1())
        Try
            For ic As Short = 0 To 1
                ' Blanks the status and limit labels of both ICs, so the asserts below can only
                ' pass if the timer rewrote them.
                f.lblX_Status(ic).Text = ""
                f.lblXLMTP(ic).Text = ""
                f.lblXLMTM(ic).Text = ""
            Next
            ' Writes 77 into the X counter (axis mask 1) of IC 1; waiting for the label to show
            ' "77" proves at least one timer tick ran after the blanking.
            MC8000P_DLL.Nmc_Lp(0, 1, 1, 77)
            Assert.True(Ui.PumpUntil(Function() f.lblXLp(1).Text = "77"))
            For ic As Short = 0 To 1
                Assert.Equal({"エラー無し", "OFF", "OFF"}, {f.lblX_Status(ic).Text, f.lblXLMTP(ic).Text, f.lblXLMTM(ic).Text})
            Next
            ' IC 0's counter was never written, so it still reads "0", which shows the write
            ' reached only IC 1.
            Assert.Equal("0", f.lblXLp(0).Text)
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>The exit button ends the process (End), which would end the test runner too: closing
    ''' the window takes the same close of the board, and the exit button itself was run by hand.</summary>
    <Fact>
    Public Sub Close_ClosesTheBoardAndStopsTheTimer()
        Ui.Boards(MC8080P)
        Dim f = Ui.Open(New VBSampleA.Form1())
        ' Close is called outside a Try because closing is the action under test; the timer must
        ' be off afterwards and no message may appear.
        f.Close()
        Assert.False(f.Timer1.Enabled)
        Assert.Empty(Ui.Messages)
        ' Per the test's name, a 0 result from closing board 0 again is taken as proof that the
        ' form's close already closed it.
        Assert.Equal(0, MC8000P_DLL.Nmc_Close(0))
    End Sub

    <Theory>
    <InlineData("-1", True)>
    <InlineData("4294967295", False)>
    Public Sub PulseOutOfRange_ShowsTheMessageAndDoesNotDrive(pulses As String, refused As Boolean)
        Ui.Boards(MC8080P)
        Dim f = Ui.Open(New VBSampleA.Form1())
        Try
            Drive(f, 0, pulses, True)
            Ui.Pump(100)
            Assert.Equal(If(refused, {"出力パルス数が範囲外です。"}, {}), Ui.Messages.ToArray())
            ' When accepted, the counter must have left "0" within 100 ms; when refused, it must
            ' still read "0".
            Assert.Equal(refused, f.lblXLp(0).Text = "0")
            ' Stops the very long accepted drive so it is not still running when the form closes.
            f.CmdDrvStop(0).PerformClick()
        Finally
            f.Close()
        End Try
    End Sub

    <Theory>
    <InlineData(&HA07D, True)>
    <InlineData(&HA0D0, True)>
    <InlineData(&HA0A2, False)>
    Public Sub Load_DisablesTheIcBPanelOnAOneIcBoard(id As Integer, twoIcs As Boolean)
        ' The data expects the first two IDs to enable IC-B and &HA0A2 (the MC8043P of the next
        ' file) to disable it.
        Ui.Boards(id)
        Dim f = Ui.Open(New VBSampleA.Form1())
        Try
            Assert.Equal(twoIcs, f.Frame_IC_B.Enabled)
            Assert.Equal(twoIcs, f.CmdDrvPls(1).Enabled)
            Assert.Equal(twoIcs, f.TextPulse(1).Enabled)
            ' IC-A's controls and the timer stay enabled whatever the board, so only the IC-B
            ' panel depends on the ID.
            Assert.True(f.CmdDrvPls(0).Enabled)
            Assert.True(f.Timer1.Enabled)
        Finally
            f.Close()
        End Try
    End Sub
End Class
