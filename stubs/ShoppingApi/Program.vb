' Stand-in for the shopping servers (Amazon ItemSearch, Rakuten ItemSearch and ItemRanking,
' Dennou ProductSearch, product images), which can't be reached here. Run it with mono and point
' the program at it with http_proxy=http://127.0.0.1:PORT.
Module Program

    Sub Main(ByVal args As String())
        Dim port As Integer = If(args.Length > 0, Integer.Parse(args(0)), 8089)
        Dim server As New ShoppingServer(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "catalogue.xml"))
        server.Start(port)
        Console.WriteLine("Shopping API stand-in: proxy on http://127.0.0.1:" & port & "/ (Ctrl+C ends)")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

End Module
