Imports Castle.DynamicProxy
Imports System.Reflection
Imports Teltalix.Infra.Seguranca
Imports Teltalix.Infra.Util
Imports Teltalix.Infra.ED
Namespace Proxy
''' <summary>
''' Castle DynamicProxy interceptor that, before each proxied call, looks for a user among the
''' arguments, passes it with the method to ProxyUtil.VerificaSeguranca, and, when none was supplied
''' but a credential comes back, writes that credential into the arguments or the found BaseED. It
''' then proceeds and, on failure, traces the exception to a source named after the method's module
''' before rethrowing.
''' </summary>
Public Class DynProxyInterceptor
    Implements IInterceptor

    Private intApp As Type
    Public Sub New(ByVal interf As Type)
        intApp = interf
    End Sub
    Public Sub Intercept(ByVal invocation As IInvocation) Implements Castle.DynamicProxy.IInterceptor.Intercept
        Dim args() As Object = invocation.Arguments
        Dim usuario As IUsuario = Nothing
        Dim cred As IUsuario
        Dim ed As BaseED = Nothing, i As Short

        'Verifica se um dos parametros passados é um usuario ou te um usuario como capmpo
        For i = 0 To args.Length - 1
            ' The first match ends the search, so a BaseED whose Credencial is Nothing still stops
            ' the loop with ed set and usuario Nothing.
            If TypeOf (args(i)) Is BaseED Then
                ed = CType(args(i), BaseED)
                usuario = ed.Credencial
                Exit For
            ElseIf TypeOf (args(i)) Is IList Then
                ' Only the list's first item is checked; AndAlso skips empty lists before
                ' indexing.
                If CType(args(i), IList).Count > 0 AndAlso TypeOf (args(i)(0)) Is BaseED Then
                    ed = CType(args(i)(0), BaseED)
                    usuario = ed.Credencial
                    Exit For
                End If
            End If
            If TypeOf (args(i)) Is IUsuario Then
                usuario = CType(args(i), IUsuario)
                Exit For
            End If
        Next

        ' The security check runs even when no user was found, with usuario set to Nothing.
        cred = ProxyUtil.VerificaSeguranca(invocation.Method, usuario)
        If IsNothing(usuario) AndAlso Not (IsNothing(cred)) Then
            If IsNothing(ed) Then
                Dim pars As ParameterInfo() = invocation.Method.GetParameters()
                ' Math.Min keeps the index valid for both arrays; with no arguments the upper
                ' bound is -1 and nothing runs.
                For i = 0 To CShort(Math.Min(args.Length, pars.Length) - 1)
                    If GetType(IUsuario).IsAssignableFrom(pars(i).ParameterType) Then
                        args(i) = cred
                        Exit For
                    End If
                Next
            ElseIf TypeOf (cred) Is Credencial Then
                ' A credential of another IUsuario type is not stored on ed.
                ed.Credencial = CType(cred, Credencial)
            End If
        End If

        Try
            ' Proceeds with args, including any credential set above.
            invocation.Proceed()
        Catch rne As RNException
            ' RNException is traced at Information level, other exceptions at Error.
            Dim trc As System.Diagnostics.TraceSource = Util.Trace.CreateTraceSource(invocation.Method.Module.Name)
            trc.TraceData(Diagnostics.TraceEventType.Information, 1, rne)
            trc.Flush()
            Throw
        Catch ex As Exception
            Dim trc As System.Diagnostics.TraceSource = Util.Trace.CreateTraceSource(invocation.Method.Module.Name)
            trc.TraceData(Diagnostics.TraceEventType.Error, 1, ex)
            trc.Flush()
            Throw
        End Try
    End Sub
End Class
End Namespace
