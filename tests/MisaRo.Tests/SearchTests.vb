''' <summary>
''' Affiliate product search (frmSeachAffiliate) opened from the main window's menu, with the
''' shopping API stand-in serving it through the proxy setting.
''' </summary>
Public Class SearchTests
    Implements IDisposable

    ''' <summary>
    ''' Serves catalogue.xml on the port picked in New; searches reach it because New makes it the
    ''' default web proxy.
    ''' </summary>
    Private ReadOnly server As ShoppingApi.ShoppingServer
    Private ReadOnly main As frmMain
    ''' <summary>
    ''' The search form's default instance, opened by the menu click in New and closed in Dispose.
    ''' </summary>
    Private ReadOnly search As frmSeachAffiliate

    Public Sub New()
        ' Binding to port 0 lets the system choose a free loopback port; the probe stops at once
        ' so the server can take that same port.
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        server = New ShoppingApi.ShoppingServer(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "catalogue.xml"))
        server.Start(port)
        ' Every WebRequest using the default proxy now goes to this server, so the forms' product
        ' API calls are answered locally whatever host they name.
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:" & port)

        ' The data folder must exist before StartMain, since the main window's Load reads it;
        ' xUnit builds a new instance per test, so each test gets its own folder, forms and
        ' server.
        UseNewDataFolder()
        main = StartMain()
        main.tsmiSeachAffiliate.PerformClick()
        ' The menu click shows the form through My.Forms, so the same default instance is read
        ' back here.
        search = Global.MisaRo.My.MyProject.Forms.frmSeachAffiliate
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The search form closes first, then the main window; stopping the server last frees the
        ' port.
        search.Close()
        main.Close()
        server.Stop()
    End Sub

    ''' <summary>Saves the IDs through アフィリエイトID設定.</summary>
    Private Sub SaveIds()
        ' The ID dialog is modal, so Run hands it to this handler, which fills every box and
        ' clicks save; the cast is unchecked, so any other dialog opening here would fail the test
        ' when Run rethrows.
        Dim messages = ModalDriver.Run(Sub() search.tsbSetAffiliateID2.PerformClick(),
            Sub(f)
                Dim ids = CType(f, frmAffiliateIdList)
                ids.txtAmazonAffiliateID.Text = "assoc-22"
                ids.txtAmazonAccessKey.Text = "AKEY"
                ids.txtAmazonSecretAccessKey.Text = "SECRET"
                ids.txtRakutenDeveloperID.Text = "dev1"
                ids.txtRakutenAffiliateID.Text = "aff1"
                ids.txtDennouAccessCode.Text = "code1"
                ids.btnExcute.PerformClick()
            End Sub)
        ' The searches below depend on these IDs being stored.
        Assert.Equal({"更新処理が完了しました。"}, messages)
    End Sub

    Private Function Column(ByVal grid As DataGridView, ByVal index As Integer) As String()
        ' Gives one column's values as text, one entry per grid row in display order, so whole
        ' columns can be compared at once.
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(index).Value)).ToArray()
    End Function

    <Fact>
    Public Sub AmazonGivesPagedRowsAndPastesTheRowsTag()
        SaveIds()
        search.TabControl1.SelectedTab = search.tabAmazonPage
        search.txtAmazonSearchKeyword.Text = "スマホケース"
        search.cmbAmazonSearchSort.Text = "価格の安い順番"
        search.cmbAmazonSearchIndex.Text = "エレクトロニクス"
        search.btnAmazonSearchStart.PerformClick()
        Dim grid = search.dgvAmazonSearchResultArea
        ' The count label and the grid agree at 8 hits for this keyword and category.
        Assert.Equal("8", search.tslAmazonProductsCount.Text)
        Assert.Equal(8, grid.RowCount)
        ' Column 4 holds new prices; cheapest-first sorting puts 980, 1280 and 1780 at the top.
        Assert.Equal({"980", "1280", "1780"}, Column(grid, 4).Take(3))
        ' An item with no used price shows "-" and new-only stock, whatever the row before it had.
        Assert.Equal({"500", "-"}, Column(grid, 5).Take(2))
        Assert.Equal({"有", "有(新品)"}, Column(grid, 6).Take(2))
        ' Column 3 is the product link, with the saved tracking ID appended as tag=assoc-22.
        Assert.Equal("http://www.amazon.co.jp/dp/p03?tag=assoc-22", grid(3, 0).Value)
        ' Column 1 holds the fetched product image.
        Assert.IsAssignableFrom(Of Drawing.Image)(grid(1, 0).Value)

        ' With all categories the hits span two pages: 10 rows on page 1 and the single remaining
        ' row on page 2, as traced below.
        search.cmbAmazonSearchIndex.Text = "全て"
        search.btnAmazonSearchStart.PerformClick()
        Assert.Equal("2", search.tslAmazonPage2.Text)
        search.tsbAmazonPageNext.PerformClick()
        Assert.Equal(1, grid.RowCount)
        Assert.Equal("スマホケース レザー", grid(2, 0).Value)
        search.tsbAmazonPageBack.PerformClick()
        Assert.Equal(10, grid.RowCount)
        ' A page box that is not a number is reported, and the rows shown stay.
        search.tstxtAmazonPage1.Text = "x"
        ' Run gives back the boxes shown; exactly one reports the bad page.
        Assert.Single(ModalDriver.Run(Sub() search.tsbAmazonPageRefresh.PerformClick()))
        Assert.Equal(10, grid.RowCount)
        ' A numeric page is put back before the tag steps.
        search.tstxtAmazonPage1.Text = "1"

        main.rtbHtmlTag.Text = "[]"
        ' The caret sits between the brackets, so the pasted tag from column 7 must land inside
        ' them.
        main.rtbHtmlTag.Select(1, 0)
        ' Raises CellContentClick on column 0, row 0, as a mouse click on that cell's content
        ' would.
        ClickCell(grid, 0, 0)
        Assert.Equal("[" & CStr(grid(7, 0).Value) & "]", main.rtbHtmlTag.Text)
        Assert.Contains("<a href=""http://www.amazon.co.jp/dp/p03?tag=assoc-22"">スマホケース クリア</a>", main.rtbHtmlTag.Text)
        ' The HTML editor view mirrors the text box after the paste.
        Assert.Equal(main.rtbHtmlTag.Text, main.AxDHTMLEditer.DocumentHTML)

        ' An item with no image shows none, not the image of the item before it.
        search.txtAmazonSearchKeyword.Text = "ノート"
        search.btnAmazonSearchStart.PerformClick()
        ' VB doubles quotes in literals, so the first title reads 8.5"x11".
        Assert.Equal({"レターノート 8.5""x11""", "ノート 無地"}, Column(grid, 2))
        Assert.IsAssignableFrom(Of Drawing.Image)(grid(1, 0).Value)
        Assert.Null(grid(1, 1).Value)
    End Sub

    <Fact>
    Public Sub IdsThatCannotBeSavedAreNotReportedSaved()
        ' Removing the data folder means the save cannot succeed, so the dialog must report
        ' something other than completion.
        Directory.Delete(pb_strDataFolderPath, True)
        Dim messages = ModalDriver.Run(Sub() search.tsbSetAffiliateID2.PerformClick(),
                                       Sub(f) CType(f, frmAffiliateIdList).btnExcute.PerformClick())
        Assert.Single(messages)
        Assert.NotEqual("更新処理が完了しました。", messages(0))
    End Sub

    <Fact>
    Public Sub RakutenGivesRowsForTheKeywordInItsGenreAndPastesTheTag()
        SaveIds()
        search.txtRakutenSearchKeyword.Text = "スマホケース"
        search.cmbRakutenProductGenreId.Text = "おもちゃ・ホビー・ゲーム"
        search.btnRakutenSearchStart.PerformClick()
        Dim grid = search.dgvRakutenSearchResultArea
        ' The genre narrows the keyword's matches to a single row.
        Assert.Equal({"スマホケース キャラクター"}, Column(grid, 2))
        Assert.Equal("1580", grid(5, 0).Value)
        ' Column 4 is the affiliate link: the saved ID aff1 in the path, with the item URL as pc.
        Assert.Equal("http://hb.afl.rakuten.co.jp/hgc/aff1/?pc=http://item.rakuten.co.jp/shop/p07", grid(4, 0).Value)

        ClickCell(grid, 0, 0)
        ' The box holds exactly the row's tag, which is in column 7 on this grid.
        Assert.Equal(CStr(grid(7, 0).Value), main.rtbHtmlTag.Text)
        Assert.Contains(">スマホケース キャラクター</a>", main.rtbHtmlTag.Text)
    End Sub

    <Fact>
    Public Sub RakutenRankingRanksTheChosenSexAndPastesTheTag()
        SaveIds()
        search.TabControl1.SelectedTab = search.tabRakutenRankingPage
        search.cmbRakutenRankingSex.Text = "男性"
        search.btnRakutenRankingSearchStart.PerformClick()
        Dim grid = search.dgvRakutenRankingSearchResultArea
        ' Column 1 is the rank and column 3 the title, for the chosen sex.
        Assert.Equal({"1", "2", "3"}, Column(grid, 1).Take(3))
        Assert.Equal({"スマホケース リング付き", "スマホケース 耐衝撃", "アコースティックギター 初心者セット"}, Column(grid, 3).Take(3))

        ' Clicking row 1 pastes that row's tag, which is in column 8 on the ranking grid.
        ClickCell(grid, 0, 1)
        Assert.Equal(CStr(grid(8, 1).Value), main.rtbHtmlTag.Text)

        ' A title with quotes goes into the tag HTML-encoded.
        search.cmbRakutenRankingSex.Text = ""
        search.cmbRakutenRankingProductGenreId.Text = "キッチン・日用品雑貨・文具"
        search.btnRakutenRankingSearchStart.PerformClick()
        Assert.Equal("レターノート 8.5""x11""", grid(3, 0).Value)
        ' The grid keeps the raw quotes, while the tag's alt attribute and link text carry &quot;
        ' instead.
        Assert.Contains(" alt=""レターノート 8.5&quot;x11&quot;"" ", CStr(grid(8, 0).Value))
        Assert.EndsWith(">レターノート 8.5&quot;x11&quot;</a>", CStr(grid(8, 0).Value))
    End Sub

    <Fact>
    Public Sub DennouGivesRowsByPriceAndPastesTheTag()
        SaveIds()
        search.TabControl1.SelectedTab = search.TabDennouPage
        search.txtDennouSearchKeyword.Text = "スマホケース 手帳型"
        search.cmbDennouSortMode.Text = "価格順"
        search.cmbDennouSort.Text = "降順"
        search.btnDennouSearchStart.PerformClick()
        Dim grid = search.dgvDennouSearchResultArea
        ' Price order, descending, gives these two hits in this order.
        Assert.Equal({"スマホケース 手帳型 ピンク", "スマホケース 手帳型 ブラック"}, Column(grid, 2))
        Assert.Equal("2", search.tslDennouProductsCount.Text)
        Assert.Equal("http://m.d-064.com/item/p02", grid(4, 0).Value)

        ClickCell(grid, 0, 1)
        ' On this grid the tag is in column 9.
        Assert.Equal(CStr(grid(9, 1).Value), main.rtbHtmlTag.Text)

        ' A new search after paging starts again at page 1.
        search.txtDennouSearchKeyword.Text = "widget"
        search.btnDennouSearchStart.PerformClick()
        ' The widget search fills more than one page; its second page holds 5 rows.
        search.tsbDennouPageNext.PerformClick()
        Assert.Equal(5, grid.RowCount)
        search.txtDennouSearchKeyword.Text = "widget W1"
        search.btnDennouSearchStart.PerformClick()
        ' The page box is back at 1 with a full 10 rows, so the new search did not keep page 2.
        Assert.Equal("1", search.tstxtDennouPage1.Text)
        Assert.Equal(10, grid.RowCount)
    End Sub

    <Fact>
    Public Sub SearchesSayWhenAnIdOrTheKeywordIsMissingOrNothingIsFound()
        ' A button clicks only on the tab that shows it.
        Dim searchWith = Function(button As Button)
                             ' Walks up Parent from the button to its enclosing TabPage, selects
                             ' that tab, and then clicks inside Run so each message box is
                             ' collected.
                             Dim page As Control = button
                             Do Until TypeOf page Is TabPage
                                 page = page.Parent
                             Loop
                             search.TabControl1.SelectedTab = CType(page, TabPage)
                             Return ModalDriver.Run(Sub() button.PerformClick())
                         End Function

        ' With no IDs saved yet, each search stops at its own missing-ID message before it checks
        ' the empty keyword.
        Assert.Equal({"AmazonトラッキングIDが設定されていないため" & vbCrLf & "商品情報を取得することができません。"}, searchWith(search.btnAmazonSearchStart))
        Assert.Equal({"楽天デベロッパーIDが設定されていないため" & vbCrLf & "商品情報を取得することができません。"}, searchWith(search.btnRakutenSearchStart))
        Assert.Equal({"電脳卸アクセスコードが設定されていないため" & vbCrLf & "商品情報を取得することができません。"}, searchWith(search.btnDennouSearchStart))

        SaveIds()
        ' With IDs saved but keywords empty, each search asks for a keyword.
        Assert.Equal({"検索キーワードを入力してください。"}, searchWith(search.btnAmazonSearchStart))
        Assert.Equal({"検索キーワードを入力してください。"}, searchWith(search.btnRakutenSearchStart))
        Assert.Equal({"検索キーワードを入力してください。"}, searchWith(search.btnDennouSearchStart))

        search.txtAmazonSearchKeyword.Text = "存在しない商品"
        search.txtRakutenSearchKeyword.Text = "存在しない商品"
        search.txtDennouSearchKeyword.Text = "存在しない商品"
        ' A keyword the server has no match for yields the same no-result notice on every search
        ' tab.
        Dim noHit = {"検索キーワードに該当する結果がありませんでした。"}
        Assert.Equal(noHit, searchWith(search.btnAmazonSearchStart))
        Assert.Equal(noHit, searchWith(search.btnRakutenSearchStart))
        Assert.Equal(noHit, searchWith(search.btnDennouSearchStart))
        ' The ranking search is driven by genre; a genre with no items gives the same notice.
        search.cmbRakutenRankingProductGenreId.Text = "車・バイク"
        Assert.Equal(noHit, searchWith(search.btnRakutenRankingSearchStart))
    End Sub

End Class
