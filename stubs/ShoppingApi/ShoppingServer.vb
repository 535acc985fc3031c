' Stand-in for the shopping servers that frmSeachAffiliate calls. It runs as an HTTP proxy and
' answers the proxy-form requests from a catalogue data file: it matches the keyword, applies the
' sort, genre, age, sex, condition and page parameters, gives the total count and pages, and
' answers in the element names that the search window reads; a product marked NoImage comes with no
' image element. Any other URL (a product image) gets a small blank image. It does not check
' signatures or keys beyond their presence.
Public Class ShoppingServer

    Private ReadOnly pr_products As List(Of XElement)
    Private ReadOnly pr_listener As New HttpListener()

    Private Shared ReadOnly BlankPng As Byte() = Convert.FromBase64String(
        "iVBORw0KGgoAAAANSUhEUgAAABAAAAAQCAYAAAAf8/9hAAAAEklEQVR42mNgGAWjYBSMAggAAAQQAAGvRYgsAAAAAElFTkSuQmCC")

    Public Sub New(ByVal cataloguePath As String)
        pr_products = XDocument.Load(cataloguePath).Root.Elements("Product").ToList()
    End Sub

    Public Sub Start(ByVal port As Integer)
        pr_listener.Prefixes.Add("http://*:" & port & "/")
        pr_listener.Start()
        Dim thread As New Threading.Thread(AddressOf pr_Serve) With {.IsBackground = True}
        thread.Start()
    End Sub

    Public Sub [Stop]()
        pr_listener.Close()
    End Sub

    Private Sub pr_Serve()
        Do While pr_listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = pr_listener.GetContext()
            Catch ex As Exception
                Exit Do
            End Try
            Dim body As Byte()
            Dim reply As XElement = Answer(context.Request.Url)
            If reply Is Nothing Then
                context.Response.ContentType = "image/png"
                body = BlankPng
            Else
                context.Response.ContentType = "text/xml; charset=utf-8"
                body = Text.Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?>" & reply.ToString())
            End If
            context.Response.OutputStream.Write(body, 0, body.Length)
            context.Response.Close()
        Loop
    End Sub

    ''' <summary>The XML answer for an API URL, or Nothing for an image.</summary>
    Public Function Answer(ByVal url As Uri) As XElement
        Dim query = Web.HttpUtility.ParseQueryString(url.Query, Text.Encoding.UTF8)
        Select Case url.Host & url.AbsolutePath
            Case "webservices.amazon.co.jp/onca/xml"
                Return pr_Amazon(query)
            Case "api.rakuten.co.jp/rws/1.12/rest"
                Return pr_Rakuten(query)
            Case "api.rakuten.co.jp/rws/2.0/rest"
                Return pr_RakutenRanking(query)
            Case "webservice.d-064.com/2.0/ProductSearch.php"
                Return pr_Dennou(query)
        End Select
        Return Nothing
    End Function

    Private Shared Function pr_Text(ByVal product As XElement, ByVal name As String) As String
        Return CStr(product.Element(name))
    End Function

    ''' <summary>The product's image URL in an element of the given name (inside an element of the
    ''' outer name, when one is given), or Nothing for a product marked NoImage.</summary>
    Private Shared Function pr_Image(ByVal product As XElement, ByVal name As String, Optional ByVal outer As String = Nothing) As XElement
        If product.Element("NoImage") IsNot Nothing Then Return Nothing
        ' Every image URL here points at one placeholder host instead of the services' own image
        ' hosts; the proxy answers such a URL with the blank PNG, because Answer matches none of
        ' the API paths for it.
        Dim image As New XElement(name, "http://img.shop.example/" & pr_Text(product, "Id") & ".png")
        Return If(outer Is Nothing, image, New XElement(outer, image))
    End Function

    Private Shared Function pr_Number(ByVal product As XElement, ByVal name As String) As Integer
        Dim value As Integer
        Integer.TryParse(pr_Text(product, name), value)
        Return value
    End Function

    Private Function pr_Matching(ByVal keyword As String) As IEnumerable(Of XElement)
        Dim words = If(keyword, "").Split({" "c, "　"c}, StringSplitOptions.RemoveEmptyEntries)
        Return pr_products.Where(Function(p) words.All(Function(w) (pr_Text(p, "Name") & " " & pr_Text(p, "Caption")).Contains(w)))
    End Function

    ''' <summary>Orders by a catalogue field; a leading "-" sorts descending.</summary>
    Private Shared Function pr_Sorted(ByVal products As IEnumerable(Of XElement), ByVal field As String, ByVal descending As Boolean) As IEnumerable(Of XElement)
        If field = "Name" Then
            Return If(descending, products.OrderByDescending(Function(p) pr_Text(p, field), StringComparer.Ordinal), products.OrderBy(Function(p) pr_Text(p, field), StringComparer.Ordinal))
        End If
        Return If(descending, products.OrderByDescending(Function(p) pr_Number(p, field)), products.OrderBy(Function(p) pr_Number(p, field)))
    End Function

    Private Shared Function pr_Page(ByVal products As List(Of XElement), ByVal page As String, ByVal size As Integer) As IEnumerable(Of XElement)
        Dim number As Integer
        If Not Integer.TryParse(page, number) OrElse number < 1 Then number = 1
        Return products.Skip((number - 1) * size).Take(size)
    End Function

    Private Shared Function pr_Pages(ByVal count As Integer, ByVal size As Integer) As Integer
        Return Math.Max(1, (count + size - 1) \ size)
    End Function

    Private Function pr_Amazon(ByVal query As Specialized.NameValueCollection) As XElement
        Dim index = query("SearchIndex")
        Dim found = pr_Matching(query("Keywords")).Where(Function(p) index = "Blended" OrElse pr_Text(p, "Index") = index)
        Select Case query("Condition")
            Case "New"
                found = found.Where(Function(p) pr_Number(p, "Price") > 0)
            Case "Used", "Collectible", "Refurbished"
                found = found.Where(Function(p) pr_Number(p, "UsedPrice") > 0)
        End Select
        Select Case query("Sort")
            Case "price", "pricerank"
                found = pr_Sorted(found, "Price", False)
            Case "-price", "-pricerank", "inverse-pricerank"
                found = pr_Sorted(found, "Price", True)
            Case "titlerank"
                found = pr_Sorted(found, "Name", False)
            Case "-titlerank"
                found = pr_Sorted(found, "Name", True)
            Case Else
                found = pr_Sorted(found, "Sales", True)
        End Select
        Dim list = found.ToList()
        ' Real ItemSearch responses put these elements in an XML namespace of the Product
        ' Advertising API, but this stub emits them with no namespace.
        Return New XElement("ItemSearchResponse",
            New XElement("Items",
                New XElement("TotalResults", list.Count),
                New XElement("TotalPages", pr_Pages(list.Count, 10)),
                pr_Page(list, query("ItemPage"), 10).Select(Function(p) New XElement("Item",
                    New XElement("DetailPageURL", "http://www.amazon.co.jp/dp/" & pr_Text(p, "Id") & "?tag=" & query("AssociateTag")),
                    pr_Image(p, "URL", "SmallImage"),
                    New XElement("ItemAttributes", New XElement("Title", pr_Text(p, "Name"))),
                    New XElement("OfferSummary",
                        If(pr_Number(p, "Price") > 0, New XElement("LowestNewPrice", New XElement("Amount", pr_Text(p, "Price"))), Nothing),
                        If(pr_Number(p, "UsedPrice") > 0, New XElement("LowestUsedPrice", New XElement("Amount", pr_Text(p, "UsedPrice"))), Nothing))))))
    End Function

    Private Shared Function pr_RakutenHeader(ByVal query As Specialized.NameValueCollection, ByVal found As Boolean) As XElement
        Dim status = If(String.IsNullOrEmpty(query("developerId")), "WrongParameter", If(found, "Success", "NotFound"))
        Return New XElement("Header", New XElement("Status", status))
    End Function

    Private Shared Function pr_RakutenItem(ByVal p As XElement, ByVal query As Specialized.NameValueCollection, ByVal ParamArray more As Object()) As XElement
        Return New XElement("Item", more,
            New XElement("itemName", pr_Text(p, "Name")),
            New XElement("itemCaption", pr_Text(p, "Caption")),
            New XElement("itemPrice", pr_Text(p, "Price")),
            New XElement("affiliateRate", pr_Text(p, "AffiliateRate")),
            New XElement("affiliateUrl", "http://hb.afl.rakuten.co.jp/hgc/" & query("affiliateId") & "/?pc=http://item.rakuten.co.jp/shop/" & pr_Text(p, "Id")),
            pr_Image(p, "smallImageUrl"))
    End Function

    Private Function pr_Rakuten(ByVal query As Specialized.NameValueCollection) As XElement
        Dim genre = query("genreId")
        Dim found = pr_Matching(query("keyword")).Where(Function(p) (genre = "0" OrElse pr_Text(p, "Genre") = genre) AndAlso
                                                            (query("availability") <> "1" OrElse pr_Number(p, "Stock") > 0))
        Dim sort = If(query("sort"), "standard")
        Dim fields As New Dictionary(Of String, String) From {{"affiliateRate", "AffiliateRate"}, {"reviewCount", "Reviews"}, {"itemPrice", "Price"}, {"updateTimestamp", "Updated"}}
        If sort.Length > 1 AndAlso fields.ContainsKey(sort.Substring(1)) Then
            found = pr_Sorted(found, fields(sort.Substring(1)), sort.StartsWith("-"))
        Else
            found = pr_Sorted(found, "Sales", True)
        End If
        Dim list = found.ToList()
        Return New XElement("Response", pr_RakutenHeader(query, list.Count > 0),
            New XElement("Body", New XElement("ItemSearch",
                New XElement("count", list.Count),
                New XElement("page", query("page")),
                New XElement("pageCount", pr_Pages(list.Count, 30)),
                New XElement("Items", pr_Page(list, query("page"), 30).Select(Function(p) pr_RakutenItem(p, query))))))
    End Function

    Private Function pr_RakutenRanking(ByVal query As Specialized.NameValueCollection) As XElement
        Dim found = pr_products.Where(Function(p) (query("genreId") Is Nothing OrElse pr_Text(p, "Genre") = query("genreId")) AndAlso
                                                  (query("age") Is Nothing OrElse pr_Text(p, "Age") = query("age")) AndAlso
                                                  (query("sex") Is Nothing OrElse pr_Text(p, "Sex") = query("sex")))
        Dim list = pr_Sorted(found, "Sales", True).Take(30).ToList()
        Return New XElement("Response", pr_RakutenHeader(query, list.Count > 0),
            New XElement("Body", New XElement("ItemRanking",
                list.Select(Function(p, i) pr_RakutenItem(p, query, New XElement("rank", i + 1))))))
    End Function

    Private Function pr_Dennou(ByVal query As Specialized.NameValueCollection) As XElement
        If String.IsNullOrEmpty(query("accesskey")) Then
            Return New XElement("ProductSearch", New XElement("Responce", New XElement("code", "101"), New XElement("message", "accesskey is required")))
        End If
        Dim size As Integer
        If Not Integer.TryParse(query("offset"), size) OrElse size < 1 Then size = 30
        Dim list = pr_Sorted(pr_Matching(query("sword")), If(query("sort_mode") = "1", "Price", "Updated"), query("sort") = "1").ToList()
        Return New XElement("ProductSearch", New XElement("Responce",
            New XElement("TotalItems", list.Count),
            New XElement("TotalPages", pr_Pages(list.Count, size)),
            pr_Page(list, query("page"), size).Select(Function(p) New XElement("Details",
                New XElement("ProductName", pr_Text(p, "Name")),
                New XElement("ItemDetail", pr_Text(p, "Caption")),
                New XElement("MobileURL", "http://m.d-064.com/item/" & pr_Text(p, "Id")),
                pr_Image(p, "ImageUrlMedium"),
                New XElement("Price", pr_Text(p, "Price")),
                New XElement("StockInfinity", "0"),
                New XElement("Stock", pr_Text(p, "Stock")),
                New XElement("SalesStatus", If(pr_Number(p, "Stock") > 0, "販売中", "売切")),
                New XElement("Availability", "3日以内発送")))))
    End Function

End Class
