''' <summary>
''' Starts the site through the run script four directories above the test output, polls its root
''' page until it answers, then checks the page for the welcome text and both footers with the
''' current year.
''' </summary>
Public Class LandingTest
    <Fact>
    Public Sub ServesTheLandingPageWithBothFooters()
        Dim site = Process.Start(IO.Path.Combine(AppContext.BaseDirectory, "../../../../run"))
        Try
            Dim html As String = Nothing
            Using http As New Net.Http.HttpClient()
                ' Up to 60 attempts one second apart; if none succeeds, html stays Nothing and the
                ' assertions fail.
                For i = 1 To 60
                    Try
                        html = http.GetStringAsync("http://127.0.0.1:8080/").Result
                        Exit For
                    Catch
                        Threading.Thread.Sleep(1000)
                    End Try
                Next
            End Using
            Assert.Contains("<p>Welcome to Example Tire Corp.</p>", html)
            Assert.Contains($"&copy; {Now.Year} Example Tire Corp., All rights reserved.", html)
            Assert.Contains($"&copy; {Now.Year} Powered by Sample Web Studio", html)
        Finally
            ' Passing True also ends processes the script started.
            site.Kill(True)
        End Try
    End Sub
End Class
