' Declares the client-side WCF contract for the devedor SOAP service with two request/reply
' operations, listaPorDtApuracaoTotalDevedor and lista, both serialized with XmlSerializer. Both
' operations register the same two known types, send an empty Action and accept a reply with any
' action. The interface holds no state and needs no call order.
Imports System.Xml.Serialization

Namespace GfiDevedorWS
    
    ''' <summary>
    ''' ConfigurationName is the contract name that endpoint entries in the application
    ''' configuration must use for WCF to match them to this interface.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://devedor.gfi.det.teltalix.com/", ConfigurationName:="GfiDevedorWS.GfiDevedorRNImpl")>  _
    Public Interface GfiDevedorRNImpl
        
        ''' <summary>
        ''' ServiceKnownType gives the serializer extra types it must handle for this operation,
        ''' beyond the declared request and reply types.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorDtApuracaoTotalDevedor)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function listaPorDtApuracaoTotalDevedor(ByVal request As listaPorDtApuracaoTotalDevedorRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaPorDtApuracaoTotalDevedorResponse
        
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorDtApuracaoTotalDevedor)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function lista(ByVal request As listaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse
        
    End Interface
    
End Namespace
