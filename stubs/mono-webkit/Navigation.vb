' Part of the stand-in for the WebKit engine (see WebBrowser.vb): the history of one browser.
Imports Mono.WebBrowser
Imports Mono.WebBrowser.DOM

Namespace Mono.WebKit

    Public Class Navigation
        Implements INavigation

        Private ReadOnly browser As Engine
        Private ReadOnly history As New List(Of String)
        Private index As Integer = -1

        Friend Sub New(ByVal browser As Engine)
            Me.browser = browser
        End Sub

        ''' <summary>
        ''' Opens an address as a new history entry, dropping those ahead of the current one. An
        ''' address with no scheme is taken as http, an empty one as about:blank.
        ''' </summary>
        Public Sub Go(ByVal url As String) Implements INavigation.Go
            If String.IsNullOrEmpty(url) Then
                url = "about:blank"
            ElseIf Not url.Contains("://") AndAlso Not url.StartsWith("about:") Then
                url = "http://" & url
            End If
            history.RemoveRange(index + 1, history.Count - index - 1)
            history.Add(url)
            index = history.Count - 1
            browser.Open(url)
        End Sub

        Public Function Back() As Boolean Implements INavigation.Back
            If Not CanGoBack Then Return False
            index -= 1
            browser.Open(history(index))
            Return True
        End Function

        Public Function Forward() As Boolean Implements INavigation.Forward
            If Not CanGoForward Then Return False
            index += 1
            browser.Open(history(index))
            Return True
        End Function

        Public Sub Reload(ByVal option1 As ReloadOption) Implements INavigation.Reload
            If index >= 0 Then browser.Open(history(index))
        End Sub

        Public Sub [Stop]() Implements INavigation.Stop
            browser.StopLoad()
        End Sub

        Public ReadOnly Property CanGoBack() As Boolean Implements INavigation.CanGoBack
            Get
                Return index > 0
            End Get
        End Property

        Public ReadOnly Property CanGoForward() As Boolean Implements INavigation.CanGoForward
            Get
                Return index < history.Count - 1
            End Get
        End Property

        Public ReadOnly Property HistoryCount() As Integer Implements INavigation.HistoryCount
            Get
                Return history.Count
            End Get
        End Property

        ''' <summary>
        ''' In a real engine Go(index) moves to that history entry and Home opens the home page;
        ''' here these members do nothing.
        ''' </summary>
        Public Sub Go(ByVal index As Integer) Implements INavigation.Go
        End Sub
        Public Sub Go(ByVal index As Integer, ByVal relative As Boolean) Implements INavigation.Go
        End Sub
        Public Sub Go(ByVal url As String, ByVal flags As LoadFlags) Implements INavigation.Go
        End Sub
        Public Sub Home() Implements INavigation.Home
        End Sub
        Public Sub Reload() Implements INavigation.Reload
        End Sub
    End Class
End Namespace
