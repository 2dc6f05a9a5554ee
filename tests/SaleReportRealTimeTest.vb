''' <summary>
''' Starts the site's start script from the repository root under a German LANG, polls the report
''' page until it answers, checks that the date label uses English month names, then kills the
''' server.
''' </summary>
Public Class SaleReportRealTimeTest

    ' Starts the site as the README says, under a German culture, and reads the page.
    <Fact>
    Public Sub PageShowsTodayInEnglish()
        Dim root = IO.Path.GetFullPath(IO.Path.Combine(AppContext.BaseDirectory, "../../../.."))
        Dim info As New ProcessStartInfo(IO.Path.Combine(root, "start")) With {.WorkingDirectory = root}
        info.Environment("LANG") = "de_DE.UTF-8"
        Using server = Process.Start(info), client As New Net.Http.HttpClient()
            Try
                Dim page = ""
                ' Up to 120 tries one second apart; if none succeeds, page stays empty and the
                ' assertion fails.
                For i = 1 To 120
                    Try
                        page = client.GetStringAsync("http://127.0.0.1:8080/SaleReportRealTime.aspx").Result
                        Exit For
                    Catch
                        Threading.Thread.Sleep(1000)
                    End Try
                Next
                ' The format begins with a space, so the label must include it.
                Assert.Contains("<span id=""lbDateTime"">" & Date.Now.ToString(" dd MMMM yyyy", Globalization.CultureInfo.InvariantCulture) & "</span>", page)
            Finally
                ' True also ends child processes the script started.
                server.Kill(True)
            End Try
        End Using
    End Sub

End Class
