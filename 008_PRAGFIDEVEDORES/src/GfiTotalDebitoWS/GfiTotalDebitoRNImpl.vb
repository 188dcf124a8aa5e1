' Declares the client-side WCF contract for the total-debito SOAP service, with one operation
' pesquisaTotalDebito that sends a pesquisaTotalDebitoRequest and returns a
' pesquisaTotalDebitoResponse through XmlSerializer.
Imports System.Xml.Serialization

Namespace GfiTotalDebitoWS
    
    <CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://totaldebito.gfi.det.teltalix.com/", ConfigurationName:="GfiTotalDebitoWS.GfiTotalDebitoRNImpl")>  _
    Public Interface GfiTotalDebitoRNImpl
        
        ''' <summary>
        ''' The empty Action and ReplyAction "*" mean the client sends no specific SOAP action and
        ''' accepts any reply action.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaTotalDebito)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function pesquisaTotalDebito(ByVal request As pesquisaTotalDebitoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> pesquisaTotalDebitoResponse
        
    End Interface
    
End Namespace
