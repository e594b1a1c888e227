''' <summary>
''' Downloads WebForm1.aspx from a server on local port 8080 and checks that its HTML lists three
''' book titles.
''' </summary>
Public Class WebForm1Tests

    <Fact>
    Sub ShowsTheBooksThroughTheStylesheet()
        Dim page = New System.Net.WebClient().DownloadString("http://127.0.0.1:8080/WebForm1.aspx")
        For Each title In {"Moby-Dick", "Emma", "Dracula"}
            ' Each title must fill a whole table cell exactly, so attributes or whitespace inside
            ' the tags fail the match.
            Assert.Contains("<td>" & title & "</td>", page)
        Next
    End Sub

End Class
