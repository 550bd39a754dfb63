''' <summary>
''' 001 VBSampleF: FormF (BP and CIP interpolation) on the board stand-in reporting an MC8043P.
''' The form is taken as its start joins it, through FormF.DefInstance.
''' </summary>
Public Class Part001Tests
    Private Const MC8043P As Integer = &HA0A2

    ''' <summary>The pointer is kept off the form: Mono sends a window its mouse-enter as message
    ''' 1025 (WM_MOUSE_ENTER) with the last message's lParam, which FormF's WndProc takes for WM_BP_END.</summary>
    Private Shared Function Start() As VBSampleF.FormF
        Ui.Boards(MC8043P)
        Cursor.Position = Drawing.Point.Empty
        Return Ui.Open(VBSampleF.FormF.DefInstance)
    End Function

    ''' <summary>Range 80000 instead of MC_Open's 800000: the stand-in runs the same paths ten times faster.</summary>
    Private Shared Function StartFast() As VBSampleF.FormF
        Dim f = Start()
        VBSampleK.MC8000P_DLL.Nmc_Range(0, 0, 15, 80000)
        Return f
    End Function

    Private Shared Function Counters(f As VBSampleF.FormF) As String
        Return f.LABEL_X_LP.Text & "," & f.LABEL_Y_LP.Text & "," & f.LABEL_Z_LP.Text
    End Function

    <Fact>
    Public Sub Load_OpensBoardNamesItInTitleAndStartsTimer()
        Dim f = Start()
        Try
            Assert.EndsWith("　　[ ボード 0 ]  MC8043P", f.Text)
            Assert.True(f.Timer1.Enabled)
            Assert.Empty(Ui.Messages)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Load_OtherBoardIsWarnedItHasNoInterpolation()
        Ui.Boards(&HA07D)
        Dim f = Ui.Open(VBSampleF.FormF.DefInstance)
        Try
            Assert.Equal({"このボードは MC8080P です。補間機能がありません。" & vbCr & "サンプルプログラムを終了して下さい。"}, Ui.Messages)
            Assert.EndsWith("MC8080P ( IC-A )", f.Text)
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>Each run, on a worker thread or in the background, moves the counters and ends with
    ''' the success text and the counters at the end point its data gives (BP: plus bits less minus
    ''' bits; CIP: sum of the segments).</summary>
    <Theory>
    <InlineData("Cmd_2BP_1", "0,0,0")>
    <InlineData("Cmd_2BP_BG_1", "0,0,0")>
    <InlineData("Cmd_2BP_2", "20,10,0")>
    <InlineData("Cmd_2BP_BG_2", "20,10,0")>
    <InlineData("Cmd_3BP", "20,10,-20")>
    <InlineData("Cmd_3BP_BG", "20,10,-20")>
    <InlineData("Cmd_2CIP_1", "12000,0,0")>
    <InlineData("Cmd_2CIP_BG_1", "12000,0,0")>
    <InlineData("Cmd_2CIP_2", "0,0,0")>
    <InlineData("Cmd_2CIP_BG_2", "0,0,0")>
    <InlineData("Cmd_3CIP", "-1500,1000,3000")>
    <InlineData("Cmd_3CIP_BG", "-1500,1000,3000")>
    Public Sub Run_EndsAtTheEndPointOfItsData(button As String, endPoint As String)
        Dim f = StartFast()
        Try
            Dim moved = False
            CType(f.Controls.Find(button, True)(0), Button).PerformClick()
            Assert.True(Ui.PumpUntil(Function()
                                         moved = moved OrElse Counters(f) <> "0,0,0"
                                         Return Ui.Messages.Count > 0
                                     End Function, 30000))
            Ui.PumpUntil(Function() Counters(f) = endPoint, 1000)
            Assert.True(moved)
            Assert.Equal({"正常終了"}, Ui.Messages)
            Assert.Equal(endPoint, Counters(f))
        Finally
            f.Close()
        End Try
    End Sub

    <Theory>
    <InlineData("Cmd_2BP_BG_2", "WM_BP_END")>
    <InlineData("Cmd_3CIP_BG", "WM_CIP_END")>
    Public Sub BgRun_WithBoxTicked_ShowsBoardAndIcOfTheMessage(button As String, message As String)
        Dim f = StartFast()
        Try
            f.ChkBdDisp.Checked = True
            CType(f.Controls.Find(button, True)(0), Button).PerformClick()
            Assert.True(Ui.PumpUntil(Function() Ui.Messages.Count >= 2, 30000))
            Assert.Equal({message & "メッセージを受信しました。" & vbCr & vbCr & "ボード番号 = 0" & vbCr & "IC番号 = 0", "正常終了"}, Ui.Messages)
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>CIP 2-axis ① runs its segments at 200, 300, 300, 150: the speed shown is the running segment's.</summary>
    <Fact>
    Public Sub Timer_ShowsDriveBitsSpeedAndPositionDuringRun()
        Dim f = Start()
        Try
            f.Cmd_2CIP_1.PerformClick()
            Assert.True(Ui.PumpUntil(Function() f.LABEL_RR0.Text = "○○○○○○●●　○○○○○○●●", 5000))
            Assert.True(Ui.PumpUntil(Function() f.LABEL_X_SPD.Text = "200" AndAlso f.LABEL_X_LP.Text <> "0", 5000))
            Assert.True(Ui.PumpUntil(Function() f.LABEL_X_SPD.Text = "300", 5000))
            Assert.Equal("0", f.LABEL_Z_SPD.Text)
            f.Cmd_IP_Stop.PerformClick()
            Ui.PumpUntil(Function() Ui.Messages.Count > 0, 5000)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Stop_EndsRunShortOfItsEndPoint()
        Dim f = Start()
        Try
            f.Cmd_2CIP_1.PerformClick()
            Assert.True(Ui.PumpUntil(Function() f.LABEL_X_LP.Text <> "0", 5000))
            f.Cmd_IP_Stop.PerformClick()
            Assert.True(Ui.PumpUntil(Function() Ui.Messages.Count > 0, 5000))
            Assert.Equal({"ユーザーが中断しました"}, Ui.Messages)
            Ui.Pump(200)
            Assert.NotEqual("12000", f.LABEL_X_LP.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub LpClear_SetsAllCountersToZero()
        Dim f = Start()
        Try
            VBSampleK.MC8000P_DLL.Nmc_Lp(0, 0, 7, 123)
            Assert.True(Ui.PumpUntil(Function() Counters(f) = "123,123,123", 2000))
            f.Cmd_LpClr.PerformClick()
            Assert.True(Ui.PumpUntil(Function() Counters(f) = "0,0,0", 2000))
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>Open failures that Load rests on: a board number not present, an ID not in the table.</summary>
    <Theory>
    <InlineData(MC8043P, 1, "ボードをオープンできません！")>
    <InlineData(&HA808, 0, "このデバイスＩＤのボード情報はありません。")>
    Public Sub MC_Open_FailsWithMessage(id As Integer, no As Integer, message As String)
        Ui.Boards(id)
        Ui.Messages.Clear()
        Ui.Pump(0)
        VBSampleF.Module1.InitBdInfo()
        Assert.False(VBSampleF.Module1.MC_Open(no, 0))
        Assert.Equal({message}, Ui.Messages)
    End Sub

    <Theory>
    <InlineData("BP", &H102, "正常終了")>
    <InlineData("BP", &H111, "指定した補間データ数が範囲外です")>
    <InlineData("BP", &H123, "ボードでエラー発生")>
    <InlineData("BP", &H215, Nothing)>
    <InlineData("BP", &H101, Nothing)>
    <InlineData("CIP", &H202, "正常終了")>
    <InlineData("CIP", &H215, "指定したコマンドが間違っています")>
    <InlineData("CIP", &H222, "ユーザーが中断しました")>
    <InlineData("CIP", &H122, Nothing)>
    Public Sub CheckStatus_ShowsTheTextOfItsCodes(kind As String, code As Integer, text As String)
        Ui.Messages.Clear()
        Ui.Pump(0)
        If kind = "BP" Then VBSampleF.Module1.CheckStatus_BP(code) Else VBSampleF.Module1.CheckStatus_CIP(code)
        Assert.Equal(If(text Is Nothing, {}, {text}), Ui.Messages)
    End Sub

    <Theory>
    <InlineData(0, 1, -1, 4)>
    <InlineData(3, 2, -1, 11)>
    <InlineData(0, 1, 2, 36)>
    <InlineData(1, 2, 3, 57)>
    Public Sub MakeIpAxis_PacksTwoBitsPerAxis(a1 As Integer, a2 As Integer, a3 As Integer, expected As Integer)
        Assert.Equal(expected, If(a3 < 0, VBSampleF.Module1.MakeIp2Axis(a1, a2), VBSampleF.Module1.MakeIp3Axis(a1, a2, a3)))
    End Sub
End Class
