''' <summary>
''' A stand-in for the page engine that Mono's WebBrowser control lacks here (Gecko is not to be
''' had). Mono creates it as the engine when MONO_BROWSER_ENGINE=webkit. It keeps the list of
''' addresses gone to and raises the load events for the current one; it fetches and draws nothing.
''' Visual Basic cannot declare IWebBrowser.CreateNewWindow, whose handler returns a value, so the
''' Engine attribute hands out an Engine proxy that serves IWebBrowser in place of this class.
''' </summary>
<WebBrowser.Engine()>
Public Class WebBrowser
    Inherits ContextBoundObject

    <AttributeUsage(AttributeTargets.Class)>
    Public Class EngineAttribute
        Inherits ProxyAttribute

        Public Overrides Function CreateInstance(ByVal serverType As Type) As MarshalByRefObject
            Return DirectCast(New Engine(serverType).GetTransparentProxy(), MarshalByRefObject)
        End Function
    End Class
End Class

''' <summary>
''' Serves IWebBrowser, and IDocument for the current page, of which only Url is read. Handlers
''' added to its events are kept by event name; other members answer their type's default.
''' </summary>
Friend Class Engine
    Inherits RealProxy
    Implements IRemotingTypeInfo, INavigation

    Private ReadOnly addresses As New List(Of String)
    Private current As Integer = -1
    Private ReadOnly handlers As New Dictionary(Of String, [Delegate])

    Sub New(ByVal serverType As Type)
        MyBase.New(serverType)
    End Sub

    Public Overrides Function Invoke(ByVal message As IMessage) As IMessage
        ' The constructor of WebBrowser, run on the proxy, has nothing to do.
        If TypeOf message Is IConstructionCallMessage Then Return New ConstructionResponse(Nothing, Nothing)
        Dim methodCall = DirectCast(message, IMethodCallMessage)
        Dim name = methodCall.MethodName
        Dim returns = DirectCast(methodCall.MethodBase, MethodInfo).ReturnType
        Dim result As Object = Nothing
        If returns.IsValueType AndAlso returns IsNot GetType(Void) Then result = Activator.CreateInstance(returns)
        Select Case name
            Case "Load", "get_Initialized"
                result = True
            Case "get_Navigation"
                result = Me
            Case "get_Document"
                result = GetTransparentProxy()
            Case "get_Url"
                If current >= 0 Then result = addresses(current)
        End Select
        If name.StartsWith("add_") OrElse name.StartsWith("remove_") Then
            Dim key = name.Substring(name.IndexOf("_"c) + 1)
            Dim kept As [Delegate] = Nothing
            handlers.TryGetValue(key, kept)
            Dim handler = DirectCast(methodCall.Args(0), [Delegate])
            handlers(key) = If(name.StartsWith("add_"), [Delegate].Combine(kept, handler), [Delegate].Remove(kept, handler))
        End If
        Return New ReturnMessage(result, Nothing, 0, methodCall.LogicalCallContext, methodCall)
    End Function

    Public Function CanCastTo(ByVal fromType As Type, ByVal o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
        Return fromType Is GetType(IWebBrowser) OrElse fromType Is GetType(IDocument) OrElse fromType.IsAssignableFrom(GetProxiedType())
    End Function

    Public Property TypeName() As String Implements IRemotingTypeInfo.TypeName

    Private Sub Raise(ByVal eventName As String, ByVal e As EventArgs)
        Dim handler As [Delegate] = Nothing
        If handlers.TryGetValue(eventName, handler) AndAlso handler IsNot Nothing Then handler.DynamicInvoke(GetTransparentProxy(), e)
    End Sub

    ''' <summary>Raises the load events of a real engine for the current address.</summary>
    Private Sub LoadCurrent()
        Dim address = addresses(current)
        Raise("LoadStarted", New LoadStartedEventArgs(address, ""))
        Raise("LoadCommited", New LoadCommitedEventArgs(address))
        Raise("LoadFinished", New LoadFinishedEventArgs(address))
    End Sub

    ''' <summary>Going to an address drops the addresses ahead of the current one.</summary>
    Public Sub Go(ByVal url As String) Implements INavigation.Go
        addresses.RemoveRange(current + 1, addresses.Count - current - 1)
        addresses.Add(url)
        current += 1
        LoadCurrent()
    End Sub

    Public Sub Go(ByVal url As String, ByVal flags As LoadFlags) Implements INavigation.Go
        Go(url)
    End Sub

    Public Function Back() As Boolean Implements INavigation.Back
        Return Move(-1)
    End Function

    Public Function Forward() As Boolean Implements INavigation.Forward
        Return Move(1)
    End Function

    Private Function Move(ByVal steps As Integer) As Boolean
        If current + steps < 0 OrElse current + steps >= addresses.Count Then Return False
        current += steps
        LoadCurrent()
        Return True
    End Function

    Public Sub Reload() Implements INavigation.Reload
        If current >= 0 Then LoadCurrent()
    End Sub

    Public Sub Reload(ByVal [option] As ReloadOption) Implements INavigation.Reload
        Reload()
    End Sub

    Public ReadOnly Property CanGoBack() As Boolean Implements INavigation.CanGoBack
        Get
            Return current > 0
        End Get
    End Property

    Public ReadOnly Property CanGoForward() As Boolean Implements INavigation.CanGoForward
        Get
            Return current < addresses.Count - 1
        End Get
    End Property

    Public ReadOnly Property HistoryCount() As Integer Implements INavigation.HistoryCount
        Get
            Return addresses.Count
        End Get
    End Property

    ' Not called by the control.
    Public Sub Go(ByVal index As Integer) Implements INavigation.Go
    End Sub
    Public Sub Go(ByVal index As Integer, ByVal relative As Boolean) Implements INavigation.Go
    End Sub
    Public Sub Home() Implements INavigation.Home
    End Sub
    Public Sub [Stop]() Implements INavigation.Stop
    End Sub
End Class
