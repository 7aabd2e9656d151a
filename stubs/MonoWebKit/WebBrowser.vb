''' <summary>
''' A stand-in for a browser engine, not a real one. Gecko and WebKit are not to be had here, so Mono's
''' WebBrowser control loads this assembly instead (MONO_BROWSER_ENGINE=webkit, assembly mono-webkit):
''' its Manager creates Mono.WebKit.WebBrowser and casts it to IWebBrowser. The engine renders nothing
''' and fetches nothing; Engine keeps the history and runs each load (see Engine.vb).
''' Visual Basic cannot declare an event whose delegate returns a value, as IWebBrowser.CreateNewWindow's
''' does, so no VB class can implement IWebBrowser. EngineProxyAttribute therefore makes New WebBrowser
''' give a proxy that hands each call to an Engine.
''' </summary>
<EngineProxy()> _
Public Class WebBrowser
    Inherits ContextBoundObject
End Class

Public Class EngineProxyAttribute
    Inherits ProxyAttribute

    Public Overrides Function CreateInstance(ByVal serverType As Type) As MarshalByRefObject
        Return DirectCast(Forwarder.Create(serverType, New Engine), MarshalByRefObject)
    End Function
End Class

''' <summary>
''' A proxy for an interface (or for WebBrowser, cast to IWebBrowser) that hands each call to the
''' target's public member of the same name and parameter types. A member the target lacks is one that
''' this program does not use: the call does nothing and returns the type's default.
''' </summary>
Public Class Forwarder
    Inherits RealProxy
    Implements IRemotingTypeInfo

    Private ReadOnly target As Object

    Private Sub New(ByVal proxied As Type, ByVal target As Object)
        MyBase.New(proxied)
        Me.target = target
    End Sub

    Public Shared Function Create(ByVal proxied As Type, ByVal target As Object) As Object
        Return New Forwarder(proxied, target).GetTransparentProxy()
    End Function

    Public Property TypeName() As String Implements IRemotingTypeInfo.TypeName

    Public Function CanCastTo(ByVal fromType As Type, ByVal o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
        Return fromType Is GetType(IWebBrowser) OrElse fromType.IsAssignableFrom(GetProxiedType())
    End Function

    Public Overrides Function Invoke(ByVal msg As IMessage) As IMessage
        Dim construction As IConstructionCallMessage = TryCast(msg, IConstructionCallMessage)
        If construction IsNot Nothing Then
            Return EnterpriseServicesHelper.CreateConstructionReturnMessage(construction, DirectCast(GetTransparentProxy(), MarshalByRefObject))
        End If
        Dim thecall As IMethodCallMessage = DirectCast(msg, IMethodCallMessage)
        Dim returnType As Type = DirectCast(thecall.MethodBase, MethodInfo).ReturnType
        Dim member As MethodInfo = target.GetType().GetMethod(thecall.MethodName, DirectCast(thecall.MethodSignature, Type()))
        Dim result As Object = Nothing
        If member IsNot Nothing Then
            result = member.Invoke(target, thecall.Args)
        ElseIf returnType.IsValueType AndAlso returnType IsNot GetType(Void) Then
            result = Activator.CreateInstance(returnType)
        End If
        Return New ReturnMessage(result, Nothing, 0, thecall.LogicalCallContext, thecall)
    End Function
End Class
