' Declares the client-side WCF contract for the multa-devedor SOAP service with two request/reply
' operations, lista and listarDividaMulta, serialized through XmlSerializer. Both register
' listarDividaMulta and lista as known types, send an empty Action and accept a reply with any
' action. The interface holds no state.
Imports System.Xml.Serialization

Namespace GfiMultaDevedorWS
    
    <CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://multadevedor.gfi.det.teltalix.com/", ConfigurationName:="GfiMultaDevedorWS.GfiMultaDevedorRNImpl")>  _
    Public Interface GfiMultaDevedorRNImpl
        
        ''' <summary>
        ''' The known types widen what the serializer accepts for this operation beyond listaRequest
        ''' and listaResponse.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listarDividaMulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function lista(ByVal request As listaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse
        
        ''' <summary>
        ''' Same attributes as lista, so both operations share one serialization setup.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listarDividaMulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function listarDividaMulta(ByVal request As listarDividaMultaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listarDividaMultaResponse
        
    End Interface
    
End Namespace
