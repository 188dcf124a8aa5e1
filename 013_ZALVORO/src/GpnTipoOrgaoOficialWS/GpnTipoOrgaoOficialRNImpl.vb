' Declares the WCF service contract for a SOAP service with five operations, each taking one
' request wrapper and returning one response wrapper. A caller fills a wrapper such as altera1 and
' calls the method on a channel typed by this interface. WCF serializes the wrapper with
' XmlSerializer under the interface's XML namespace, sends it with an empty SOAP action, and
' returns the reply as the declared response type. Nothing is shared between calls, and the
' contract imposes no call order.
Imports ZALVORO.GpnTipoOrgaoOficialWS
Imports System.ServiceModel

Namespace GpnTipoOrgaoOficialWS

    ''' <summary>
    ''' ConfigurationName must equal the contract attribute of a configured endpoint for WCF to bind
    ''' one to this interface. Namespace must match the one the service publishes, or the XML
    ''' elements carry a namespace it does not expect.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     ServiceContract([Namespace]:="http://tipoorgaooficial.gpn.det.teltalix.com/", ConfigurationName:="GpnTipoOrgaoOficialWS.GpnTipoOrgaoOficialRNImpl")>  _
    Public Interface GpnTipoOrgaoOficialRNImpl

        ''' <summary>
        ''' Every operation here registers the same nine known types, only in a different order, and
        ''' order has no effect. The empty Action means no SOAP action header tells the calls apart,
        ''' and ReplyAction "*" accepts any reply action.
        ''' </summary>
        <ServiceKnownType(GetType(altera)),  _
         ServiceKnownType(GetType(excluiResponse)),  _
         ServiceKnownType(GetType(exclui)),  _
         ServiceKnownType(GetType(alteraResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         ServiceKnownType(GetType(consultaSimples)),  _
         ServiceKnownType(GetType(incluiResponse)),  _
         ServiceKnownType(GetType(inclui)),  _
         OperationContract(Action:="", ReplyAction:="*"),  _
         ServiceKnownType(GetType(consultaSimplesResponse)),  _
         ServiceKnownType(GetType(lista))>  _
        Function altera(ByVal request As altera1) As <MessageParameter(Name:="return")> alteraResponse1

        ''' <summary>
        ''' OperationContract sets no Name, so the wire operation name is the method name; renaming
        ''' consultaSimples changes what the service receives.
        ''' </summary>
        <ServiceKnownType(GetType(exclui)),  _
         ServiceKnownType(GetType(consultaSimplesResponse)),  _
         OperationContract(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         ServiceKnownType(GetType(consultaSimples)),  _
         ServiceKnownType(GetType(altera)),  _
         ServiceKnownType(GetType(excluiResponse)),  _
         ServiceKnownType(GetType(inclui)),  _
         ServiceKnownType(GetType(incluiResponse)),  _
         ServiceKnownType(GetType(lista)),  _
         ServiceKnownType(GetType(alteraResponse))>  _
        Function consultaSimples(ByVal request As consultaSimples1) As <MessageParameter(Name:="return")> consultaSimplesResponse1

        ''' <summary>
        ''' Unlike the other four, lista returns a type without the 1 suffix, listaResponse, and
        ''' that type is not in the known-type list.
        ''' </summary>
        <ServiceKnownType(GetType(altera)),  _
         ServiceKnownType(GetType(consultaSimplesResponse)),  _
         OperationContract(Action:="", ReplyAction:="*"),  _
         ServiceKnownType(GetType(alteraResponse)),  _
         ServiceKnownType(GetType(exclui)),  _
         ServiceKnownType(GetType(lista)),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         ServiceKnownType(GetType(inclui)),  _
         ServiceKnownType(GetType(excluiResponse)),  _
         ServiceKnownType(GetType(incluiResponse)),  _
         ServiceKnownType(GetType(consultaSimples))>  _
        Function lista(ByVal request As lista1) As <MessageParameter(Name:="return")> listaResponse

        ''' <summary>
        ''' exclui is the only operation here with no MessageParameter on its return, so its result
        ''' keeps default naming instead of return.
        ''' </summary>
        <ServiceKnownType(GetType(inclui)),  _
         ServiceKnownType(GetType(exclui)),  _
         OperationContract(Action:="", ReplyAction:="*"),  _
         ServiceKnownType(GetType(altera)),  _
         ServiceKnownType(GetType(incluiResponse)),  _
         ServiceKnownType(GetType(consultaSimples)),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         ServiceKnownType(GetType(consultaSimplesResponse)),  _
         ServiceKnownType(GetType(lista)),  _
         ServiceKnownType(GetType(excluiResponse)),  _
         ServiceKnownType(GetType(alteraResponse))>  _
        Function exclui(ByVal request As exclui1) As excluiResponse1

        ''' <summary>
        ''' The call is synchronous: it blocks until the reply is read or the binding timeout
        ''' expires, and a SOAP fault or transport failure surfaces as an exception.
        ''' </summary>
        <System.ServiceModel.XmlSerializerFormatAttribute,  _
         ServiceKnownType(GetType(exclui)),  _
         ServiceKnownType(GetType(inclui)),  _
         OperationContract(Action:="", ReplyAction:="*"),  _
         ServiceKnownType(GetType(incluiResponse)),  _
         ServiceKnownType(GetType(altera)),  _
         ServiceKnownType(GetType(consultaSimples)),  _
         ServiceKnownType(GetType(consultaSimplesResponse)),  _
         ServiceKnownType(GetType(alteraResponse)),  _
         ServiceKnownType(GetType(lista)),  _
         ServiceKnownType(GetType(excluiResponse))>  _
        Function inclui(ByVal request As inclui1) As <MessageParameter(Name:="return")> incluiResponse1

    End Interface
End Namespace
