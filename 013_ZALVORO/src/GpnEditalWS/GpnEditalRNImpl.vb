Namespace GpnEditalWS
    
    ''' <summary>
    ''' Client contract for every call to the notice service. The Namespace value is the XML
    ''' namespace that qualifies each request and reply element, so it must stay equal to the
    ''' service's own namespace. A mismatch still compiles, but the service will not match the
    ''' message bodies. ConfigurationName is the key WCF uses to find this client's endpoint in the
    ''' application configuration. The endpoint's contract attribute must read exactly
    ''' GpnEditalWS.GpnEditalRNImpl; renaming either side leaves the client with no endpoint to
    ''' load. Every method here is synchronous: the caller blocks until the reply, a fault or the
    ''' binding's send timeout. Called from a Windows Forms event handler, it holds the UI thread
    ''' for that whole time. A service fault arrives as a FaultException, a transport failure as a
    ''' CommunicationException and an expired call as a TimeoutException. After a transport failure
    ''' the channel built on this contract is faulted and has to be aborted and replaced rather than
    ''' reused.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute(Namespace:="http://edital.gpn.det.teltalix.com/", ConfigurationName:="GpnEditalWS.GpnEditalRNImpl"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Interface GpnEditalRNImpl
        
        ''' <summary>
        ''' Takes cancelaEdital1 and returns cancelaEditalResponse1; both cancelaEdital and
        ''' cancelaEditalResponse are in the known-type list, so this operation belongs to the group
        ''' whose reply name ends in 1. XmlSerializerFormat makes the XML attributes on the message
        ''' types control the wire shape, not data-contract rules. ReplyAction "*" lets the client
        ''' accept a reply whatever action it carries. Every operation here repeats the same
        ''' known-type list, so a type added to one list must also be added to all the others. As
        ''' with publicaEdital, a timeout or transport failure here leaves the client unable to tell
        ''' whether the service carried out the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisEmConfirmacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.geraEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.pesquisaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCabecalho)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaProcessosEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaRodape)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacaoResponse))>  _
        Function cancelaEdital(ByVal request As cancelaEdital1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> cancelaEditalResponse1
        
        ''' <summary>
        ''' The reply type here, listaEditaisEmConfirmacaoResponse, has no numeric suffix, and no
        ''' type of that name is in the known-type list; only the request-side name
        ''' listaEditaisEmConfirmacao is. lista, geraEdital, pesquisaEdital, montaCabecalho,
        ''' listaProcessosEdital and montaRodape follow the same pattern. Every operation whose
        ''' reply type ends in 1 is one whose unsuffixed ...Response name does appear in the list.
        ''' So a reply type name cannot be derived from the operation name alone; check the
        ''' signature before renaming or adding a type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisEmConfirmacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.geraEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.pesquisaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCabecalho)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaProcessosEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaRodape)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacaoResponse))>  _
        Function listaEditaisEmConfirmacao(ByVal request As listaEditaisEmConfirmacao1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaEditaisEmConfirmacaoResponse
        
        ''' <summary>
        ''' Takes consultaDetalhesEdital1 and returns consultaDetalhesEditalResponse1.
        ''' consultaDetalhesEditalInterno and consultaDetalhesEditalOtimizado are separate
        ''' operations with their own request and reply types, so a reply from one cannot be passed
        ''' where another's is expected, even when the data looks alike. The body element of the
        ''' request decides which of the three the service runs, because the empty action gives it
        ''' nothing else to go on.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisEmConfirmacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.geraEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.pesquisaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCabecalho)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaProcessosEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaRodape)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacaoResponse))>  _
        Function consultaDetalhesEdital(ByVal request As consultaDetalhesEdital1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaDetalhesEditalResponse1
        
        ''' <summary>
        ''' Takes consultaDetalhesEditalInterno1 and returns consultaDetalhesEditalInternoResponse1.
        ''' Both unsuffixed counterparts, consultaDetalhesEditalInterno and
        ''' consultaDetalhesEditalInternoResponse, are in the known-type list, so this operation
        ''' belongs to the group whose reply name ends in 1. The reply part is named "return", as
        ''' for every operation here except enviaArquivoPublicacao.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisEmConfirmacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.geraEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.pesquisaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCabecalho)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaProcessosEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaRodape)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacaoResponse))>  _
        Function consultaDetalhesEditalInterno(ByVal request As consultaDetalhesEditalInterno1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaDetalhesEditalInternoResponse1
        
        ''' <summary>
        ''' Takes montaCorpo1 and returns montaCorpoResponse1. montaCorpo is the only one of the
        ''' three operations montaCorpo, montaCabecalho and montaRodape whose reply name ends in 1.
        ''' It is also the only one of them with its unsuffixed ...Response type in the known-type
        ''' list. Code handling the three results together cannot assume the reply types share a
        ''' naming pattern.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisEmConfirmacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.geraEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.pesquisaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCabecalho)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaProcessosEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaRodape)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacaoResponse))>  _
        Function montaCorpo(ByVal request As montaCorpo1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> montaCorpoResponse1
        
        ''' <summary>
        ''' Takes lista1 and returns listaResponse, which carries no suffix and is not in the
        ''' known-type list; lista itself is. The reply type is distinct from the replies of
        ''' listaEditaisEmConfirmacao, listaEditaisDoProcesso and listaProcessosEdital, even though
        ''' all four operation names begin with lista.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisEmConfirmacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.geraEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.pesquisaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCabecalho)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaProcessosEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaRodape)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacaoResponse))>  _
        Function lista(ByVal request As lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse
        
        ''' <summary>
        ''' Takes consultaDetalhesEditalOtimizado1 and returns
        ''' consultaDetalhesEditalOtimizadoResponse1. Both unsuffixed counterparts are in the
        ''' known-type list. Each call is one blocking round trip; the contract offers no
        ''' asynchronous variant of this or any other operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisEmConfirmacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.geraEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.pesquisaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCabecalho)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaProcessosEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaRodape)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacaoResponse))>  _
        Function consultaDetalhesEditalOtimizado(ByVal request As consultaDetalhesEditalOtimizado1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaDetalhesEditalOtimizadoResponse1
        
        ''' <summary>
        ''' Takes geraEdital1 and returns geraEditalResponse, with no suffix; geraEditalResponse is
        ''' not in the known-type list, though geraEdital is. Like every operation here it declares
        ''' no FaultContract, so a fault raised by the service reaches the caller as a plain
        ''' FaultException and not as a typed fault detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisEmConfirmacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.geraEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.pesquisaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCabecalho)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaProcessosEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaRodape)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacaoResponse))>  _
        Function geraEdital(ByVal request As geraEdital1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> geraEditalResponse
        
        ''' <summary>
        ''' Takes listaEditaisDoProcesso1 and returns listaEditaisDoProcessoResponse1. Its
        ''' unsuffixed counterparts are both in the known-type list, unlike those of
        ''' listaProcessosEdital, whose reply carries no suffix. The two operations have
        ''' near-identical names but different reply naming, so check which one a caller uses before
        ''' changing either.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisEmConfirmacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.geraEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.pesquisaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCabecalho)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaProcessosEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaRodape)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacaoResponse))>  _
        Function listaEditaisDoProcesso(ByVal request As listaEditaisDoProcesso1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaEditaisDoProcessoResponse1
        
        ''' <summary>
        ''' Takes pesquisaEdital1 and returns pesquisaEditalResponse, with no suffix and no entry of
        ''' that name in the known-type list; pesquisaEdital is listed. The reply is bounded by the
        ''' binding's maximum received message size. A result larger than that limit fails on the
        ''' client as a communication error rather than coming back truncated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisEmConfirmacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.geraEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.pesquisaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCabecalho)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaProcessosEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaRodape)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacaoResponse))>  _
        Function pesquisaEdital(ByVal request As pesquisaEdital1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> pesquisaEditalResponse
        
        ''' <summary>
        ''' Takes montaCabecalho1 and returns montaCabecalhoResponse, with no suffix. Only
        ''' montaCabecalho, not montaCabecalhoResponse, is in the known-type list. This matches
        ''' montaRodape and differs from montaCorpo.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisEmConfirmacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.geraEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.pesquisaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCabecalho)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaProcessosEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaRodape)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacaoResponse))>  _
        Function montaCabecalho(ByVal request As montaCabecalho1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> montaCabecalhoResponse
        
        ''' <summary>
        ''' Takes listaProcessosEdital1 and returns listaProcessosEditalResponse, with no suffix.
        ''' listaProcessosEditalResponse is not in the known-type list; listaProcessosEdital is.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisEmConfirmacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.geraEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.pesquisaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCabecalho)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaProcessosEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaRodape)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacaoResponse))>  _
        Function listaProcessosEdital(ByVal request As listaProcessosEdital1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaProcessosEditalResponse
        
        ''' <summary>
        ''' Takes consultaSimples1 and returns consultaSimplesResponse1. Both consultaSimples and
        ''' consultaSimplesResponse are in the known-type list. With an empty action, the request
        ''' body element is what tells the service this is consultaSimples and not one of the
        ''' consultaDetalhesEdital operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisEmConfirmacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.geraEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.pesquisaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCabecalho)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaProcessosEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaRodape)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacaoResponse))>  _
        Function consultaSimples(ByVal request As consultaSimples1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaSimplesResponse1
        
        ''' <summary>
        ''' Takes montaRodape1 and returns montaRodapeResponse, with no suffix. Only montaRodape is
        ''' in the known-type list, the same pattern as montaCabecalho.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisEmConfirmacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.geraEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.pesquisaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCabecalho)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaProcessosEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaRodape)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacaoResponse))>  _
        Function montaRodape(ByVal request As montaRodape1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> montaRodapeResponse
        
        ''' <summary>
        ''' Takes publicaEdital1 and returns publicaEditalResponse1. Both unsuffixed counterparts
        ''' are in the known-type list. The call is synchronous. If it ends in a TimeoutException or
        ''' a transport failure, the reply is lost, and the contract gives the client no way to know
        ''' whether the service acted on the request before the failure.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisEmConfirmacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.geraEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.pesquisaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCabecalho)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaProcessosEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaRodape)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacaoResponse))>  _
        Function publicaEdital(ByVal request As publicaEdital1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> publicaEditalResponse1
        
        ''' <summary>
        ''' Takes consultaLocalPublicacao1 and returns consultaLocalPublicacaoResponse1. Both
        ''' consultaLocalPublicacao and consultaLocalPublicacaoResponse are in the known-type list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisEmConfirmacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.geraEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.pesquisaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCabecalho)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaProcessosEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaRodape)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacaoResponse))>  _
        Function consultaLocalPublicacao(ByVal request As consultaLocalPublicacao1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaLocalPublicacaoResponse1
        
        ''' <summary>
        ''' Takes alteraSituacaoEdital1 and returns alteraSituacaoEditalResponse1. Both unsuffixed
        ''' counterparts are in the known-type list. As with publicaEdital, a timeout or transport
        ''' failure leaves the caller without the reply and without any sign from the contract of
        ''' whether the service applied the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisEmConfirmacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.geraEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.pesquisaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCabecalho)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaProcessosEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaRodape)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacaoResponse))>  _
        Function alteraSituacaoEdital(ByVal request As alteraSituacaoEdital1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> alteraSituacaoEditalResponse1
        
        ''' <summary>
        ''' The only operation whose return value has no MessageParameter naming it "return".
        ''' Whatever name its reply part carries comes from the reply type or from WCF's defaults.
        ''' Adding such an attribute here, or removing it from another operation, changes the XML
        ''' the client expects in the reply. Takes enviaArquivoPublicacao1 and returns
        ''' enviaArquivoPublicacaoResponse1; both unsuffixed counterparts are in the known-type
        ''' list. The request is one message, so its size counts against the binding's limits on the
        ''' service side. The send timeout also covers transmitting the whole request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.cancelaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisEmConfirmacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCorpoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaDetalhesEditalOtimizadoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.geraEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaEditaisDoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.pesquisaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaCabecalho)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.listaProcessosEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.montaRodape)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.publicaEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.consultaLocalPublicacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.alteraSituacaoEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnEditalWS.enviaArquivoPublicacaoResponse))>  _
        Function enviaArquivoPublicacao(ByVal request As enviaArquivoPublicacao1) As enviaArquivoPublicacaoResponse1
    End Interface
End Namespace
