Imports System
Imports System.Data
Imports System.Xml
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Text
Imports System.Runtime.InteropServices
Imports System.Web
Imports System.Security
Imports System.Security.Cryptography
Imports System.Collections.Generic


Partial Public Class frmSeachAffiliate

    Private Sub pr_GetAmazonRSS()
        Dim dblPage As Double
        Try
            ' The page box is parsed first because the page-range check further down needs a
            ' number. An Exit Sub here returns before the grid is cleared, so earlier results stay
            ' visible; so does a page box that is not a number, which the Catch reports.
            dblPage = Double.Parse(tstxtAmazonPage1.Text)
            If pb_bolChkNull(pb_strAmazonAffiliateID) Then
                MsgBox("AmazonトラッキングIDが設定されていないため" & vbCrLf & "商品情報を取得することができません。", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            If pb_bolChkNull(pb_strAmazonAccessKey) Then
                MsgBox("Amazonaアクセスキーが設定されていないため" & vbCrLf & "商品情報を取得することができません。", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            If pb_bolChkNull(pb_strAmazonSecretAccessKey) Then
                MsgBox("Amazonシークレットアクセスキーが設定されていないため" & vbCrLf & "商品情報を取得することができません。", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            If pb_bolChkNull(txtAmazonSearchKeyword.Text) Then
                MsgBox("検索キーワードを入力してください。", MsgBoxStyle.Exclamation)
                txtAmazonSearchKeyword.Focus()
                Exit Sub
            End If
            ' The upper bound in this message is whatever tslAmazonPage2 shows, which the result
            ' handling below sets to the capped TotalPages of the last search.
            If dblPage <= 0 Then
                MsgBox("1から" & tslAmazonPage2.Text & "の間で入力してください。", MsgBoxStyle.Critical)
                tstxtAmazonPage1.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        Dim dtmNow As Date
        Dim operation As String
        Dim version As String
        Dim accessKeyId As String
        Dim secretKey As String
        Dim associateId As String
        Dim sortedParamMap As SortedDictionary(Of String, String)
        Dim requestUrl As String
        Dim secretKeyBytes As Byte()
        Dim secretKeySpec As HMAC
        Dim request As String
        Dim requestBytes As Byte()
        Dim signatureOriginalBytes As Byte()
        Dim signature As String
        Dim timestamp As String
        Dim imageElementName As String
        Dim searchIndex As String
        Dim itemCondition As String
        Dim sort As String
        Dim searchKeyword As String

        Dim xmlAmazonDoc As XmlDocument
        Dim xmlAmazonNode, xmlAmazonCntNode As XmlNode
        Dim xmlAmazonProductDetail As XmlElement

        Dim strAmazonImgTag As String
        Dim strAmazonImageLinkTag As String

        ' Any exception from here on, such as a network or XML failure, lands in the Catch at the
        ' end. The search then stops with its message, and the grid stays cleared.
        Try
            version = "2007-10-29"
            operation = "ItemSearch"

            'Amazon Associate関連しないxml内容である.
            Const endpoint As String = "webservices.amazon.co.jp"

            accessKeyId = pb_strAmazonAccessKey
            secretKey = pb_strAmazonSecretAccessKey
            associateId = pb_strAmazonAffiliateID

            'AWSAccessKeyIdとSecretKeyとAssociateIdが取得する。
            ' The page's controls are disabled until the search ends, so no other search runs
            ' inside it.
            SplitContainer2.Enabled = False
            dgvAmazonSearchResultArea.Rows.Clear()
            ' The child element of each item whose URL is read for its image. It is not sent;
            ' the ResponseGroup parameter is fixed at Medium below.
            imageElementName = "SmallImage"

            ' Maps the display label of the category combo to a SearchIndex value. Any label not
            ' listed, including an empty selection, falls back to Blended.
            Select Case cmbAmazonSearchIndex.Text
                Case "全て"
                    searchIndex = "Blended"
                Case "本(和書)"
                    searchIndex = "Books"
                Case "洋書"
                    searchIndex = "ForeignBooks"
                Case "エレクトロニクス"
                    searchIndex = "Electronics"
                Case "ホーム＆キッチン"
                    searchIndex = "Kitchen"
                Case "ミュージック"
                    searchIndex = "Music"
                Case "曲名"
                    searchIndex = "MusicTracks"
                Case "クラシック音楽"
                    searchIndex = "Classical"
                Case "DVD"
                    searchIndex = "DVD"
                Case "VHS"
                    searchIndex = "VHS"
                Case "ビデオ"
                    searchIndex = "Video"
                Case "ソフトウェア"
                    searchIndex = "Software"
                Case "ゲーム"
                    searchIndex = "VideoGames"
                Case "おもちゃ"
                    searchIndex = "Toys"
                Case "ホビー"
                    searchIndex = "Hobbies"
                Case "スポーツ＆アウトドア"
                    searchIndex = "SportingGoods"
                Case "ヘルス＆ビューティー"
                    searchIndex = "HealthPersonalCare"
                Case "時計"
                    searchIndex = "Watches"
                Case "ベビー＆マタニティ"
                    searchIndex = "Baby"
                Case "アパレル"
                    searchIndex = "Apparel"
                Case Else
                    searchIndex = "Blended"
            End Select

            ' The Sort value depends on the chosen index as well as the label. For example,
            ' highest price gives inverse-pricerank for Books, -pricerank for DVD, -price for
            ' Toys, and an empty string for Blended. An empty string means no Sort parameter is
            ' sent, so the service's default order applies.
            Select Case cmbAmazonSearchSort.Text
                Case "売れている順番"                                       '降順：salesrank(販売ランキング)
                    If searchIndex = "MusicTracks" Then
                        sort = ""
                    Else
                        sort = "salesrank"
                    End If
                Case "価格の安い順番"                                       '昇順：pricerank(価格ランキング)
                    If searchIndex = "Books" Or searchIndex = "ForeignBooks" Or searchIndex = "Music" Or searchIndex = "Classical" Or searchIndex = "DVD" Or searchIndex = "VHS" Or searchIndex = "Video" Then
                        sort = "pricerank"
                    ElseIf searchIndex = "Software" Or searchIndex = "VideoGames" Or searchIndex = "Toys" Or _
                          searchIndex = "Kitchen" Or searchIndex = "Electronics" Or _
                          searchIndex = "SportingGoods" Or searchIndex = "Watches" Or searchIndex = "HealthPersonalCare" Or _
                          searchIndex = "Apparel" Or searchIndex = "Baby" Then
                        sort = "price"
                    Else
                        sort = ""
                    End If
                Case "価格の高い順番"                                       '降順：-pricerank(価格ランキング)
                    If searchIndex = "Books" Or searchIndex = "ForeignBooks" Then
                        sort = "inverse-pricerank"
                    ElseIf searchIndex = "Music" Or searchIndex = "Classical" Or searchIndex = "DVD" Or searchIndex = "VHS" Or searchIndex = "Video" Then
                        sort = "-pricerank"
                    ElseIf searchIndex = "Software" Or searchIndex = "VideoGames" Or searchIndex = "Toys" Or _
                         searchIndex = "Kitchen" Or searchIndex = "Electronics" Or _
                         searchIndex = "SportingGoods" Or searchIndex = "Watches" Or searchIndex = "HealthPersonalCare" Or _
                         searchIndex = "Apparel" Or searchIndex = "Baby" Then
                        sort = "-price"
                    Else
                        sort = ""
                    End If
                Case "タイトル順(AからZへ)"                                 '昇順
                    If searchIndex = "Apparel" Then
                        sort = ""             '競合のため、Apparelをデフォルトとする
                    Else
                        sort = "titlerank"
                    End If
                Case "タイトル順(ZからAへ)"                                 '降順
                    If searchIndex = "Apparel" Or searchIndex = "Baby" Then
                        sort = ""            '競合のため、Apparel,Babyをデフォルトとする
                    Else
                        sort = "-titlerank"
                    End If
                Case Else                                                   '降順ベース：salesrank
                    sort = ""
            End Select

            ' An unknown condition label yields an empty string, which later means the Condition
            ' parameter is left out entirely.
            Select Case cmbAmazonProductCondition.Text
                Case "新品"
                    itemCondition = "New"
                Case "全ての商品"
                    itemCondition = "All"
                Case "中古"
                    itemCondition = "Used"
                Case "収集品"
                    itemCondition = "Collectible"
                Case "修理品"
                    itemCondition = "Refurbished"
                Case Else
                    itemCondition = ""
            End Select

            ' For these indexes the condition is always cleared, so no Condition parameter is sent
            ' whatever the combo shows.
            If searchIndex = "Blended" Or _
            searchIndex = "Music" Or searchIndex = "Classical" Or searchIndex = "DVD" Or searchIndex = "VHS" Or searchIndex = "Video" Then
                itemCondition = ""
            End If

            searchKeyword = txtAmazonSearchKeyword.Text

            dtmNow = DateTime.UtcNow
            ' The clock is read in UTC. The T and Z in the pattern are not format specifiers, so
            ' they are copied literally, giving an ISO 8601 style stamp that is part of the signed
            ' text.
            timestamp = dtmNow.ToString("yyyy-MM-ddTHH:mm:ssZ")

            ' A sorted map is used so that the canonical query string comes out in key order
            ' without a separate sort step. The same string is both signed and sent, so the two
            ' always match.
            sortedParamMap = New SortedDictionary(Of String, String)()
            ' The extra leading A sorts this key ahead of AssociateTag under the dictionary's
            ' default string comparer. ConstructCanonicalQueryString strips that first character,
            ' so the request carries the name AWSAccessKeyId.
            sortedParamMap.Add("AAWSAccessKeyId", accessKeyId)
            sortedParamMap.Add("AssociateTag", associateId)
            sortedParamMap.Add("Service", "AWSECommerceService")
            sortedParamMap.Add("Timestamp", timestamp)
            sortedParamMap.Add("Version", version)
            sortedParamMap.Add("Operation", operation)
            sortedParamMap.Add("ResponseGroup", "Medium")
            sortedParamMap.Add("Keywords", searchKeyword)
            sortedParamMap.Add("SearchIndex", searchIndex)
            ' The Text is compared with a number through implicit conversion. A page above 1 is
            ' sent exactly as typed, and anything else is sent as 1.
            If tstxtAmazonPage1.Text > 1 Then
                sortedParamMap.Add("ItemPage", tstxtAmazonPage1.Text)
            Else
                sortedParamMap.Add("ItemPage", "1")
            End If
            ' Sort and Condition are added only when non-empty, so blank choices never reach the
            ' query or the signature.
            If pb_bolChkNull(sort) = False Then sortedParamMap.Add("Sort", sort)
            If pb_bolChkNull(itemCondition) = False Then sortedParamMap.Add("Condition", itemCondition)


            '署名生成開始
            request = ConstructCanonicalQueryString(sortedParamMap)

            ' The URL uses the same encoded, ordered query that is signed next. The signature is
            ' appended afterwards, so it is never part of the signed text.
            requestUrl = "http://" & endpoint & "/onca/xml?" & request

            ' The string to sign is the method, host, path and canonical query, joined by single
            ' line feeds with no trailing newline. The host is the endpoint that requestUrl uses, as
            ' the service needs for the signature to match.
            request = "GET" & vbLf & _
            endpoint & vbLf & _
             "/onca/xml" & vbLf & _
             request

            ' The signature is the HMAC-SHA256 of the UTF-8 string to sign, keyed with the UTF-8
            ' bytes of the secret key, then Base64 encoded.
            secretKeyBytes = System.Text.Encoding.UTF8.GetBytes(secretKey)
            secretKeySpec = New HMACSHA256(secretKeyBytes)
            requestBytes = System.Text.Encoding.UTF8.GetBytes(request)
            signatureOriginalBytes = secretKeySpec.ComputeHash(requestBytes)
            signature = System.Convert.ToBase64String(signatureOriginalBytes)

            ' Base64 output can contain +, / and =, so it is percent-encoded before it goes into
            ' the URL.
            requestUrl = requestUrl + "&Signature=" + PercentEncodeRfc3986(signature)

            xmlAmazonDoc = New XmlDocument()
            ' XmlDocument.Load downloads and parses the response synchronously on the UI thread.
            ' DoEvents in the loops below only keeps the form responsive while rows are being
            ' added.
            xmlAmazonDoc.Load(requestUrl)

            xmlAmazonProductDetail = xmlAmazonDoc.DocumentElement
            For Each xmlAmazonNode In xmlAmazonProductDetail.ChildNodes
                Application.DoEvents()
                System.Threading.Thread.Sleep(1)

                ' Called once for each top-level child of the response; each Item below starts from
                ' these defaults again.
                pr_IniAmazonValue()
                If xmlAmazonNode.Name = "Items" Then

                    ' A missing TotalResults or TotalPages element falls back to 0 results and 1
                    ' page instead of aborting.
                    Try : pr_strAmazonProductsCount = xmlAmazonNode("TotalResults").InnerText : Catch ex As Exception : pr_strAmazonProductsCount = 0 : End Try
                    Try : pr_strAmazonPageCount = xmlAmazonNode("TotalPages").InnerText : Catch ex As Exception : pr_strAmazonPageCount = 1 : End Try

                    ' The page count is capped at 400, so the range shown to the user never goes
                    ' beyond 400.
                    If pr_strAmazonPageCount >= 400 Then pr_strAmazonPageCount = 400

                    tslAmazonProductsCount.Text = pr_strAmazonProductsCount
                    tslAmazonPage2.Text = pr_strAmazonPageCount

                    ' With zero results the routine shows a message and returns before any rows
                    ' are added.
                    If pr_strAmazonProductsCount <= 0 Then
                        MsgBox("検索キーワードに該当する結果がありませんでした。", MsgBoxStyle.Exclamation)
                        Exit Sub
                    End If

                    For Each xmlAmazonCntNode In xmlAmazonNode.ChildNodes
                        Application.DoEvents()
                        System.Threading.Thread.Sleep(1)

                        If xmlAmazonCntNode.Name = "Item" Then
                            pr_IniAmazonValue()

                            ' If the image element or its download fails, the row is still added
                            ' with no image.
                            Try
                                pr_imgAmazonProductImage = pb_GetWebImage(xmlAmazonCntNode(imageElementName)("URL").InnerText)
                            Catch ex As Exception
                            End Try

                            Try : pr_strAmazonTitle = xmlAmazonCntNode("ItemAttributes")("Title").InnerText : Catch ex As Exception : End Try
                            Try : pr_strAmazonProductLinkUrl = xmlAmazonCntNode("DetailPageURL").InnerText : Catch ex As Exception : End Try
                            Try : pr_strAmazonNewPrice = xmlAmazonCntNode("OfferSummary")("LowestNewPrice")("Amount").InnerText : Catch ex As Exception : End Try
                            Try : pr_strAmazonOldPrice = xmlAmazonCntNode("OfferSummary")("LowestUsedPrice")("Amount").InnerText : Catch ex As Exception : End Try

                            ' The stock label comes from which prices were read, with "-" meaning
                            ' no amount. Both present gives 有, new only gives 有(新品), used only
                            ' gives 有(中古), and neither gives 無.
                            If pr_strAmazonNewPrice <> "-" And pr_strAmazonOldPrice <> "-" Then
                                pr_strAmazonZaiko = "有"
                            ElseIf pr_strAmazonNewPrice = "-" And pr_strAmazonOldPrice = "-" Then
                                pr_strAmazonZaiko = "無"
                            ElseIf pr_strAmazonNewPrice <> "-" And pr_strAmazonOldPrice = "-" Then
                                pr_strAmazonZaiko = "有(新品)"
                            ElseIf pr_strAmazonNewPrice = "-" And pr_strAmazonOldPrice <> "-" Then
                                pr_strAmazonZaiko = "有(中古)"
                            Else
                                pr_strAmazonZaiko = ""
                            End If

                            strAmazonImgTag = ""
                            strAmazonImageLinkTag = ""

                            ' The image tag and the linked-image tag are built only when the image
                            ' URL element exists. Otherwise both stay empty, and the image-only
                            ' option yields an empty tag.
                            Try
                                strAmazonImgTag = "<img src=" & """" & HttpUtility.HtmlAttributeEncode(xmlAmazonCntNode(imageElementName)("URL").InnerText) & """" & _
                                " " & "alt=" & """" & HttpUtility.HtmlAttributeEncode(pr_strAmazonTitle) & """" & _
                                " " & "border=" & """" & "0" & """" & ">"
                                strAmazonImageLinkTag = "<a href=" & """" & HttpUtility.HtmlAttributeEncode(pr_strAmazonProductLinkUrl) & """" & ">" & _
                                strAmazonImgTag & _
                                "</a>"
                            Catch ex As Exception
                            End Try

                            Try
                                ' Text-only mode wraps the title in the link. Image+text mode and
                                ' any unrecognised choice put the linked image, a <br>, then the
                                ' text link.
                                Select Case cmbAmazonLinkTag.Text
                                    Case "画像リンク"
                                        pr_strAmazonHtmlTag = strAmazonImageLinkTag
                                    Case "テキストリンク"
                                        pr_strAmazonHtmlTag = "<a href=" & """" & HttpUtility.HtmlAttributeEncode(pr_strAmazonProductLinkUrl) & """" & ">" & _
                                        HttpUtility.HtmlEncode(pr_strAmazonTitle) & _
                                        "</a>"
                                    Case "画像+テキストリンク"
                                        pr_strAmazonHtmlTag = "<a href=" & """" & HttpUtility.HtmlAttributeEncode(pr_strAmazonProductLinkUrl) & """" & ">" & _
                                        HttpUtility.HtmlEncode(pr_strAmazonTitle) & _
                                        "</a>"
                                        pr_strAmazonHtmlTag = strAmazonImageLinkTag & "<br>" & pr_strAmazonHtmlTag
                                    Case Else
                                        pr_strAmazonHtmlTag = "<a href=" & """" & HttpUtility.HtmlAttributeEncode(pr_strAmazonProductLinkUrl) & """" & ">" & _
                                        HttpUtility.HtmlEncode(pr_strAmazonTitle) & _
                                        "</a>"
                                        pr_strAmazonHtmlTag = strAmazonImageLinkTag & "<br>" & pr_strAmazonHtmlTag
                                End Select
                            Catch ex As Exception
                            End Try

                            pr_AddData_AmazonSearchResult()
                        End If
                    Next
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        Finally
            SplitContainer2.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Joins the map's entries in the dictionary's order as encodedKey=encodedValue pairs separated
    ''' by &amp;. For example, Keywords "a b" and Service "X" give Keywords=a%20b&amp;Service=X.
    ''' </summary>
    Private Function ConstructCanonicalQueryString(ByVal sortedParamMap As SortedDictionary(Of String, String)) As String

        Dim kvp As KeyValuePair(Of String, String)
        Dim strBuilder As StringBuilder = New StringBuilder()

        ' An empty map returns an empty string early. Without this, the trailing-& trim below
        ' would call Substring with length -1.
        If 0 = sortedParamMap.Count Then
            Return strBuilder.ToString()
        End If

        For Each kvp In sortedParamMap
            ' This strips the ordering prefix that was added when the map was filled. Only this
            ' exact key is trimmed.
            If kvp.Key = "AAWSAccessKeyId" Then
                strBuilder.Append(PercentEncodeRfc3986(kvp.Key.Remove(0, 1)))
            Else
                strBuilder.Append(PercentEncodeRfc3986(kvp.Key))
            End If
            strBuilder.Append("=")
            strBuilder.Append(PercentEncodeRfc3986(kvp.Value))
            strBuilder.Append("&")
        Next

        Dim canonicalString As String = strBuilder.ToString()
        ' Every pair appends a trailing &, so the last character is dropped.
        canonicalString = canonicalString.Substring(0, canonicalString.Length - 1)

        Return canonicalString

    End Function

    ''' <summary>
    ''' Turns HttpUtility.UrlEncode output into RFC 3986 form. Spaces, which UrlEncode writes as +,
    ''' become %20; ' ( ) * ! are percent-encoded; and %7e goes back to ~. A literal + is already
    ''' %2b after UrlEncode, so only spaces are affected by the + replacement.
    ''' </summary>
    Private Function PercentEncodeRfc3986(ByVal str As String) As String

        str = HttpUtility.UrlEncode(str, Encoding.UTF8)
        str = str.Replace("'", "%27").Replace("(", "%28").Replace(")", "%29").Replace("*", "%2A").Replace("!", "%21").Replace("%7e", "~").Replace("+", "%20")

        Dim sbuilder As StringBuilder = New StringBuilder(str)

        ' Hex digits after each % are uppercased, for example %2b becomes %2B, so the signed text
        ' matches the service's canonical form. Indexes i+1 and i+2 exist because every % at this
        ' point begins a three-character escape.
        For i As Integer = 0 To sbuilder.Length - 1
            If sbuilder(i) = "%"c Then
                sbuilder(i + 1) = Char.ToUpper(sbuilder(i + 1))
                sbuilder(i + 2) = Char.ToUpper(sbuilder(i + 2))
            End If
        Next

        Return sbuilder.ToString()
    End Function

    ''' <summary>
    ''' The values are added by position, so their order must match the grid's column order. The
    ''' first cell is left Nothing. Any failure is swallowed, and that item's row is simply not
    ''' added.
    ''' </summary>
    Private Sub pr_AddData_AmazonSearchResult()
        Try
            Application.DoEvents()     '処理中にも他の処理をできるようにする
            System.Threading.Thread.Sleep(1)
        Catch ex As Exception
        End Try
        Try
            '行列に追加する
            dgvAmazonSearchResultArea.Rows.Add(Nothing, _
                                           pr_imgAmazonProductImage, _
                                           pr_strAmazonTitle, _
                                           pr_strAmazonProductLinkUrl, _
                                           pr_strAmazonNewPrice, _
                                           pr_strAmazonOldPrice, _
                                           pr_strAmazonZaiko, _
                                           pr_strAmazonHtmlTag)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Resets the fields for one result to their defaults, where "-" marks a missing price or rate
    ''' and the count starts at "0". This lets a later row show placeholders rather than a previous
    ''' item's data.
    ''' </summary>
    Private Sub pr_IniRakutenValue()
        Try
            pr_imgRakutenProductImage = Nothing
            pr_strRakutenTitle = ""
            pr_strRakutenSubject = ""
            pr_strRakutenProductLinkUrl = ""
            pr_strRakutenPrice = "-"
            pr_strRakutenAffiliateRate = "-"
            pr_strRakutenProductsCount = "0"
            pr_strRakutenHtmlTag = ""
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Builds the result grid's columns in a fixed order: paste button, image, title, description,
    ''' URL link, price, rate, then the hidden HTML tag. Rows added to this grid must supply their
    ''' values in the same order.
    ''' </summary>
    Private Sub pr_MakeColumn_RakutenSearchResultArea()
        Try
            ' A 100-pixel row height leaves room for the product image, which is drawn unscaled
            ' because of the Normal layout.
            dgvRakutenSearchResultArea.RowTemplate.Height = 100
        Catch ex As Exception
        End Try

        Try
            'ボタン列
            Dim dgvRakutenBtn As New DataGridViewButtonColumn
            dgvRakutenBtn.Name = "貼付"
            dgvRakutenBtn.Width = 70
            ' With this setting every row's button shows the column Text 貼付 rather than a per-cell
            ' value.
            dgvRakutenBtn.UseColumnTextForButtonValue = True
            dgvRakutenBtn.Text = "貼付"
            dgvRakutenSearchResultArea.Columns.Add(dgvRakutenBtn)

            Dim dgvRakutenProductImageColumn As New DataGridViewImageColumn
            dgvRakutenProductImageColumn.Name = "楽天商品画像"
            dgvRakutenProductImageColumn.Width = 150
            dgvRakutenProductImageColumn.ValuesAreIcons = False
            dgvRakutenProductImageColumn.ImageLayout = DataGridViewImageCellLayout.Normal
            dgvRakutenProductImageColumn.Description = "楽天商品画像"
            dgvRakutenSearchResultArea.Columns.Add(dgvRakutenProductImageColumn)

            Dim dgvRakutenTitleColumn As New DataGridViewTextBoxColumn
            dgvRakutenTitleColumn.Name = "RakutenTitle"
            dgvRakutenTitleColumn.HeaderText = "商品名"
            dgvRakutenTitleColumn.Width = 200
            dgvRakutenTitleColumn.ReadOnly = True
            dgvRakutenSearchResultArea.Columns.Add(dgvRakutenTitleColumn)

            Dim dgvRakutenSubjectColumn As New DataGridViewTextBoxColumn
            dgvRakutenSubjectColumn.Name = "RakutenSubject"
            dgvRakutenSubjectColumn.HeaderText = "商品説明"
            dgvRakutenSubjectColumn.Width = 200
            dgvRakutenSubjectColumn.ReadOnly = True
            dgvRakutenSearchResultArea.Columns.Add(dgvRakutenSubjectColumn)

            Dim dgvRakutenUrlColumn As New DataGridViewLinkColumn
            dgvRakutenUrlColumn.Name = "楽天商品URL"
            dgvRakutenUrlColumn.Width = 230
            dgvRakutenUrlColumn.TrackVisitedState = True
            dgvRakutenUrlColumn.ReadOnly = True
            dgvRakutenSearchResultArea.Columns.Add(dgvRakutenUrlColumn)
            dgvRakutenUrlColumn.LinkBehavior = LinkBehavior.AlwaysUnderline  ' after Add: Mono's setter needs the grid

            Dim dgvRakutenValueColumn As New DataGridViewTextBoxColumn
            dgvRakutenValueColumn.Name = "RakutenValue"
            dgvRakutenValueColumn.HeaderText = "価格"
            dgvRakutenValueColumn.Width = 80
            dgvRakutenValueColumn.ReadOnly = True
            dgvRakutenSearchResultArea.Columns.Add(dgvRakutenValueColumn)

            Dim dgvRakutenAffiliateValueColumn As New DataGridViewTextBoxColumn
            dgvRakutenAffiliateValueColumn.Name = "RakutenAffiliateValue"
            dgvRakutenAffiliateValueColumn.HeaderText = "利率"
            dgvRakutenAffiliateValueColumn.Width = 80
            dgvRakutenAffiliateValueColumn.ReadOnly = True
            dgvRakutenSearchResultArea.Columns.Add(dgvRakutenAffiliateValueColumn)

            Dim dgvRakutenHtmlTagColumn As New DataGridViewTextBoxColumn
            dgvRakutenHtmlTagColumn.Name = "RakutenHtmlTag"
            dgvRakutenHtmlTagColumn.HeaderText = "HTMLタグ"
            dgvRakutenHtmlTagColumn.Width = 80
            dgvRakutenHtmlTagColumn.ReadOnly = True
            ' The HTML tag column is hidden but stays in the grid, so code can read a row's tag
            ' without showing it to the user.
            dgvRakutenHtmlTagColumn.Visible = False
            dgvRakutenSearchResultArea.Columns.Add(dgvRakutenHtmlTagColumn)
        Catch ex As Exception
        End Try

    End Sub

End Class
