' Declares the WCF service contract for the GpnDetalhesProcessoPenalidadeWS service, with four
' request-and-reply operations that a client channel typed by this interface calls synchronously.
' Each method takes a single request message type and returns a single reply message type, which
' WCF turns into the SOAP body. XmlSerializerFormat on every operation means the XmlType
' attributes on the classes and enums in this namespace decide element names and namespaces.
' ConfigurationName must match the contract named by an endpoint in the application configuration,
' or a client cannot be built from that configuration.
Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel

Namespace GpnDetalhesProcessoPenalidadeWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", ConfigurationName:="GpnDetalhesProcessoPenalidadeWS.GpnDetalhesProcessoPenalidadeRNImpl")>  _
    Public Interface GpnDetalhesProcessoPenalidadeRNImpl
        
        ''' <summary>
        ''' All four operations list the same eight ServiceKnownType entries, including teltalixED.
        ''' These entries are interleaved with the other attributes in a different order each time,
        ''' which changes nothing because attribute order is not significant. The reply type here
        ''' lacks the 1 suffix that the reply types of the next three operations carry.
        ''' </summary>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaValidaPermissaoEncerramento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaDetalhesProcessoOrdenadoPorEtapa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDetalhesAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDetalhesAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemValorCampo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemValorCampoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaValidaPermissaoEncerramentoResponse))>  _
        Function listaDetalhesProcessoOrdenadoPorEtapa(ByVal request As listaDetalhesProcessoOrdenadoPorEtapa1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaDetalhesProcessoOrdenadoPorEtapaResponse
        
        ''' <summary>
        ''' Action "" sends an empty SOAP action, and ReplyAction "*" accepts a reply that carries
        ''' any action. The same pair is set on all four operations.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemValorCampoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaValidaPermissaoEncerramentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemValorCampo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDetalhesAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDetalhesAndamentoResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaValidaPermissaoEncerramento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaDetalhesProcessoOrdenadoPorEtapa)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function obtemValorCampo(ByVal request As obtemValorCampo1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> obtemValorCampoResponse1
        
        ''' <summary>
        ''' This is the only operation in this contract whose reply has no part name "return", as
        ''' with exclui in the GpnDestinatarioVocativoWS contract.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaValidaPermissaoEncerramento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemValorCampoResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDetalhesAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDetalhesAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaValidaPermissaoEncerramentoResponse)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemValorCampo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaDetalhesProcessoOrdenadoPorEtapa))>  _
        Function testaValidaPermissaoEncerramento(ByVal request As testaValidaPermissaoEncerramento1) As testaValidaPermissaoEncerramentoResponse1
        
        ''' <summary>
        ''' Known types are declared per operation here, not on the interface. A new operation needs
        ''' the full list repeated, or its serializer will not recognize those types.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaValidaPermissaoEncerramentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaValidaPermissaoEncerramento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemValorCampo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDetalhesAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemValorCampoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDetalhesAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaDetalhesProcessoOrdenadoPorEtapa))>  _
        Function consultaDetalhesAndamento(ByVal request As consultaDetalhesAndamento1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaDetalhesAndamentoResponse1
        
    End Interface
    
End Namespace
