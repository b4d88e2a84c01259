''' <summary>
''' Starts the site with the README's ./start.sh and stops it after the tests.
''' </summary>
Public Class SiteFixture
    Implements IDisposable

    Public Const BaseUrl As String = "http://127.0.0.1:8080/"
    Private ReadOnly _site As Process

    Public Sub New()
        Dim root As New DirectoryInfo(AppContext.BaseDirectory)
        ' Walks up from the test output directory until it reaches the folder that holds start.sh.
        While Not File.Exists(Path.Combine(root.FullName, "start.sh"))
            root = root.Parent
        End While
        _site = Process.Start(Path.Combine(root.FullName, "start.sh"))
        Dim deadline As Date = Date.Now.AddMinutes(5)
        Using client As New HttpClient()
            Do
                Try
                    ' Blocking on Result wraps connection errors in AggregateException, which is
                    ' swallowed so polling continues until Inquiry.aspx returns a success status.
                    If client.GetAsync(BaseUrl & "Inquiry.aspx").Result.IsSuccessStatusCode Then Exit Do
                Catch ex As AggregateException
                End Try
                ' Stops waiting after five minutes or once the start script's process has exited.
                If Date.Now > deadline OrElse _site.HasExited Then Throw New TimeoutException("The site did not answer on " & BaseUrl)
                Threading.Thread.Sleep(500)
            Loop
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Passing True also kills the processes the script started.
        _site.Kill(True)
        _site.WaitForExit()
    End Sub
End Class
