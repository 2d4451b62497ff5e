' A stand-in for a web engine, loaded by Mono's WebBrowser when MONO_BROWSER_ENGINE=webkit.
' It renders nothing and fetches nothing: a navigation only tells the WebBrowser that the page at
' the address has started and been committed, so that it raises Navigating and Navigated and keeps
' the address as its Url, and writes the address on one line to standard error.
' Visual Basic cannot declare IWebBrowser.CreateNewWindow, an event whose delegate returns a value,
' so the engine answers the calls of IWebBrowser and its INavigation through a proxy.
Namespace Mono.WebKit

    <EngineProxy()>
    Public Class WebBrowser
        Inherits ContextBoundObject
    End Class

    <AttributeUsage(AttributeTargets.Class)>
    Public Class EngineProxyAttribute
        Inherits ProxyAttribute

        Public Overrides Function CreateInstance(ByVal serverType As Type) As MarshalByRefObject
            Return DirectCast(New Engine().GetTransparentProxy(), MarshalByRefObject)
        End Function
    End Class

    Public Class Engine
        Inherits RealProxy
        Implements IRemotingTypeInfo

        Private loadStarted As LoadStartedEventHandler
        Private loadCommited As LoadCommitedEventHandler

        Public Sub New()
            MyBase.New(GetType(WebBrowser))
        End Sub

        Public Property TypeName As String Implements IRemotingTypeInfo.TypeName

        Public Function CanCastTo(ByVal fromType As Type, ByVal o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
            Return fromType Is GetType(IWebBrowser) OrElse fromType Is GetType(INavigation)
        End Function

        Public Overrides Function Invoke(ByVal msg As IMessage) As IMessage
            If TypeOf msg Is IConstructionCallMessage Then Return New ConstructionResponse(Nothing, Nothing)
            Dim methodCall = DirectCast(msg, IMethodCallMessage)
            Dim args = methodCall.Args
            Dim returnType = DirectCast(methodCall.MethodBase, MethodInfo).ReturnType
            Dim result = If(returnType.IsValueType AndAlso returnType IsNot GetType(Void), Activator.CreateInstance(returnType), Nothing)
            Select Case methodCall.MethodName
                Case "Load"
                    result = True
                Case "get_Navigation"
                    result = GetTransparentProxy()
                Case "add_LoadStarted"
                    loadStarted = DirectCast([Delegate].Combine(loadStarted, args(0)), LoadStartedEventHandler)
                Case "add_LoadCommited"
                    loadCommited = DirectCast([Delegate].Combine(loadCommited, args(0)), LoadCommitedEventHandler)
                Case "Go"
                    If args.Length = 1 AndAlso TypeOf args(0) Is String Then Go(CStr(args(0)))
            End Select
            Return New ReturnMessage(result, Nothing, 0, methodCall.LogicalCallContext, methodCall)
        End Function

        Private Sub Go(ByVal url As String)
            Console.Error.WriteLine(url)
            loadStarted?.Invoke(GetTransparentProxy(), New LoadStartedEventArgs(url, Nothing))
            loadCommited?.Invoke(GetTransparentProxy(), New LoadCommitedEventArgs(url))
        End Sub
    End Class
End Namespace
