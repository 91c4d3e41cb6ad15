' Part of the stand-in for the WebKit engine (see WebBrowser.vb): the members of IWebBrowser that
' Mono's WebBrowser control and the program use.
Imports System.Net
Imports System.Text.RegularExpressions
Imports System.Threading
Imports Mono.WebBrowser
Imports Mono.WebBrowser.DOM
Imports SWF = System.Windows.Forms

Namespace Mono.WebKit

    Public Class Engine
        Private ReadOnly nav As Navigation
        Private ReadOnly doc As New Document()
        Private control As SWF.WebBrowser
        ' Counts the loads begun or stopped; a fetch completes only if no other load came after it.
        Private serial As Integer

        Public Event LoadStarted As LoadStartedEventHandler
        Public Event LoadCommited As LoadCommitedEventHandler
        Public Event LoadFinished As LoadFinishedEventHandler

        Public Sub New()
            nav = New Navigation(Me)
        End Sub

        Public Function Load(ByVal handle As IntPtr, ByVal width As Integer, ByVal height As Integer) As Boolean
            ' The control calls Load from its constructor, so this handler comes before any of the
            ' program's.
            control = CType(SWF.Control.FromHandle(handle), SWF.WebBrowser)
            ' A control that is never disposed would be finalized at exit, and Mono cannot call
            ' IWebBrowser.Shutdown through this engine's proxy from the finalizer.
            GC.SuppressFinalize(control)
            AddHandler control.DocumentCompleted, AddressOf ReadDocument
            Return True
        End Function

        ' Mono's control fills DocumentTitle only once its Document has been read after the load.
        Private Sub ReadDocument(ByVal sender As Object, ByVal e As SWF.WebBrowserDocumentCompletedEventArgs)
            Dim unused As SWF.HtmlDocument = control.Document
        End Sub

        Public ReadOnly Property Document() As IDocument
            Get
                Return doc
            End Get
        End Property

        Public ReadOnly Property Navigation() As INavigation
            Get
                Return nav
            End Get
        End Property

        ''' <summary>
        ''' Starts loading an address. The load completes after this returns, on the control's own
        ''' thread (Mono's WindowsFormsSynchronizationContext posts to the first UI thread only).
        ''' </summary>
        Friend Sub Open(ByVal address As String)
            Dim started As New LoadStartedEventArgs(address, "")
            RaiseEvent LoadStarted(Me, started)
            If started.Cancel Then Return
            serial += 1
            Dim mine As Integer = serial
            ThreadPool.QueueUserWorkItem(Sub(state)
                                             Dim html As String = Fetch(address)
                                             Try
                                                 control.BeginInvoke(New Action(Sub() Finish(mine, address, html)))
                                             Catch ex As InvalidOperationException
                                                 ' The control was disposed (its tab closed) during the fetch.
                                             End Try
                                         End Sub)
        End Sub

        Friend Sub StopLoad()
            serial += 1
        End Sub

        Private Shared Function Fetch(ByVal address As String) As String
            If address = "about:blank" Then Return ""
            Try
                Using client As New WebClient()
                    client.Encoding = System.Text.Encoding.UTF8
                    Return client.DownloadString(address)
                End Using
            Catch ex As System.Exception
                Return "<html><head><title>Cannot open page</title></head><body>" & WebUtility.HtmlEncode(address & ": " & ex.Message) & "</body></html>"
            End Try
        End Function

        Private Sub Finish(ByVal mine As Integer, ByVal address As String, ByVal html As String)
            If mine <> serial OrElse control.IsDisposed Then Return
            Dim title As Match = Regex.Match(html, "<title[^>]*>(.*?)</title>", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            doc.SetPage(address, WebUtility.HtmlDecode(title.Groups(1).Value).Trim())
            RaiseEvent LoadCommited(Me, New LoadCommitedEventArgs(address))
            RaiseEvent LoadFinished(Me, New LoadFinishedEventArgs(address))
        End Sub
    End Class
End Namespace
