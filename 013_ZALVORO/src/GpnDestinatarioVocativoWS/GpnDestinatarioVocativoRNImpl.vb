' Declares the WCF service contract that a client channel typed by this interface uses to call the
' GpnDestinatarioVocativoWS service synchronously through five request-and-reply operations. Each
' method takes one request message type and returns one reply message type, such as
' incluiResponse1. WCF builds the SOAP body from those classes, so their attributes set the XML
' shape, not this interface. ConfigurationName is the key that an endpoint's contract setting in
' the application configuration must match. Namespace fixes the XML namespace of the contract.
Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel

Namespace GpnDestinatarioVocativoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://destinatariovocativo.gpn.det.teltalix.com/", ConfigurationName:="GpnDestinatarioVocativoWS.GpnDestinatarioVocativoRNImpl")>  _
    Public Interface GpnDestinatarioVocativoRNImpl
        
        ''' <summary>
        ''' Every operation in this contract carries the same nine ServiceKnownType entries, in a
        ''' different order each time; attribute order has no effect. These entries add the request
        ''' and response body types to the serializer, so it can recognize instances of them
        ''' wherever a base type is declared. XmlSerializerFormat makes WCF use XmlSerializer, so
        ''' the XmlType attributes on those classes govern the wire format. Action "" sends an empty
        ''' SOAP action, and ReplyAction "*" accepts a reply that carries any action.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function exclui(ByVal request As exclui1) As excluiResponse1
        
        ''' <summary>
        ''' The reply part is named "return" here and in the other operations, except exclui, whose
        ''' reply type has no MessageParameter attribute.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function inclui(ByVal request As inclui1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> incluiResponse1
        
        ''' <summary>
        ''' Here the reply type is listaResponse, while the other four operations reply with types
        ''' ending in 1; the request is still lista1.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function lista(ByVal request As lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse
        
        ''' <summary>
        ''' The known-type list is set per operation, not on the interface. Any type added for one
        ''' operation has to be added to each of them, or the operations will accept different sets
        ''' of types.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function consultaSimples(ByVal request As consultaSimples1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaSimplesResponse1
        
        ''' <summary>
        ''' Like every method here, this call blocks until the reply arrives. If the binding's
        ''' timeout runs out first, WCF raises a TimeoutException instead of returning.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function altera(ByVal request As altera1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> alteraResponse1
        
    End Interface
    
End Namespace
