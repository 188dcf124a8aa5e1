' Declares the client-side WCF service contract for a remote SOAP service with thirteen
' request-reply operations. Each operation takes one request object and returns one response
' object. The caller's request object is turned into a SOAP body by XmlSerializer, and the reply
' body is read back into the matching response type. All thirteen operations use the same
' settings: an empty action, a wildcard reply action, XmlSerializer formatting and the same list
' of twenty-four known types. The interface holds no state, and nothing here requires the calls to
' happen in any order.
Imports System.Xml.Serialization

Namespace GpnDocumentoArmazenadoWS
    
    ''' <summary>
    ''' Marks the interface as a WCF service contract. The Namespace argument becomes the XML
    ''' namespace of the contract's messages. It must stay identical to the namespace the remote
    ''' service expects, or the service will not recognize the body elements it receives.
    ''' ConfigurationName is the name that a client endpoint's contract setting in the application
    ''' configuration must use. Renaming the interface leaves this name unchanged, but editing the
    ''' string breaks any endpoint that still uses the old value. A typed channel for calls can be
    ''' built with ChannelFactory(Of GpnDocumentoArmazenadoRNImpl). The GeneratedCodeAttribute only
    ''' tags the type for tools and has no effect on calls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://documentoarmazenado.gpn.det.teltalix.com/", ConfigurationName:="GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImpl")>  _
    Public Interface GpnDocumentoArmazenadoRNImpl
        
        ''' <summary>
        ''' Sends a geraEditalProcessoNaoArmazenado2Via1 request and blocks until the
        ''' geraEditalProcessoNaoArmazenado2ViaResponse1 reply has been read. Action is an empty
        ''' string, so the request carries an empty SOAP action and the service has to pick the
        ''' operation from the body's root element. All thirteen operations have the same empty
        ''' action, so the action cannot tell them apart. A ReplyAction of "*" lets the client
        ''' accept a reply whatever action it carries. XmlSerializerFormatAttribute makes
        ''' XmlSerializer, not DataContractSerializer, produce the XML. These types therefore need
        ''' public parameterless constructors and public members for everything that must be sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado2Via)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado2ViaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaImpressaoDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaImpressaoDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEvento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEventoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaDocEct)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaRGPNInfracaoEDPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaNotificacaoEntregaCNH)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPreviewEditalGerado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPreviewEditalGeradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraPreviewDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraPreviewDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoNaoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoNaoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lancaNotificacao48Horas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lancaNotificacao48HorasResponse))>  _
        Function geraEditalProcessoNaoArmazenado2Via(ByVal request As geraEditalProcessoNaoArmazenado2Via1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> geraEditalProcessoNaoArmazenado2ViaResponse1
        
        ''' <summary>
        ''' Sends a confirmaImpressaoDocumentoArmazenado1 request and returns
        ''' confirmaImpressaoDocumentoArmazenadoResponse1. Unlike most operations here, the return
        ''' type has no MessageParameterAttribute, so the reply part is not pinned to the name
        ''' "return". The only other operation in this contract shaped like this is
        ''' lancaNotificacao48Horas. Adding that attribute would change the name the client expects
        ''' for the reply part, so any change must match what the service sends. The known-type list
        ''' holds the same twenty-four entries as on the other operations. ServiceKnownTypeAttribute
        ''' applies to the operation it decorates, so a type added to one list is not known to the
        ''' others.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado2Via)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado2ViaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaImpressaoDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaImpressaoDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEvento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEventoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaDocEct)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaRGPNInfracaoEDPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaNotificacaoEntregaCNH)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPreviewEditalGerado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPreviewEditalGeradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraPreviewDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraPreviewDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoNaoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoNaoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lancaNotificacao48Horas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lancaNotificacao48HorasResponse))>  _
        Function confirmaImpressaoDocumentoArmazenado(ByVal request As confirmaImpressaoDocumentoArmazenado1) As confirmaImpressaoDocumentoArmazenadoResponse1
        
        ''' <summary>
        ''' Sends obtemDocumentoArmazenadoPorEvento1 and returns
        ''' obtemDocumentoArmazenadoPorEventoResponse1, with the reply part named "return" through
        ''' MessageParameterAttribute. The known-type list names obtemDocumentoArmazenadoPorEvento
        ''' and obtemDocumentoArmazenadoPorEventoResponse. These differ from the signature's types
        ''' by the trailing 1 and are distinct types, so a change to one does not carry over to the
        ''' other. Each ServiceKnownTypeAttribute lets XmlSerializer write and read an instance of
        ''' the named type where a member is declared as a base type or Object. Dropping an entry
        ''' makes such an instance fail to serialize on this operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado2Via)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado2ViaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaImpressaoDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaImpressaoDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEvento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEventoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaDocEct)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaRGPNInfracaoEDPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaNotificacaoEntregaCNH)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPreviewEditalGerado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPreviewEditalGeradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraPreviewDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraPreviewDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoNaoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoNaoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lancaNotificacao48Horas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lancaNotificacao48HorasResponse))>  _
        Function obtemDocumentoArmazenadoPorEvento(ByVal request As obtemDocumentoArmazenadoPorEvento1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> obtemDocumentoArmazenadoPorEventoResponse1
        
        ''' <summary>
        ''' Sends listaDocEct1 and returns listaDocEctResponse. The response type has no trailing 1
        ''' and is not in the known-type list, while the request type without its suffix,
        ''' listaDocEct, is listed. The same pattern holds for
        ''' listaRGPNInfracaoEDPorCodProcessoPenalidade and pesquisaNotificacaoEntregaCNH. The
        ''' serializer therefore knows the response only as the declared return type. That is enough
        ''' as long as the response is not sent where a base type is declared. The call is
        ''' synchronous, with no Begin/End or Task form declared for it. A caller that must not
        ''' block has to run it on its own thread or task.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado2Via)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado2ViaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaImpressaoDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaImpressaoDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEvento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEventoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaDocEct)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaRGPNInfracaoEDPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaNotificacaoEntregaCNH)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPreviewEditalGerado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPreviewEditalGeradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraPreviewDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraPreviewDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoNaoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoNaoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lancaNotificacao48Horas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lancaNotificacao48HorasResponse))>  _
        Function listaDocEct(ByVal request As listaDocEct1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaDocEctResponse
        
        ''' <summary>
        ''' Sends listaRGPNInfracaoEDPorCodProcessoPenalidade1 and returns
        ''' listaRGPNInfracaoEDPorCodProcessoPenalidadeResponse, with the reply part named "return".
        ''' Every operation uses an Action of "", so the service could not tell apart two operations
        ''' whose request bodies had the same root element and namespace. Any operation added to
        ''' this contract therefore needs a distinct request element. A SOAP fault or transport
        ''' error from the service reaches the caller as an exception thrown from this method, not
        ''' as a response object, because the signature has no other way to report failure.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado2Via)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado2ViaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaImpressaoDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaImpressaoDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEvento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEventoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaDocEct)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaRGPNInfracaoEDPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaNotificacaoEntregaCNH)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPreviewEditalGerado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPreviewEditalGeradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraPreviewDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraPreviewDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoNaoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoNaoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lancaNotificacao48Horas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lancaNotificacao48HorasResponse))>  _
        Function listaRGPNInfracaoEDPorCodProcessoPenalidade(ByVal request As listaRGPNInfracaoEDPorCodProcessoPenalidade1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaRGPNInfracaoEDPorCodProcessoPenalidadeResponse
        
        ''' <summary>
        ''' Sends pesquisaNotificacaoEntregaCNH1 and returns pesquisaNotificacaoEntregaCNHResponse.
        ''' The attribute block is a full copy of the one on every other operation, with the same
        ''' twenty-four ServiceKnownTypeAttribute entries. Thirteen operations times twenty-four
        ''' entries gives 312 entries in all. A type that must be known across the whole contract
        ''' has to be added to all thirteen lists, and removing one must also be done thirteen
        ''' times. The entries are a set of types, so their order within a list does not matter;
        ''' only which types are present does.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado2Via)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado2ViaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaImpressaoDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaImpressaoDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEvento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEventoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaDocEct)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaRGPNInfracaoEDPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaNotificacaoEntregaCNH)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPreviewEditalGerado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPreviewEditalGeradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraPreviewDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraPreviewDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoNaoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoNaoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lancaNotificacao48Horas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lancaNotificacao48HorasResponse))>  _
        Function pesquisaNotificacaoEntregaCNH(ByVal request As pesquisaNotificacaoEntregaCNH1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> pesquisaNotificacaoEntregaCNHResponse
        
        ''' <summary>
        ''' Sends obtemPreviewEditalGerado1 and returns obtemPreviewEditalGeradoResponse1 under the
        ''' reply part name "return". With the XmlSerializer format, a member added to the request
        ''' type is sent only if XmlSerializer can see it. It must be a public field, or a public
        ''' property with both a getter and a setter. A read-only property is silently left out of
        ''' the request. In the other direction, reply elements that match no member of the response
        ''' type are skipped, not rejected, so a reply with extra elements still deserializes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado2Via)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado2ViaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaImpressaoDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaImpressaoDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEvento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEventoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaDocEct)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaRGPNInfracaoEDPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaNotificacaoEntregaCNH)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPreviewEditalGerado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPreviewEditalGeradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraPreviewDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraPreviewDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoNaoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoNaoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lancaNotificacao48Horas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lancaNotificacao48HorasResponse))>  _
        Function obtemPreviewEditalGerado(ByVal request As obtemPreviewEditalGerado1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> obtemPreviewEditalGeradoResponse1
        
        ''' <summary>
        ''' Sends geraPreviewDocumentoArmazenado1 and returns
        ''' geraPreviewDocumentoArmazenadoResponse1. The known-type list includes this operation's
        ''' own unsuffixed request and response types and those of the other operations. The
        ''' serializer for this call is therefore also prepared for the other operations' types. The
        ''' ReplyAction of "*" means the client does not compare the reply's action with an expected
        ''' value. A reply is accepted under any action, and only the shape of its body decides
        ''' whether it deserializes into the response type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado2Via)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado2ViaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaImpressaoDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaImpressaoDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEvento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEventoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaDocEct)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaRGPNInfracaoEDPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaNotificacaoEntregaCNH)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPreviewEditalGerado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPreviewEditalGeradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraPreviewDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraPreviewDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoNaoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoNaoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lancaNotificacao48Horas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lancaNotificacao48HorasResponse))>  _
        Function geraPreviewDocumentoArmazenado(ByVal request As geraPreviewDocumentoArmazenado1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> geraPreviewDocumentoArmazenadoResponse1
        
        ''' <summary>
        ''' Sends obtemDocumentoArmazenado1 and returns obtemDocumentoArmazenadoResponse1 with the
        ''' reply part named "return". The call returns only after the whole reply has been read, so
        ''' the receive timeout of the binding in use bounds how long it can wait. A timeout ends
        ''' the call with an exception, and no response object is returned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado2Via)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado2ViaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaImpressaoDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaImpressaoDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEvento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEventoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaDocEct)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaRGPNInfracaoEDPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaNotificacaoEntregaCNH)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPreviewEditalGerado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPreviewEditalGeradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraPreviewDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraPreviewDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoNaoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoNaoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lancaNotificacao48Horas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lancaNotificacao48HorasResponse))>  _
        Function obtemDocumentoArmazenado(ByVal request As obtemDocumentoArmazenado1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> obtemDocumentoArmazenadoResponse1
        
        ''' <summary>
        ''' Sends obtemDocumentoArmazenadoPorEdital1 and returns
        ''' obtemDocumentoArmazenadoPorEditalResponse1, naming the reply part "return". Its request
        ''' and reply types are separate from those of obtemDocumentoArmazenado and
        ''' obtemDocumentoArmazenadoPorEvento. Each of the three takes and returns its own types, so
        ''' a change to one leaves the other two untouched. An object built for one of them cannot
        ''' be passed to another.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado2Via)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado2ViaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaImpressaoDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaImpressaoDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEvento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEventoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaDocEct)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaRGPNInfracaoEDPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaNotificacaoEntregaCNH)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPreviewEditalGerado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPreviewEditalGeradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraPreviewDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraPreviewDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoNaoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoNaoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lancaNotificacao48Horas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lancaNotificacao48HorasResponse))>  _
        Function obtemDocumentoArmazenadoPorEdital(ByVal request As obtemDocumentoArmazenadoPorEdital1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> obtemDocumentoArmazenadoPorEditalResponse1
        
        ''' <summary>
        ''' Sends geraDocumentoNaoArmazenado1 and returns geraDocumentoNaoArmazenadoResponse1 under
        ''' the reply part name "return". Like every operation in this contract, it is a two-way
        ''' call. OperationContractAttribute leaves IsOneWay at its default of False, so the caller
        ''' always waits for a reply before the method returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado2Via)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado2ViaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaImpressaoDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaImpressaoDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEvento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEventoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaDocEct)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaRGPNInfracaoEDPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaNotificacaoEntregaCNH)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPreviewEditalGerado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPreviewEditalGeradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraPreviewDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraPreviewDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoNaoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoNaoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lancaNotificacao48Horas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lancaNotificacao48HorasResponse))>  _
        Function geraDocumentoNaoArmazenado(ByVal request As geraDocumentoNaoArmazenado1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> geraDocumentoNaoArmazenadoResponse1
        
        ''' <summary>
        ''' Sends geraEditalProcessoNaoArmazenado1 and returns
        ''' geraEditalProcessoNaoArmazenadoResponse1 with the reply part named "return". The
        ''' separate operation geraEditalProcessoNaoArmazenado2Via has its own request and response
        ''' types, and the two signatures share no type. A caller must build the request type that
        ''' matches the operation it calls and cannot reuse one request object for both.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado2Via)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado2ViaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaImpressaoDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaImpressaoDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEvento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEventoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaDocEct)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaRGPNInfracaoEDPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaNotificacaoEntregaCNH)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPreviewEditalGerado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPreviewEditalGeradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraPreviewDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraPreviewDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoNaoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoNaoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lancaNotificacao48Horas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lancaNotificacao48HorasResponse))>  _
        Function geraEditalProcessoNaoArmazenado(ByVal request As geraEditalProcessoNaoArmazenado1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> geraEditalProcessoNaoArmazenadoResponse1
        
        ''' <summary>
        ''' Sends lancaNotificacao48Horas1 and returns lancaNotificacao48HorasResponse1. Like
        ''' confirmaImpressaoDocumentoArmazenado, its return type has no MessageParameterAttribute.
        ''' These two are the only operations whose reply part is not given the name "return" here.
        ''' The interface holds no state, so nothing here ties this call to an earlier one. Any
        ''' order between calls is left to the caller and the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado2Via)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado2ViaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaImpressaoDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaImpressaoDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEvento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEventoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaDocEct)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaRGPNInfracaoEDPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaNotificacaoEntregaCNH)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPreviewEditalGerado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPreviewEditalGeradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraPreviewDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraPreviewDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemDocumentoArmazenadoPorEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoNaoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoNaoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraEditalProcessoNaoArmazenadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lancaNotificacao48Horas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lancaNotificacao48HorasResponse))>  _
        Function lancaNotificacao48Horas(ByVal request As lancaNotificacao48Horas1) As lancaNotificacao48HorasResponse1
        
    End Interface
    
End Namespace
