' Wraps an object in a Castle interface proxy whose calls pass through a DynProxyInterceptor built
' for that interface.
Imports Castle.DynamicProxy
Namespace Proxy
Public Class DynProxy
    Private Shared gen As New ProxyGenerator()
    Public Shared Function GetProxy(ByVal interf As Type, ByVal obj As Object) As Object
        Dim p As Object = gen.CreateInterfaceProxyWithTarget(interf, obj, New DynProxyInterceptor(interf))
        Return p
    End Function
End Class
End Namespace
