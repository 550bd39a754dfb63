Imports VBSampleK

''' <summary>004 VBSampleK: FormK, helical interpolation through commands, on the board stand-in (MC8541P).</summary>
Public Class Part004Tests
    Private Const MC8541P As Integer = &HA808

    ''' <summary>The four position counters; a label the timer never wrote (its counter never left 0) reads as 0.</summary>
    Private Shared Function Counters(f As FormK) As String
        Return String.Join(",", {f.Label_X_LP, f.Label_Y_LP, f.Label_Z_LP, f.Label_U_LP}.Select(Function(l) If(l.Text = "", "0", l.Text)))
    End Function

    <Theory>
    <InlineData(&HA808, "MC8541P", False)>
    <InlineData(&HA809, "MC8581P（IC-A）", False)>
    <InlineData(&HA0A2, "MC8043P", True)>
    Public Sub Load_TitleNamesBoard_WarnsWithoutMcx514(id As Integer, title As String, warns As Boolean)
        Ui.Boards(id)
        Dim f = Ui.Open(New FormK())
        Try
            Assert.EndsWith("[ ボード 0 ]　" & title, f.Text)
            ' Substring(0, 7) keeps only the board name; for example, "MC8581P（IC-A）" becomes
            ' "MC8581P". Only the MC8043P row expects the warning.
            Assert.Equal(warns, Ui.Messages.Any(Function(m) m.StartsWith("このボードは" & title.Substring(0, 7) & "です。")))
            Assert.True(f.Timer1.Enabled)
        Finally
            f.Close()
        End Try
    End Sub

    <Theory>
    <InlineData(0, MC8541P, "ボードをオープンできません！")>
    <InlineData(1, &H1234, "このデバイスＩＤのボード情報はありません。")>
    Public Sub MC_Open_RefusesMissingOrUnknownBoard(count As Integer, id As Integer, message As String)
        Ui.Boards(id, count)
        Ui.Pump(1)
        ' Messages are cleared after pumping, so only MC_Open's own message is compared.
        Ui.Messages.Clear()
        Assert.False(MC_Open(0, 0))
        Assert.Equal({message}, Ui.Messages.ToArray())
    End Sub

    <Fact>
    Public Sub Timer_ShowsRegistersCountersSpeedAndTurns()
        Ui.Boards(MC8541P)
        Dim f = Ui.Open(New FormK())
        Try
            f.Cmd_HELI1_RUN.PerformClick()
            ' RR0 ending in three ● has its three low bits set; a non-empty Z label shows the
            ' timer has written a count.
            Assert.True(Ui.PumpUntil(Function() f.Label_SPD.Text = "1000" AndAlso f.Label_RR0.Text.EndsWith("●●●") AndAlso f.Label_Z_LP.Text <> ""))
            Assert.Equal("0", f.Label_CHLN.Text)
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The stand-in drives the helix in real time at the 1000 pps the form sets: example 1 takes 35 s,
    ''' example 3 63 s; example 2 (seven turns, 440 s) is followed only until it is under way.
    ''' </summary>
    <Theory>
    <InlineData(1, "34981", "-3490,19371,3000,0")>
    <InlineData(2, "439823", Nothing)>
    <InlineData(3, "62832", "0,0,3000,400")>
    Public Sub Example_ComputesThenDrivesToItsEndPoint(example As Integer, helicalValue As String, endPoints As String)
        Ui.Boards(MC8541P)
        Dim f = Ui.Open(New FormK())
        Try
            Dim run = {f.Cmd_HELI1_RUN, f.Cmd_HELI2_RUN, f.Cmd_HELI3_RUN}(example - 1)
            run.PerformClick()
            ' The message and Label_HLV are checked before any pumping, so the helical computation
            ' finishes inside the click handler.
            Assert.Equal({"ヘリカル演算が終了しました。ヘリカル補間を開始します。"}, Ui.Messages.ToArray())
            Assert.Equal(helicalValue, f.Label_HLV.Text)
            Assert.True(Ui.PumpUntil(Function() f.Label_Z_LP.Text <> ""))
            If endPoints IsNot Nothing Then
                ' The run button comes back on when the drive ends; 70000 ms covers example 3's 63
                ' s run.
                Assert.True(Ui.PumpUntil(Function() run.Enabled, 70000))
                Assert.Equal(endPoints, Counters(f))
            End If
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub CounterClear_SetsAllCountersToZero()
        Ui.Boards(MC8541P)
        Dim f = Ui.Open(New FormK())
        Try
            ' Axis value 15 is 1+2+4+8, so all four counters are set to 77 without a drive.
            MC8000P_DLL.Nmc_Lp(0, 0, 15, 77)
            Assert.True(Ui.PumpUntil(Function() Counters(f) = "77,77,77,77"))
            f.Cmd_LpClr.PerformClick()
            ' The raw texts are joined here instead of using Counters, so a label that was never
            ' written, and so is empty, fails this check.
            Assert.True(Ui.PumpUntil(Function() f.Label_X_LP.Text & f.Label_Y_LP.Text & f.Label_Z_LP.Text & f.Label_U_LP.Text = "0000"))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Stop_EndsRunningDrive()
        Ui.Boards(MC8541P)
        Dim f = Ui.Open(New FormK())
        Try
            f.Cmd_HELI2_RUN.PerformClick()
            Assert.True(Ui.PumpUntil(Function() f.Label_Z_LP.Text <> ""))
            f.CmdStop.PerformClick()
            ' The run button must come back within 1000 ms of Stop.
            Assert.True(Ui.PumpUntil(Function() f.Cmd_HELI2_RUN.Enabled, 1000))
            Dim stopped = Counters(f)
            Ui.Pump(200)
            Assert.Equal(stopped, Counters(f))
            Assert.NotEqual("0,0,3000,0", stopped)
        Finally
            f.Close()
        End Try
    End Sub
End Class
