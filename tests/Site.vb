Imports System.IO
Imports System.Net.Http

' Starts the site with start.sh for the tests and stops it after them.
Public Class Site
    Implements IDisposable

    Public Const Address As String = "http://127.0.0.1:8080"
    Private ReadOnly server As Process

    Public Sub New()
        server = Process.Start("bash", Path.GetFullPath(Path.Combine(AppContext.BaseDirectory, "../../../../start.sh")))
        Using client As New HttpClient()
            For attempt = 1 To 180
                Try
                    If client.GetAsync(Address & "/").Result.StatusCode <> Net.HttpStatusCode.BadGateway Then Return
                Catch ex As AggregateException
                End Try
                Threading.Thread.Sleep(1000)
            Next
        End Using
        Dispose()
        Throw New TimeoutException("The site did not start.")
    End Sub

    ' Signs in through the stand-in, keeping its cookies, and returns the page it opens.
    Public Function SignIn(userName As String, designation As String) As String
        Using client As New HttpClient()
            Return client.GetStringAsync(Address & "/stubs/Login.aspx?UserName=" & Uri.EscapeDataString(userName) &
                                         "&Designation=" & Uri.EscapeDataString(designation)).Result
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Kill(True)
        server.WaitForExit()
    End Sub
End Class
