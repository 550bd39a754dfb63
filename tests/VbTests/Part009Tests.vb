Imports Board = MC_SampleI.MC8043P_DLL

''' <summary>009: MC_SampleE.Form1 (per axis +/-/stop with speed and distance, MC8043P).</summary>
Public Class Part009Tests
    ''' <summary>
    ''' Exact message texts the form shows for a speed outside 1 to 8000 and a distance outside 0 to
    ''' 4294967295.
    ''' </summary>
    Private Const SpeedMessage As String = "速度が範囲外です。速度は、1～8000です。"
    Private Const PulseMessage As String = "距離が範囲外です。距離は、0～4294967295です。"

    ''' <summary>The speed box, distance box, +, stop and - buttons and counter of an axis (1 X, 2 Y, 4 Z, 8 U).</summary>
    Private Shared Function Axis(f As MC_SampleE.Form1, bit As Integer) As (Spd As TextBox, Pls As TextBox, Plus As Button, [Stop] As Button, Minus As Button, Lp As Label)
        Select Case bit
            Case 1 : Return (f.TEXT_X_SPD, f.TEXT_X_PLS, f.COMMAND_BUTTON_X_RUN_P, f.COMMAND_X_STOP, f.COMMAND_BUTTON_X_RUN_M, f.LABEL_X_LP)
            Case 2 : Return (f.TEXT_Y_SPD, f.TEXT_Y_PLS, f.COMMAND_BUTTON_Y_RUN_P, f.COMMAND_Y_STOP, f.COMMAND_BUTTON_Y_RUN_M, f.LABEL_Y_LP)
            Case 4 : Return (f.TEXT_Z_SPD, f.TEXT_Z_PLS, f.COMMAND_BUTTON_Z_RUN_P, f.COMMAND_Z_STOP, f.COMMAND_BUTTON_Z_RUN_M, f.LABEL_Z_LP)
            Case Else : Return (f.TEXT_U_SPD, f.TEXT_U_PLS, f.COMMAND_BUTTON_U_RUN_P, f.COMMAND_U_STOP, f.COMMAND_BUTTON_U_RUN_M, f.LABEL_U_LP)
        End Select
    End Function

    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    <InlineData(4)>
    <InlineData(8)>
    Public Sub PlusMinusDriveByDistance_AndStopEndsARunningDrive(bit As Integer)
        ' &HA0A2 is the MC8043P that the imported Board module drives.
        Ui.Boards(&HA0A2)
        Dim f = Ui.Open(New MC_SampleE.Form1())
        Try
            Dim a = Axis(f, bit)
            ' A speed of 8000, the top of the accepted range, lets the short 300-pulse drive end
            ' quickly.
            a.Spd.Text = "8000" : a.Pls.Text = "300"
            a.Plus.PerformClick()
            Assert.True(Ui.PumpUntil(Function() a.Lp.Text = "300"), "+ drives 300")
            a.Pls.Text = "1000"
            a.Minus.PerformClick()
            ' Distances are relative: from 300, a minus drive of 1000 ends at -700.
            Assert.True(Ui.PumpUntil(Function() a.Lp.Text = "-700"), "- drives 1000 back")
            ' A speed of 10 with 100000 pulses keeps the drive running when stop is pressed.
            a.Spd.Text = "10" : a.Pls.Text = "100000"
            a.Plus.PerformClick()
            ' Any count above -700 proves the long plus drive has started.
            Assert.True(Ui.PumpUntil(Function() CInt(a.Lp.Text) > -700), "the long drive runs")
            a.Stop.PerformClick()
            ' Waits for the axis's own bit in register 0 to clear, matching the RR0 driving bit
            ' the timer test shows.
            Assert.True(Ui.PumpUntil(Function() (Board.Nmc_ReadReg0(0) And bit) = 0), "stop ends the drive")
            Dim stopped = a.Lp.Text
            Ui.Pump(150)
            Assert.Equal(stopped, a.Lp.Text)
            ' The stopped value must lie past -700 and short of -700 + 100000 = 99300, so the
            ' drive moved but did not finish.
            Assert.InRange(CInt(stopped), -699, 99299)
            Assert.Empty(Ui.Messages)
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>CheckSpeed (1-8000 after rounding) and CheckPulse (0-4294967295) on the X + button.</summary>
    <Theory>
    <InlineData("0.4", "10", SpeedMessage)>
    <InlineData("99999999999", "10", SpeedMessage)>
    <InlineData("1000", "-1", PulseMessage)>
    <InlineData("8000.4", "10", Nothing)>
    <InlineData("1", "2", Nothing)>
    Public Sub SpeedAndDistanceChecks_OutOfRangeShowsTheMessageAndDrivesNothing(speed As String, pulses As String, message As String)
        ' "0.4" rounds to 0 and "99999999999" is too large, so both are refused; "8000.4" rounds
        ' to 8000 and is accepted; speed 1 with distance 2 is the smallest accepted drive.
        Ui.Boards(&HA0A2)
        Dim f = Ui.Open(New MC_SampleE.Form1())
        Try
            f.TEXT_X_SPD.Text = speed : f.TEXT_X_PLS.Text = pulses
            f.COMMAND_BUTTON_X_RUN_P.PerformClick()
            Ui.Pump(100)
            If message Is Nothing Then
                ' In the accepted cases the X counter must end equal to the distance typed, e.g.
                ' "2".
                Assert.True(Ui.PumpUntil(Function() f.LABEL_X_LP.Text = pulses), "the drive runs")
                Assert.Empty(Ui.Messages)
            Else
                Assert.Equal({message}, Ui.Messages)
                ' In the refused cases X's bit in register 0 must be clear and its counter must
                ' still read "0", so nothing was driven.
                Assert.Equal(0, Board.Nmc_ReadReg0(0) And 1)
                Assert.Equal("0", f.LABEL_X_LP.Text)
            End If
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Timer_ShowsRegistersAndCounters()
        Ui.Boards(&HA0A2)
        Dim f = Ui.Open(New MC_SampleE.Form1())
        Try
            Assert.True(f.Timer1.Enabled)
            ' The timer polls every 50 ms, which is why the asserts wait with PumpUntil rather
            ' than reading at once.
            Assert.Equal(50, f.Timer1.Interval)
            ' RR1 per axis: bit 0 while the counter is at or above COMP+ (0), bit 1 below COMP- (0)
            Assert.True(Ui.PumpUntil(Function() f.LABEL_X_RR1.Text = "○○○○○○○○　○○○○○○○●"))
            ' A minus drive of Y at speed 10 over 100000 pulses runs long enough for the timer to
            ' show it in progress.
            f.TEXT_Y_SPD.Text = "10" : f.TEXT_Y_PLS.Text = "100000"
            f.COMMAND_BUTTON_Y_RUN_M.PerformClick()
            ' RR0 bit 1 (Y driving) shows while the drive runs; the counter counts down
            Assert.True(Ui.PumpUntil(Function() f.LABEL_RR0.Text = "○○○○○○○○　○○○○○○●○" AndAlso CInt(f.LABEL_Y_LP.Text) < 0 AndAlso f.LABEL_Y_RR1.Text = "○○○○○○○○　○○○○○○●○"))
            f.COMMAND_Y_STOP.PerformClick()
            ' After the stop, every RR0 mark must be empty, so no axis is driving.
            Assert.True(Ui.PumpUntil(Function() f.LABEL_RR0.Text = "○○○○○○○○　○○○○○○○○"))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Closing_ClosesTheBoard()
        Ui.Boards(&HA0A2)
        Dim f = Ui.Open(New MC_SampleE.Form1())
        f.Close()
        ' Pumps 50 ms so anything the close handlers post, such as a message, has time to appear.
        Ui.Pump(50)
        Assert.Empty(Ui.Messages)
        ' Closing the MC8043P again must return 0, which the test takes as proof the form closed
        ' it.
        Assert.Equal(0, Board.CloseMC8043P(0))
    End Sub
End Class
