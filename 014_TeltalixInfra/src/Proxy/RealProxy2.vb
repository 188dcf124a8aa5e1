Imports System.Reflection
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports Teltalix.Infra.Seguranca
Imports Teltalix.Infra.ED

Namespace Proxy
''' <summary>
''' Proxy de interface pelo RealProxy do .NET, com a mesma verificação de segurança e o mesmo
''' trace do DynProxyInterceptor.
''' </summary>
Public Class RealProxy2
    Inherits RealProxy

    ''' <summary>
    ''' Target object, set by GetProxy; every call through the transparent proxy is forwarded to it.
    ''' </summary>
    Private obj As Object

    Public Sub New(ByVal interf As Type)
        MyBase.New(interf)
    End Sub

    ''' <summary>
    ''' Calling this again retargets every proxy this instance already handed out, since they all
    ''' share obj.
    ''' </summary>
    Public Function GetProxy(ByVal objeto As Object) As Object
        obj = objeto
        Return GetTransparentProxy()
    End Function

    Public Overrides Function Invoke(ByVal msg As IMessage) As IMessage
        Dim chamada As IMethodCallMessage = CType(msg, IMethodCallMessage)
        Dim args() As Object = chamada.Args
        Dim usuario As IUsuario = Nothing

        ' The first argument that is a BaseED or an IUsuario supplies the credential; a BaseED
        ' whose Credencial is Nothing still ends the search and leaves usuario Nothing.
        For Each arg As Object In args
            If TypeOf (arg) Is BaseED Then
                usuario = CType(arg, BaseED).Credencial
                Exit For
            ElseIf TypeOf (arg) Is IUsuario Then
                usuario = CType(arg, IUsuario)
                Exit For
            End If
        Next
        ' Its result is ignored: only the SecurityException it may throw matters, and that is
        ' raised before the target runs.
        ProxyUtil.VerificaSeguranca(chamada.MethodBase, usuario)

        Try
            ' Reflection wraps whatever the target throws in TargetInvocationException; passing
            ' args back lets ByRef arguments return their values.
            Dim ret As Object = chamada.MethodBase.Invoke(obj, args)
            Return New ReturnMessage(ret, args, args.Length, chamada.LogicalCallContext, chamada)
        Catch ex As TargetInvocationException
            Dim trc As TraceSource = Util.Trace.CreateTraceSource(chamada.MethodBase.Module.Name)
            ' Business exceptions are traced as Information and all others as Error, in a source
            ' named after the method's module; the ReturnMessage then hands the unwrapped
            ' exception to the caller.
            If TypeOf (ex.InnerException) Is RNException Then
                trc.TraceData(TraceEventType.Information, 1, ex.InnerException)
            Else
                trc.TraceData(TraceEventType.Error, 1, ex.InnerException)
            End If
            trc.Flush()
            Return New ReturnMessage(ex.InnerException, chamada)
        End Try
    End Function

End Class
End Namespace
