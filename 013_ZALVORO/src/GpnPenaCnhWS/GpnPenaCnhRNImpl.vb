' Defines the client-side WCF service contract for a remote SOAP service of penalty-related
' operations, through which a proxy or channel sends each call. Every one of the sixteen
' operations takes a single request wrapper object and returns a single response wrapper object,
' serialized with XmlSerializer rather than DataContractSerializer. The return value goes out as a
' message part named "return". Each operation carries the same list of thirty known types, so the
' serializer can resolve any of those request and response types in any call. The operations share
' no state and need no call order among them.
Imports System.Xml.Serialization

Namespace GpnPenaCnhWS
    
    ''' <summary>
    ''' ConfigurationName is the key an endpoint's contract setting must match, so renaming or
    ''' moving the interface without changing this string leaves configured endpoints unresolved.
    ''' Namespace sets the XML namespace of the operation messages, and it must match what the
    ''' remote service expects. On every operation, an empty Action sends the request with an empty
    ''' action, and ReplyAction "*" makes the client accept a reply whatever its action header says.
    ''' Because the known-type list is repeated on each operation rather than declared once, a new
    ''' known type has to be added to all sixteen lists to stay consistent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="GpnPenaCnhWS.GpnPenaCnhRNImpl", Namespace:="http://penacnh.gpn.det.teltalix.com/")>  _
    Public Interface GpnPenaCnhRNImpl
        
        '''<remarks/>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuInclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuIncluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastrada)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastradaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcessoResponse)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function consultaPenaDefaultSDDI173(ByVal request As consultaPenaDefaultSDDI1731) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaPenaDefaultSDDI173Response1
        
        '''<remarks/>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuInclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuIncluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastrada)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastradaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcessoResponse)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function consultaPenaDefaultSDDI165(ByVal request As consultaPenaDefaultSDDI1651) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaPenaDefaultSDDI165Response1
        
        '''<remarks/>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuInclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuIncluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastrada)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastradaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcessoResponse)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function consultaPenaDefaultSDDI165ARecusa(ByVal request As consultaPenaDefaultSDDI165ARecusa1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaPenaDefaultSDDI165ARecusaResponse1
        
        '''<remarks/>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuInclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuIncluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastrada)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastradaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcessoResponse)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function lista(ByVal request As lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse
        
        '''<remarks/>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuInclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuIncluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastrada)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastradaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcessoResponse)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function consultaCadastradaOuInclui(ByVal request As consultaCadastradaOuInclui1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaCadastradaOuIncluiResponse1
        
        '''<remarks/>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuInclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuIncluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastrada)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastradaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcessoResponse)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function inclui(ByVal request As inclui1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> incluiResponse1
        
        '''<remarks/>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuInclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuIncluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastrada)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastradaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcessoResponse)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function consultaSimples(ByVal request As consultaSimples1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaSimplesResponse1
        
        '''<remarks/>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuInclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuIncluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastrada)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastradaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcessoResponse)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function consultaQuantidadeAulas(ByVal request As consultaQuantidadeAulas1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaQuantidadeAulasResponse1
        
        '''<remarks/>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuInclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuIncluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastrada)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastradaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcessoResponse)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function consultaPenaDefaultPorTipoProcessoPenalidade(ByVal request As consultaPenaDefaultPorTipoProcessoPenalidade1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaPenaDefaultPorTipoProcessoPenalidadeResponse1
        
        '''<remarks/>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuInclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuIncluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastrada)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastradaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcessoResponse)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function consultaQuantidadeAulasHAB(ByVal request As consultaQuantidadeAulasHAB1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaQuantidadeAulasHABResponse1
        
        '''<remarks/>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuInclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuIncluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastrada)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastradaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcessoResponse)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function pesquisa(ByVal request As pesquisa1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> pesquisaResponse
        
        '''<remarks/>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuInclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuIncluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastrada)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastradaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcessoResponse)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function consultaPenaCadastrada(ByVal request As consultaPenaCadastrada1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaPenaCadastradaResponse1
        
        '''<remarks/>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuInclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuIncluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastrada)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastradaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcessoResponse)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function obtemPenaGenerico(ByVal request As obtemPenaGenerico1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> obtemPenaGenericoResponse1
        
        '''<remarks/>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuInclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuIncluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastrada)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastradaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcessoResponse)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function consultaPenaImposicao(ByVal request As consultaPenaImposicao1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaPenaImposicaoResponse1
        
        '''<remarks/>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuInclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuIncluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastrada)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastradaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcessoResponse)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function consultaPenaDefaultCassacao(ByVal request As consultaPenaDefaultCassacao1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaPenaDefaultCassacaoResponse1
        
        '''<remarks/>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI173Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultSDDI165ARecusaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuInclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCadastradaOuIncluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulas)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultPorTipoProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaQuantidadeAulasHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastrada)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaCadastradaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenerico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemPenaGenericoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultCassacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaDefaultParaProcessoResponse)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function consultaPenaDefaultParaProcesso(ByVal request As consultaPenaDefaultParaProcesso1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaPenaDefaultParaProcessoResponse1
    End Interface
End Namespace
