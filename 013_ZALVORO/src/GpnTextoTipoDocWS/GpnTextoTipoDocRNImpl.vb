Option Strict On
Option Explicit On


Namespace GpnTextoTipoDocWS
    
    ''' <summary>
    ''' Namespace must match the service's XML target namespace exactly. ConfigurationName must
    ''' equal the contract named by the client endpoint in the configuration.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute(Namespace:="http://textotipodoc.gpn.det.teltalix.com/", ConfigurationName:="GpnTextoTipoDocWS.GpnTextoTipoDocRNImpl"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Interface GpnTextoTipoDocRNImpl
        
        ''' <summary>
        ''' All four operations here list the same six known types, in varying order, which has no
        ''' effect. XmlSerializerFormat sends the bodies through XmlSerializer.
        ''' </summary>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTextoETipoDoc)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        Function listaPorTextoETipoDoc(ByVal request As GpnTextoTipoDocWS.listaPorTextoETipoDoc1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> GpnTextoTipoDocWS.listaPorTextoETipoDocResponse
        
        ''' <summary>
        ''' lista returns listaResponse, with no 1 suffix, unlike the altera1/alteraResponse1 and
        ''' consultaSimples1/consultaSimplesResponse1 pairs. Neither listaResponse nor
        ''' listaPorTextoETipoDocResponse appears among the six known types, while lista and
        ''' listaPorTextoETipoDoc do. The unqualified GetType names resolve inside GpnTextoTipoDocWS
        ''' first, so these lista and altera are this service's types, distinct from the same-named
        ''' types under GpnSetorWS. The signatures qualify them with GpnTextoTipoDocWS for the same
        ''' reason.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTextoETipoDoc)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        Function lista(ByVal request As GpnTextoTipoDocWS.lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> GpnTextoTipoDocWS.listaResponse
        
        ''' <summary>
        ''' Action "" sends an empty SOAPAction, so the service picks the operation from the body
        ''' element. ReplyAction "*" accepts a reply with any action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTextoETipoDoc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        Function consultaSimples(ByVal request As GpnTextoTipoDocWS.consultaSimples1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> GpnTextoTipoDocWS.consultaSimplesResponse1
        
        ''' <summary>
        ''' altera takes an altera1 and returns an alteraResponse1. Unlike the three other
        ''' operations here, its return value carries no MessageParameter named "return". The call
        ''' blocks until the reply arrives. With no FaultContract declared, a service fault reaches
        ''' the caller as an untyped FaultException. A caller moving from the GpnSetorWS altera to
        ''' this one changes both the request type and the reply type, since each of the two
        ''' namespaces defines its own altera1 and alteraResponse1.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTextoETipoDoc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        Function altera(ByVal request As GpnTextoTipoDocWS.altera1) As GpnTextoTipoDocWS.alteraResponse1
        
    End Interface
    
End Namespace
