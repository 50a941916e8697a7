' A stand-in for a browser engine, which this machine lacks: it draws nothing, and reports
' each address it is sent to as a real engine reports a page it reached.
' IWebBrowser has an event whose delegate returns a value (CreateNewWindow), which Visual Basic
' can't declare; so WebBrowser is handed out as a proxy that passes each call of IWebBrowser and
' INavigation to the member of Engine with the same name, and drops calls that Engine lacks.
Imports System.Reflection
Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Activation
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports Mono.WebBrowser
Imports Mono.WebBrowser.DOM

<EngineProxy()>
Public Class WebBrowser
    Inherits ContextBoundObject
End Class

<AttributeUsage(AttributeTargets.Class)>
Public Class EngineProxyAttribute
    Inherits ProxyAttribute

    Public Overrides Function CreateInstance(serverType As Type) As MarshalByRefObject
        Return CType(New EngineProxy(serverType).GetTransparentProxy(), MarshalByRefObject)
    End Function
End Class

Public Class EngineProxy
    Inherits RealProxy
    Implements IRemotingTypeInfo

    Private ReadOnly engine As New Engine()

    Public Sub New(serverType As Type)
        MyBase.New(serverType)
    End Sub

    Public Property TypeName As String Implements IRemotingTypeInfo.TypeName

    Public Function CanCastTo(fromType As Type, o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
        Return fromType Is GetType(IWebBrowser) OrElse fromType Is GetType(INavigation)
    End Function

    Public Overrides Function Invoke(msg As IMessage) As IMessage
        If TypeOf msg Is IConstructionCallMessage Then
            Return New Constructed()
        End If
        Dim theCall = CType(msg, IMethodCallMessage)
        Dim types = CType(theCall.MethodSignature, Type())
        Dim target = GetType(Engine).GetMethod(theCall.MethodName, types)
        Dim returns = CType(theCall.MethodBase, MethodInfo).ReturnType
        Dim result As Object = Nothing
        If theCall.MethodName = "get_Navigation" Then
            result = GetTransparentProxy()
        ElseIf target IsNot Nothing Then
            result = target.Invoke(engine, theCall.Args)
        ElseIf returns.IsValueType AndAlso returns IsNot GetType(Void) Then
            result = Activator.CreateInstance(returns)
        End If
        Return New ReturnMessage(result, Nothing, 0, theCall.LogicalCallContext, theCall)
    End Function
End Class

' The answer to the proxy's constructor call, which leaves the proxy as the new object.
Public Class Constructed
    Inherits ReturnMessage
    Implements IConstructionReturnMessage, IMethodReturnMessage

    Public Sub New()
        MyBase.New(Nothing, Nothing, 0, Nothing, Nothing)
    End Sub

    Public ReadOnly Property NoOutArgs As Object() Implements IMethodReturnMessage.OutArgs
        Get
            Return New Object() {}
        End Get
    End Property
End Class

Public Class Engine
    Public Event LoadStarted As LoadStartedEventHandler
    Public Event LoadCommited As LoadCommitedEventHandler
    Public Event ProgressChanged As ProgressChangedEventHandler

    Public Function Load(handle As IntPtr, width As Integer, height As Integer) As Boolean
        Return True
    End Function

    Public Sub Go(url As String)
        If url = "" Then
            url = "about:blank"
        ElseIf Not url.Contains(":") Then
            url = "http://" & url
        End If
        RaiseEvent LoadStarted(Me, New LoadStartedEventArgs(url, ""))
        RaiseEvent LoadCommited(Me, New LoadCommitedEventArgs(url))
        RaiseEvent ProgressChanged(Me, New ProgressChangedEventArgs(100, 100))
    End Sub
End Class
