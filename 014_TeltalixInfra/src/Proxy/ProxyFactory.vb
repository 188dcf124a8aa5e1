' Builds a proxy for an interface with either RealProxy2 or DynProxy. The overloads that take no
' ProxyImplem read the choice from PRInfraConfig.
Imports Teltalix.Infra.ED
Imports Teltalix.Infra.Configuracao

Namespace Proxy
Public Class ProxyFactory
    Public Shared Function CreateProxy(ByVal interf As Type) As Object
        ' The target is created from the interface's own assembly, using the type name that
        ' ProxyUtil.GetNomeCompletoObjeto derives from the interface's full name. CreateInstance
        ' returns Nothing when no such type exists.
        Dim obj As Object = interf.Assembly.CreateInstance(ProxyUtil.GetNomeCompletoObjeto(interf.FullName))
        Return CreateProxy(PRInfraConfig.GetPRInfraConfig.Proxy.Implementacao, interf, obj)
    End Function

    Public Shared Function CreateProxy(ByVal interf As Type, ByVal obj As Object) As Object
        Return CreateProxy(PRInfraConfig.GetPRInfraConfig.Proxy.Implementacao, interf, obj)
    End Function
    Public Shared Function CreateProxy(ByVal implem As ProxyImplem, ByVal interf As Type, ByVal obj As Object) As Object
        ' Every value other than RealProxy goes to DynProxy.
        If implem = ProxyImplem.RealProxy Then
            Dim prx As New RealProxy2(interf)
            Return prx.GetProxy(obj)
        Else
            Return DynProxy.GetProxy(interf, obj)
        End If
    End Function
End Class
End Namespace
