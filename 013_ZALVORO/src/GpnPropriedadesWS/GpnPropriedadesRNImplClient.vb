' A client proxy for a service contract with two operations, consulta and listaPropriedades, built
' on ClientBase, which opens and owns the channel. Each operation has two layers. The public
' function takes a propriedadesGpnED, wraps it as arg0 of a request message object and calls the
' explicit interface implementation. That implementation passes the message to MyBase.Channel. The
' response's return field is then unwrapped and handed back. The constructors only choose where
' the binding and address come from, and the call path is the same for every one of them.
Option Strict Off
Imports System.ComponentModel
Imports System.ServiceModel
Namespace GpnPropriedadesWS
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class GpnPropriedadesRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnPropriedadesWS.GpnPropriedadesRNImpl)
        Implements ZALVORO.GpnPropriedadesWS.GpnPropriedadesRNImpl
        
        ''' <summary>
        ''' Uses the endpoint configured for the contract in the application configuration;
        ''' ClientBase throws if it cannot pick a single endpoint for the contract without a name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The binding and settings come from the named configuration entry, and only the address
        ''' is replaced by the given string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Binding and address are supplied entirely in code, so no configuration entry is read.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnPropriedadesWS_GpnPropriedadesRNImpl_consulta(ByVal request As ZALVORO.GpnPropriedadesWS.consulta1) As ZALVORO.GpnPropriedadesWS.consultaResponse1 Implements ZALVORO.GpnPropriedadesWS.GpnPropriedadesRNImpl.consulta
            ' The channel is created by ClientBase on first use; communication errors and service
            ' faults propagate to the caller unchanged.
            Return MyBase.Channel.consulta(request)
        End Function
        
        Public Function consulta(ByVal arg0 As ZALVORO.GpnPropriedadesWS.propriedadesGpnED) As ZALVORO.GpnPropriedadesWS.propriedadesGpnED
            Dim inValue As ZALVORO.GpnPropriedadesWS.consulta1 = New ZALVORO.GpnPropriedadesWS.consulta1()
            inValue.arg0 = arg0
            ' The cast to the contract interface routes the call through the explicit
            ' implementation above, because the public consulta on this class takes a
            ' propriedadesGpnED and not the message type.
            Dim retVal As ZALVORO.GpnPropriedadesWS.consultaResponse1 = CType(Me,ZALVORO.GpnPropriedadesWS.GpnPropriedadesRNImpl).consulta(inValue)
            ' Brackets escape the keyword Return so the response member named return can be read.
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnPropriedadesWS_GpnPropriedadesRNImpl_listaPropriedades(ByVal request As ZALVORO.GpnPropriedadesWS.listaPropriedades1) As ZALVORO.GpnPropriedadesWS.listaPropriedadesResponse1 Implements ZALVORO.GpnPropriedadesWS.GpnPropriedadesRNImpl.listaPropriedades
            Return MyBase.Channel.listaPropriedades(request)
        End Function
        
        Public Function listaPropriedades(ByVal arg0 As ZALVORO.GpnPropriedadesWS.propriedadesGpnED) As ZALVORO.GpnPropriedadesWS.propriedadesGpnED
            Dim inValue As ZALVORO.GpnPropriedadesWS.listaPropriedades1 = New ZALVORO.GpnPropriedadesWS.listaPropriedades1()
            inValue.arg0 = arg0
            ' Same wrap, call and unwrap path as consulta, with the listaPropriedades message
            ' types; input and output are both propriedadesGpnED.
            Dim retVal As ZALVORO.GpnPropriedadesWS.listaPropriedadesResponse1 = CType(Me,ZALVORO.GpnPropriedadesWS.GpnPropriedadesRNImpl).listaPropriedades(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
