Partial Friend Class FormD
	Inherits System.Windows.Forms.Form

    Private Sub CHECK_PortC_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles CHECK_PortC.CheckedChanged
        Dim Index As Short = CHECK_PortC.GetIndex(eventSender)


        'PortCに値を出力する
        Static gPortC As Integer

        'PortC用のマスク値を設定
        Dim mask As Integer
        ' Index 3 gives mask 8. Because gPortC is Static, it keeps the other checkboxes' bits, so
        ' each click rewrites the whole port value.
        mask = 2 ^ Index
        '押されたボタンの値を加減
        If CHECK_PortC(Index).Checked Then
            gPortC = gPortC Or mask
        Else
            gPortC = gPortC And Not (mask)
        End If
        'Module1.bas:MC_Out_PortCを使ってPortCに出力
        MC_Out_PortC(0, gPortC)

    End Sub

End Class
