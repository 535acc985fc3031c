Imports System.Web
Imports System.Text
Imports System.Xml
Imports System.Data.SqlClient
Imports System.IO
Imports System.Threading

Partial Public Class frmSeachAffiliate

#Region "電脳卸"

    ''' <summary>
    ''' Validates the access code, keyword and page, requests one page of products from the search
    ''' service as XML, and adds one grid row per Details element under a Responce child of the
    ''' root. Each product's values go into the form's pr_strDennou fields and
    ''' pr_imgDennouProductImage, and pr_AddData_DennouSearchResult copies them into a row, so all
    ''' of them must be set before that call.
    ''' </summary>
    Private Sub pr_GetDennouRss()

        Try
            '単品検索処理

            Dim dblDennouSearchPage1 As Double
            Dim dblDennouSearchPage2 As Double

            ' Both values are parsed before the inner Try, so a non-numeric page box or page-count
            ' label throws to the outer Catch, which shows the error. The upper bound comes from
            ' the label that an earlier search filled with TotalPages.
            dblDennouSearchPage1 = Double.Parse(Me.tstxtDennouPage1.Text)
            dblDennouSearchPage2 = Double.Parse(Me.tslDennouPage2.Text)

            ' Each check below returns from the whole method even from inside this Try. The outer
            ' Finally then re-enables the container, which is still enabled at this point.
            Try

                If pb_bolChkNull(pb_strDennouAccessCode) = True Then
                    MsgBox("電脳卸アクセスコードが設定されていないため" & vbNewLine & "商品情報を取得することができません。", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If

                If pb_bolChkNull(Me.txtDennouSearchKeyword.Text) = True Then
                    MsgBox("検索キーワードを入力してください。", MsgBoxStyle.Exclamation)
                    Me.txtDennouSearchKeyword.Focus()
                    Exit Sub
                End If

                ' Example: with the label showing 7, a page of 0 fails here and a page of 8 fails
                ' at the next check, while 1 through 7 pass.
                If dblDennouSearchPage1 <= 0 Then
                    MsgBox("1から" & Me.tslDennouPage2.Text & "の間で入力してください。", MsgBoxStyle.Critical)
                    Me.tstxtDennouPage1.Focus()
                    Exit Sub
                End If

                If dblDennouSearchPage1 > dblDennouSearchPage2 Then
                    MsgBox("1から" & Me.tslDennouPage2.Text & "の間で入力してください。", MsgBoxStyle.Critical)
                    Me.tstxtDennouPage1.Focus()
                    Exit Sub
                End If


            Catch ex As Exception
            End Try

            Dim strSearchUrl As String
            Dim strAccessKey As String
            Dim strSort As String
            Dim strSortMode As String

            strAccessKey = pb_strDennouAccessCode

            ' The page's controls are disabled until the search ends, so no other search runs
            ' inside it.
            Me.SplitContainer15.Enabled = False
            ' The grid is cleared only after validation passes, so a rejected search keeps the old
            ' rows, while an error or an empty reply leaves the grid empty.
            Me.dgvDennouSearchResultArea.Rows.Clear()

            ' Any sort-mode text not listed here sends 0, the same value as 新着順.
            Select Case Me.cmbDennouSortMode.Text

                Case "新着順"

                    strSortMode = "0"

                Case "価格順"

                    strSortMode = "1"

                Case Else

                    strSortMode = "0"

            End Select

            ' Any direction text not listed here sends 0, the same value as 昇順.
            Select Case Me.cmbDennouSort.Text

                Case "昇順"

                    strSort = "0"

                Case "降順"

                    strSort = "1"

                Case Else

                    strSort = "0"

            End Select

            Dim enc As Encoding = Encoding.GetEncoding("utf-8")

            Dim strSearchKW As String
            strSearchKW = Me.txtDennouSearchKeyword.Text

            ' Only the keyword is URL-encoded, as UTF-8. The access code and page text are
            ' appended as they are, and offset is always 30.
            strSearchUrl = "http://webservice.d-064.com/2.0/ProductSearch.php?"
            strSearchUrl &= "accesskey=" & strAccessKey
            strSearchUrl &= "&sword=" & HttpUtility.UrlEncode(strSearchKW, enc)
            strSearchUrl &= "&sort_mode=" & strSortMode
            strSearchUrl &= "&sort=" & strSort
            strSearchUrl &= "&offset=30"
            ' The page box text is sent unchanged, so a value such as 2.0 that passed the numeric
            ' checks goes out as 2.0.
            strSearchUrl &= "&page=" & Me.tstxtDennouPage1.Text

            Dim xmlDoc = New System.Xml.XmlDocument()
            Dim xmlSettings As New XmlReaderSettings()
            ' With DTD processing set to Ignore and no resolver, a DOCTYPE in the reply is skipped
            ' instead of raising an error.
            xmlSettings.DtdProcessing = DtdProcessing.Ignore
            xmlSettings.XmlResolver = Nothing
            ' The reader fetches the URL, and Load blocks the UI thread until the whole reply has
            ' been read; Using closes the reader afterwards.
            Using xmlReader As XmlReader = XmlReader.Create(strSearchUrl, xmlSettings)
                xmlDoc.Load(xmlReader)
            End Using
            Dim root As System.Xml.XmlElement = xmlDoc.DocumentElement

            ' Each root child is first checked for an error code and an item count, and only then
            ' are its Details read.
            For Each nodVL1_Responce As XmlNode In root.ChildNodes

                ' DoEvents with a 1 ms sleep keeps the form repainting during the loop, and it
                ' also lets other UI events run in the middle of it.
                System.Windows.Forms.Application.DoEvents()
                System.Threading.Thread.Sleep(1)

                Try
                    ' A non-empty code element shows the reply's message and ends the search. A
                    ' child with no code element throws here, and the empty Catch lets the loop go
                    ' on.
                    If pb_bolChkNull(nodVL1_Responce.Item("code").InnerText) = False Then
                        MsgBox(nodVL1_Responce.Item("message").InnerText, MsgBoxStyle.Exclamation)
                        Exit Sub
                    End If
                Catch ex As Exception
                End Try

                Try
                    ' InnerText is a string, so VB converts it to a number for this comparison. A
                    ' missing or non-numeric TotalItems throws, and that exception is ignored.
                    If nodVL1_Responce.Item("TotalItems").InnerText <= 0 Then
                        MsgBox("検索キーワードに該当する結果がありませんでした。", MsgBoxStyle.Exclamation)
                        Exit Sub
                    End If
                Catch ex As Exception
                End Try

                pr_IniDennouValue()

                ' Unlike the checks above, these reads are not inside a Try. A child without
                ' TotalItems or TotalPages therefore throws to the outer Catch, which shows the
                ' error and ends the search.
                Me.tslDennouProductsCount.Text = nodVL1_Responce.Item("TotalItems").InnerText
                ' TotalPages becomes the label text that sets the upper page bound on the next
                ' search.
                Me.tslDennouPage2.Text = nodVL1_Responce.Item("TotalPages").InnerText

                ' Only a child named Responce, spelled exactly as here, has its Details read.
                If nodVL1_Responce.Name = "Responce" Then

                    For Each nodVL2_Details As Xml.XmlNode In nodVL1_Responce.ChildNodes

                        System.Windows.Forms.Application.DoEvents()
                        System.Threading.Thread.Sleep(1)

                        If nodVL2_Details.Name = "Details" Then
                            ' Runs once for each product, before that product's fields are set.
                            pr_IniDennouValue()

                            ' Each element is read in its own Try, so a missing element leaves
                            ' that field as it was, and the rest of the product is still read.
                            Try
                                Me.pr_imgDennouProductImage = pb_GetWebImage(nodVL2_Details.Item("ImageUrlMedium").InnerText)
                            Catch ex As Exception
                            End Try

                            Try
                                Me.pr_strDennouTitle = nodVL2_Details.Item("ProductName").InnerText
                            Catch ex As Exception
                            End Try

                            Try
                                Me.pr_strDennouSubject = nodVL2_Details.Item("ItemDetail").InnerText
                            Catch ex As Exception
                            End Try

                            Try
                                Me.pr_strDennouProductLinkUrl = nodVL2_Details.Item("MobileURL").InnerText
                            Catch ex As Exception
                            End Try

                            Try
                                Me.pr_strDennouPrice = nodVL2_Details.Item("Price").InnerText
                            Catch ex As Exception
                            End Try

                            Try
                                Me.pr_strDennouProductsCount = nodVL2_Details.Item("StockInfinity").InnerText
                            Catch ex As Exception
                            End Try

                            Try

                                ' A StockInfinity text of 1 compares equal to the number 1, and
                                ' the stock cell then shows ∞; any other value is replaced by the
                                ' Stock text. If StockInfinity is missing, the field's earlier
                                ' value is what gets compared.
                                If Me.pr_strDennouProductsCount = 1 Then
                                    Me.pr_strDennouProductsCount = "∞"
                                Else
                                    Me.pr_strDennouProductsCount = nodVL2_Details.Item("Stock").InnerText
                                End If

                            Catch ex As Exception
                            End Try

                            Try
                                Me.pr_strDennouBuyState = nodVL2_Details.Item("SalesStatus").InnerText
                            Catch ex As Exception
                            End Try

                            Try
                                Me.pr_strDennouSendState = nodVL2_Details.Item("Availability").InnerText
                            Catch ex As Exception
                            End Try

                            Dim strLinkImageTag As String
                            Dim strHtmlImageTag As String
                            Dim strHtmlTextTag As String

                            strLinkImageTag = ""
                            strHtmlImageTag = ""
                            strHtmlTextTag = ""

                            Try

                                ' All three tags share one Try, so a missing ImageUrlMedium throws
                                ' on this line and leaves even the text tag empty. Attribute
                                ' values and the title are HTML-escaped in the markup.
                                strLinkImageTag = "<img src=""" & HttpUtility.HtmlAttributeEncode(nodVL2_Details.Item("ImageUrlMedium").InnerText) & """ alt=""" & HttpUtility.HtmlAttributeEncode(Me.pr_strDennouTitle) & """ border=""0"">"
                                strHtmlImageTag = "<a href=""" & HttpUtility.HtmlAttributeEncode(Me.pr_strDennouProductLinkUrl) & """>" & strLinkImageTag & "</a>"
                                strHtmlTextTag = "<a href=""" & HttpUtility.HtmlAttributeEncode(Me.pr_strDennouProductLinkUrl) & """>" & HttpUtility.HtmlEncode(Me.pr_strDennouTitle) & "</a>"


                            Catch ex As Exception
                            End Try

                            Try

                                ' Example with title Cup and link L: テキストリンク gives <a
                                ' href="L">Cup</a>, while 画像+テキストリンク and any other text give the
                                ' image anchor, then <br>, then that text anchor.
                                Select Case Me.cmbDennouLinkTag.Text

                                    Case "画像リンク"

                                        Me.pr_strDennouHtmlTag = strHtmlImageTag

                                    Case "テキストリンク"

                                        Me.pr_strDennouHtmlTag = strHtmlTextTag

                                    Case "画像+テキストリンク"

                                        Me.pr_strDennouHtmlTag = strHtmlImageTag & "<br>" & strHtmlTextTag

                                    Case Else
                                        Me.pr_strDennouHtmlTag = strHtmlImageTag & "<br>" & strHtmlTextTag

                                End Select

                            Catch ex As Exception
                            End Try


                            ' Called once for each Details element, after every field for that
                            ' product has been set.
                            Call Me.pr_AddData_DennouSearchResult()

                        End If
                    Next
                End If


            Next

        Catch ex As Exception
            ' Any network, parse or XML error ends the search here and keeps the rows added so
            ' far. Finally re-enables the page on every exit, including the early Exit Sub paths.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        Finally
            Me.SplitContainer15.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Appends one row in column order: an empty first cell, then image, title, description, link,
    ''' price, stock, buy state, send state and HTML tag, so the grid's columns must be in this
    ''' order. A failed Add is swallowed, and that product simply gets no row.
    ''' </summary>
    Private Sub pr_AddData_DennouSearchResult()

        Try

            Me.dgvDennouSearchResultArea.Rows.Add(
                Nothing,
                Me.pr_imgDennouProductImage,
                Me.pr_strDennouTitle,
                Me.pr_strDennouSubject,
                Me.pr_strDennouProductLinkUrl,
                Me.pr_strDennouPrice,
                Me.pr_strDennouProductsCount,
                Me.pr_strDennouBuyState,
                Me.pr_strDennouSendState,
                Me.pr_strDennouHtmlTag
                )

        Catch ex As Exception
        End Try

    End Sub

#End Region

#Region "Webブラウザ - 自動ログイン"

    ''' <summary>
    ''' Blocks the UI thread while pumping messages until the browser finishes loading, in three
    ''' stages: the DocumentCompleted flag, then ReadyState Complete, then IsBusy false. Each stage
    ''' has its own five-minute limit, so the worst case waits about fifteen minutes and then
    ''' returns without an error.
    ''' </summary>
    Private Sub pr_ProcessWaitAutoLogin()

        Dim dtaStartWait As Date
        Dim tspTimeOutWait As New TimeSpan(0, 5, 0)

        ' The flag is reset so that only a completion after this point ends the first stage;
        ' wbAffiliate_DocumentCompleted sets it back to True.
        Me.pr_bolDocumentCompletedAffiliateBrowser = False

        Try
            ' The loading text is shown only while loading is still under way, and it is cleared
            ' at the end in either case.
            If Me.wbAffiliate.ReadyState <> WebBrowserReadyState.Complete Then
                Me.tslBrowserStatus.Text = "読み込み中..."
            End If
        Catch ex As Exception
        End Try

        Try

            dtaStartWait = Date.Now

            Do Until Me.pr_bolDocumentCompletedAffiliateBrowser

                Application.DoEvents()
                Thread.Sleep(1)

                ' Subtracting two Dates gives a TimeSpan, which is compared with the five-minute
                ' limit. The start time is reset before each stage.
                If Date.Now - dtaStartWait > tspTimeOutWait Then
                    Exit Do
                End If

            Loop

            dtaStartWait = Date.Now

            Do Until Me.wbAffiliate.ReadyState = WebBrowserReadyState.Complete

                Application.DoEvents()
                Thread.Sleep(1)

                If Date.Now - dtaStartWait > tspTimeOutWait Then
                    Exit Do
                End If

            Loop


            dtaStartWait = Date.Now

            ' In this stage the time check comes before DoEvents, so a stage that has already run
            ' out exits without pumping messages once more.
            Do Until Me.wbAffiliate.IsBusy = False

                If Date.Now - dtaStartWait > tspTimeOutWait Then
                    Exit Do
                End If

                Application.DoEvents()
                Thread.Sleep(1)

            Loop


        Catch ex As Exception
        End Try

        Try
            Me.tslBrowserStatus.Text = ""
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Opens the login page and waits for it, fills every input named account_name or password with
    ''' the stored ID and password, then clicks the input whose trimmed alt is ログイン and waits for
    ''' the next page. If no such input exists, nothing is submitted, and any error, such as a
    ''' missing Document, is swallowed.
    ''' </summary>
    Private Sub pr_AutoLoginMoshimo()

        Try
            Me.wbAffiliate.Navigate("http://www.moshimo.com/")
        Catch ex As Exception
        End Try

        Try
            Call pr_ProcessWaitAutoLogin()
        Catch ex As Exception
        End Try

        Try

            Dim elmFrmCtrs As HtmlElementCollection

            elmFrmCtrs = Me.wbAffiliate.Document.GetElementsByTagName("input")

            For Each hElmThis As HtmlElement In elmFrmCtrs

                System.Windows.Forms.Application.DoEvents()
                System.Threading.Thread.Sleep(1)

                ' GetAttribute returns an empty string when the attribute is absent, so inputs
                ' without a name are skipped; every input with a matching name gets the value.
                If hElmThis.GetAttribute("name") = "account_name" Then

                    hElmThis.SetAttribute("value", pb_strMoshimoLoginID)

                End If

                If hElmThis.GetAttribute("name") = "password" Then

                    hElmThis.SetAttribute("value", pb_strMoshimoLoginPW)

                End If

            Next

            ' The inputs are fetched again before the search for the button. Only the first match
            ' is clicked, because Exit Sub follows the click.
            elmFrmCtrs = Me.wbAffiliate.Document.GetElementsByTagName("input")

            For Each hElmThis As HtmlElement In elmFrmCtrs

                If hElmThis.GetAttribute("alt").Trim = "ログイン" Then

                    hElmThis.InvokeMember("click")

                    ' Waits for the page that the login leads to before returning.
                    Call pr_ProcessWaitAutoLogin()

                    Exit Sub

                End If

            Next

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as pr_AutoLoginMoshimo, with fields named login and passwd and a submit input
    ''' found by its alt text.
    ''' </summary>
    Private Sub pr_AutoLoginMoba8()

        Try
            Me.wbAffiliate.Navigate("http://moba8.net/")
        Catch ex As Exception
        End Try

        Try
            Call pr_ProcessWaitAutoLogin()
        Catch ex As Exception
        End Try

        Try

            Dim elmFrmCtrs As HtmlElementCollection

            elmFrmCtrs = Me.wbAffiliate.Document.GetElementsByTagName("input")

            For Each hElmThis As HtmlElement In elmFrmCtrs

                System.Windows.Forms.Application.DoEvents()
                System.Threading.Thread.Sleep(1)

                If hElmThis.GetAttribute("name") = "login" Then

                    hElmThis.SetAttribute("value", pb_strMoba8LoginID)

                End If

                If hElmThis.GetAttribute("name") = "passwd" Then

                    hElmThis.SetAttribute("value", pb_strMoba8LoginPW)

                End If

            Next

            elmFrmCtrs = Me.wbAffiliate.Document.GetElementsByTagName("input")

            For Each hElmThis As HtmlElement In elmFrmCtrs

                If hElmThis.GetAttribute("alt").Trim = "AS(アフィリエイト)会員ログイン" Then

                    hElmThis.InvokeMember("click")

                    Call pr_ProcessWaitAutoLogin()

                    Exit Sub

                End If

            Next

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as pr_AutoLoginMoshimo, but the submit input is matched by its exact src URL
    ''' after trimming, not by alt text.
    ''' </summary>
    Private Sub pr_AutoLoginSmaf()

        Try
            Me.wbAffiliate.Navigate("http://smaf.jp/")
        Catch ex As Exception
        End Try

        Try
            Call pr_ProcessWaitAutoLogin()
        Catch ex As Exception
        End Try

        Try

            Dim elmFrmCtrs As HtmlElementCollection

            elmFrmCtrs = Me.wbAffiliate.Document.GetElementsByTagName("input")

            For Each hElmThis As HtmlElement In elmFrmCtrs

                System.Windows.Forms.Application.DoEvents()
                System.Threading.Thread.Sleep(1)

                If hElmThis.GetAttribute("name") = "smaf_login_id" Then

                    hElmThis.SetAttribute("value", pb_strPocketAffiliateLoginID)

                End If

                If hElmThis.GetAttribute("name") = "smaf_login_pw" Then

                    hElmThis.SetAttribute("value", pb_strPocketAffiliateLoginPW)

                End If

            Next

            elmFrmCtrs = Me.wbAffiliate.Document.GetElementsByTagName("input")

            For Each hElmThis As HtmlElement In elmFrmCtrs

                If hElmThis.GetAttribute("src").Trim = "http://smaf.jp/i/bt_005.jpg" Then

                    hElmThis.InvokeMember("click")

                    Call pr_ProcessWaitAutoLogin()

                    Exit Sub

                End If

            Next

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as pr_AutoLoginMoshimo, with fields login_id and login_password and a submit
    ''' input whose alt is login.
    ''' </summary>
    Private Sub pr_AutoLoginSmartC()

        Try
            Me.wbAffiliate.Navigate("http://smart-c.jp/")
        Catch ex As Exception
        End Try

        Try
            Call pr_ProcessWaitAutoLogin()
        Catch ex As Exception
        End Try

        Try

            Dim elmFrmCtrs As HtmlElementCollection

            elmFrmCtrs = Me.wbAffiliate.Document.GetElementsByTagName("input")

            For Each hElmThis As HtmlElement In elmFrmCtrs

                System.Windows.Forms.Application.DoEvents()
                System.Threading.Thread.Sleep(1)

                If hElmThis.GetAttribute("name") = "login_id" Then

                    hElmThis.SetAttribute("value", pb_strSmartCLoginID)

                End If

                If hElmThis.GetAttribute("name") = "login_password" Then

                    hElmThis.SetAttribute("value", pb_strSmartCLoginPW)

                End If

            Next

            elmFrmCtrs = Me.wbAffiliate.Document.GetElementsByTagName("input")

            For Each hElmThis As HtmlElement In elmFrmCtrs

                If hElmThis.GetAttribute("alt").Trim = "login" Then

                    hElmThis.InvokeMember("click")

                    Call pr_ProcessWaitAutoLogin()

                    Exit Sub

                End If

            Next

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as pr_AutoLoginMoshimo, with fields login_id and password.
    ''' </summary>
    Private Sub pr_AutoLoginMobiOne()

        Try
            Me.wbAffiliate.Navigate("http://www.mobi-one.com/")
        Catch ex As Exception
        End Try

        Try
            Call pr_ProcessWaitAutoLogin()
        Catch ex As Exception
        End Try

        Try

            Dim elmFrmCtrs As HtmlElementCollection

            elmFrmCtrs = Me.wbAffiliate.Document.GetElementsByTagName("input")

            For Each hElmThis As HtmlElement In elmFrmCtrs

                System.Windows.Forms.Application.DoEvents()
                System.Threading.Thread.Sleep(1)

                If hElmThis.GetAttribute("name") = "login_id" Then

                    hElmThis.SetAttribute("value", pb_strMobiOneLoginID)

                End If

                If hElmThis.GetAttribute("name") = "password" Then

                    hElmThis.SetAttribute("value", pb_strMobiOneLoginPW)

                End If

            Next

            elmFrmCtrs = Me.wbAffiliate.Document.GetElementsByTagName("input")

            For Each hElmThis As HtmlElement In elmFrmCtrs

                If hElmThis.GetAttribute("alt").Trim = "ログイン" Then

                    hElmThis.InvokeMember("click")

                    Call pr_ProcessWaitAutoLogin()

                    Exit Sub

                End If

            Next

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as pr_AutoLoginMoshimo, with fields userID and password.
    ''' </summary>
    Private Sub pr_AutoLoginMobiri()

        Try
            Me.wbAffiliate.Navigate("http://www.mobri.jp/")
        Catch ex As Exception
        End Try

        Try
            Call pr_ProcessWaitAutoLogin()
        Catch ex As Exception
        End Try

        Try

            Dim elmFrmCtrs As HtmlElementCollection

            elmFrmCtrs = Me.wbAffiliate.Document.GetElementsByTagName("input")

            For Each hElmThis As HtmlElement In elmFrmCtrs

                System.Windows.Forms.Application.DoEvents()
                System.Threading.Thread.Sleep(1)

                If hElmThis.GetAttribute("name") = "userID" Then

                    hElmThis.SetAttribute("value", pb_strMobiriLoginID)

                End If

                If hElmThis.GetAttribute("name") = "password" Then

                    hElmThis.SetAttribute("value", pb_strMobiriLoginPW)

                End If

            Next

            elmFrmCtrs = Me.wbAffiliate.Document.GetElementsByTagName("input")

            For Each hElmThis As HtmlElement In elmFrmCtrs

                If hElmThis.GetAttribute("alt").Trim = "ログイン" Then

                    hElmThis.InvokeMember("click")

                    Call pr_ProcessWaitAutoLogin()

                    Exit Sub

                End If

            Next

        Catch ex As Exception
        End Try

    End Sub

#End Region

End Class
