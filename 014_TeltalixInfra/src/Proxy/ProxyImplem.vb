' Proxy implementation kinds, numbered from one: RealProxy or DynamicProxy.
Namespace Proxy

    Public Enum ProxyImplem As Integer
        RealProxy = 1
        DynamicProxy = 2
    End Enum

End Namespace
