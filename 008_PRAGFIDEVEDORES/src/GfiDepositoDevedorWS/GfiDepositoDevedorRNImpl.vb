' Declares the client-side WCF contract for one SOAP operation, lista, which sends a listaRequest
' and returns a listaResponse serialized with XmlSerializer.
Imports System.Xml.Serialization

Namespace GfiDepositoDevedorWS
    
    <CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://depositodevedor.gfi.det.teltalix.com/", ConfigurationName:="GfiDepositoDevedorWS.GfiDepositoDevedorRNImpl")>  _
    Public Interface GfiDepositoDevedorRNImpl
        
        ''' <summary>
        ''' The empty Action sends the request with no specific SOAP action, and ReplyAction "*"
        ''' lets the client accept a reply carrying any action.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function lista(ByVal request As listaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse
        
    End Interface
    
End Namespace
