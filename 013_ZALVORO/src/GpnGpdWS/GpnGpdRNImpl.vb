' Defines the WCF service contract through which three remote operations are called, each taking
' one wrapped request message and returning one wrapped response. All three use XmlSerializer
' formatting and declare the same known types, so their payloads follow XML schema rules rather
' than data contract rules.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace GpnGpdWS
    
    ''' <summary>
    ''' ConfigurationName is the name an endpoint in configuration must give to bind to this
    ''' contract, and the namespace set here qualifies the operation messages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://gpd.gpn.det.teltalix.com/", ConfigurationName:="GpnGpdWS.GpnGpdRNImpl")>  _
    Public Interface GpnGpdRNImpl
        
        ''' <summary>
        ''' Action is empty and ReplyAction is the wildcard, so the call carries no specific SOAP
        ''' action and accepts a reply under any action. The result is read from an element named
        ''' return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnGpdWS.consultaRequerimentosEncLote)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnGpdWS.listaLocaisEncaminhamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnGpdWS.listaAgrupadoresLocalEncam))>  _
        Function listaLocaisEncaminhamento(ByVal request As ZALVORO.GpnGpdWS.listaLocaisEncaminhamento1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnGpdWS.listaLocaisEncaminhamentoResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnGpdWS.consultaRequerimentosEncLote)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnGpdWS.listaLocaisEncaminhamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnGpdWS.listaAgrupadoresLocalEncam))>  _
        Function consultaRequerimentosEncLote(ByVal request As ZALVORO.GpnGpdWS.consultaRequerimentosEncLote1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnGpdWS.consultaRequerimentosEncLoteResponse
        
        ''' <summary>
        ''' The same three known types appear here in a different order than above, which has no
        ''' effect because known types act as a set.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnGpdWS.listaLocaisEncaminhamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnGpdWS.consultaRequerimentosEncLote)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnGpdWS.listaAgrupadoresLocalEncam))>  _
        Function listaAgrupadoresLocalEncam(ByVal request As ZALVORO.GpnGpdWS.listaAgrupadoresLocalEncam1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnGpdWS.listaAgrupadoresLocalEncamResponse
    End Interface
    
End Namespace
