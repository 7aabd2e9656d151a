''' <summary>
''' The stand-in engine's work (see WebBrowser.vb), with only the members Mono's WebBrowser calls.
''' Navigation is the history; each load is asynchronous, as a real engine's: it runs on the UI
''' thread's message loop, one step a timer tick, raising LoadStarted, LoadCommited, ProgressChanged
''' (rising to the maximum) and LoadFinished with the address. Document's Url is the address last
''' committed, which Mono's WebBrowser.Url reads once a load has finished.
''' </summary>
Public Class Engine
    Private Const MaxProgress As Integer = 100
    Private ReadOnly history As New List(Of String)
    Private index As Integer = -1
    Private shown As Integer = -1
    Private ReadOnly page As New Page
    Private ReadOnly pageProxy As IDocument = DirectCast(Forwarder.Create(GetType(IDocument), page), IDocument)
    Private ReadOnly navigationProxy As INavigation = DirectCast(Forwarder.Create(GetType(INavigation), Me), INavigation)
    Private WithEvents loader As New System.Windows.Forms.Timer With {.Interval = 10}
    Private address As String
    Private stage As Integer

    Public Event LoadStarted As LoadStartedEventHandler
    Public Event LoadCommited As LoadCommitedEventHandler
    Public Event ProgressChanged As ProgressChangedEventHandler
    Public Event LoadFinished As LoadFinishedEventHandler

    ''' <summary>Mono hooks the engine's events only when this returns True.</summary>
    Public Function Load(ByVal handle As IntPtr, ByVal width As Integer, ByVal height As Integer) As Boolean
        Return True
    End Function

    Public Sub Shutdown()
        loader.Dispose()
    End Sub

    Public ReadOnly Property Document() As IDocument
        Get
            Return pageProxy
        End Get
    End Property

    Public ReadOnly Property Navigation() As INavigation
        Get
            Return navigationProxy
        End Get
    End Property

    Public ReadOnly Property CanGoBack() As Boolean
        Get
            Return index > 0
        End Get
    End Property

    Public ReadOnly Property CanGoForward() As Boolean
        Get
            Return index < history.Count - 1
        End Get
    End Property

    ''' <summary>At the first entry it returns False and does nothing.</summary>
    Public Function Back() As Boolean
        If Not CanGoBack Then Return False
        index -= 1
        StartLoad()
        Return True
    End Function

    ''' <summary>At the last entry it returns False and does nothing.</summary>
    Public Function Forward() As Boolean
        If Not CanGoForward Then Return False
        index += 1
        StartLoad()
        Return True
    End Function

    Public Sub Reload(ByVal kind As ReloadOption)
        If index >= 0 Then StartLoad()
    End Sub

    ''' <summary>
    ''' Halts a load not yet finished: it never completes. Stopped before it was committed, the entry
    ''' shown stays the current one, as Reload, Back and Forward go from there.
    ''' </summary>
    Public Sub [Stop]()
        loader.Stop()
        If stage < 2 Then index = shown
    End Sub

    ''' <summary>
    ''' An address without a scheme gets http:// in front, as browsers do; one that still is no
    ''' absolute address (an empty box) loads nothing. Otherwise forward entries are dropped and the
    ''' address is appended and loaded.
    ''' </summary>
    Public Sub Go(ByVal url As String)
        Dim target As Uri = Nothing
        If Not Uri.TryCreate(url, UriKind.Absolute, target) AndAlso _
           Not Uri.TryCreate("http://" & url, UriKind.Absolute, target) Then Return
        history.RemoveRange(index + 1, history.Count - index - 1)
        history.Add(target.AbsoluteUri)
        index = history.Count - 1
        StartLoad()
    End Sub

    Private Sub StartLoad()
        address = history(index)
        stage = 0
        loader.Start()
    End Sub

    Private Sub loader_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles loader.Tick
        stage += 1
        Select Case stage
            Case 1
                RaiseEvent LoadStarted(Me, New LoadStartedEventArgs(address, ""))
            Case 2
                page.Url = address
                shown = index
                RaiseEvent LoadCommited(Me, New LoadCommitedEventArgs(address))
            Case 3, 4
                RaiseEvent ProgressChanged(Me, New ProgressChangedEventArgs((stage - 2) * MaxProgress \ 2, MaxProgress))
            Case Else
                loader.Stop()
                RaiseEvent LoadFinished(Me, New LoadFinishedEventArgs(address))
        End Select
    End Sub
End Class

''' <summary>The engine's page: only its address, as IDocument.Url.</summary>
Public Class Page
    Public Property Url() As String
End Class
