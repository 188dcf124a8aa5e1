' Declares the client-side shape of a remote SOAP service, so that a WCF channel or generated
' client built over this interface can turn each method call into one request envelope and block
' until the reply is read back. Sixteen functions each take a single request object, always of a
' type whose name ends in 1, and return a single reply object, while teste takes and returns
' nothing. Every operation shares the same Action and ReplyAction setting and is serialized by
' XmlSerializer rather than the data contract serializer. No state is kept between calls and no
' call order is enforced here, so each operation stands alone.
Option Strict On
Option Explicit On


Namespace GpnOficioWS
    
    ''' <summary>
    ''' Client-side contract for the letter service. Every operation is a blocking request-and-reply
    ''' SOAP call. The Namespace value, trailing slash included, must match the service's XML
    ''' namespace exactly. Request and reply elements are matched by namespace plus local name, so
    ''' any difference leaves the call unmatched or the reply unread. ConfigurationName is the key
    ''' that endpoint entries in the configuration file use in their contract attribute. Renaming
    ''' the interface leaves that key alone, but changing this string breaks the lookup for every
    ''' endpoint that names it. Apart from teste, each operation lists the same thirty known types,
    ''' each in a different order. The order has no effect, and a type added to the contract has to
    ''' go into every list to keep the operations alike. teltalixED is one of those known types even
    ''' though no operation carries that name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://oficio.gpn.det.teltalix.com/", ConfigurationName:="GpnOficioWS.GpnOficioRNImpl")>  _
    Public Interface GpnOficioRNImpl
        
        ''' <summary>
        ''' Takes no argument and returns nothing, but it is not declared one-way. The channel
        ''' therefore still sends a request and waits for a reply envelope before the call returns.
        ''' A fault in that reply is raised as a FaultException, and a reply that never arrives ends
        ''' in a timeout. With no parameters, WCF wraps the empty body in an element named after the
        ''' operation in the contract namespace. Because Action is empty, that element name is the
        ''' only thing in the message that tells the service which operation is meant.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Sub teste()
        
        ''' <summary>
        ''' Action is the empty string, so the outgoing message carries an empty SOAP action and the
        ''' service has to route by the root element of the body. Every operation in this interface
        ''' uses that same setting, so no two of them may end up sending the same request element.
        ''' ReplyAction set to * makes the client accept the reply whatever action it declares.
        ''' XmlSerializerFormatAttribute makes XmlSerializer map adicionaAnexosEmail1 and
        ''' adicionaAnexosEmailResponse1 through their public members and any
        ''' System.Xml.Serialization attributes on them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancela)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(previewResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(prepara)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCFC)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teste)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOficiosGeradosOuEnviadosPorCodProc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaListProcessosPorOficio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(localizar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(preview))>  _
        Function adicionaAnexosEmail(ByVal request As adicionaAnexosEmail1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> adicionaAnexosEmailResponse1
        
        ''' <summary>
        ''' Each ServiceKnownTypeAttribute registers one type with the serializer for this operation
        ''' only. That lets an instance of the type appear in the message, marked by xsi:type, where
        ''' a base type is declared. Of the thirty types listed, seventeen carry the name of an
        ''' operation (teste included) and twelve add Response to an operation name. teltalixED
        ''' makes the last one, since 17 plus 12 plus 1 gives thirty. Here the request is preview1
        ''' and the reply is previewResponse1. The unsuffixed preview and previewResponse in the
        ''' list are separate types from those two.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOficiosGeradosOuEnviadosPorCodProc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(preview)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teste)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(previewResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(prepara)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCFC)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancela)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaListProcessosPorOficio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(localizar))>  _
        Function preview(ByVal request As preview1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> previewResponse1
        
        ''' <summary>
        ''' Fourteen of the sixteen functions put MessageParameterAttribute with the name return on
        ''' their return value, but this one does not. enviarEmail is the only other operation
        ''' declared the same way. WCF reads that attribute when it builds the description of the
        ''' reply for enviaEmailOficioResponse1. Adding the attribute here, or dropping it from
        ''' another function, therefore changes the contract rather than just the layout of the
        ''' code. When editing, keep each declaration exactly as it stands unless the service itself
        ''' changes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOficiosGeradosOuEnviadosPorCodProc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(localizar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teste)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancela)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(preview)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(previewResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaListProcessosPorOficio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCFC)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(prepara)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatario))>  _
        Function enviaEmailOficio(ByVal request As enviaEmailOficio1) As enviaEmailOficioResponse1
        
        ''' <summary>
        ''' As with every operation here, the call runs synchronously on the calling thread. The
        ''' request consultaCategoriaCondutor1 is serialized and sent, and the thread then waits
        ''' until consultaCategoriaCondutorResponse1 has been deserialized or the channel gives up.
        ''' A SOAP fault from the service surfaces as a FaultException, a broken connection as a
        ''' CommunicationException and an expired send timeout as a TimeoutException. Callers that
        ''' must keep running need to catch these around the call. After a communication failure the
        ''' channel may be left faulted and unable to carry later calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teste)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(preview)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(previewResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(prepara)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCFC)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancela)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOficiosGeradosOuEnviadosPorCodProc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaListProcessosPorOficio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(localizar))>  _
        Function consultaCategoriaCondutor(ByVal request As consultaCategoriaCondutor1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaCategoriaCondutorResponse1
        
        ''' <summary>
        ''' The signature names the request type altera1 and the reply type alteraResponse1, while
        ''' altera and alteraResponse in the list below are distinct types. Known types are attached
        ''' per operation. A type added only to this list would therefore be recognized in altera
        ''' messages but not in the messages of, say, cancela. An xsi:type naming it in a reply for
        ''' one of those other operations would then make XmlSerializer throw during
        ''' deserialization. That is why a new type has to go into all sixteen lists, not only the
        ''' one being worked on.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(prepara)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCFC)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancela)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOficiosGeradosOuEnviadosPorCodProc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaListProcessosPorOficio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(preview)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teste)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(localizar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(previewResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        Function altera(ByVal request As altera1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> alteraResponse1
        
        ''' <summary>
        ''' This reply breaks the suffix pattern, because prepara returns preparaResponse rather
        ''' than a type ending in 1. preparaResponse is also absent from this list and from every
        ''' other known-type list. The same holds for the replies of listaCFC,
        ''' listaOficiosGeradosOuEnviadosPorCodProc, consultaListProcessosPorOficio and localizar.
        ''' For the eleven functions whose reply type ends in 1, the name without the suffix does
        ''' appear in the lists. For these five, the type the signature returns is the one that has
        ''' no unsuffixed partner among the known types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(prepara)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCFC)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancela)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOficiosGeradosOuEnviadosPorCodProc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaListProcessosPorOficio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(localizar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teste)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(preview)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(previewResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficioResponse))>  _
        Function prepara(ByVal request As prepara1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> preparaResponse
        
        ''' <summary>
        ''' Follows the suffixed pattern: the caller builds a consultaUltimoDestinatario1 and
        ''' receives a consultaUltimoDestinatarioResponse1, and both unsuffixed counterparts are
        ''' listed below. This list opens with enviaEmailOficio and closes with
        ''' consultaListProcessosPorOficio, and consultaUltimoDestinatario itself sits in the later
        ''' half. To compare two lists, read them as sets and check that each one holds all thirty
        ''' names exactly once. Reading them line by line will show differences everywhere without
        ''' revealing a type that is actually missing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(preview)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(prepara)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(localizar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teste)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCFC)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancela)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOficiosGeradosOuEnviadosPorCodProc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(previewResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaListProcessosPorOficio))>  _
        Function consultaUltimoDestinatario(ByVal request As consultaUltimoDestinatario1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaUltimoDestinatarioResponse1
        
        ''' <summary>
        ''' Returns listaCFCResponse directly, one of the five reply types without the 1 suffix, and
        ''' carries the explicit return name like most functions. The request listaCFC1 still
        ''' follows the suffix rule that all sixteen request parameters share, so the asymmetry lies
        ''' only on the reply side. A helper written against the type of one of the eleven suffixed
        ''' replies cannot accept this reply. The compiler rejects such a call, since
        ''' listaCFCResponse is a different type from every one of them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCFC)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teste)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(preview)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(previewResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(prepara)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancela)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOficiosGeradosOuEnviadosPorCodProc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaListProcessosPorOficio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(localizar))>  _
        Function listaCFC(ByVal request As listaCFC1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaCFCResponse
        
        ''' <summary>
        ''' Takes cancela1 and returns cancelaResponse1, and both cancela and cancelaResponse are
        ''' among the known types. Nothing in this contract marks the call as idempotent or guards
        ''' it against repeats. If a timeout fires after the request has left, the exception alone
        ''' does not tell the client whether the service acted on it. A retry sends a second,
        ''' independent request, so callers that retry this operation have to accept that the
        ''' service may receive it twice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCFC)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(previewResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(prepara)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(preview)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancela)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOficiosGeradosOuEnviadosPorCodProc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaListProcessosPorOficio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teste)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(localizar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmail))>  _
        Function cancela(ByVal request As cancela1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> cancelaResponse1
        
        ''' <summary>
        ''' Another reply without the 1 suffix: listaOficiosGeradosOuEnviadosPorCodProcResponse is
        ''' returned as is and appears in no known-type list. The request,
        ''' listaOficiosGeradosOuEnviadosPorCodProc1, does follow the suffix rule. The unsuffixed
        ''' listaOficiosGeradosOuEnviadosPorCodProc, second in the list below, is a separate type
        ''' from that request, and the two are not interchangeable as arguments. The long name must
        ''' be kept exactly as written in the method, its request type and the known-type entries.
        ''' Each spelling refers to a different declared type, so a near miss will not compile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOficiosGeradosOuEnviadosPorCodProc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaListProcessosPorOficio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCFC)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teste)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancela)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(preview)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(previewResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(prepara)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(localizar))>  _
        Function listaOficiosGeradosOuEnviadosPorCodProc(ByVal request As listaOficiosGeradosOuEnviadosPorCodProc1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaOficiosGeradosOuEnviadosPorCodProcResponse
        
        ''' <summary>
        ''' Its reply, consultaListProcessosPorOficioResponse, is the fourth of the five unsuffixed
        ''' reply types. Like the other four, it is not registered as a known type anywhere in the
        ''' interface. The request consultaListProcessosPorOficio1 follows the suffix rule. This
        ''' list ends with confirmaEmailEnviado, while localizar appears near its top. A new entry
        ''' can therefore go at any position, provided every list gets it once.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teste)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(localizar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(preview)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCFC)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(previewResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancela)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOficiosGeradosOuEnviadosPorCodProc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaListProcessosPorOficio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(prepara)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviado))>  _
        Function consultaListProcessosPorOficio(ByVal request As consultaListProcessosPorOficio1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaListProcessosPorOficioResponse
        
        ''' <summary>
        ''' Sends consultaSimples1 and returns consultaSimplesResponse1, and the list below places
        ''' consultaSimples itself last. Every function here takes its whole input as one object
        ''' rather than as separate arguments. Adding an input therefore means changing the
        ''' consultaSimples1 type, not this signature. The serialized body then changes only as far
        ''' as the public members of that type change. Callers that build the request keep compiling
        ''' unless they depend on a member that was removed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(localizar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teste)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(preview)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(previewResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(prepara)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCFC)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancela)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOficiosGeradosOuEnviadosPorCodProc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaListProcessosPorOficio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples))>  _
        Function consultaSimples(ByVal request As consultaSimples1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaSimplesResponse1
        
        ''' <summary>
        ''' Sends gera1 and returns geraResponse1, with gera and geraResponse among the known types.
        ''' The reply is a fresh object that XmlSerializer builds from the response body. Any member
        ''' whose element is missing from the reply keeps its default value, which is Nothing for
        ''' reference types unless the type's own constructor sets something else. Callers should
        ''' therefore test members for Nothing before use, and not take a returned object as proof
        ''' that every field was filled.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(localizar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(preview)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teste)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(previewResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(prepara)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCFC)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancela)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOficiosGeradosOuEnviadosPorCodProc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaListProcessosPorOficio))>  _
        Function gera(ByVal request As gera1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> geraResponse1
        
        ''' <summary>
        ''' The second function with no MessageParameterAttribute on its return, matching
        ''' enviaEmailOficio. The two names differ only slightly, enviarEmail against
        ''' enviaEmailOficio, yet they are separate operations with their own request and reply
        ''' types. An enviarEmail1 cannot be passed to enviaEmailOficio, and the compiler rejects
        ''' the attempt. On the wire they are also told apart only by their body elements, since
        ''' both send the same empty Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teste)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(preview)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(previewResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(prepara)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCFC)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancela)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOficiosGeradosOuEnviadosPorCodProc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaListProcessosPorOficio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(localizar))>  _
        Function enviarEmail(ByVal request As enviarEmail1) As enviarEmailResponse1
        
        ''' <summary>
        ''' Sends confirmaEmailEnviado1 and returns confirmaEmailEnviadoResponse1, and both
        ''' unsuffixed counterparts are in the list. The interface never ties this call to
        ''' enviarEmail or enviaEmailOficio: it declares no required session, no shared token and no
        ''' ordering. Any sequencing between sending and confirming is therefore left to the calling
        ''' code and to the service. The contract does not stop a confirmation from being called
        ''' first, or more than once.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(localizar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teste)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(preview)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(previewResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(prepara)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCFC)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancela)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOficiosGeradosOuEnviadosPorCodProc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaListProcessosPorOficio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviadoResponse))>  _
        Function confirmaEmailEnviado(ByVal request As confirmaEmailEnviado1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> confirmaEmailEnviadoResponse1
        
        ''' <summary>
        ''' Last of the five functions whose reply, here localizarResponse, lacks the 1 suffix and
        ''' is not among the known types. The request localizar1 follows the usual rule. This list
        ''' starts with gera and alteraResponse, yet another order. Like the other functions apart
        ''' from two, it carries the explicit return name, so enviaEmailOficio and enviarEmail
        ''' remain the only declarations without it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaUltimoDestinatarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancela)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOficiosGeradosOuEnviadosPorCodProc)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaEmailEnviadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(localizar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaListProcessosPorOficio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCFC)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCategoriaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(prepara)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teste)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(preview)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(previewResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviaEmailOficioResponse))>  _
        Function localizar(ByVal request As localizar1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> localizarResponse
        
    End Interface
    
End Namespace
