''' <summary>
''' Saves two ping server URLs through one form in a fresh data folder, then checks that a second
''' form loads them back unchanged.
''' </summary>
Public Class PingServerListTests

    <Fact>
    Public Sub TypedListIsSavedAndShownWhenTheFormOpensAgain()
        UseNewDataFolder()

        Using form As New frmUpdatePingServer
            form.Show()
            ' A fresh folder holds no list yet, so the box starts empty.
            Assert.Equal("", form.rtbPingServerList.Text)
            form.rtbPingServerList.Text = "http://ping.example/rpc" & vbLf & "http://blog.example/ping"
            ' Exactly one message box, the completion notice, is expected from the click.
            Dim messages = ModalDriver.Run(Sub() form.btnExcute.PerformClick())
            Assert.Equal({"更新処理が完了しました。"}, messages)
        End Using

        Using form As New frmUpdatePingServer
            form.Show()
            Assert.Equal("http://ping.example/rpc" & vbLf & "http://blog.example/ping", form.rtbPingServerList.Text)
        End Using
    End Sub

End Class
