' Part of the browser engine stand-in. Visual Basic cannot declare IWebBrowser's CreateNewWindow
' event, whose delegate returns a value, so WebBrowser implements none of Mono's interfaces itself:
' a Forwarder serves an interface and passes each call on to the WebBrowser member of the same
' name and parameters. A member that WebBrowser lacks does nothing and returns Nothing (or zero).
Friend Class Forwarder
    Inherits RealProxy
    Implements IRemotingTypeInfo

    Private ReadOnly served As Type
    Private ReadOnly target As Object

    Public Sub New(ByVal proxied As Type, ByVal served As Type, ByVal target As Object)
        MyBase.New(proxied)
        Me.served = served
        Me.target = target
    End Sub

    ' The target, served as the interface T.
    Public Shared Function Serve(Of T)(ByVal target As Object) As T
        Return DirectCast(New Forwarder(GetType(T), GetType(T), target).GetTransparentProxy(), T)
    End Function

    Public Property TypeName() As String Implements IRemotingTypeInfo.TypeName

    Public Function CanCastTo(ByVal fromType As Type, ByVal o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
        Return fromType.IsAssignableFrom(served) OrElse fromType.IsInstanceOfType(target)
    End Function

    Public Overrides Function Invoke(ByVal msg As IMessage) As IMessage
        Dim construction = TryCast(msg, IConstructionCallMessage)
        If construction IsNot Nothing Then
            target.GetType().GetConstructor(Type.EmptyTypes).Invoke(target, Nothing)
            Return EnterpriseServicesHelper.CreateConstructionReturnMessage(construction, DirectCast(GetTransparentProxy(), MarshalByRefObject))
        End If
        Dim c = DirectCast(msg, IMethodCallMessage)
        Dim returns = DirectCast(c.MethodBase, MethodInfo).ReturnType
        Dim member = target.GetType().GetMethod(c.MethodName, CType(c.MethodSignature, Type()))
        Dim result As Object = Nothing
        If member IsNot Nothing Then
            result = member.Invoke(target, c.Args)
        ElseIf returns.IsValueType AndAlso returns IsNot GetType(Void) Then
            result = Activator.CreateInstance(returns)
        End If
        Return New ReturnMessage(result, Nothing, 0, c.LogicalCallContext, c)
    End Function
End Class

' Makes New WebBrowser, as Mono's Manager calls it, give a Forwarder that serves IWebBrowser; the
' Forwarder then runs WebBrowser's constructor.
<AttributeUsage(AttributeTargets.Class)> _
Friend Class EngineAttribute
    Inherits ProxyAttribute

    Public Overrides Function CreateInstance(ByVal serverType As Type) As MarshalByRefObject
        Dim proxy = New Forwarder(serverType, GetType(IWebBrowser), MyBase.CreateInstance(serverType))
        Return DirectCast(proxy.GetTransparentProxy(), MarshalByRefObject)
    End Function
End Class
