Partial Public Class frmSeachAffiliate

#Region "Amazon変数"

#End Region

#Region "楽天"

#End Region

#Region "電脳卸"

#End Region

#Region "コントロールイベント"

#Region "アフィリエイトサイト"
    ''' <summary>
    ''' Opens the affiliate ID list modally, so this form waits until that dialog closes. Any
    ''' exception is swallowed, so a failure shows no message.
    ''' </summary>
    Private Sub tsbSetAffiliateID2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSetAffiliateID2.Click
        Try
            frmAffiliateIdList.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Each menu item below only calls its matching pr_AutoLogin routine inside its own Try. An
    ''' error in one login routine is swallowed and leaves the form as it was.
    ''' </summary>
    Private Sub tsmiDropshipping_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiDropshipping.Click
        Try
            pr_AutoLoginMoshimo()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub tsmiMoba8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiMoba8.Click
        Try
            pr_AutoLoginMoba8()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub tsmiPocketAffiliate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiPocketAffiliate.Click
        Try
            pr_AutoLoginSmaf()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub tsmiSmartC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiSmartC.Click
        Try
            pr_AutoLoginSmartC()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub tsmiMobiOne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiMobiOne.Click
        Try
            pr_AutoLoginMobiOne()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub tsmiInfotop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiInfotopMobile.Click
        Try
            pr_AutoLoginInfoTop()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub tsmiLmo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiLmo.Click
        Try
            pr_AutoLoginLmo()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub tsmiMobiri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiMobiri.Click
        Try
            pr_AutoLoginMobiri()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub tsmiTakarabune_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiTakarabune.Click
        Try
            pr_AutoLoginTakarabune()

        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "Amazonコントロール"
    '検索開始
    Private Sub btnAmazonSearchStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAmazonSearchStart.Click
        Try
            ' Sets the page box to 1 before fetching. The Back and Next buttons below change only
            ' this box before calling the same fetch, so without this reset a new search would
            ' reuse the page left from earlier paging.
            tstxtAmazonPage1.Text = 1
            pr_GetAmazonRSS()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Handles clicks on two Amazon columns, found by column name. The URL column opens the link,
    ''' and the 貼付 button pastes that row's HTML tag into the main form.
    ''' </summary>
    Private Sub dgvAmazonSearchResultArea_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvAmazonSearchResultArea.CellContentClick
        Try
            Dim dgvSender As DataGridView = sender
            If dgvSender.Columns(e.ColumnIndex).Name = "Amazon商品URL" Then
                Try
                    Dim strUrl As String = dgvSender.Item(e.ColumnIndex, e.RowIndex).Value.ToString
                    ' Only absolute http or https text is handed to Process.Start. Any other cell
                    ' text is ignored instead of being launched as a file or program.
                    If pr_IsWebUrl(strUrl) Then System.Diagnostics.Process.Start(strUrl)
                Catch ex As Exception
                End Try
                ' This runs outside the inner Try, so the link is marked visited even when the
                ' value was not a web URL or the launch failed. TrackVisitedState on the column
                ' makes this change the link colour.
                Dim lnkcell As DataGridViewLinkCell = dgvSender.Item(e.ColumnIndex, e.RowIndex)
                lnkcell.LinkVisited = True
            End If
            If dgvSender.Columns(e.ColumnIndex).Name() = "貼付" Then
                ' Column 7 is the hidden ColumnAmazonHtmlTag, the eighth column added by
                ' pr_MakeColumn_AmazonSearchResultArea. The tag replaces the current selection, or
                ' is inserted at the caret, in rtbHtmlTag. A Nothing value makes ToString throw,
                ' and the outer Catch then skips the paste.
                frmMain.rtbHtmlTag.SelectedText = dgvSender.Item(7, e.RowIndex).Value.ToString
                ' Runs after the insert so the editor gets the whole updated text, not only the
                ' pasted tag. Reversing the two steps would show the editor the old text.
                frmMain.AxDHTMLEditer.DocumentHTML = frmMain.rtbHtmlTag.Text
            End If
        Catch ex As Exception
        End Try
    End Sub
    'ーーページング開始
    Private Sub tsbAmazonPageBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAmazonPageBack.Click
        Try

            ' The label text is converted to a number for the comparison. A count of 0 or less
            ' means there are no results to page through. Non-numeric text throws, the Catch
            ' swallows it, and nothing happens.
            If tslAmazonProductsCount.Text <= 0 Then Exit Sub
            ' Page 1 is the lower bound, so Back does nothing there.
            If tstxtAmazonPage1.Text <= 1 Then
                Exit Sub
            Else
                ' The text is converted to a number before subtracting, so "3" becomes 2 and is
                ' written back as "2". The fetch then loads that page.
                tstxtAmazonPage1.Text = tstxtAmazonPage1.Text - 1
                pr_GetAmazonRSS()
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub tsbAmazonPageNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAmazonPageNext.Click
        Try
            If tslAmazonProductsCount.Text <= 0 Then Exit Sub
            ' Stops at the last page by comparing the two texts as strings. With the box at "5"
            ' and the label at "5", Next does nothing.
            If tstxtAmazonPage1.Text = tslAmazonPage2.Text Then
                Exit Sub
            Else
                ' With a string and a number, + adds them as numbers, so "2" + 1 gives 3 and the
                ' box shows "3".
                tstxtAmazonPage1.Text = tstxtAmazonPage1.Text + 1
                pr_GetAmazonRSS()
            End If

        Catch ex As Exception
        End Try
    End Sub
    Private Sub tsbAmazonPageRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAmazonPageRefresh.Click
        Try
            ' Refresh reloads the page already in the box. The page is not reset, and nothing
            ' happens while the count is 0 or less.
            If tslAmazonProductsCount.Text <= 0 Then Exit Sub
            pr_GetAmazonRSS()
        Catch ex As Exception
        End Try
    End Sub


#End Region

#Region "楽天コントロール"

    Private Sub btnRakutenSearchStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRakutenSearchStart.Click
        Try
            ' Starts a new Rakuten search at page 1, as the Amazon search does, because the
            ' Rakuten paging buttons also change only this box before fetching.
            tstxtRakutenPage1.Text = 1
            pr_GetRakutenRss()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub dgvRakutenSearchResultArea_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvRakutenSearchResultArea.CellContentClick
        Try
            Dim dgvSender As DataGridView = sender
            If dgvSender.Columns(e.ColumnIndex).Name = "楽天商品URL" Then
                Try
                    Dim strUrl As String = dgvSender.Item(e.ColumnIndex, e.RowIndex).Value.ToString
                    ' The same http or https check as on the Amazon grid guards the launch. The
                    ' cell is marked visited afterwards whether or not a browser was opened.
                    If pr_IsWebUrl(strUrl) Then System.Diagnostics.Process.Start(strUrl)
                Catch ex As Exception
                End Try
                Dim lnkcell As DataGridViewLinkCell = dgvSender.Item(e.ColumnIndex, e.RowIndex)
                lnkcell.LinkVisited = True
            End If
            If dgvSender.Columns(e.ColumnIndex).Name() = "貼付" Then
                ' The Rakuten grid also keeps the pasted HTML tag in column 7, so the column order
                ' built for this grid must keep that index. The editor is then refreshed from the
                ' full rtbHtmlTag text.
                frmMain.rtbHtmlTag.SelectedText = dgvSender.Item(7, e.RowIndex).Value.ToString
                frmMain.AxDHTMLEditer.DocumentHTML = frmMain.rtbHtmlTag.Text
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub tsbRakutenPageBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbRakutenPageBack.Click
        Try
            ' Uses the same rules as Amazon paging: no paging while the count is 0 or less, and
            ' non-numeric text ends in the swallowed exception.
            If tslRakutenProductsCount.Text <= 0 Then Exit Sub
            If tstxtRakutenPage1.Text <= 1 Then
                Exit Sub
            Else
                tstxtRakutenPage1.Text = tstxtRakutenPage1.Text - 1
                pr_GetRakutenRss()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub tsbRakutenPageNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbRakutenPageNext.Click
        Try
            If tslRakutenProductsCount.Text <= 0 Then Exit Sub
            ' Compares with tslRakutenPage2 as text, so Next stops once the page box equals the
            ' last-page label.
            If tstxtRakutenPage1.Text = tslRakutenPage2.Text Then
                Exit Sub
            Else
                tstxtRakutenPage1.Text = tstxtRakutenPage1.Text + 1
                pr_GetRakutenRss()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub tsbRakutenPageRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbRakutenPageRefresh.Click
        Try
            ' Reloads the current Rakuten page without changing the page box.
            If tslRakutenProductsCount.Text <= 0 Then
                Exit Sub
            Else
                pr_GetRakutenRss()
            End If
        Catch ex As Exception
        End Try
    End Sub

    '【楽天ランキング】
    Private Sub btnRakutenRankingSearchStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRakutenRankingSearchStart.Click
        Try
            ' The ranking search has no paging controls in this form. It only calls the fetch.
            pr_GetRakutenRankingRss()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The ranking grid uses its own column layout. The URL is read from column 5 even though the
    ''' clicked column is found by name, and this grid does not mark the link visited. The HTML tag
    ''' comes from column 8.
    ''' </summary>
    Private Sub dgvRakutenRankingSearchResultArea_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvRakutenRankingSearchResultArea.CellContentClick
        Try
            Dim dgvSender As DataGridView = sender
            If dgvSender.Columns(e.ColumnIndex).Name = "楽天ランキング商品URL" Then
                Try
                    Dim strUrl As String = dgvSender.Item(5, e.RowIndex).Value.ToString
                    If pr_IsWebUrl(strUrl) Then System.Diagnostics.Process.Start(strUrl)
                Catch ex As Exception
                End Try
            End If
            If dgvSender.Columns(e.ColumnIndex).Name() = "貼付" Then
                frmMain.rtbHtmlTag.SelectedText = dgvSender.Item(8, e.RowIndex).Value.ToString
                frmMain.AxDHTMLEditer.DocumentHTML = frmMain.rtbHtmlTag.Text
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "電脳卸ページ"
    ''' <summary>
    ''' Starts a new Dennou search at page 1, as the Amazon and Rakuten searches do, because the
    ''' Dennou paging buttons also change only this box before fetching.
    ''' </summary>
    Private Sub btnDennouSearchStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDennouSearchStart.Click
        Try
            tstxtDennouPage1.Text = 1
            pr_GetDennouRss()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub tsbDennouPageBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDennouPageBack.Click
        Try
            ' Uses the same guards as the other shops: no paging with a count of 0 or less, and no
            ' step below page 1.
            If tslDennouProductsCount.Text <= 0 Then Exit Sub
            If tstxtDennouPage1.Text <= 1 Then
                Exit Sub
            Else
                tstxtDennouPage1.Text = tstxtDennouPage1.Text - 1
                pr_GetDennouRss()
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub tsbDennouPageNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDennouPageNext.Click
        Try
            If tslDennouProductsCount.Text <= 0 Then Exit Sub
            ' The last-page value for Dennou comes from the label tslDennouPage2, compared as
            ' text with the page box.
            If tstxtDennouPage1.Text = tslDennouPage2.Text Then
                Exit Sub
            Else
                tstxtDennouPage1.Text = tstxtDennouPage1.Text + 1
                pr_GetDennouRss()
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the current Dennou page, and only while the count label is above 0.
    ''' </summary>
    Private Sub tsbDennouPageRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDennouPageRefresh.Click
        Try
            If tslDennouProductsCount.Text <= 0 Then
                Exit Sub
            Else
                pr_GetDennouRss()
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The Dennou grid keeps its HTML tag in column 9, further right than in the other grids. Its
    ''' URL column is found by name and marked visited after a click.
    ''' </summary>
    Private Sub dgvDennouSearchResultArea_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvDennouSearchResultArea.CellContentClick
        Try
            Dim dgvSender As DataGridView = sender
            If dgvSender.Columns(e.ColumnIndex).Name = "電脳卸商品URL" Then
                Try
                    Dim strUrl As String = dgvSender.Item(e.ColumnIndex, e.RowIndex).Value.ToString
                    If pr_IsWebUrl(strUrl) Then System.Diagnostics.Process.Start(strUrl)
                Catch ex As Exception
                End Try
                Dim lnkcell As DataGridViewLinkCell = dgvSender.Item(e.ColumnIndex, e.RowIndex)
                lnkcell.LinkVisited = True
            End If
            If dgvSender.Columns(e.ColumnIndex).Name() = "貼付" Then
                frmMain.rtbHtmlTag.SelectedText = dgvSender.Item(9, e.RowIndex).Value.ToString
                frmMain.AxDHTMLEditer.DocumentHTML = frmMain.rtbHtmlTag.Text
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region

#End Region

    Private Shared Function pr_IsWebUrl(ByVal strUrl As String) As Boolean
        Dim uriResult As Uri = Nothing
        Return Uri.TryCreate(strUrl, UriKind.Absolute, uriResult) AndAlso
            (uriResult.Scheme = Uri.UriSchemeHttp OrElse uriResult.Scheme = Uri.UriSchemeHttps)
    End Function

#Region "Amazon RSS"

#Region "初期化"
    ''' <summary>
    ''' Resets the Amazon working fields to their empty values before another product is read.
    ''' Prices default to "-" so a missing price shows a dash.
    ''' </summary>
    Private Sub pr_IniAmazonValue()
        Try
            pr_imgAmazonProductImage = Nothing
            pr_strAmazonTitle = ""
            pr_strAmazonNewPrice = "-"
            pr_strAmazonOldPrice = "-"
            pr_strAmazonProductLinkUrl = ""
            ' The page and product counts are String fields, so these numbers are stored as the
            ' texts "1" and "0".
            pr_strAmazonPageCount = 1
            pr_strAmazonZaiko = ""
            pr_strAmazonProductsCount = 0
            pr_strAmazonHtmlTag = ""
        Catch ex As Exception

        End Try
    End Sub
#End Region


#Region "検索結果表示DataGridView列作成"
    ''' <summary>
    ''' Builds the Amazon result columns in a fixed order: 貼付, image, title, URL, new price, used
    ''' price, stock and the HTML tag. The cell click handler reads the tag by index 7, so adding,
    ''' removing or reordering columns before it breaks the paste.
    ''' </summary>
    Private Sub pr_MakeColumn_AmazonSearchResultArea()
        Try
            ' The row template only affects rows added afterwards, so it must be set before
            ' results fill the grid. A height of 100 leaves room for product images.
            dgvAmazonSearchResultArea.RowTemplate.Height = 100
        Catch ex As Exception
        End Try

        'ビットンのコピー列//////////////////////////////
        Try

            Dim dgvBtnColAmazonCopy As New DataGridViewButtonColumn
            dgvBtnColAmazonCopy.Name = "貼付"
            dgvBtnColAmazonCopy.Width = 70
            ' Every button shows the column's Text "貼付", whatever value the cell holds. The click
            ' handler finds the button by the column Name, which is the same text.
            dgvBtnColAmazonCopy.UseColumnTextForButtonValue = True
            dgvBtnColAmazonCopy.Text = "貼付"
            dgvAmazonSearchResultArea.Columns.Add(dgvBtnColAmazonCopy)
            'イメージ
            Dim dgvColumnAmazonNewImage As New DataGridViewImageColumn
            dgvColumnAmazonNewImage.Name = "Amazon商品画像"
            dgvColumnAmazonNewImage.Width = 150
            ' With ValuesAreIcons False, the cells show Image values such as
            ' pr_imgAmazonProductImage rather than icons.
            dgvColumnAmazonNewImage.ValuesAreIcons = False
            dgvColumnAmazonNewImage.ImageLayout = DataGridViewImageCellLayout.Normal
            dgvColumnAmazonNewImage.Description = "Amazon商品画像"
            dgvAmazonSearchResultArea.Columns.Add(dgvColumnAmazonNewImage)
            'アマゾンタイトル
            Dim dgvColumnAmazonNewTitle As New DataGridViewTextBoxColumn
            dgvColumnAmazonNewTitle.Name = "AmazonTitle"
            dgvColumnAmazonNewTitle.HeaderText = "タイトル"
            dgvColumnAmazonNewTitle.Width = 200
            dgvColumnAmazonNewTitle.ReadOnly = True
            dgvAmazonSearchResultArea.Columns.Add(dgvColumnAmazonNewTitle)

            'アマゾン商品リンクUrl
            Dim dgvColumnAmazonNewUrl As New DataGridViewLinkColumn
            dgvColumnAmazonNewUrl.Name = "Amazon商品URL"
            dgvColumnAmazonNewUrl.Width = 250
            ' Without TrackVisitedState, setting LinkVisited in the click handler would not change
            ' how the link looks.
            dgvColumnAmazonNewUrl.TrackVisitedState = True
            dgvColumnAmazonNewUrl.ReadOnly = True
            dgvAmazonSearchResultArea.Columns.Add(dgvColumnAmazonNewUrl)
            dgvColumnAmazonNewUrl.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline  ' after Add: Mono's setter needs the grid


            '料金（新商品）
            Dim dgvColumnAmazonNewValue As New DataGridViewTextBoxColumn
            dgvColumnAmazonNewValue.Name = "ColumnProductNewValue"
            dgvColumnAmazonNewValue.HeaderText = "価格(新品)"
            dgvColumnAmazonNewValue.Width = 90
            dgvColumnAmazonNewValue.ReadOnly = True
            dgvAmazonSearchResultArea.Columns.Add(dgvColumnAmazonNewValue)

            Dim dgvColumnAmazonOldValue As New DataGridViewTextBoxColumn
            dgvColumnAmazonOldValue.Name = "ColumnProductOldValue"
            dgvColumnAmazonOldValue.HeaderText = "価格(中古)"
            dgvColumnAmazonOldValue.Width = 90
            dgvColumnAmazonOldValue.ReadOnly = True
            dgvAmazonSearchResultArea.Columns.Add(dgvColumnAmazonOldValue)

            '在庫
            Dim dgvColumnAmazonZaiko As New DataGridViewTextBoxColumn
            dgvColumnAmazonZaiko.Name = "ColumnAmazonZaiko"
            dgvColumnAmazonZaiko.HeaderText = "在庫"
            dgvColumnAmazonZaiko.Width = 80
            dgvColumnAmazonZaiko.ReadOnly = True
            dgvAmazonSearchResultArea.Columns.Add(dgvColumnAmazonZaiko)

            'コピータグ()
            Dim dgvColumnAmazonHtmlTag As New DataGridViewTextBoxColumn
            dgvColumnAmazonHtmlTag.Name = "ColumnAmazonHtmlTag"
            dgvColumnAmazonHtmlTag.HeaderText = "HTMLタグ"
            dgvColumnAmazonHtmlTag.Width = 80
            dgvColumnAmazonHtmlTag.ReadOnly = True
            ' Hidden so the long tag doesn't crowd the grid. Its value stays in the cell and is
            ' read when 貼付 is clicked.
            dgvColumnAmazonHtmlTag.Visible = False
            dgvAmazonSearchResultArea.Columns.Add(dgvColumnAmazonHtmlTag)

        Catch ex As Exception
            ' If a step throws, the columns added before it stay in the grid and the rest are
            ' skipped. A partial grid like that can leave index 7 missing or pointing to the wrong
            ' column.
            Exit Sub
        End Try

    End Sub
#End Region



#End Region


End Class
