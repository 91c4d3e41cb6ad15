' Stand-in for the WebKit engine that Mono's WebBrowser control loads when MONO_BROWSER_ENGINE is
' "webkit" (no rendering engine can be had on this machine). It draws nothing: it fetches each
' page (file: from disk, http and https with WebClient), keeps the history, reads the page's
' <title> and raises the load events that the control turns into Navigating, Navigated and
' DocumentCompleted.
'
' Mono creates Mono.WebKit.WebBrowser by name and casts it to IWebBrowser. Visual Basic cannot
' declare an event whose delegate returns a value, as IWebBrowser.CreateNewWindow's does, so no
' Visual Basic class can implement IWebBrowser. Instead, creating WebBrowser hands back a proxy
' that answers as IWebBrowser and passes each call to the Engine member of the same name; a call
' that the Engine has no member for does nothing.
Imports System.Reflection
Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Activation
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports System.Runtime.Remoting.Services
Imports Mono.WebBrowser

Namespace Mono.WebKit

    <EngineProxy()> _
    Public Class WebBrowser
        Inherits ContextBoundObject
    End Class

    Public Class EngineProxyAttribute
        Inherits ProxyAttribute

        Public Overrides Function CreateInstance(ByVal serverType As Type) As MarshalByRefObject
            Return CType(New EngineProxy(serverType).GetTransparentProxy(), MarshalByRefObject)
        End Function
    End Class

    Public Class EngineProxy
        Inherits RealProxy
        Implements IRemotingTypeInfo

        Private ReadOnly engine As New Engine()

        Public Sub New(ByVal serverType As Type)
            MyBase.New(serverType)
        End Sub

        Public Overrides Function Invoke(ByVal msg As IMessage) As IMessage
            Dim construction As IConstructionCallMessage = TryCast(msg, IConstructionCallMessage)
            If construction IsNot Nothing Then
                Return EnterpriseServicesHelper.CreateConstructionReturnMessage(construction, CType(GetTransparentProxy(), MarshalByRefObject))
            End If
            Dim calling As IMethodCallMessage = CType(msg, IMethodCallMessage)
            Dim member As MethodInfo = GetType(Engine).GetMethod(calling.MethodName, CType(calling.MethodSignature, Type()))
            Dim returns As Type = CType(calling.MethodBase, MethodInfo).ReturnType
            Dim result As Object = Nothing
            Try
                If member IsNot Nothing Then
                    result = member.Invoke(engine, calling.Args)
                ElseIf returns.IsValueType AndAlso returns IsNot GetType(Void) Then
                    result = Activator.CreateInstance(returns)
                End If
            Catch ex As TargetInvocationException
                Return New ReturnMessage(ex.InnerException, calling)
            End Try
            Return New ReturnMessage(result, Nothing, 0, calling.LogicalCallContext, calling)
        End Function

        Public Function CanCastTo(ByVal fromType As Type, ByVal o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
            Return fromType.IsAssignableFrom(GetType(IWebBrowser))
        End Function

        Public Property TypeName() As String Implements IRemotingTypeInfo.TypeName
    End Class
End Namespace
