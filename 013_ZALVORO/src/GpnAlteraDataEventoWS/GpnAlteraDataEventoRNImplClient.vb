' Calls the remote alteraDataEvento and init operations through a channel held by the
' System.ServiceModel ClientBase. The constructors only choose the endpoint configuration, the
' address or the binding. The unwrapped alteraDataEvento packs its argument into a request message
' and sends it through the interface implementation to the channel. It then unpacks the reply.
Namespace GpnAlteraDataEventoWS

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class GpnAlteraDataEventoRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnAlteraDataEventoWS.GpnAlteraDataEventoRNImpl)
        Implements ZALVORO.GpnAlteraDataEventoWS.GpnAlteraDataEventoRNImpl

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Needs no configuration file entry, because the binding and the address are both supplied
        ''' in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnAlteraDataEventoWS_GpnAlteraDataEventoRNImpl_alteraDataEvento(ByVal request As ZALVORO.GpnAlteraDataEventoWS.alteraDataEvento1) As ZALVORO.GpnAlteraDataEventoWS.alteraDataEventoResponse1 Implements ZALVORO.GpnAlteraDataEventoWS.GpnAlteraDataEventoRNImpl.alteraDataEvento
            Return MyBase.Channel.alteraDataEvento(request)
        End Function

        Public Function alteraDataEvento(ByVal arg0 As ZALVORO.GpnAlteraDataEventoWS.alteraDataEventoED) As ZALVORO.GpnAlteraDataEventoWS.andamentoProcessoED
            Dim inValue As ZALVORO.GpnAlteraDataEventoWS.alteraDataEvento1 = New ZALVORO.GpnAlteraDataEventoWS.alteraDataEvento1()
            inValue.arg0 = arg0
            ' Casting Me to the contract interface dispatches to the explicit implementation
            ' above, which hands the wrapped request to the channel. Nothing here catches errors,
            ' so any failure from the remote call reaches the caller unchanged.
            Dim retVal As ZALVORO.GpnAlteraDataEventoWS.alteraDataEventoResponse1 = CType(Me,ZALVORO.GpnAlteraDataEventoWS.GpnAlteraDataEventoRNImpl).alteraDataEvento(inValue)
            ' Only the return member of the reply comes back. Its type is this namespace's
            ' andamentoProcessoED, not the class of the same name in GpnAndamentoProcessoWS.
            Return retVal.[return]
        End Function

        Public Sub init() Implements ZALVORO.GpnAlteraDataEventoWS.GpnAlteraDataEventoRNImpl.init
            MyBase.Channel.init
        End Sub
    End Class
End Namespace
