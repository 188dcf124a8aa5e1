' Declares a WCF service contract with nine operations, each taking one request type and returning
' one response type. Messages are serialized with XmlSerializer and sent with an empty SOAP
' action. Every operation names its return value "return". The registered known types are the
' request wrappers named after all nine operations, six response wrappers, and teltalixED and
' tipoProfissionalED. The six operations whose response wrapper is registered return that name
' with a "1" suffix, while the other three return a type whose name has no registered counterpart.
Option Strict On
Option Explicit On

Imports System


Namespace TelvaDor
    
    ''' <summary>
    ''' ConfigurationName is the key endpoint configuration uses to find this contract. Renaming it
    ''' without changing the configuration stops channels from being created from that
    ''' configuration. Namespace is the XML namespace the contract is published under and must keep
    ''' matching the remote service.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute(Namespace:="http://profissional.det.teltalix.com/", ConfigurationName:="TelvaDor.DetProfissionalRNImpl"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Interface DetProfissionalRNImpl
        
        ''' <summary>
        ''' Every operation in this interface lists the same seventeen known types, including
        ''' teltalixED and tipoProfissionalED, which match no operation name. Keep all the lists
        ''' identical when the service adds a type. Here the result type listaResponse has no "1"
        ''' suffix, as with pesquisaProfissionalPorAtividade and listaProfis3, and it is not among
        ''' the known types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisVinc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVincResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisVincResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProfissionalPorAtividade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(tipoProfissionalED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVinc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis3)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function lista(ByVal request As listaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse
        
        ''' <summary>
        ''' Takes pesquisaProfissionalPorAtividadeRequest and returns
        ''' pesquisaProfissionalPorAtividadeResponse. The request wrapper
        ''' pesquisaProfissionalPorAtividade is registered as a known type, but no
        ''' pesquisaProfissionalPorAtividadeResponse is, unlike the six operations whose response
        ''' wrappers are listed. XmlSerializerFormatAttribute sits in the middle of this list, and
        ''' its position among the attributes changes nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisVincResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVincResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProfissionalPorAtividade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(tipoProfissionalED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis3)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVinc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisVinc))>  _
        Function pesquisaProfissionalPorAtividade(ByVal request As pesquisaProfissionalPorAtividadeRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> pesquisaProfissionalPorAtividadeResponse
        
        ''' <summary>
        ''' Takes contaListaProfisRequest and returns contaListaProfisResponse1.
        ''' contaListaProfisResponse, the same name without the suffix, is among the registered
        ''' types, which matches the pattern of the other suffixed operations. ReplyAction "*" means
        ''' the reply is not rejected for its action header, and Action "" sends the request with an
        ''' empty one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisVincResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProfissionalPorAtividade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(tipoProfissionalED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis3)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVincResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVinc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisVinc))>  _
        Function contaListaProfis(ByVal request As contaListaProfisRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> contaListaProfisResponse1
        
        ''' <summary>
        ''' Takes listaProfisRequest and returns listaProfisResponse1, and listaProfisResponse is
        ''' registered. The interface declares no asynchronous form of this or any operation, so a
        ''' caller's thread waits for the reply. The call ends by throwing when the channel fails:
        ''' for example, a FaultException when the service answers with a SOAP error, or a
        ''' TimeoutException when the send timeout passes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisVinc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(tipoProfissionalED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis3)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVinc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVincResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisVincResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProfissionalPorAtividade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisResponse))>  _
        Function listaProfis(ByVal request As listaProfisRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaProfisResponse1
        
        ''' <summary>
        ''' Takes listaProfis3Request and returns listaProfis3Response, which has no registered
        ''' counterpart among the known types. The request wrapper listaProfis3 is registered, and
        ''' so are listaProfis and listaProfisResponse, which belong to the separate listaProfis
        ''' operation. The two operations therefore share no message types despite their similar
        ''' names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProfissionalPorAtividade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(tipoProfissionalED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVincResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVinc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisVincResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisVinc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis3)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaProfis3(ByVal request As listaProfis3Request) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaProfis3Response
        
        ''' <summary>
        ''' Takes consultaProfisRequest and returns consultaProfisResponse1.
        ''' ServiceKnownTypeAttribute hands each listed type to the XmlSerializer built for the
        ''' operation, so an element declared as a base type can carry one of them. A value of a
        ''' derived type missing from the list fails to serialize or deserialize at that point.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisVinc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVincResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisVincResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(tipoProfissionalED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis3)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProfissionalPorAtividade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVinc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED))>  _
        Function consultaProfis(ByVal request As consultaProfisRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaProfisResponse1
        
        ''' <summary>
        ''' Takes consultaNomeProfisRequest and returns consultaNomeProfisResponse1, named "return".
        ''' Action "" gives this request the same empty SOAP action as the other eight operations.
        ''' Only the message body, shaped by the request type, differs between calls to this
        ''' service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisVinc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProfissionalPorAtividade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(tipoProfissionalED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVinc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfis)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisVincResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVincResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis3))>  _
        Function consultaNomeProfis(ByVal request As consultaNomeProfisRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaNomeProfisResponse1
        
        ''' <summary>
        ''' Takes listaProfisVincRequest and returns listaProfisVincResponse1. teltalixED and
        ''' tipoProfissionalED are registered here although no operation signature names them. That
        ''' makes them available to the serializer for this operation's messages in the same way as
        ''' the wrapper types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVincResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisVinc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisVincResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(tipoProfissionalED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis3)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVinc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProfissionalPorAtividade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfisResponse))>  _
        Function listaProfisVinc(ByVal request As listaProfisVincRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaProfisVincResponse1
        
        ''' <summary>
        ''' Takes consultaProfisVincRequest and returns consultaProfisVincResponse1, and
        ''' consultaProfisVincResponse is registered. The types in the signature,
        ''' consultaProfisVincRequest and consultaProfisVincResponse1, are themselves absent from
        ''' the known-type lists. XmlSerializerFormatAttribute requires every message and known type
        ''' here to suit XmlSerializer: public, with a parameterless constructor and public
        ''' read/write members.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisVincResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProfissionalPorAtividade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(tipoProfissionalED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVincResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfisVinc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(contaListaProfisResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaNomeProfis)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProfisVinc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProfis3))>  _
        Function consultaProfisVinc(ByVal request As consultaProfisVincRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaProfisVincResponse1
        
    End Interface
    
End Namespace
