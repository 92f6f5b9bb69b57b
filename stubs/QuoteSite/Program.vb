' Stand-in for the quote site quote.quotesite.example, which cannot be reached here. It serves
' GET /desktop.php?theme=T with a plain-text quote for theme T, chosen by the day of the year,
' and 404 for a theme it does not know. Start it with its port as the argument and point the
' program at it with http_proxy=http://127.0.0.1:PORT.
Module Program

    Private ReadOnly Quotes As New Collections.Generic.Dictionary(Of String, String()) From {
        {"Quote of the day", {"Rest is not idleness.", "Take rest; a field that has rested gives a bountiful crop.", "Almost everything will work again if you unplug it for a few minutes."}},
        {"Quotesite", {"A short walk now saves a long ache later.", "Look away from the screen and let your eyes find the horizon.", "Stretch, breathe, and come back sharper."}}
    }

    Sub Main(args As String())
        Dim Listener As New Net.HttpListener
        Listener.Prefixes.Add("http://*:" & args(0) & "/")
        Listener.Start()
        Console.WriteLine("Quote site stand-in listening on port " & args(0))

        Do
            Dim Context As Net.HttpListenerContext = Listener.GetContext()
            Dim Theme As String = Context.Request.QueryString("theme")
            Dim Body As String = ""

            If Context.Request.Url.AbsolutePath = "/desktop.php" AndAlso Theme IsNot Nothing AndAlso Quotes.ContainsKey(Theme) Then
                Body = Quotes(Theme)(Date.Today.DayOfYear Mod Quotes(Theme).Length)
            Else
                Context.Response.StatusCode = 404
            End If

            Dim Bytes As Byte() = Text.Encoding.UTF8.GetBytes(Body)
            Context.Response.ContentType = "text/plain; charset=utf-8"
            Context.Response.OutputStream.Write(Bytes, 0, Bytes.Length)
            Context.Response.Close()
        Loop
    End Sub

End Module
