Imports SampleI = MC_SampleI
Imports VBSampleI

''' <summary>011: MC_SampleI.Form1 (synchronous actions, MC8043P) and VBSampleI.FormI (two-chip interpolation, MC8581P).</summary>
Public Class Part011Tests
    ''' <summary>
    ''' Device ID of the two-chip board that FormI runs on.
    ''' </summary>
    Private Const MC8581P As Integer = &HA809

    Private Shared Function Lp(label As Label) As Integer
        ' Uses Val, which reads an empty label as 0, so a label the timer has not yet written does
        ' not fail the conversion.
        Return CInt(Val(label.Text))
    End Function

    <Fact>
    Public Sub SampleI_Example1_DrivesY_AndStopEndsIt()
        Ui.Boards(&HA0A2)
        Dim f = Ui.Open(New SampleI.Form1())
        Try
            f.COMMAND_BUTTON_EXP1_RUN.PerformClick()
            ' The example button disables itself while its run is active, and the stop must enable
            ' it again.
            Assert.False(f.COMMAND_BUTTON_EXP1_RUN.Enabled)
            Assert.True(Ui.PumpUntil(Function() f.LABEL_Y_LP.Text <> "0"), "Y moves")
            f.COMMAND_BUTTON_STOP.PerformClick()
            Ui.Pump(50)
            Dim stopped = Lp(f.LABEL_Y_LP)
            Ui.Pump(100)
            Assert.Equal(stopped, Lp(f.LABEL_Y_LP))
            ' The stopped Y counter must have moved but not reached 50000.
            Assert.InRange(stopped, 1, 49999)
            Assert.True(f.COMMAND_BUTTON_EXP1_RUN.Enabled)
            ' The clear button must then bring Y's counter back to 0.
            f.COMMAND_BUTTON_CLEAR.PerformClick()
            Assert.True(Ui.PumpUntil(Function() f.LABEL_Y_LP.Text = "0"), "clear sets the counter to 0")
        Finally
            f.Close()
        End Try
    End Sub

    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    <InlineData(3)>
    <InlineData(4)>
    Public Sub SampleI_Example_DoesWhatItsLabelSays(example As Integer)
        Ui.Boards(&HA0A2)
        Dim f = Ui.Open(New SampleI.Form1())
        Try
            ' Delegates to Part002Tests.RunSyncExample, so this form's four examples are checked
            ' by the same steps as in that test class.
            Part002Tests.RunSyncExample(f, example)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub FormI_Load_NamesTheBoard_AndShowsBothChips()
        Ui.Boards(MC8581P)
        Dim f = Ui.Open(New FormI())
        Try
            ' The title must end with the board number of board 0.
            Assert.EndsWith("[ ボード 0 ]", f.Text)
            Assert.True(f.Timer1.Enabled)
            Assert.Empty(Ui.Messages)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub FormI_FourAxisRun_MovesBothChipsToTheirEnds_AndClearZeroes()
        Ui.Boards(MC8581P)
        Dim f = Ui.Open(New FormI())
        Try
            f.Cmd_BUTTON_MLT_RUN.PerformClick()
            ' Waits for the last counters of both chips, then checks all four end points: 2000 and
            ' 1000 on IC_A, -2000 and 5000 on IC_B.
            Assert.True(Ui.PumpUntil(Function() f.Label_Y_LP_B.Text = "5000" AndAlso f.Label_X_LP_A.Text = "2000"))
            Assert.Equal({2000, 1000, -2000, 5000}, {Lp(f.Label_X_LP_A), Lp(f.Label_Y_LP_A), Lp(f.Label_X_LP_B), Lp(f.Label_Y_LP_B)})
            Assert.Empty(Ui.Messages)
            f.Cmd_LpClr.PerformClick()
            Assert.True(Ui.PumpUntil(Function() f.Label_Y_LP_B.Text = "0" AndAlso f.Label_X_LP_A.Text = "0"))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub FormI_EightAxisRun_AddsBothSegmentsOnBothChips()
        Ui.Boards(MC8581P)
        Dim f = Ui.Open(New FormI())
        Try
            f.Cmd_BUTTON_MLTCON4_RUN.PerformClick()
            ' Collects the eight counters in the order X, Y, Z, U of IC_A and then of IC_B,
            ' matching the expected array.
            Dim ends = Function() {Lp(f.Label_X_LP_A), Lp(f.Label_Y_LP_A), Lp(f.Label_Z_LP_A), Lp(f.Label_U_LP_A),
                                   Lp(f.Label_X_LP_B), Lp(f.Label_Y_LP_B), Lp(f.Label_Z_LP_B), Lp(f.Label_U_LP_B)}
            Dim expected = {3000, 3000, 600, -2000, -500, 1500, 4000, 500}
            ' The result of the wait is not asserted; the Assert.Equal that follows reports the
            ' actual eight values if they never matched.
            Ui.PumpUntil(Function() ends().SequenceEqual(expected))
            Assert.Equal(expected, ends())
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>Stop commands IC_A only; IC_B, which follows IC_A's run share for share, stops with it.</summary>
    <Fact>
    Public Sub FormI_Stop_EndsTheRunOfBothChips()
        Ui.Boards(MC8581P)
        Dim f = Ui.Open(New FormI())
        Try
            f.Cmd_BUTTON_MLT_RUN.PerformClick()
            ' Waits until IC_A's X has passed 200, so the stop lands mid-run.
            Assert.True(Ui.PumpUntil(Function() f.Label_X_LP_A.Text <> "" AndAlso Lp(f.Label_X_LP_A) > 200))
            f.CmdStop.PerformClick()
            Ui.Pump(100)
            ' Both counters are read 100 ms after the stop and again after 300 ms more; equal
            ' readings show both chips stopped.
            Dim stopped = {Lp(f.Label_X_LP_A), Lp(f.Label_Y_LP_B)}
            Ui.Pump(300)
            Assert.Equal(stopped, {Lp(f.Label_X_LP_A), Lp(f.Label_Y_LP_B)})
            Assert.InRange(stopped(0), 201, 1999)
            ' Worked example: if IC_A's X stopped at 800, IC_B's Y should be 2000, since 2000 * 2
            ' - 800 * 5 = 0; a slack of 10 is allowed.
            Assert.InRange(stopped(1) * 2 - stopped(0) * 5, -10, 10)   ' IC_B's Y has done the share of 5000 that IC_A's X has done of 2000
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>RR0's error bits sit four above the axis bits.</summary>
    <Fact>
    Public Sub FormI_RR0ErrCheck_TestsTheErrorBitsOfTheAxesGiven()
        Ui.Boards(MC8581P)
        Dim f = Ui.Open(New FormI())
        Try
            ' On a freshly opened board, with axis mask 15, the check must report no error.
            Assert.False(CBool(f.RR0ErrCheck(0, 0, 15)))
        Finally
            f.Close()
        End Try
    End Sub
End Class
