''' <summary>Posting the page to a free homepage service from the site list (frmFreepe).</summary>
Public Class PostingTests

    <Fact>
    Public Sub KhpSiteFromTheSiteListReachesTheKhpPosting()
        UseNewDataFolder()
        Dim main = StartMain()
        CType(main.dgvSiteList.DataSource, DataTable).Rows.Add("id1", "pw1", "サイト1", "khp", "http://s1.example/", "", "")
        Dim messages = ModalDriver.Run(Sub() main.tsbFreepe.PerformClick(),
            Sub(f)
                If TypeOf f Is frmFreepe Then
                    Dim freepe = CType(f, frmFreepe)
                    freepe.dgvSiteList.CurrentCell = freepe.dgvSiteList(0, 0)
                    ' No page loads here (the WebBrowser has no engine under Mono): the posting's
                    ' waits are told to stop, as its stop flag does, so it goes on at once.
                    GetType(frmFreepe).GetField("pr_bolStop", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(freepe, True)
                    freepe.tsbStart.PerformClick()
                End If
            End Sub)
        ' The question, then the KHP posting's own stop where the page it navigated to has no document.
        Assert.Equal("設定中のHTMLタグで上書きされますがよろしいですか？", messages(0))
        Assert.DoesNotContain("本ツールでは対応していない無料ホームページサービスです。", messages)
        Assert.Equal(2, messages.Count)
        main.Close()
    End Sub

End Class
