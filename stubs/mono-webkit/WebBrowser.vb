' Stand-in for the browser engine that Mono's System.Windows.Forms.WebBrowser loads when
' MONO_BROWSER_ENGINE is webkit. It draws no page and fetches nothing: it keeps the history and
' reports each load through the engine's events, as a real engine does. Mono reaches it as
' IWebBrowser, INavigation and IDocument through a Forwarder (Forwarder.vb).
<Engine()> _
Public Class WebBrowser
    Inherits ContextBoundObject

    Private ReadOnly history As New List(Of String)
    Private current As Integer = -1
    ' The load under way: its address, its place in the history, and whether it is a new entry.
    Private address As String
    Private target As Integer
    Private adding As Boolean
    Private progress As Integer
    Private WithEvents loader As New System.Windows.Forms.Timer With {.Interval = 10}

    Public Event LoadStarted As LoadStartedEventHandler
    Public Event ProgressChanged As ProgressChangedEventHandler
    Public Event LoadCommited As LoadCommitedEventHandler
    Public Event LoadFinished As LoadFinishedEventHandler

    Public Function Load(ByVal handle As IntPtr, ByVal width As Integer, ByVal height As Integer) As Boolean
        Return True
    End Function

    Public ReadOnly Property Navigation() As INavigation
        Get
            Return Forwarder.Serve(Of INavigation)(Me)
        End Get
    End Property

    Public ReadOnly Property Document() As IDocument
        Get
            Return Forwarder.Serve(Of IDocument)(Me)
        End Get
    End Property

    Public ReadOnly Property Url() As String
        Get
            Return If(current < 0, Nothing, history(current))
        End Get
    End Property

    Public Sub Go(ByVal url As String)
        If String.IsNullOrEmpty(url) Then
            url = "about:blank"
        ElseIf Not Uri.TryCreate(url, UriKind.Absolute, Nothing) Then
            url = "http://" & url
        End If
        Start(url, current + 1, True)
    End Sub

    Public Function Back() As Boolean
        Return Move(current - 1)
    End Function

    Public Function Forward() As Boolean
        Return Move(current + 1)
    End Function

    Public ReadOnly Property CanGoBack() As Boolean
        Get
            Return current > 0
        End Get
    End Property

    Public ReadOnly Property CanGoForward() As Boolean
        Get
            Return current < history.Count - 1
        End Get
    End Property

    Public Sub Reload()
        Move(current)
    End Sub

    Public Sub Reload(ByVal opt As ReloadOption)
        Move(current)
    End Sub

    Public Sub [Stop]()
        loader.Stop()
    End Sub

    Public Sub Shutdown()
        loader.Stop()
    End Sub

    Private Function Move(ByVal index As Integer) As Boolean
        If index < 0 OrElse index >= history.Count Then Return False
        Start(history(index), index, False)
        Return True
    End Function

    ' Ends the load still pending and starts this one once the caller has returned.
    Private Sub Start(ByVal url As String, ByVal index As Integer, ByVal isNew As Boolean)
        loader.Stop()
        address = url
        target = index
        adding = isNew
        progress = 0
        loader.Start()
    End Sub

    Private Sub loader_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles loader.Tick
        If progress = 0 Then RaiseEvent LoadStarted(Me, New LoadStartedEventArgs(address, ""))
        progress += 25
        RaiseEvent ProgressChanged(Me, New ProgressChangedEventArgs(progress, 100))
        If progress < 100 Then Return
        loader.Stop()
        ' The load commits: a new address drops the entries forward of the current one.
        If adding Then
            history.RemoveRange(target, history.Count - target)
            history.Add(address)
        End If
        current = target
        RaiseEvent LoadCommited(Me, New LoadCommitedEventArgs(address))
        RaiseEvent LoadFinished(Me, New LoadFinishedEventArgs(address))
    End Sub

End Class
