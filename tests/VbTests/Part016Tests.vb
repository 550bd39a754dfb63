Imports VBSampleD
Imports Compat = Microsoft.VisualBasic.Compatibility.VB6

''' <summary>016: VBSampleD.FormD, drives per IC and axis with speed and distance, and the port outputs.</summary>
Public Class Part016Tests
    Private Const MC8080P As Integer = &HA07D

    ''' <summary>Opens FormD as its Sub Main does: the form is the program's default instance.</summary>
    Private Shared Function OpenFormD(id As Integer) As FormD
        Ui.Boards(id)
        ' Clears FormD.DefInstance before constructing, so no instance left by an earlier test
        ' remains the default.
        FormD.DefInstance = Nothing
        Return Ui.Open(New FormD())
    End Function

    ''' <summary>
    ''' Returns the control arrays of one axis, each indexed by IC; any name other than X, Y or Z
    ''' falls to Case Else and yields U.
    ''' </summary>
    Private Shared Function Axis(f As FormD, name As Char) As (Plus As Compat.ButtonArray, Minus As Compat.ButtonArray, Halt As Compat.ButtonArray, Speed As Compat.TextBoxArray, Distance As Compat.TextBoxArray, Counter As Compat.LabelArray)
        Select Case name
            Case "X"c : Return (f.COMMAND_BUTTON_X_RUN_P, f.COMMAND_BUTTON_X_RUN_M, f.COMMAND_X_STOP, f.TEXT_X_SPD, f.TEXT_X_PLS, f.LABEL_X_LP)
            Case "Y"c : Return (f.COMMAND_BUTTON_Y_RUN_P, f.COMMAND_BUTTON_Y_RUN_M, f.COMMAND_Y_STOP, f.TEXT_Y_SPD, f.TEXT_Y_PLS, f.LABEL_Y_LP)
            Case "Z"c : Return (f.COMMAND_BUTTON_Z_RUN_P, f.COMMAND_BUTTON_Z_RUN_M, f.COMMAND_Z_STOP, f.TEXT_Z_SPD, f.TEXT_Z_PLS, f.LABEL_Z_LP)
            Case Else : Return (f.COMMAND_BUTTON_U_RUN_P, f.COMMAND_BUTTON_U_RUN_M, f.COMMAND_U_STOP, f.TEXT_U_SPD, f.TEXT_U_PLS, f.LABEL_U_LP)
        End Select
    End Function

    <Fact>
    Public Sub Load_OnATwoIcBoard_NamesBoard0_AndEnablesIcBAndPorts()
        Dim f = OpenFormD(MC8080P)
        Try
            Assert.EndsWith("[ ボード 0 ]", f.Text)
            ' On the two-IC board, IC 1's controls and the port check boxes must be enabled.
            Assert.True(f.COMMAND_BUTTON_X_RUN_P(1).Enabled)
            Assert.True(f.CHECK_PortA(0).Enabled)
            Assert.True(f.Timer1.Enabled)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Load_OnAnMC8043P_DisablesIcBAndPorts()
        Dim f = OpenFormD(&HA0A2)
        Try
            ' On the MC8043P, IC 1's controls and the port check boxes are disabled, while IC 0
            ' stays usable.
            Assert.False(f.COMMAND_BUTTON_X_RUN_P(1).Enabled)
            Assert.False(f.LABEL_U_LP(1).Enabled)
            Assert.False(f.CHECK_PortC(7).Enabled)
            Assert.True(f.COMMAND_BUTTON_X_RUN_P(0).Enabled)
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Each axis is paired with one IC, so the four cases cover both ICs.
    ''' </summary>
    <Theory>
    <InlineData("X"c, 0)>
    <InlineData("Y"c, 0)>
    <InlineData("Z"c, 1)>
    <InlineData("U"c, 1)>
    Public Sub PlusThenMinus_DriveTheAxisByTheDistanceTyped(name As Char, ic As Short)
        Dim f = OpenFormD(MC8080P)
        Try
            Dim a = Axis(f, name)
            a.Speed(ic).Text = "8000"
            a.Distance(ic).Text = "3000"
            a.Plus(ic).PerformClick()
            Assert.True(Ui.PumpUntil(Function() a.Counter(ic).Text = "3000"), $"{name} + ends at 3000, shows {a.Counter(ic).Text}")
            a.Distance(ic).Text = "1000"
            a.Minus(ic).PerformClick()
            ' Distances are relative: +3000 and then -1000 must leave the counter at 2000.
            Assert.True(Ui.PumpUntil(Function() a.Counter(ic).Text = "2000"), $"{name} - ends at the sum 2000, shows {a.Counter(ic).Text}")
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Stop_EndsARunningDrive_AndRR0ShowsItWhileItRuns()
        Dim f = OpenFormD(MC8080P)
        Try
            Dim a = Axis(f, "Y"c)
            ' Y on IC 1 at speed 10 over 100000 pulses stays running while RR0 and the stop are
            ' checked.
            a.Speed(1).Text = "10"
            a.Distance(1).Text = "100000"
            a.Plus(1).PerformClick()
            ' IC 1's RR0 label must show a filled mark while the drive runs, and no filled mark
            ' after the stop.
            Assert.True(Ui.PumpUntil(Function() f.LABEL_RR0(1).Text.Contains("●")), "RR0 shows the drive")
            Assert.True(Ui.PumpUntil(Function() a.Counter(1).Text <> "0"))
            a.Halt(1).PerformClick()
            Assert.True(Ui.PumpUntil(Function() Not f.LABEL_RR0(1).Text.Contains("●")), "RR0 shows no drive")
            Dim stoppedAt = CInt(a.Counter(1).Text)
            Ui.Pump(100)
            Assert.Equal(stoppedAt, CInt(a.Counter(1).Text))
            ' The stopped count must be frozen, past 0 and short of 100000.
            Assert.InRange(stoppedAt, 1, 99999)
        Finally
            f.Close()
        End Try
    End Sub

    <Theory>
    <InlineData("0", "100", "速度が範囲外です。速度は、1～8000です。")>
    <InlineData("99999999999", "100", "速度が範囲外です。速度は、1～8000です。")>
    <InlineData("100", "-1", "距離が範囲外です。")>
    Public Sub BadSpeedOrDistance_ShowsTheMessage_AndDrivesNothing(speed As String, distance As String, message As String)
        ' Each bad speed or distance must raise exactly its message and leave IC 0's X counter at
        ' "0".
        Dim f = OpenFormD(MC8080P)
        Try
            f.TEXT_X_SPD(0).Text = speed
            f.TEXT_X_PLS(0).Text = distance
            f.COMMAND_BUTTON_X_RUN_P(0).PerformClick()
            Ui.Pump(100)
            Assert.Equal({message}, Ui.Messages)
            Assert.Equal("0", f.LABEL_X_LP(0).Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub PortCheckBoxes_WriteTheirBitsToTheirPorts()
        ' This ID is the board the existing comment below names, whose port addresses the final
        ' assert reads.
        Dim f = OpenFormD(&HA0D0)
        Try
            f.CHECK_PortA(0).Checked = True
            f.CHECK_PortA(3).Checked = True
            f.CHECK_PortB(7).Checked = True
            f.CHECK_PortC(1).Checked = True
            ' Unchecking bit 0 after checking it clears it again, so port A must hold only bit 3
            ' (8), port B bit 7 (128) and port C bit 1 (2).
            f.CHECK_PortA(0).Checked = False
            ' MC8082P: port A at &H14, B and C after it
            Assert.Equal({8, 128, 2}, {VBSampleK.MC8000P_DLL.Nmc_InPort(0, &H14), VBSampleK.MC8000P_DLL.Nmc_InPort(0, &H15), VBSampleK.MC8000P_DLL.Nmc_InPort(0, &H16)})
        Finally
            f.Close()
        End Try
    End Sub
End Class
