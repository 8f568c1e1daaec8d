''' <summary>
''' Loads the page from a local address, checks that all four seat labels are present, then posts
''' the page's own view state back and checks the labels again after the postback.
''' </summary>
Public Class PageTest
    Private Const Url = "http://127.0.0.1:8080/Pub_0004.aspx"

    Private Shared Sub AssertSeats(html As String)
        For Each seat In {"N", "W", "E", "S"}
            ' Matches the exact markup, so lbl_W must hold W.
            Assert.Contains($"<span id=""lbl_{seat}"">{seat}</span>", html)
        Next
    End Sub

    <Fact>
    Public Async Function PageShowsSeatsOnLoadAndPostback() As Task
        Using client As New HttpClient()
            Dim html = Await client.GetStringAsync(Url)
            AssertSeats(html)
            Dim state = Regex.Match(html, "id=""__VIEWSTATE"" value=""([^""]*)""").Groups(1).Value
            ' The view state is the only field posted.
            Dim form As New FormUrlEncodedContent({New KeyValuePair(Of String, String)("__VIEWSTATE", state)})
            AssertSeats(Await (Await client.PostAsync(Url, form)).Content.ReadAsStringAsync())
        End Using
    End Function
End Class
