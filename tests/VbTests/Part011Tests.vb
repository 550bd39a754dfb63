Imports SampleI = MC_SampleI
Imports VBSampleI

''' <summary>011: MC_SampleI.Form1 (synchronous actions, MC8043P) and VBSampleI.FormI (two-chip interpolation, MC8581P).</summary>
Public Class Part011Tests
    Private Const MC8581P As Integer = &HA809

    Private Shared Function Lp(label As Label) As Integer
        Return CInt(Val(label.Text))
    End Function

    <Fact>
    Public Sub SampleI_Example1_DrivesY_AndStopEndsIt()
        Ui.Boards(&HA0A2)
        Dim f = Ui.Open(New SampleI.Form1())
        Try
            f.COMMAND_BUTTON_EXP1_RUN.PerformClick()
            Assert.False(f.COMMAND_BUTTON_EXP1_RUN.Enabled)
            Assert.True(Ui.PumpUntil(Function() f.LABEL_Y_LP.Text <> "0"), "Y moves")
            f.COMMAND_BUTTON_STOP.PerformClick()
            Ui.Pump(50)
            Dim stopped = Lp(f.LABEL_Y_LP)
            Ui.Pump(100)
            Assert.Equal(stopped, Lp(f.LABEL_Y_LP))
            Assert.InRange(stopped, 1, 49999)
            Assert.True(f.COMMAND_BUTTON_EXP1_RUN.Enabled)
            f.COMMAND_BUTTON_CLEAR.PerformClick()
            Assert.True(Ui.PumpUntil(Function() f.LABEL_Y_LP.Text = "0"), "clear sets the counter to 0")
        Finally
            f.Close()
        End Try
    End Sub

    <Theory>
    <InlineData(2, 1)>
    <InlineData(2, 2)>
    <InlineData(3, 1)>
    <InlineData(4, 1)>
    Public Sub SampleI_Examples2To4_StartTheirDrives(example As Integer, axis As Integer)
        Ui.Boards(&HA0A2)
        Dim f = Ui.Open(New SampleI.Form1())
        Try
            Dim run = {f.COMMAND_BUTTON_EXP2_RUN, f.COMMAND_BUTTON_EXP3_RUN, f.COMMAND_BUTTON_EXP4_RUN}(example - 2)
            Dim counter = If(axis = 1, f.LABEL_X_LP, f.LABEL_Y_LP)
            run.PerformClick()
            Assert.True(Ui.PumpUntil(Function() counter.Text <> "0"), "the counter moves")
            ' example 2 drives X in the minus direction, Y and Z continuously plus
            Assert.Equal(example = 2 AndAlso axis = 1, Lp(counter) < 0)
            f.COMMAND_BUTTON_STOP.PerformClick()
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub FormI_Load_NamesTheBoard_AndShowsBothChips()
        Ui.Boards(MC8581P)
        Dim f = Ui.Open(New FormI())
        Try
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
            Dim ends = Function() {Lp(f.Label_X_LP_A), Lp(f.Label_Y_LP_A), Lp(f.Label_Z_LP_A), Lp(f.Label_U_LP_A),
                                   Lp(f.Label_X_LP_B), Lp(f.Label_Y_LP_B), Lp(f.Label_Z_LP_B), Lp(f.Label_U_LP_B)}
            Dim expected = {3000, 3000, 600, -2000, -500, 1500, 4000, 500}
            Ui.PumpUntil(Function() ends().SequenceEqual(expected))
            Assert.Equal(expected, ends())
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub FormI_Stop_EndsTheMainChipsDrive()
        Ui.Boards(MC8581P)
        Dim f = Ui.Open(New FormI())
        Try
            VBSampleK.MC8000P_DLL.Nmc_Speed(0, 0, 1, 100)
            VBSampleK.MC8000P_DLL.Nmc_Pulse_VB(0, 0, 1, 100000)
            VBSampleK.MC8000P_DLL.Nmc_Command(0, 0, 1, &H50)
            Assert.True(Ui.PumpUntil(Function() f.Label_X_LP_A.Text <> "" AndAlso Lp(f.Label_X_LP_A) > 0))
            f.CmdStop.PerformClick()
            Assert.True(Ui.PumpUntil(Function() (VBSampleK.MC8000P_DLL.Nmc_ReadReg0(0, 0) And 1) = 0))
            Assert.InRange(Lp(f.Label_X_LP_A), 1, 99999)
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
            Assert.False(CBool(f.RR0ErrCheck(0, 0, 15)))
        Finally
            f.Close()
        End Try
    End Sub
End Class
