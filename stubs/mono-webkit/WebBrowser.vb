' Stand-in for the Mono WebBrowser engine (no renderer on this machine): fetches the page and raises the load events so DocumentCompleted fires.
Imports System.Collections.Generic
Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Activation
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports System.Threading
Imports Mono.WebBrowser
Imports Mono.WebBrowser.DOM

Namespace Mono.WebKit
    ' IWebBrowser.CreateNewWindow uses a delegate that returns Boolean, and VB cannot declare such an event (BC31084),
    ' so no VB class can implement IWebBrowser directly. Instead "New WebBrowser" yields a remoting proxy (Engine)
    ' that agrees to be cast to IWebBrowser and answers its calls by name.
    <EngineProxy()>
    Public Class WebBrowser
        Inherits ContextBoundObject
    End Class

    Friend Class EngineProxyAttribute
        Inherits ProxyAttribute

        Public Overrides Function CreateInstance(ByVal serverType As Type) As MarshalByRefObject
            Return CType(New Engine(serverType).GetTransparentProxy(), MarshalByRefObject)
        End Function
    End Class

    Friend Class Engine
        Inherits RealProxy
        Implements IRemotingTypeInfo, INavigation

        Private context As SynchronizationContext
        Private handlers As New Dictionary(Of String, [Delegate])

        Public Sub New(ByVal serverType As Type)
            MyBase.New(serverType)
        End Sub

        Public Property TypeName As String Implements IRemotingTypeInfo.TypeName

        Public Function CanCastTo(ByVal fromType As Type, ByVal o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
            Return fromType.IsAssignableFrom(GetType(WebBrowser)) OrElse fromType Is GetType(IWebBrowser)
        End Function

        Public Overrides Function Invoke(ByVal msg As IMessage) As IMessage
            If TypeOf msg Is IConstructionCallMessage Then
                Return Services.EnterpriseServicesHelper.CreateConstructionReturnMessage(CType(msg, IConstructionCallMessage), CType(GetTransparentProxy(), MarshalByRefObject))
            End If
            Dim request As IMethodCallMessage = CType(msg, IMethodCallMessage)
            Dim name As String = request.MethodName
            Dim result As Object = Nothing
            ' The real engine's Load prepares rendering into the given window. Here it only
            ' records the caller's SynchronizationContext, which Fetch later posts events to, and
            ' always reports success.
            If name = "Load" Then
                context = SynchronizationContext.Current
                result = True
            ElseIf name = "get_Navigation" Then
                result = Me
            ElseIf name.StartsWith("add_") Then
                handlers(name.Substring(4)) = [Delegate].Combine(Handler(name.Substring(4)), CType(request.Args(0), [Delegate]))
            ElseIf name.StartsWith("remove_") Then
                handlers(name.Substring(7)) = [Delegate].Remove(Handler(name.Substring(7)), CType(request.Args(0), [Delegate]))
            Else
                ' Every other member does nothing and answers with its return type's default
                ' (zero, False or Nothing), where the engine itself would act.
                Dim returnType As Type = CType(request.MethodBase, Reflection.MethodInfo).ReturnType
                If returnType.IsValueType AndAlso returnType IsNot GetType(Void) Then result = Activator.CreateInstance(returnType)
            End If
            Return New ReturnMessage(result, Nothing, 0, request.LogicalCallContext, request)
        End Function

        Private Function Handler(ByVal name As String) As [Delegate]
            Dim value As [Delegate] = Nothing
            handlers.TryGetValue(name, value)
            Return value
        End Function

        Private Sub Raise(ByVal name As String, ByVal e As EventArgs)
            Dim value As [Delegate] = Handler(name)
            If value IsNot Nothing Then value.DynamicInvoke(GetTransparentProxy(), e)
        End Sub

        ' INavigation: only Go(url) does anything.
        Public Sub Go(ByVal url As String) Implements INavigation.Go
            Dim worker As New Thread(Sub() Fetch(url))
            worker.IsBackground = True
            worker.Start()
        End Sub

        Private Sub Fetch(ByVal url As String)
            Dim done As SendOrPostCallback
            Try
                Using client As New System.Net.WebClient()
                    client.DownloadString(url)
                End Using
                ' Nothing is rendered. The four load events fire one after another only once the
                ' whole page has downloaded, not while loading proceeds. A failed download raises
                ' only StatusChanged with the error text.
                done = Sub(state As Object)
                           Raise("LoadStarted", New LoadStartedEventArgs(url, ""))
                           Raise("LoadCommited", New LoadCommitedEventArgs(url))
                           Raise("ProgressChanged", New ProgressChangedEventArgs(1, 1))
                           Raise("LoadFinished", New LoadFinishedEventArgs(url))
                       End Sub
            Catch ex As System.Exception
                Dim message As String = ex.Message
                done = Sub(state As Object) Raise("StatusChanged", New StatusChangedEventArgs(message, 0))
            End Try
            If context Is Nothing Then done(Nothing) Else context.Post(done, Nothing)
        End Sub

        Public Sub Go(ByVal url As String, ByVal flags As LoadFlags) Implements INavigation.Go
        End Sub
        Public Sub Go(ByVal index As Integer) Implements INavigation.Go
        End Sub
        Public Sub Go(ByVal index As Integer, ByVal relative As Boolean) Implements INavigation.Go
        End Sub
        Public Function Back() As Boolean Implements INavigation.Back
            Return False
        End Function
        Public Function Forward() As Boolean Implements INavigation.Forward
            Return False
        End Function
        Public ReadOnly Property CanGoBack As Boolean Implements INavigation.CanGoBack
            Get
                Return False
            End Get
        End Property
        Public ReadOnly Property CanGoForward As Boolean Implements INavigation.CanGoForward
            Get
                Return False
            End Get
        End Property
        Public ReadOnly Property HistoryCount As Integer Implements INavigation.HistoryCount
            Get
                Return 0
            End Get
        End Property
        Public Sub Home() Implements INavigation.Home
        End Sub
        Public Sub Reload() Implements INavigation.Reload
        End Sub
        Public Sub Reload(ByVal [option] As ReloadOption) Implements INavigation.Reload
        End Sub
        Public Sub [Stop]() Implements INavigation.Stop
        End Sub
    End Class
End Namespace
