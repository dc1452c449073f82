' Stand-in for Microsoft.Web.WebView2.WinForms.WebView2 (Edge's browser control, Windows only):
' the members that NavegadorWv uses. The page runs in Debian's chromium (see Core.vb) and the
' control shows its screenshot; its events are raised on the thread that made it ready.
Imports System.Threading
Imports Microsoft.Web.WebView2.Core

Namespace Microsoft.Web.WebView2.WinForms

    Public Class WebView2
        Inherits Control

        Public Event NavigationCompleted As EventHandler(Of CoreWebView2NavigationCompletedEventArgs)
        Public Event SourceChanged As EventHandler(Of CoreWebView2SourceChangedEventArgs)
        Private _CoreWebView2 As CoreWebView2
        Private Ui As SynchronizationContext
        Private Page As Image
        Private ReadOnly History As New List(Of Uri)
        Private Position As Integer = -1

        Public ReadOnly Property CoreWebView2 As CoreWebView2
            Get
                Return _CoreWebView2
            End Get
        End Property

        Public Function EnsureCoreWebView2Async(Optional environment As CoreWebView2Environment = Nothing) As Task
            Ui = If(SynchronizationContext.Current, New WindowsFormsSynchronizationContext())
            Dim folder As String = If(environment Is Nothing, Nothing, environment.UserDataFolder)
            Dim width As Integer = Math.Max(Me.Width, 1234), height As Integer = Math.Max(Me.Height, 626)
            Return Task.Run(
                Sub()
                    Dim browser As New CoreWebView2(folder, width, height)
                    browser.Painted = Sub(picture) Ui.Post(Sub() ShowPage(picture), Nothing)
                    _CoreWebView2 = browser
                End Sub)
        End Function

        Public Property Source As Uri
            Get
                Return If(Position < 0, Nothing, History(Position))
            End Get
            Set(value As Uri)
                History.RemoveRange(Position + 1, History.Count - Position - 1)
                History.Add(value)
                Position += 1
                Go(Sub(browser) browser.Navigate(value.AbsoluteUri), True)
            End Set
        End Property

        ''' <summary>
        ''' This stub counts only addresses assigned through Source, not links followed or redirects
        ''' inside the page. WebView2 follows the browser's own history instead. The same holds for
        ''' CanGoForward and the Source getter.
        ''' </summary>
        Public ReadOnly Property CanGoBack As Boolean
            Get
                Return Position > 0
            End Get
        End Property

        Public ReadOnly Property CanGoForward As Boolean
            Get
                Return Position < History.Count - 1
            End Get
        End Property

        Public Sub GoBack()
            If Not CanGoBack Then Return
            Position -= 1
            Go(Sub(browser) browser.Back(), True)
        End Sub

        Public Sub GoForward()
            If Not CanGoForward Then Return
            Position += 1
            Go(Sub(browser) browser.Forward(), True)
        End Sub

        Public Sub Reload()
            Go(Sub(browser) browser.Refresh(), False)
        End Sub

        ''' <summary>
        ''' The navigation runs aside; then, on the control's thread, SourceChanged (for a new
        ''' address) and NavigationCompleted.
        ''' </summary>
        Private Sub Go(navigation As Action(Of CoreWebView2), newSource As Boolean)
            Dim browser As CoreWebView2 = _CoreWebView2
            Task.Run(
                Sub()
                    Try
                        navigation(browser)
                    Catch ex As Exception
                        ' a failed navigation completes too, as in WebView2
                    End Try
                    Ui.Post(
                        Sub()
                            If IsDisposed Then Return
                            If newSource Then RaiseEvent SourceChanged(Me, New CoreWebView2SourceChangedEventArgs())
                            RaiseEvent NavigationCompleted(Me, New CoreWebView2NavigationCompletedEventArgs())
                        End Sub, Nothing)
                End Sub)
        End Sub

        Private Sub ShowPage(picture As Image)
            If IsDisposed Then Return
            Page = picture
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Page IsNot Nothing Then e.Graphics.DrawImageUnscaled(Page, 0, 0)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _CoreWebView2 IsNot Nothing Then
                _CoreWebView2.Close()
                _CoreWebView2 = Nothing
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
