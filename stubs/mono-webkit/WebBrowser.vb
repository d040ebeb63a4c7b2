' Stand-in for a browser engine: no page is drawn. Mono's System.Windows.Forms.WebBrowser loads it
' when MONO_BROWSER_ENGINE=webkit. It fetches each address over HTTP with WebClient, keeps the history
' of the pages loaded and answers the address and title of the page shown; of the engine's members,
' only those that Mono's WebBrowser calls do anything.

Namespace Mono.WebKit

    ''' <summary>
    ''' The class that Mono's WebBrowser creates and casts to IWebBrowser. Visual Basic cannot declare
    ''' IWebBrowser's CreateNewWindow event, whose delegate returns a value, so creating this class
    ''' yields an Engine proxy, which answers the interface's calls by name.
    ''' </summary>
    <Engine()>
    Public Class WebBrowser
        Inherits ContextBoundObject
    End Class

    <AttributeUsage(AttributeTargets.Class)>
    Public Class EngineAttribute
        Inherits ProxyAttribute

        Public Overrides Function CreateInstance(ByVal serverType As Type) As MarshalByRefObject
            Return CType(New Engine().GetTransparentProxy(), MarshalByRefObject)
        End Function

    End Class

    ''' <summary>
    ''' Answers IWebBrowser, its Navigation and the Document of the page shown. Members that Mono's
    ''' WebBrowser calls for drawing, focus or scripts do nothing here.
    ''' </summary>
    Public Class Engine
        Inherits RealProxy
        Implements IRemotingTypeInfo

        Private ReadOnly handlers As New Dictionary(Of String, [Delegate])
        Private ReadOnly pages As New List(Of String)
        Private current As Integer = -1
        Private client As WebClient
        Private url As String
        Private title As String

        Public Sub New()
            MyBase.New(GetType(WebBrowser))
        End Sub

        Public Property TypeName As String Implements IRemotingTypeInfo.TypeName

        Public Function CanCastTo(ByVal fromType As Type, ByVal o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
            Return fromType Is GetType(IWebBrowser) OrElse fromType Is GetType(INavigation) OrElse fromType Is GetType(IDocument)
        End Function

        Public Overrides Function Invoke(ByVal msg As IMessage) As IMessage
            If TypeOf msg Is IConstructionCallMessage Then
                Return EnterpriseServicesHelper.CreateConstructionReturnMessage(CType(msg, IConstructionCallMessage), CType(GetTransparentProxy(), MarshalByRefObject))
            End If
            Dim called As IMethodCallMessage = CType(msg, IMethodCallMessage)
            Dim name As String = called.MethodName
            Dim args As Object() = called.Args
            Dim answer As Object = Nothing
            Select Case name
                Case "Load"
                    ' Mono's WebBrowser answers DocumentTitle only once its Document has been read.
                    ' Reading it first on DocumentCompleted, before the handlers that the program adds
                    ' later, lets those handlers read the title.
                    Dim owner As System.Windows.Forms.WebBrowser = CType(System.Windows.Forms.Control.FromHandle(CType(args(0), IntPtr)), System.Windows.Forms.WebBrowser)
                    AddHandler owner.DocumentCompleted, Sub() owner.Document.GetType()
                    answer = True
                Case "get_Navigation"
                    answer = GetTransparentProxy()
                Case "get_Document"
                    If url IsNot Nothing Then answer = GetTransparentProxy()
                Case "get_Url"
                    answer = url
                Case "get_Title"
                    answer = title
                Case "Go"
                    If TypeOf args(0) Is String Then Fetch(CStr(args(0)), -1)
                Case "Back", "get_CanGoBack"
                    answer = current > 0
                    If name = "Back" AndAlso current > 0 Then Fetch(pages(current - 1), current - 1)
                Case "Forward", "get_CanGoForward"
                    answer = current < pages.Count - 1
                    If name = "Forward" AndAlso current < pages.Count - 1 Then Fetch(pages(current + 1), current + 1)
                Case "Reload"
                    If current >= 0 Then Fetch(pages(current), current)
                Case "Stop", "Shutdown"
                    Cancel()
                Case Else
                    Dim returns As Type = CType(called.MethodBase, Reflection.MethodInfo).ReturnType
                    If name.StartsWith("add_") Then
                        handlers(name.Substring(4)) = [Delegate].Combine(Handler(name.Substring(4)), CType(args(0), [Delegate]))
                    ElseIf name.StartsWith("remove_") Then
                        handlers(name.Substring(7)) = [Delegate].Remove(Handler(name.Substring(7)), CType(args(0), [Delegate]))
                    ElseIf returns.IsValueType AndAlso returns IsNot GetType(System.Void) Then
                        ' A member that does nothing here answers its type's default.
                        answer = Activator.CreateInstance(returns)
                    End If
            End Select
            Return New ReturnMessage(answer, Nothing, 0, called.LogicalCallContext, called)
        End Function

        Private Function Handler(ByVal name As String) As [Delegate]
            Dim found As [Delegate] = Nothing
            handlers.TryGetValue(name, found)
            Return found
        End Function

        Private Sub Raise(ByVal name As String, ByVal e As EventArgs)
            Dim found As [Delegate] = Handler(name)
            If found IsNot Nothing Then found.DynamicInvoke(GetTransparentProxy(), e)
        End Sub

        Private Sub Cancel()
            If client IsNot Nothing Then client.CancelAsync()
            client = Nothing
        End Sub

        ''' <summary>
        ''' Loads an address: a new page when historyIndex is -1, else the page at that place in the
        ''' history. An address without a scheme is taken as http, as a browser's address box does.
        ''' </summary>
        Private Sub Fetch(ByVal address As String, ByVal historyIndex As Integer)
            Cancel()
            Dim target As Uri = Nothing
            If Not Uri.TryCreate(address, UriKind.Absolute, target) AndAlso Not Uri.TryCreate("http://" & address, UriKind.Absolute, target) Then
                target = New Uri("about:blank")
            End If
            Raise("LoadStarted", New LoadStartedEventArgs(target.AbsoluteUri, ""))
            Dim loading As New WebClient()
            client = loading
            AddHandler loading.DownloadProgressChanged,
                Sub(sender, e)
                    If sender Is client AndAlso e.TotalBytesToReceive > 0 Then
                        Raise("ProgressChanged", New ProgressChangedEventArgs(CInt(e.BytesReceived), CInt(e.TotalBytesToReceive)))
                    End If
                End Sub
            AddHandler loading.DownloadDataCompleted, Sub(sender, e) Arrived(sender, e, target.AbsoluteUri, historyIndex)
            loading.DownloadDataAsync(target)
        End Sub

        Private Sub Arrived(ByVal sender As Object, ByVal e As DownloadDataCompletedEventArgs, ByVal address As String, ByVal historyIndex As Integer)
            ' A load that was stopped, or replaced by another, has no say.
            If sender IsNot client Then Return
            client = Nothing
            Dim html As String
            If e.Error Is Nothing Then
                html = Text.Encoding.UTF8.GetString(e.Result)
            Else
                html = "<html><head><title>Cannot open page</title></head><body>Cannot open " & WebUtility.HtmlEncode(address) & ": " & WebUtility.HtmlEncode(e.Error.Message) & "</body></html>"
            End If
            If historyIndex < 0 Then
                pages.RemoveRange(current + 1, pages.Count - current - 1)
                pages.Add(address)
                current = pages.Count - 1
            Else
                current = historyIndex
            End If
            url = address
            title = WebUtility.HtmlDecode(Regex.Match(html, "<title>(.*?)</title>", RegexOptions.IgnoreCase Or RegexOptions.Singleline).Groups(1).Value).Trim()
            Raise("LoadCommited", New LoadCommitedEventArgs(address))
            Raise("LoadFinished", New LoadFinishedEventArgs(address))
        End Sub

    End Class

End Namespace
