' Stand-in for Microsoft.Web.WebView2.Core (Edge's WebView2, Windows only): the members that
' NavegadorWv uses. The browser is Debian's chromium, headless, driven through chromium-driver
' (WebDriver over HTTP on this machine).
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Web.Script.Serialization

Namespace Microsoft.Web.WebView2.Core

    Public Class CoreWebView2Environment
        Friend ReadOnly UserDataFolder As String

        Private Sub New(userDataFolder As String)
            Me.UserDataFolder = userDataFolder
        End Sub

        ''' <summary>
        ''' This stub ignores browserExecutableFolder and options and starts or checks nothing.
        ''' WebView2's CreateAsync uses them to locate and configure the browser runtime. Here the
        ''' browser starts only when a CoreWebView2 is built.
        ''' </summary>
        Public Shared Function CreateAsync(Optional browserExecutableFolder As String = Nothing, Optional userDataFolder As String = Nothing, Optional options As Object = Nothing) As Task(Of CoreWebView2Environment)
            Return Task.FromResult(New CoreWebView2Environment(userDataFolder))
        End Function
    End Class

    Public Class CoreWebView2Settings
        ''' <summary>
        ''' Nothing in this stub reads IsScriptEnabled, so setting it to False leaves scripts
        ''' running. In WebView2 it turns JavaScript off for the page.
        ''' </summary>
        Public Property IsScriptEnabled As Boolean = True
    End Class

    ''' <summary>NavegadorWv reads nothing of the two event arguments.</summary>
    Public Class CoreWebView2NavigationCompletedEventArgs
        Inherits EventArgs
    End Class

    Public Class CoreWebView2SourceChangedEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>
    ''' One chromium session of a chromium-driver of its own. Commands go one at a time; after each
    ''' navigation and script the page's screenshot is handed to Painted.
    ''' </summary>
    Public Class CoreWebView2
        Public ReadOnly Property Settings As New CoreWebView2Settings
        Friend Painted As Action(Of Image)
        Private ReadOnly Driver As Process
        Private ReadOnly Session As String
        Private ReadOnly Gate As New Object
        Private Shared ReadOnly Json As New JavaScriptSerializer()

        Friend Sub New(userDataFolder As String, width As Integer, height As Integer)
            Dim listener As New TcpListener(IPAddress.Loopback, 0)
            listener.Start()
            Dim port As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
            listener.Stop()
            Driver = Process.Start(New ProcessStartInfo("chromedriver", "--silent --port=" & port) With {
                .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
            AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() Close()
            Dim server As String = "http://127.0.0.1:" & port
            For i As Integer = 1 To 100
                Try
                    Call New WebClient().DownloadString(server & "/status")
                    Exit For
                Catch ex As WebException
                    Threading.Thread.Sleep(100)
                End Try
            Next
            Dim args As New List(Of String) From {"--headless", "--no-sandbox", "--disable-gpu", "--disable-dev-shm-usage",
                "--no-first-run", "--disable-background-networking", "--disable-component-update", "--disable-sync",
                "--disable-quic", "--window-size=" & width & "," & height}
            ' The folder comes in Windows' form; the profile (cookies, login) stays in it.
            If Not String.IsNullOrEmpty(userDataFolder) Then args.Add("--user-data-dir=" & userDataFolder.Replace("\"c, Path.DirectorySeparatorChar))
            Dim options As New Dictionary(Of String, Object) From {{"args", args}}
            Dim capabilities As New Dictionary(Of String, Object) From {{"alwaysMatch", New Dictionary(Of String, Object) From {{"goog:chromeOptions", options}}}}
            Dim created = Command(server & "/session", New Dictionary(Of String, Object) From {{"capabilities", capabilities}})
            Session = server & "/session/" & CStr(created("sessionId"))
        End Sub

        ''' <summary>
        ''' The value of the script's last statement, JSON-encoded as WebView2 gives it; "null" for
        ''' undefined and where the script throws.
        ''' </summary>
        Public Function ExecuteScriptAsync(javaScript As String) As Task(Of String)
            Return Task.Run(
                Function()
                    Dim result As String
                    Try
                        result = Json.Serialize(Command(Session & "/execute/sync", New Dictionary(Of String, Object) From {
                            {"script", "return eval(arguments[0]);"}, {"args", New Object() {javaScript}}}))
                    Catch ex As WebDriverException When ex.Error = "javascript error"
                        result = "null"
                    End Try
                    Paint()
                    Return result
                End Function)
        End Function

        Friend Sub Navigate(url As String)
            Command(Session & "/url", New Dictionary(Of String, Object) From {{"url", url}})
            Paint()
        End Sub

        Friend Sub Back()
            Command(Session & "/back", New Dictionary(Of String, Object))
            Paint()
        End Sub

        Friend Sub Forward()
            Command(Session & "/forward", New Dictionary(Of String, Object))
            Paint()
        End Sub

        Friend Sub Refresh()
            Command(Session & "/refresh", New Dictionary(Of String, Object))
            Paint()
        End Sub

        Private Sub Paint()
            If Painted Is Nothing Then Return
            Dim png As Byte() = Convert.FromBase64String(CStr(Command(Session & "/screenshot", Nothing)))
            Painted(Image.FromStream(New MemoryStream(png)))
        End Sub

        ''' <summary>Ends the session, and chromium with it, then the driver.</summary>
        Friend Sub Close()
            Try
                Using client As New WebClient()
                    client.UploadString(Session, "DELETE", "")
                End Using
            Catch ex As Exception
            Finally
                If Not Driver.HasExited Then Driver.Kill()
            End Try
        End Sub

        ''' <summary>A WebDriver command: POST with a body, or GET without; answers its value.</summary>
        Private Function Command(url As String, body As Dictionary(Of String, Object)) As Object
            SyncLock Gate
                Using client As New WebClient()
                    client.Encoding = Text.Encoding.UTF8
                    client.Headers(HttpRequestHeader.ContentType) = "application/json; charset=utf-8"
                    Dim answer As String
                    Try
                        answer = If(body Is Nothing, client.DownloadString(url), client.UploadString(url, Json.Serialize(body)))
                    Catch ex As WebException When ex.Response IsNot Nothing
                        Dim failure = Json.DeserializeObject(New StreamReader(ex.Response.GetResponseStream()).ReadToEnd())("value")
                        Throw New WebDriverException(CStr(failure("error")), CStr(failure("message")))
                    End Try
                    Return Json.DeserializeObject(answer)("value")
                End Using
            End SyncLock
        End Function
    End Class

    Friend Class WebDriverException
        Inherits Exception
        Public ReadOnly [Error] As String

        Public Sub New([error] As String, message As String)
            MyBase.New([error] & ": " & message)
            Me.Error = [error]
        End Sub
    End Class
End Namespace
