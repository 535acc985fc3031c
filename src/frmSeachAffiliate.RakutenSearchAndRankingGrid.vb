Partial Public Class frmSeachAffiliate

#Region " 楽天検索結果変数 "
#End Region

#Region " 楽天ランキング変数 "
#End Region


    ''' <summary>
    ''' Checks settings and input, builds the item-search request URL, loads the XML reply and adds
    ''' one search-grid row per Item element. The outer Catch shows any network, parse or XML
    ''' error, which ends the method and leaves the grid as far as it got.
    ''' </summary>
    Private Sub pr_GetRakutenRss()
        Try

            Dim dblTotal As Double
            ' Parsed before the inner Try, so non-numeric page text throws to the outer handler,
            ' which shows the error, and no request is made.
            dblTotal = Double.Parse(Me.tstxtRakutenPage1.Text)
            Try
                ' Each check shows a message and returns, which leaves the whole method even from
                ' inside this Try, so the grid keeps its previous rows.
                If pb_bolChkNull(pb_strRakutenDeveloperID) Then
                    MsgBox("楽天デベロッパーIDが設定されていないため" + vbCrLf + _
                                          "商品情報を取得することができません。", MsgBoxStyle.Exclamation)
                    Return
                End If
                If pb_bolChkNull(pb_strRakutenAffiliateID) Then
                    MsgBox("楽天アフィリエイトIDが設定されていないため" + vbCrLf + _
                           "商品情報を取得することができません。", MsgBoxStyle.Exclamation)
                    Return
                End If
                If pb_bolChkNull(Me.txtRakutenSearchKeyword.Text) Then
                    MsgBox("検索キーワードを入力してください。", MsgBoxStyle.Exclamation)
                    Me.txtRakutenSearchKeyword.Focus()
                    Return
                End If
                ' Example: 0 or -3 is rejected here and 101 at the next check, while 1 through 100
                ' pass.
                If dblTotal <= 0 Then
                    MsgBox("1から" + Me.tslRakutenPage2.Text + "の間で入力してください。", MsgBoxStyle.Critical)
                    Me.tstxtRakutenPage1.Focus()
                    Return
                End If
                If dblTotal > 100 Then
                    MsgBox("1から" + Me.tslRakutenPage2.Text + "の間で入力してください。", MsgBoxStyle.Critical)
                    Me.tstxtRakutenPage1.Focus()
                    Return
                End If
            Catch ex As Exception

            End Try


            'デベロッパーID
            Dim developerID As String = pb_strRakutenDeveloperID 'ID
            'アフィリエイトID
            Dim affiliateID As String = pb_strRakutenAffiliateID 'ID
            'オペレーション
            Dim operation As String = "ItemSearch"
            'バージョン
            Dim version As String = "2008-09-01"

            ' Cleared only after validation passes, so a rejected search keeps the old results,
            ' while a failed load leaves the grid empty. The page's controls are disabled until
            ' the search ends, so no other search runs inside it.
            SplitContainer4.Enabled = False
            dgvRakutenSearchResultArea.Rows.Clear()
            ' Name of the Item child element whose text is used twice: for the image fetched for
            ' the row and as the src of the img tag.
            Dim image As String = "smallImageUrl"

            Dim url As String
            Dim enc As System.Text.Encoding
            Dim strGenreId As String
            ' Maps the genre combo's label to the id sent as genreId; both 全商品 and any unlisted
            ' label send 0.
            Select Case cmbRakutenProductGenreId.Text
                Case "CD・DVD・楽器"
                    strGenreId = "101240"
                Case "インテリア・寝具"
                    strGenreId = "100804"
                Case "おもちゃ・ホビー・ゲーム"
                    strGenreId = "101164"
                Case "キッズ・ベビー・マタニティ"
                    strGenreId = "100533"
                Case "キッチン・日用品雑貨・文具"
                    strGenreId = "215783"
                Case "ジュエリー・腕時計"
                    strGenreId = "216129"
                Case "スポーツ・アウトドア"
                    strGenreId = "101070"
                Case "ダイエット・健康・介護"
                    strGenreId = "100938"
                Case "ドリンク・お酒"
                    strGenreId = "100316"
                Case "パソコン・周辺機器"
                    strGenreId = "100026"
                Case "バッグ・小物・ブランド雑貨"
                    strGenreId = "216131"
                Case "ファッション・アパレル・靴"
                    strGenreId = "100371"
                Case "花・園芸・エクステリア"
                    strGenreId = "100005"
                Case "ペット・ペットグッズ"
                    strGenreId = "101213"
                Case "家電・AV・カメラ"
                    strGenreId = "211742"
                Case "車・バイク"
                    strGenreId = "101114"
                Case "食品・スイーツ"
                    strGenreId = "100227"
                Case "美容・コスメ・香水"
                    strGenreId = "100939"
                Case "本・雑誌・コミック"
                    strGenreId = "200162"
                Case "旅行・出張・チケット"
                    strGenreId = "101381"
                Case "不動産・住まい"
                    strGenreId = "200163"
                Case "サービス"
                    strGenreId = "101438"
                Case "デジタルコンテンツ"
                    strGenreId = "402853"
                Case "車用品・バイク用品"
                    strGenreId = "503190"
                Case "全商品"
                    strGenreId = "0"
                Case Else
                    strGenreId = "0"
            End Select
            Dim strSort As String
            ' Maps the sort label to the sort parameter, where a leading + means lowest first and
            ' - means highest first on the named field, as the paired labels show; anything else
            ' sends standard.
            Select Case Me.cmbRakutenSearchSort.Text
                Case "アフィリエイト料率の低い順"
                    strSort = "+affiliateRate"
                Case "アフィリエイト料率の高い順"
                    strSort = "-affiliateRate"
                Case "レビュー件数が少ない順"
                    strSort = "+reviewCount"
                Case "レビュー件数が多い順"
                    strSort = "-reviewCount"
                Case "価格が安い順"
                    strSort = "+itemPrice"
                Case "価格が高い順"
                    strSort = "-itemPrice"
                Case "商品更新日時の古い順"
                    strSort = "+updateTimestamp"
                Case "商品更新日時の新しい順"
                    strSort = "-updateTimestamp"
                Case Else
                    strSort = "standard"
            End Select

            'キーワード検索結果の場合url作成
            enc = System.Text.Encoding.GetEncoding("utf-8")
            Dim strKeyword As String = Me.txtRakutenSearchKeyword.Text
            url = "http://api.rakuten.co.jp/rws/1.12/rest?"
            url = url + "developerId=" + developerID
            url = url + "&affiliateId=" + affiliateID
            url = url + "&operation=" + operation
            url = url + "&version=" + version
            ' Only the keyword is URL-encoded, as UTF-8, so a keyword with a space is sent with a
            ' plus sign in its place; the IDs, genre, sort and page text are appended unencoded.
            url = url + "&keyword=" + System.Web.HttpUtility.UrlEncode(strKeyword, enc)
            url = url + "&imageFlag=1"
            url = url + "&availability=1"
            url = url + "&carrier=1"
            url = url + "&genreId=" + strGenreId
            url = url + "&sort=" + strSort
            ' The page box text goes in unchanged, so the value that passed the range check above
            ' is the one sent.
            url = url + "&page=" + Me.tstxtRakutenPage1.Text
            Dim doc As New System.Xml.XmlDocument
            ' With no resolver, DTDs and external entities referenced in the reply are not
            ' fetched.
            doc.XmlResolver = Nothing
            ' Load blocks the UI thread until the reply has been read.
            doc.Load(url)
            Dim root As System.Xml.XmlElement = doc.DocumentElement
            ' Walks the root's children and expects one that carries a Status element and one
            ' named Body; any other child only triggers the reset and the count label update.
            For Each item As System.Xml.XmlNode In root.ChildNodes
                ' DoEvents with a 1 ms sleep lets the form repaint during the long loop, and it
                ' also lets other UI events, such as another shop's search, run in the middle of it.
                Application.DoEvents()
                System.Threading.Thread.Sleep(1)
                ' Runs once per root child; each Item below starts from these defaults again.
                pr_IniRakutenValue()
                ' Shows the count field as it stands before this child is read.
                Me.tslRakutenProductsCount.Text = pr_strRakutenProductsCount

                Try
                    ' A child without a Status element makes item("Status") Nothing, and the
                    ' resulting exception is swallowed so the loop goes on; only a present,
                    ' non-Success status stops the search with the no-results message.
                    If item("Status").InnerText <> "Success" Then
                        MsgBox("検索キーワードに該当する結果がありませんでした。", MsgBoxStyle.Exclamation)
                        Return
                    End If
                Catch ex As Exception

                End Try

                If item.Name = "Body" Then

                    For Each bodyChildNodes As System.Xml.XmlNode In item.ChildNodes
                        Try
                            ' A Body child without a count element gives "0" rather than keeping
                            ' the old value.
                            pr_strRakutenProductsCount = bodyChildNodes("count").InnerText
                        Catch ex As Exception
                            pr_strRakutenProductsCount = "0"
                        End Try
                        Me.tslRakutenProductsCount.Text = pr_strRakutenProductsCount

                        Application.DoEvents()
                        System.Threading.Thread.Sleep(1)

                        ' Descends from each Body child to its Items element and then to each
                        ' Item; elements with other names at these levels are skipped.
                        For Each searchResultChildNodes As System.Xml.XmlNode In bodyChildNodes.ChildNodes
                            Application.DoEvents()
                            System.Threading.Thread.Sleep(1)
                            If searchResultChildNodes.Name = "Items" Then
                                For Each itemsChildNodes As System.Xml.XmlNode In searchResultChildNodes.ChildNodes
                                    Application.DoEvents()
                                    System.Threading.Thread.Sleep(1)
                                    If itemsChildNodes.Name = "Item" Then
                                        pr_IniRakutenValue()
                                        Try
                                            ' Each element is read in its own Try, so one missing
                                            ' element does not stop the rest of the Item from
                                            ' being read.
                                            pr_imgRakutenProductImage = pb_GetWebImage(itemsChildNodes(image).InnerText)
                                        Catch ex As Exception

                                        End Try
                                        Try
                                            pr_strRakutenTitle = itemsChildNodes("itemName").InnerText
                                        Catch ex As Exception

                                        End Try
                                        Try
                                            pr_strRakutenSubject = itemsChildNodes("itemCaption").InnerText
                                        Catch ex As Exception

                                        End Try
                                        Try
                                            pr_strRakutenProductLinkUrl = itemsChildNodes("affiliateUrl").InnerText
                                        Catch ex As Exception

                                        End Try
                                        Try
                                            pr_strRakutenPrice = itemsChildNodes("itemPrice").InnerText
                                        Catch ex As Exception

                                        End Try
                                        Try
                                            pr_strRakutenAffiliateRate = itemsChildNodes("affiliateRate").InnerText
                                        Catch ex As Exception

                                        End Try
                                        ' Built before the tag choice; if the image element is
                                        ' missing, the img line throws and both strings stay
                                        ' empty, so an image link comes out empty.
                                        Dim strRakutenImgTag As String = ""
                                        Dim strRakutenImageLinkTag As String = ""
                                        Try
                                            ' Chr(34) supplies the double quotes around each
                                            ' attribute value.
                                            strRakutenImgTag = "<img src=" + Chr(34) + System.Web.HttpUtility.HtmlAttributeEncode(itemsChildNodes(image).InnerText) + Chr(34) + " alt=" + Chr(34) + System.Web.HttpUtility.HtmlAttributeEncode(pr_strRakutenTitle) + Chr(34) + " border=" + Chr(34) + "0" + Chr(34) + ">"
                                            strRakutenImageLinkTag = "<a href=" + Chr(34) + System.Web.HttpUtility.HtmlAttributeEncode(pr_strRakutenProductLinkUrl) + Chr(34) + ">" + strRakutenImgTag + "</a>"
                                        Catch ex As Exception

                                        End Try

                                        Try
                                            ' Example with title Mug and link L: テキストリンク gives <a
                                            ' href="L">Mug</a>, while 画像+テキストリンク and any unmatched
                                            ' text give the image anchor, then <br>, then that
                                            ' text anchor.
                                            Select Case Me.cmbRakutenLinkTag.Text
                                                Case "画像リンク"
                                                    pr_strRakutenHtmlTag = strRakutenImageLinkTag
                                                Case "テキストリンク"
                                                    pr_strRakutenHtmlTag = "<a href=" + Chr(34) + System.Web.HttpUtility.HtmlAttributeEncode(pr_strRakutenProductLinkUrl) + Chr(34) + ">" + System.Web.HttpUtility.HtmlEncode(pr_strRakutenTitle) + "</a>"
                                                Case "画像+テキストリンク"
                                                    pr_strRakutenHtmlTag = "<a href=" + Chr(34) + System.Web.HttpUtility.HtmlAttributeEncode(pr_strRakutenProductLinkUrl) + Chr(34) + ">" + System.Web.HttpUtility.HtmlEncode(pr_strRakutenTitle) + "</a>"
                                                    pr_strRakutenHtmlTag = strRakutenImageLinkTag + "<br>" + pr_strRakutenHtmlTag
                                                Case Else
                                                    pr_strRakutenHtmlTag = "<a href=" + Chr(34) + System.Web.HttpUtility.HtmlAttributeEncode(pr_strRakutenProductLinkUrl) + Chr(34) + ">" + System.Web.HttpUtility.HtmlEncode(pr_strRakutenTitle) + "</a>"
                                                    pr_strRakutenHtmlTag = strRakutenImageLinkTag + "<br>" + pr_strRakutenHtmlTag
                                            End Select
                                        Catch ex As Exception

                                        End Try
                                        ' Called once per Item, after every field for that Item
                                        ' has been set.
                                        Call pr_AddData_RakutenSearchResult()
                                    End If
                                Next itemsChildNodes
                            End If
                        Next searchResultChildNodes
                    Next bodyChildNodes
                End If
            Next


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        Finally
            SplitContainer4.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Appends one row from the current search fields in column order: an empty first cell, then
    ''' image, title, caption, link, price, rate and HTML tag, so the grid must have its columns in
    ''' this order. A failed Add is swallowed, and that product simply gets no row.
    ''' </summary>
    Private Sub pr_AddData_RakutenSearchResult()
        Try
            Me.dgvRakutenSearchResultArea.Rows.Add( _
                                                    Nothing, _
                                                    pr_imgRakutenProductImage, _
                                                    pr_strRakutenTitle, _
                                                    pr_strRakutenSubject, _
                                                    pr_strRakutenProductLinkUrl, _
                                                    pr_strRakutenPrice, _
                                                    pr_strRakutenAffiliateRate, _
                                                    pr_strRakutenHtmlTag)
        Catch ex As Exception

        End Try

    End Sub
#Region " 楽天ランキングコントロール定義 "

    ''' <summary>
    ''' Puts the ranking fields in their empty state: blank texts and no image, "-" for price and
    ''' rate so those cells show a dash rather than nothing, and "0" for the count.
    ''' </summary>
    Private Sub pr_IniRakutenRankingValue()
        Try
            pr_imgRakutenRankingProductImage = Nothing
            pr_strRakutenRankingRank = ""
            pr_strRakutenRankingTitle = ""
            pr_strRakutenRankingSubject = ""
            pr_strRakutenRankingProductLinkUrl = ""
            pr_strRakutenRankingPrice = "-"
            pr_strRakutenRankingAffiliateRate = "-"
            pr_strRakutenRankingProductsCount = "0"
            pr_strRakutenRankingHtmlTag = ""
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Adds the nine ranking-grid columns: paste button, rank, image, title, caption, link, price,
    ''' rate and a hidden HTML tag. The order of the Add calls, not of the declarations, fixes the
    ''' column order that row values must follow.
    ''' </summary>
    Private Sub pr_MakeColumn_RakutenRankingSearchResultArea()
        Dim ImageCol As System.Windows.Forms.DataGridViewImageColumn
        Dim ButtonCol As System.Windows.Forms.DataGridViewButtonColumn
        Try
            ' Set in its own Try before any column is added, giving new rows a 100-pixel height so
            ' the images have room.
            Me.dgvRakutenRankingSearchResultArea.RowTemplate.Height = 100
        Catch ex As Exception

        End Try
        Try
            ButtonCol = New System.Windows.Forms.DataGridViewButtonColumn()
            With ButtonCol
                .Name = "貼付"
                .Width = 70
                ' With this on, every button shows 貼付 whatever value its cell holds.
                .UseColumnTextForButtonValue = True
                .Text = "貼付"
            End With
            Me.dgvRakutenRankingSearchResultArea.Columns.Add(ButtonCol)

            Dim RakutenRankingRankCol As System.Windows.Forms.DataGridViewTextBoxColumn
            RakutenRankingRankCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
            With RakutenRankingRankCol
                .Name = "RakutenRankingRank"
                .HeaderText = "位"
                .Width = 30
                .ReadOnly = True
                Me.dgvRakutenRankingSearchResultArea.Columns.Add(RakutenRankingRankCol)
            End With

            ImageCol = New System.Windows.Forms.DataGridViewImageColumn()
            With ImageCol
                .Name = "楽天ランキング商品画像"
                .Width = 150
                .ValuesAreIcons = False
                ' Normal layout draws the image at its own size, so an image larger than the
                ' 150-pixel-wide, 100-pixel-high cell is clipped.
                .ImageLayout = DataGridViewImageCellLayout.Normal
                .Description = "楽天ランキング商品画像"
                Me.dgvRakutenRankingSearchResultArea.Columns.Add(ImageCol)
            End With

            Dim RakutenRankingSubjectCol As System.Windows.Forms.DataGridViewTextBoxColumn
            Dim RakutenRankingTitleCol As System.Windows.Forms.DataGridViewTextBoxColumn
            RakutenRankingTitleCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
            With RakutenRankingTitleCol
                .Name = "RakutenRankingTitle"
                .HeaderText = "商品名"
                .Width = 200
                .ReadOnly = True
                Me.dgvRakutenRankingSearchResultArea.Columns.Add(RakutenRankingTitleCol)
            End With

            RakutenRankingSubjectCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
            With RakutenRankingSubjectCol
                .Name = "RakutenRankingSubject"
                .HeaderText = "商品説明"
                .Width = 200
                .ReadOnly = True
                Me.dgvRakutenRankingSearchResultArea.Columns.Add(RakutenRankingSubjectCol)
            End With

            Dim LinkCol As System.Windows.Forms.DataGridViewLinkColumn
            LinkCol = New System.Windows.Forms.DataGridViewLinkColumn()
            With LinkCol
                .Name = "楽天ランキング商品URL"
                .Width = 230
                ' Visited links change to the visited color.
                .TrackVisitedState = True
                .ReadOnly = True
                Me.dgvRakutenRankingSearchResultArea.Columns.Add(LinkCol)
                .LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline  ' after Add: Mono's setter needs the grid
            End With

            Dim RakutenValueCol As System.Windows.Forms.DataGridViewTextBoxColumn
            RakutenValueCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
            With RakutenValueCol
                .Name = "RakutenRankingValue"
                .HeaderText = "価格"
                .Width = 80
                .ReadOnly = True
                Me.dgvRakutenRankingSearchResultArea.Columns.Add(RakutenValueCol)
            End With

            Dim RakutenAffiliateValueCol As System.Windows.Forms.DataGridViewTextBoxColumn
            RakutenAffiliateValueCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
            With RakutenAffiliateValueCol
                .Name = "RakutenRankingAffiliateValue"
                .HeaderText = "利率"
                .Width = 80
                .ReadOnly = True
                Me.dgvRakutenRankingSearchResultArea.Columns.Add(RakutenAffiliateValueCol)
            End With

            Dim RakutenHtmlTagCol As System.Windows.Forms.DataGridViewTextBoxColumn
            RakutenHtmlTagCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
            With RakutenHtmlTagCol
                .Name = "RakutenHtmlTag"
                .HeaderText = "HTMLタグ"
                .Width = 80
                .ReadOnly = True
                ' Hidden, so the tag stays with the row for later use without taking screen space.
                .Visible = False
                Me.dgvRakutenRankingSearchResultArea.Columns.Add(RakutenHtmlTagCol)
            End With

        Catch ex As Exception

        End Try

    End Sub

#End Region
End Class
