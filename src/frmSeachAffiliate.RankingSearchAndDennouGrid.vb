Imports System.Xml
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.IO
Imports System.Threading
Imports System.Web.HttpUtility

Partial Public Class frmSeachAffiliate

    'タブ番号 ４．楽天ランキングRSS
    '=====================================================
    '機能：楽天ランキングの情報を取得する
    '引数："" 
    '=====================================================

    ''' <summary>
    ''' Checks the settings, builds the query URL from the three combos, loads the XML response
    ''' synchronously and emits one grid row for each Item element under Body.
    ''' </summary>
    Private Sub pr_GetRakutenRankingRss()

        Dim xml_doc As XmlDocument
        Dim xml_element As XmlElement
        Dim xml_node As XmlNode
        Dim xml_bodyChildNode As XmlNode
        Dim xml_itemNode As XmlNode

        Dim str_developerID As String
        Dim str_affiliateID As String
        Dim str_version As String
        Dim str_operation As String
        Dim str_smallImageUrl As String
        Dim str_genreId As String
        Dim str_age As String
        Dim str_sex As String
        Dim str_requestUrl As String

        Try

            '事前チェック　想定される引数例外エラーと想定処理シーケンスエラー

            Try
                ' Both IDs go into the query string, so the method returns without touching the
                ' grid when either is missing, and the earlier results stay visible.
                If pb_bolChkNull(pb_strRakutenDeveloperID) = True Then
                    MsgBox("楽天デベロッパーIDが設定されていないため" & vbCrLf & "商品情報を取得することができません。", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
                If pb_bolChkNull(pb_strRakutenAffiliateID) = True Then
                    MsgBox("楽天アフィリエイトIDが設定されていないため" & vbCrLf & "商品情報を取得することができません。", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
                '商品ジャンルと年代、性別を同時に設定できない
                If pb_bolChkNull(cmbRakutenRankingProductGenreId.Text) = False Then
                    ' A genre excludes age and gender, but age and gender may be combined. For
                    ' example, "10代" with "女性" passes, while "本・雑誌・コミック" with "20代" stops here. An
                    ' exception inside these checks is swallowed and the request continues.
                    If pb_bolChkNull(cmbRakutenRankingAge.Text) = False Then
                        MsgBox("商品ジャンルと年代を同時に設定することはできません。", MsgBoxStyle.Exclamation)
                        Exit Sub
                    End If
                    If pb_bolChkNull(cmbRakutenRankingSex.Text) = False Then
                        MsgBox("商品ジャンルと性別を同時に設定することはできません。", MsgBoxStyle.Exclamation)
                        Exit Sub
                    End If
                End If
            Catch ex As Exception

            End Try

            str_developerID = pb_strRakutenDeveloperID
            str_affiliateID = pb_strRakutenAffiliateID

            str_operation = "ItemRanking"
            str_version = "2009-04-15"

            ' Rows are cleared only after validation passes, so a rejected request keeps the
            ' previous list. The page's controls are disabled until the search ends, so no other
            ' search runs inside it.
            SplitContainer16.Enabled = False
            dgvRakutenRankingSearchResultArea.Rows.Clear()

            ' The element name is held once because it is read twice for each item: for the bitmap
            ' and for the img src.
            str_smallImageUrl = "smallImageUrl"

            '商品ジャンル
            Select Case cmbRakutenRankingProductGenreId.Text
                ' Each display label maps to a genre code sent as genreId. "全商品", an unknown label
                ' or an empty combo all give an empty code, which later drops the parameter
                ' entirely.
                Case "CD・DVD・楽器"
                    str_genreId = "101240"
                Case "インテリア・寝具"
                    str_genreId = "100804"
                Case "おもちゃ・ホビー・ゲーム"
                    str_genreId = "101164"
                Case "キッズ・ベビー・マタニティ"
                    str_genreId = "100533"
                Case "キッチン・日用品雑貨・文具"
                    str_genreId = "215783"
                Case "ジュエリー・腕時計"
                    str_genreId = "216129"
                Case "スポーツ・アウトドア"
                    str_genreId = "101070"
                Case "ダイエット・健康・介護"
                    str_genreId = "100938"
                Case "ドリンク・お酒"
                    str_genreId = "100316"
                Case "パソコン・周辺機器"
                    str_genreId = "100026"
                Case "バッグ・小物・ブランド雑貨"
                    str_genreId = "216131"
                Case "ファッション・アパレル・靴"
                    str_genreId = "100371"
                Case "花・園芸・エクステリア"
                    str_genreId = "100005"
                Case "ペット・ペットグッズ"
                    str_genreId = "101213"
                Case "家電・AV・カメラ"
                    str_genreId = "211742"
                Case "車・バイク"
                    str_genreId = "101114"
                Case "食品・スイーツ"
                    str_genreId = "100227"
                Case "美容・コスメ・香水"
                    str_genreId = "100939"
                Case "本・雑誌・コミック"
                    str_genreId = "200162"
                Case "旅行・出張・チケット"
                    str_genreId = "101381"
                Case "不動産・住まい"
                    str_genreId = "200163"
                Case "サービス"
                    str_genreId = "101438"
                Case "デジタルコンテンツ"
                    str_genreId = "402853"
                Case "車用品・バイク用品"
                    str_genreId = "503190"
                Case "全商品"
                    str_genreId = ""
                Case Else
                    str_genreId = ""
            End Select

            '年代
            Select Case cmbRakutenRankingAge.Text
                ' "50代以上" sends 50, the same as the other decades send their own number. Any other
                ' text leaves age out of the request.
                Case "10代"
                    str_age = "10"
                Case "20代"
                    str_age = "20"
                Case "30代"
                    str_age = "30"
                Case "40代"
                    str_age = "40"
                Case "50代以上"
                    str_age = "50"
                Case Else
                    str_age = ""
            End Select

            '性別
            Select Case cmbRakutenRankingSex.Text
                ' Gender is sent as 0 or 1. Any other text, including empty, leaves sex out of the
                ' request.
                Case "男性"
                    str_sex = "0"
                Case "女性"
                    str_sex = "1"
                Case Else
                    str_sex = ""
            End Select

            ' The fixed parameters come first, then each filter is appended only when its code is
            ' non-empty. For example, "30代" with "女性" and no genre adds "&age=30&sex=1" and no
            ' genreId.
            str_requestUrl = "http://api.rakuten.co.jp/rws/2.0/rest?"

            str_requestUrl = str_requestUrl & "developerId=" & str_developerID
            str_requestUrl = str_requestUrl & "&affiliateId=" & str_affiliateID
            str_requestUrl = str_requestUrl & "&operation=" & str_operation
            str_requestUrl = str_requestUrl & "&version=" & str_version
            str_requestUrl = str_requestUrl & "&carrier=1"

            If pb_bolChkNull(str_genreId) = False Then
                str_requestUrl = str_requestUrl & "&genreId=" & str_genreId
            End If
            If pb_bolChkNull(str_age) = False Then
                str_requestUrl = str_requestUrl & "&age=" & str_age
            End If
            If pb_bolChkNull(str_sex) = False Then
                str_requestUrl = str_requestUrl & "&sex=" & str_sex
            End If

            xml_doc = New XmlDocument
            ' RSSの読込
            Dim xml_settings As New XmlReaderSettings
            ' With DTD processing prohibited, a response carrying a DOCTYPE raises an exception
            ' instead of being processed. That exception reaches the outer Catch, which shows it,
            ' and the method ends with the grid left empty.
            xml_settings.DtdProcessing = DtdProcessing.Prohibit
            ' XmlReader.Create fetches the URL itself, so the UI thread waits here until the whole
            ' response is read.
            Using xml_reader As XmlReader = XmlReader.Create(str_requestUrl, xml_settings)
                xml_doc.Load(xml_reader)
            End Using
            xml_element = xml_doc.DocumentElement
            ' Top-level children are visited in document order. Only the one named Body holds
            ' ranked entries, two levels down.
            For Each xml_node In xml_element.ChildNodes

                ' DoEvents and a 1 ms sleep keep the form repainting during this synchronous loop,
                ' which also lets other event handlers run while the method is still working.
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                ' Called once for each top-level node; each Item below starts from these defaults
                ' again.
                Call pr_IniRakutenRankingValue()

                Try

                    ' The indexer returns Nothing for nodes without a Status child, and the
                    ' resulting exception is swallowed. Only a node that actually has Status with
                    ' text other than "Success" stops the run, and it shows the no-results
                    ' message.
                    If xml_node("Status").InnerText <> "Success" Then
                        MsgBox("検索キーワードに該当する結果がありませんでした。", MsgBoxStyle.Exclamation)
                        Exit Sub
                    End If
                Catch ex As Exception

                End Try

                'メインセクション
                If xml_node.Name = "Body" Then

                    ' Each child of Body is a container whose own children are scanned. Children
                    ' not named Item are ignored.
                    For Each xml_bodyChildNode In xml_node.ChildNodes()

                        Application.DoEvents()
                        Threading.Thread.Sleep(1)

                        'アイテムセクション
                        For Each xml_itemNode In xml_bodyChildNode.ChildNodes()

                            Application.DoEvents()
                            Threading.Thread.Sleep(1)

                            If xml_itemNode.Name = "Item" Then
                                Call pr_IniRakutenRankingValue()

                                '順位
                                Try
                                    ' A missing tag makes the indexer return Nothing and InnerText
                                    ' throw, so only this field is skipped and the rest of the
                                    ' item still loads.
                                    pr_strRakutenRankingRank = xml_itemNode("rank").InnerText
                                Catch ex As Exception

                                End Try

                                '商品画像
                                Try
                                    ' Any failure in pb_GetWebImage leaves this row with no image.
                                    pr_imgRakutenRankingProductImage = pb_GetWebImage(xml_itemNode(str_smallImageUrl).InnerText)
                                Catch ex As Exception

                                End Try

                                '商品名
                                Try
                                    pr_strRakutenRankingTitle = xml_itemNode("itemName").InnerText
                                Catch ex As Exception

                                End Try
                                '説明文
                                Try
                                    pr_strRakutenRankingSubject = xml_itemNode("itemCaption").InnerText
                                Catch ex As Exception

                                End Try
                                '商品詳細URL
                                Try
                                    ' affiliateUrl is used both for the grid's link column and as
                                    ' the href of every generated tag.
                                    pr_strRakutenRankingProductLinkUrl = xml_itemNode("affiliateUrl").InnerText
                                Catch ex As Exception

                                End Try
                                '価格
                                Try
                                    ' Price and rate are kept as the raw response text, with no
                                    ' numeric parsing or formatting.
                                    pr_strRakutenRankingPrice = xml_itemNode("itemPrice").InnerText
                                Catch ex As Exception

                                End Try

                                'アフィリエイト料率
                                Try
                                    pr_strRakutenRankingAffiliateRate = xml_itemNode("affiliateRate").InnerText
                                Catch ex As Exception

                                End Try

                                ' Both strings start empty, so if the small image element is
                                ' missing the tag cases below still concatenate strings rather
                                ' than Nothing, producing text-only output.
                                Dim imgHtml As String = ""
                                Dim imageLinkHtml As String = ""

                                Try
                                    'タグ生成
                                    imgHtml = "<img src=""" & HtmlAttributeEncode(xml_itemNode(str_smallImageUrl).InnerText) & """ alt=""" & HtmlAttributeEncode(pr_strRakutenRankingTitle) & """ border=""0"">"

                                    ' Wraps the image in an anchor. For example, URL U, image S
                                    ' and title T give <a href="U"><img src="S" alt="T"
                                    ' border="0"></a>, each value HTML-encoded.
                                    imageLinkHtml = "<a href=""" & HtmlAttributeEncode(pr_strRakutenRankingProductLinkUrl) & """>" & imgHtml & "</a>"

                                Catch ex As Exception

                                End Try


                                Try
                                    ' Any label other than the first two, including an empty
                                    ' combo, produces the same image-plus-text form as
                                    ' "画像+テキストリンク".
                                    Select Case cmbRakutenRankingLinkTag.Text
                                        Case "画像リンク"

                                            pr_strRakutenRankingHtmlTag = imageLinkHtml

                                        Case "テキストリンク"

                                            pr_strRakutenRankingHtmlTag = "<a href=""" & HtmlAttributeEncode(pr_strRakutenRankingProductLinkUrl) & """>" & HtmlEncode(pr_strRakutenRankingTitle) & "</a>"


                                        Case "画像+テキストリンク"

                                            pr_strRakutenRankingHtmlTag = "<a href=""" & HtmlAttributeEncode(pr_strRakutenRankingProductLinkUrl) & """>" & HtmlEncode(pr_strRakutenRankingTitle) & "</a>"
                                            ' The image anchor comes first, then a line break,
                                            ' then the text anchor built on the previous line.
                                            pr_strRakutenRankingHtmlTag = imageLinkHtml & "<br>" & pr_strRakutenRankingHtmlTag

                                        Case Else

                                            pr_strRakutenRankingHtmlTag = "<a href=""" & HtmlAttributeEncode(pr_strRakutenRankingProductLinkUrl) & """>" & HtmlEncode(pr_strRakutenRankingTitle) & "</a>"
                                            pr_strRakutenRankingHtmlTag = imageLinkHtml & "<br>" & pr_strRakutenRankingHtmlTag

                                    End Select


                                Catch ex As Exception

                                End Try


                                'レコード出力
                                pr_AddData_RakutenRankingSearchResult()

                            End If

                        Next

                    Next

                End If

            Next

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        Finally
            SplitContainer16.Enabled = True
        End Try

    End Sub

    '=====================================================
    '機能：データグリッドビューにレコード出力するルーチン
    '引数："" 
    '返値："" 
    '=====================================================
    Private Sub pr_AddData_RakutenRankingSearchResult()

        Try

            ' The leading Nothing fills the first column, and the remaining values must follow the
            ' column order of dgvRakutenRankingSearchResultArea. A count or type mismatch throws,
            ' and the row is dropped without notice.
            dgvRakutenRankingSearchResultArea.Rows.Add(Nothing, pr_strRakutenRankingRank, pr_imgRakutenRankingProductImage, pr_strRakutenRankingTitle, pr_strRakutenRankingSubject, pr_strRakutenRankingProductLinkUrl, pr_strRakutenRankingPrice, pr_strRakutenRankingAffiliateRate, pr_strRakutenRankingHtmlTag)

        Catch ex As Exception

        End Try

    End Sub

    '=====================================================
    '機能：初期処理を行う
    '引数："" 
    '返値：None
    '=====================================================
    Private Sub pr_IniDennouValue()

        ' Price defaults to "-", and stock count and both states default to "0", so an absent
        ' field shows a placeholder rather than a blank.
        Try

            'アイテム詳細用
            pr_imgDennouProductImage = Nothing
            pr_strDennouTitle = ""
            pr_strDennouSubject = ""
            pr_strDennouProductLinkUrl = ""
            pr_strDennouPrice = "-"
            pr_strDennouProductsCount = "0"
            pr_strDennouSendState = "0"
            pr_strDennouBuyState = "0"
            pr_strDennouHtmlTag = ""

        Catch ex As Exception

        End Try

    End Sub


    '=====================================================
    '機能：列の書式を設定する
    '引数："" 
    '返値："" 
    '=====================================================
    Private Sub pr_MakeColumn_DennouSearchResultArea()

        Try
            ' The template height applies to rows added afterwards, giving the image column room.
            ' This runs in its own Try so a failure here does not stop the column setup.
            dgvDennouSearchResultArea.RowTemplate.Height = 100
        Catch ex As Exception

        End Try
        ' All columns share one Try, so if any Add throws, the columns after it are not created.
        Try
            'ボタンカラム
            Dim dgvDennouBtn As New DataGridViewButtonColumn
            dgvDennouBtn.Name = "貼付"
            dgvDennouBtn.Width = 70
            ' With this set, every button shows "貼付" regardless of the cell's value.
            dgvDennouBtn.UseColumnTextForButtonValue = True
            dgvDennouBtn.Text = "貼付"
            dgvDennouSearchResultArea.Columns.Add(dgvDennouBtn)

            Dim dgvDennouProductImageColumn As New DataGridViewImageColumn
            dgvDennouProductImageColumn.Name = "電脳卸商品画像"
            dgvDennouProductImageColumn.Width = 150
            dgvDennouProductImageColumn.ValuesAreIcons = False
            ' Normal layout draws the image at its own size, clipped to the 150-pixel column and
            ' the 100-pixel row.
            dgvDennouProductImageColumn.ImageLayout = DataGridViewImageCellLayout.Normal
            dgvDennouProductImageColumn.Description = "電脳卸商品画像"
            dgvDennouSearchResultArea.Columns.Add(dgvDennouProductImageColumn)

            Dim dgvDennouTitleColumn As New DataGridViewTextBoxColumn
            dgvDennouTitleColumn.Name = "DennouTitle"
            dgvDennouTitleColumn.HeaderText = "商品名"
            dgvDennouTitleColumn.Width = 200
            dgvDennouTitleColumn.ReadOnly = True
            dgvDennouSearchResultArea.Columns.Add(dgvDennouTitleColumn)

            Dim dgvDennouSubjectColumn As New DataGridViewTextBoxColumn
            dgvDennouSubjectColumn.Name = "DennouSubject"
            dgvDennouSubjectColumn.HeaderText = "商品説明"
            dgvDennouSubjectColumn.Width = 200
            dgvDennouSubjectColumn.ReadOnly = True
            dgvDennouSearchResultArea.Columns.Add(dgvDennouSubjectColumn)

            Dim dgvDennouUrlColumn As New DataGridViewLinkColumn
            dgvDennouUrlColumn.Name = "電脳卸商品URL"
            dgvDennouUrlColumn.Width = 230
            ' Clicked links change to the visited colour for as long as the row exists.
            dgvDennouUrlColumn.TrackVisitedState = True
            dgvDennouUrlColumn.ReadOnly = True
            dgvDennouSearchResultArea.Columns.Add(dgvDennouUrlColumn)
            dgvDennouUrlColumn.LinkBehavior = LinkBehavior.AlwaysUnderline  ' after Add: Mono's setter needs the grid

            Dim dgvDennouValueColumn As New DataGridViewTextBoxColumn
            dgvDennouValueColumn.Name = "DennouValue"
            dgvDennouValueColumn.HeaderText = "価格"
            dgvDennouValueColumn.Width = 80
            dgvDennouValueColumn.ReadOnly = True
            dgvDennouSearchResultArea.Columns.Add(dgvDennouValueColumn)

            Dim dgvDennouProductsCountColumn As New DataGridViewTextBoxColumn
            dgvDennouProductsCountColumn.Name = "DennouProductsCount"
            dgvDennouProductsCountColumn.HeaderText = "在庫数"
            dgvDennouProductsCountColumn.Width = 80
            dgvDennouProductsCountColumn.ReadOnly = True
            dgvDennouSearchResultArea.Columns.Add(dgvDennouProductsCountColumn)

            Dim dgvDennouBuyStateColumn As New DataGridViewTextBoxColumn
            dgvDennouBuyStateColumn.Name = "DennouBuyState"
            dgvDennouBuyStateColumn.HeaderText = "販売状況"
            dgvDennouBuyStateColumn.Width = 80
            dgvDennouBuyStateColumn.ReadOnly = True
            dgvDennouSearchResultArea.Columns.Add(dgvDennouBuyStateColumn)

            Dim dgvDennouSendStateColumn As New DataGridViewTextBoxColumn
            dgvDennouSendStateColumn.Name = "DennouSendState"
            dgvDennouSendStateColumn.HeaderText = "送付までの間隔"
            dgvDennouSendStateColumn.Width = 120
            dgvDennouSendStateColumn.ReadOnly = True
            dgvDennouSearchResultArea.Columns.Add(dgvDennouSendStateColumn)

            Dim dgvDennouHtmlTagColumn As New DataGridViewTextBoxColumn
            dgvDennouHtmlTagColumn.Name = "DennouHtmlTag"
            dgvDennouHtmlTagColumn.HeaderText = "HTMLタグ"
            dgvDennouHtmlTagColumn.Width = 80
            dgvDennouHtmlTagColumn.ReadOnly = True
            ' The HTML tag column is hidden from view, but its cell value can still be read
            ' through the grid.
            dgvDennouHtmlTagColumn.Visible = False
            dgvDennouSearchResultArea.Columns.Add(dgvDennouHtmlTagColumn)
        Catch ex As Exception

        End Try

    End Sub

End Class
