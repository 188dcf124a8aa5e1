' Defines the client contract for a SOAP service, together with two enums used in its messages. A
' proxy or channel built on GpnRenachGidHabRNImpl turns each call into a request message. The
' argument object is written by the XmlSerializer and sent with an empty SOAP action, and the
' reply body is read back into the declared return type. Enum fields travel as member names, so
' abaPesquisaProcessoPenalidadeEnum and codigoEventoEnum must list the exact words the service
' uses, and a name absent from either makes deserialization throw. The contract itself imposes no
' order among its calls, and no state is shared between them on this side.
Namespace GpnRenachGidHabWS
    
    ''' <summary>
    ''' ConfigurationName is the contract name that a client endpoint in the application
    ''' configuration must give for WCF to bind that endpoint to this interface. Renaming the
    ''' interface alone therefore leaves configuration lookup tied to this string. Namespace is the
    ''' XML namespace WCF uses by default for the operation elements of this contract. Every
    ''' operation declares XmlSerializerFormat, so XmlSerializer attributes on the message types,
    ''' not data contract rules, decide the XML shape, including how the enums below are written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://renachgidhab.gpn.det.teltalix.com/", ConfigurationName:="GpnRenachGidHabWS.GpnRenachGidHabRNImpl")>  _
    Public Interface GpnRenachGidHabRNImpl
        
        ''' <summary>
        ''' init takes no argument and returns nothing, yet it is not marked IsOneWay, so WCF treats
        ''' it as request-reply. The caller blocks until an empty reply arrives, and a service fault
        ''' is raised to the caller as an exception. An empty Action means the request carries an
        ''' empty SOAP action, and ReplyAction * lets the client accept the reply whatever action it
        ''' carries. All five operations share this pair, so the service tells them apart by the
        ''' body element, not the action. Unlike the others, init lists no known types, since it
        ''' sends no object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Sub init()
        
        ''' <summary>
        ''' The request and the reply are whole objects of types with a 1 suffix, not the plain
        ''' atualizaAberturaRenach and atualizaAberturaRenachResponse types, which appear only in
        ''' the known-type list. The nine ServiceKnownType entries tell the XmlSerializer which
        ''' extra types may appear where a declared type is expected. The same nine entries appear
        ''' on each of the three other operations that take a request, in a different order, which
        ''' has no effect. A new type that may take a declared type's place must be added to every
        ''' one of these lists, or the serializer rejects it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProcessoHabPorIndivResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(init)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(initResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(atualizaAberturaRenach)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(atualizaAberturaRenachResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliacaoRenachOnline)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(retornaCumprimentoProcessoPorEventoEValida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abstractStringBuilder)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProcessoHabPorIndiv))>  _
        Function atualizaAberturaRenach(ByVal request As atualizaAberturaRenach1) As atualizaAberturaRenachResponse1
        
        ''' <summary>
        ''' Returns reavaliacaoRenachOnlineResponse directly rather than a suffixed type. The
        ''' MessageParameter attribute makes WCF map the result to an element named return instead
        ''' of the default name, which would be the operation name followed by Result, so this name
        ''' has to match the element the service actually sends. The request is the suffixed type
        ''' reavaliacaoRenachOnline1, while the unsuffixed reavaliacaoRenachOnline is only
        ''' registered as a known type and is never passed as the argument itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(atualizaAberturaRenach)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(init)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(initResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(atualizaAberturaRenachResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliacaoRenachOnline)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(retornaCumprimentoProcessoPorEventoEValida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abstractStringBuilder)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProcessoHabPorIndiv)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProcessoHabPorIndivResponse))>  _
        Function reavaliacaoRenachOnline(ByVal request As reavaliacaoRenachOnline1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> reavaliacaoRenachOnlineResponse
        
        ''' <summary>
        ''' Follows the same message pattern as reavaliacaoRenachOnline: a suffixed request type, a
        ''' result mapped to the element named return, and the shared set of nine known types. The
        ''' argument is retornaCumprimentoProcessoPorEventoEValida1, so the type that shares the
        ''' operation's name, listed among the known types, is not what a caller passes here. The
        ''' reply type retornaCumprimentoProcessoPorEventoEValidaResponse is not among the
        ''' registered known types, unlike the request-side type of the same name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(retornaCumprimentoProcessoPorEventoEValida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(atualizaAberturaRenach)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abstractStringBuilder)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProcessoHabPorIndiv)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(initResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProcessoHabPorIndivResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(init)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(atualizaAberturaRenachResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliacaoRenachOnline))>  _
        Function retornaCumprimentoProcessoPorEventoEValida(ByVal request As retornaCumprimentoProcessoPorEventoEValida1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> retornaCumprimentoProcessoPorEventoEValidaResponse
        
        ''' <summary>
        ''' Also names its result element return, but its reply type is the suffixed
        ''' pesquisaProcessoHabPorIndivResponse1, while the unsuffixed
        ''' pesquisaProcessoHabPorIndivResponse appears only in the known-type list. Callers
        ''' construct a pesquisaProcessoHabPorIndiv1, pass it in, and read the answer from the
        ''' object that comes back. As with the other operations, the call blocks until the reply
        ''' arrives, and a service fault is raised to the caller as an exception rather than
        ''' returned as a value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(init)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(atualizaAberturaRenach)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(atualizaAberturaRenachResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProcessoHabPorIndivResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaProcessoHabPorIndiv)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abstractStringBuilder)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliacaoRenachOnline)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(retornaCumprimentoProcessoPorEventoEValida)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(initResponse))>  _
        Function pesquisaProcessoHabPorIndiv(ByVal request As pesquisaProcessoHabPorIndiv1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> pesquisaProcessoHabPorIndivResponse1
    End Interface
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://renachgidhab.gpn.det.teltalix.com/")>  _
    Public Enum abaPesquisaProcessoPenalidadeEnum
        
        '''<remarks/>
        ABA_IDENTIFICACAO
        
        '''<remarks/>
        ABA_CRITERIOS
        
        '''<remarks/>
        ABA_AIT
        
        '''<remarks/>
        ABA_PROTOCOLO_DEFESA_RECURSO
        
        '''<remarks/>
        ABA_CONDUTOR
        
        '''<remarks/>
        CONDUTOR_COM_PROCESSO_E_SITUACAO_ATUAL
        
        '''<remarks/>
        ABA_REST
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://renachgidhab.gpn.det.teltalix.com/")>  _
    Public Enum codigoEventoEnum
        
        '''<remarks/>
        GERACAO_COMUNICADO_CUMPRIMENTO_LISTA1
        
        '''<remarks/>
        GERACAO_COMUNICADO_CUMPRIMENTO_LISTA2
        
        '''<remarks/>
        PUBLICACAO_COMUNICADO_CUMPRIMENTO
        
        '''<remarks/>
        GERACAO_CARTA_DEFERIMENTO
        
        '''<remarks/>
        EMISSAO_CARTA_DEFERIMENTO
        
        '''<remarks/>
        RELATORIO_PROCESSO_PGU
        
        '''<remarks/>
        RELATORIO_PSDDI_EMBRIAGUEZ
        
        '''<remarks/>
        ROTINA_CONFIRMACAO_NOTIF_EDITAL
        
        '''<remarks/>
        RELATORIO_SUSPENSAO
        
        '''<remarks/>
        ROTINA_PERMITIR_LIBERACAO_CNH
        
        '''<remarks/>
        ROTINA_REAVALIACAO_PROTOCOLO_GPD
        
        '''<remarks/>
        RELATORIOS_ECT
        
        '''<remarks/>
        ROTINA_IMPEDE_MEDIDAS_ADMINISTRATIVAS
        
        '''<remarks/>
        GERACAO_CARTA_RECURSO_INTEMPESTIVO
        
        '''<remarks/>
        EMISSAO_CARTA_RECURSO_INTEMPESTIVO
        
        '''<remarks/>
        ROTINA_EXAME_INAPTO_DEFINITIVO
        
        '''<remarks/>
        REAVALIACAO_BLOQUEIOS_LIBERADOS
        
        '''<remarks/>
        REAPROVEITAMENTO_RENACH
        
        '''<remarks/>
        REAVALIACAO_DILIGENCIAS
        
        '''<remarks/>
        MIGRACAO_PROCESSO
        
        '''<remarks/>
        INSTAURACAO_PROCESSO
        
        '''<remarks/>
        GERACAO_TERMO_INSTAURACAO
        
        '''<remarks/>
        GERACAO_NOTIFICACAO_POSTAL_INSTAURACAO
        
        '''<remarks/>
        RETORNO_CORREIO_NOTIFICACAO_INSTAURACAO
        
        '''<remarks/>
        CONFIRMACAO_EDITAL_INSTAURACAO
        
        '''<remarks/>
        CANCELAMENTO_EDITAL_INSTAURACAO
        
        '''<remarks/>
        PUBLICACAO_EDITAL_INSTAURACAO
        
        '''<remarks/>
        GERACAO_NOTIFICACAO_PESSOAL_INSTAURACAO
        
        '''<remarks/>
        CONFIRMACAO_NOTIFICACAO_INSTAURACAO
        
        '''<remarks/>
        GERACAO_CAPA_PROCESSO_110
        
        '''<remarks/>
        SOLICITACAO_NOTIFICACAO_POSTAL_INSTAURACAO
        
        '''<remarks/>
        EMISSAO_NOTIFICACAO_POSTAL_INSTAURACAO
        
        '''<remarks/>
        REAVALIACAO_INFRACOES
        
        '''<remarks/>
        INTEGRACAO_HAB_114
        
        '''<remarks/>
        GERACAO_DOCUMENTO_HISTORICO_115
        
        '''<remarks/>
        RETORNO_ETAPA_INSTAURACAO
        
        '''<remarks/>
        REAVALIACAO_PROCESSOS_VINCULADOS
        
        '''<remarks/>
        CONCILIACAO_BCA
        
        '''<remarks/>
        ENVIO_ARQUIVO_CORREIO_120
        
        '''<remarks/>
        CANCELAMENTO_NOTIFICACAO_POSTAL_DE_INSTAURACAO
        
        '''<remarks/>
        CANCELAMENTO_NOTIFICACAO_PESSOAL_DE_INSTAURACAO
        
        '''<remarks/>
        CANCELAMENTO_NOTIFICACAO_TACITA_DE_INSTAURACAO
        
        '''<remarks/>
        IMPRESSAO_CAPA_PROCESSO_140
        
        '''<remarks/>
        CANCELAMENTO_AUTOMATICO_PROCESSO
        
        '''<remarks/>
        EMISSAO_TERMO_CIENCIA_INST
        
        '''<remarks/>
        CONFIRMACAO_TERMO_CIENCIA_INST
        
        '''<remarks/>
        REEMISSAO_TERMO_CIENCIA_INST
        
        '''<remarks/>
        WORKLOAD_RECEBE_RETORNO_CORREIO
        
        '''<remarks/>
        WORKLOAD_IMPRESSAO_LOTE
        
        '''<remarks/>
        AVISO_GERACAO_EDITAL
        
        '''<remarks/>
        EVENTOS_AUTOMATICOS
        
        '''<remarks/>
        GERACAO_NOTIFICACAO_POSTAL_JULGAMENTO_RECURSO
        
        '''<remarks/>
        EMISSAO_NOTIFICACAO_JARI_CETRAN
        
        '''<remarks/>
        ENVIO_ARQUIVO_CORREIO_JARI_CETRAN
        
        '''<remarks/>
        RETORNO_CORREIO_GID
        
        '''<remarks/>
        PROTOCOLO_DEFESA
        
        '''<remarks/>
        PROTOCOLO_DEFESA_ANEXA
        
        '''<remarks/>
        JULGAMENTO_DEFESA
        
        '''<remarks/>
        JULGAMENTO_DEFESA_A_REVELIA_AUTOMATICO
        
        '''<remarks/>
        CANCELAMENTO_DEFESA
        
        '''<remarks/>
        CANCELAMENTO_JULGAMENTO_DEFESA
        
        '''<remarks/>
        ALTERACAO_JULGAMENTO_DEFESA
        
        '''<remarks/>
        CONFIRMACAO_JULGAMENTO_DEFESA
        
        '''<remarks/>
        CANCELAMENTO_JULGAMENTO_A_REVELIA
        
        '''<remarks/>
        JULGAMENTO_A_REVELIA_MANUAL
        
        '''<remarks/>
        GERA_RELATORIO_JULGAMENTO
        
        '''<remarks/>
        CONCELAMENTO_CONFIRMACAO_JULGAMENTO
        
        '''<remarks/>
        IMPOSICAO_RELATORIO
        
        '''<remarks/>
        ENCAMINHAMENTO_AO_RELATOR
        
        '''<remarks/>
        RECEBIMENTO_DO_RELATOR
        
        '''<remarks/>
        CANCELAMENTO_DO_ENCAMINHAMENTO_RELATOR
        
        '''<remarks/>
        CANCELAMENTO_DO_RECEBIMENTO_RELATOR
        
        '''<remarks/>
        GERA_RELATORIO_JULGAMENTO_REVELIA
        
        '''<remarks/>
        ALTERACAO_PROTOCOLO_DEFESA
        
        '''<remarks/>
        GERACAO_CARTA_DEFERIMENTO_DEFESA
        
        '''<remarks/>
        EMISSAO_CARTA_DEFERIMENTO_DEFESA
        
        '''<remarks/>
        TERMO_RENUNCIA_DEFESA
        
        '''<remarks/>
        TERMO_DESISTENCIA_DEFESA
        
        '''<remarks/>
        CANCELAMENTO_TERMO_RENUNCIA_DEFESA
        
        '''<remarks/>
        CANCELAMENTO_TERMO_DESISTENCIA_DEFESA
        
        '''<remarks/>
        INCLUSAO_PROCESSO
        
        '''<remarks/>
        IMPOSICAO_PENA
        
        '''<remarks/>
        GERACAO_TERMO_IMPOSICAO
        
        '''<remarks/>
        GERACAO_NOTIFICACAO_POSTAL_IMPOSICAO
        
        '''<remarks/>
        RETORNO_CORREIO_NOTIFICACAO_IMPOSICAO
        
        '''<remarks/>
        CONFIRMACAO_EDITAL_IMPOSICAO
        
        '''<remarks/>
        CANCELAMENTO_EDITAL_IMPOSICAO
        
        '''<remarks/>
        PUBLICACAO_EDITAL_IMPOSICAO
        
        '''<remarks/>
        GERACAO_NOTIFICACAO_PESSOAL_IMPOSICAO
        
        '''<remarks/>
        CONFIRMACAO_NOTIFICACAO_IMPOSICAO
        
        '''<remarks/>
        GERACAO_CAPA_PROCESSO_310
        
        '''<remarks/>
        SOLICITACAO_NOTIFICACAO_POSTAL_IMPOSICAO
        
        '''<remarks/>
        EMISSAO_NOTIFICACAO_POSTAL_IMPOSICAO
        
        '''<remarks/>
        CANCELAMENTO_PROCESSO
        
        '''<remarks/>
        INTEGRACAO_HAB_314
        
        '''<remarks/>
        GERACAO_DOCUMENTO_HISTORICO_315
        
        '''<remarks/>
        CARTA_AVISO
        
        '''<remarks/>
        ALTERACAO_PROCESSO_MANUAL
        
        '''<remarks/>
        PREVIA_NOTIFICACAO_POSTAL_IMPOSICAO
        
        '''<remarks/>
        RETORNO_DE_FASE
        
        '''<remarks/>
        ENVIO_ARQUIVO_CORREIO_320
        
        '''<remarks/>
        CANCELAMENTO_NOTIFICACAO_POSTAL_DE_IMPOSICAO
        
        '''<remarks/>
        CANCELAMENTO_NOTIFICACAO_PESSOAL_DE_IMPOSICAO
        
        '''<remarks/>
        CANCELAMENTO_NOTIFICACAO_TACITA_DE_IMPOSICAO
        
        '''<remarks/>
        IMPRESSAO_CAPA_PROCESSO_340
        
        '''<remarks/>
        ALTERACAO_IMPOSICAO_PENA
        
        '''<remarks/>
        ALTERACAO_TIPO_DETERMINACAO_JUDICIAL
        
        '''<remarks/>
        INFORMACAO_MEDICA
        
        '''<remarks/>
        GERACAO_EMAIL_ORGAO_ORIGEM
        
        '''<remarks/>
        VERIFICACAO_PRONTUARIO
        
        '''<remarks/>
        GERACAO_EMAIL_FUNDAMENTACAO
        
        '''<remarks/>
        EMISSAO_TERMO_CIENCIA_IMP
        
        '''<remarks/>
        CONFIRMACAO_TERMO_CIENCIA_IMP
        
        '''<remarks/>
        REEMISSAO_TERMO_CIENCIA_IMP
        
        '''<remarks/>
        PROTOCOLO_RECURSO_JARI
        
        '''<remarks/>
        JULGAMENTO_RECURSO_JARI
        
        '''<remarks/>
        GERACAO_NOTIFICACAO_POSTAL_RECURSO_JARI
        
        '''<remarks/>
        RETORNO_CORREIO_NOTIFICACAO_RECURSO_JARI
        
        '''<remarks/>
        CONFIRMACAO_EDITAL_RECURSO_JARI
        
        '''<remarks/>
        CANCELAMENTO_EDITAL_RECURSO_JARI
        
        '''<remarks/>
        PUBLICACAO_EDITAL_RECURSO_JARI
        
        '''<remarks/>
        GERACAO_NOTIFICACAO_PESSOAL_RECURSO_JARI
        
        '''<remarks/>
        CONFIRMACAO_NOTIFICACAO_RECURSO_JARI
        
        '''<remarks/>
        SOLICITACAO_NOTIFICACAO_RECURSO_JARI
        
        '''<remarks/>
        EMISSAO_NOTIFICACAO_RECURSO_JARI
        
        '''<remarks/>
        EMISSAO_CARTA_SIMPLES_RECURSO_JARI
        
        '''<remarks/>
        CANCELAMENTO_RECURSO_JARI
        
        '''<remarks/>
        CANCELAMENTO_JULGAMENTO_RECURSO_JARI
        
        '''<remarks/>
        ALTERACAO_JULGAMENTO_RECURSO_JARI
        
        '''<remarks/>
        LIBERACAO_JULGAMENTO_RECURSO_JARI
        
        '''<remarks/>
        ENCERRAMENTO_PRAZO_RECURSO_JARI
        
        '''<remarks/>
        ENVIO_ARQUIVO_CORREIO_420
        
        '''<remarks/>
        REQUERIMENTO_DE_ANTECIPACAO_JARI
        
        '''<remarks/>
        CANCELAMENTO_LIBERACAO_RECURSO_JARI
        
        '''<remarks/>
        CANCELAMENTO_NOTIFICACAO_DE_RECURSO_JARI
        
        '''<remarks/>
        CANCELAMENTO_NOTIFICACAO_PESSOAL_RECURSO_JARI
        
        '''<remarks/>
        CANCELAMENTO_REQUERIMENTO_ANTECIPACAO_JARI
        
        '''<remarks/>
        ALTERACAO_PROTOCOLO_RECURSO_JARI
        
        '''<remarks/>
        GERACAO_CARTA_DEFERIMENTO_RECURSO_JARI
        
        '''<remarks/>
        EMISSAO_CARTA_DEFERIMENTO_RECURSO_JARI
        
        '''<remarks/>
        GERACAO_CARTA_RECURSO_INTEMPESTIVO_JARI
        
        '''<remarks/>
        EMISSAO_CARTA_RECURSO_INTEMPESTIVO_JARI
        
        '''<remarks/>
        REAVALIACAO_ERRO_BCA_443
        
        '''<remarks/>
        TERMO_RENUNCIA_RECURSO_JARI
        
        '''<remarks/>
        TERMO_DESISTENCIA_RECURSO_JARI
        
        '''<remarks/>
        CANCELAMENTO_TERMO_RENUNCIA_RECURSO_JARI
        
        '''<remarks/>
        CANCELAMENTO_TERMO_DESISTENCIA_RECURSO_JARI
        
        '''<remarks/>
        PROTOCOLO_RECURSO_CETRAN
        
        '''<remarks/>
        JULGAMENTO_RECURSO_CETRAN
        
        '''<remarks/>
        GERACAO_NOTIFICACAO_POSTAL_RECURSO_CETRAN
        
        '''<remarks/>
        RETORNO_CORREIO_NOTIFICACAO_RECURSO_CETRAN
        
        '''<remarks/>
        CONFIRMACAO_EDITAL_RECURSO_CETRAN
        
        '''<remarks/>
        CANCELAMENTO_EDITAL_RECURSO_CETRAN
        
        '''<remarks/>
        PUBLICACAO_EDITAL_RECURSO_CETRAN
        
        '''<remarks/>
        GERACAO_NOTIFICACAO_PESSOAL_RECURSO_CETRAN
        
        '''<remarks/>
        CONFIRMACAO_NOTIFICACAO_RECURSO_CETRAN
        
        '''<remarks/>
        SOLICITACAO_DE_NOTIFICACAO_DE_RECURSO_CETRAN
        
        '''<remarks/>
        EMISSAO_DE_NOTIFICACAO_POSTAL_DE_RECURSO_CETRAN
        
        '''<remarks/>
        EMISSAO_DE_CARTA_SIMPLES_DE_RECURSO_CETRAN
        
        '''<remarks/>
        CANCELAMENTO_RECURSO_CETRAN
        
        '''<remarks/>
        CANCELAMENTO_JULGAMENTO_RECURSO_CETRAN
        
        '''<remarks/>
        ALTERACAO_DE_JULGAMENTO_DE_RECURSO_CETRAN
        
        '''<remarks/>
        LIBERACAO_JULGAMENTO_RECURSO_CETRAN
        
        '''<remarks/>
        ENCERRAMENTO_PRAZO_RECURSO_CETRAN
        
        '''<remarks/>
        ENVIO_ARQUIVO_CORREIO_520
        
        '''<remarks/>
        REQUERIMENTO_DE_ANTECIPACAO_CETRAN
        
        '''<remarks/>
        CANCELAMENTO_LIBERACAO_RECURSO_CETRAN
        
        '''<remarks/>
        CANCELAMENTO_NOTIFICACAO_DE_RECURSO_CETRAN
        
        '''<remarks/>
        CANCELAMENTO_NOTIFICACAO_PESSOAL_RECURSO_CETRAN
        
        '''<remarks/>
        CANCELAMENTO_REQUERIMENTO_ANTECIPACAO_CETRAN
        
        '''<remarks/>
        ALTERACAO_PROTOCOLO_RECURSO_CETRAN
        
        '''<remarks/>
        GERACAO_CARTA_DEFERIMENTO_RECURSO_CETRAN
        
        '''<remarks/>
        EMISSAO_CARTA_DEFERIMENTO_RECURSO_CETRAN
        
        '''<remarks/>
        GERACAO_CARTA_PROTOCOLO_CETRAN_OTR
        
        '''<remarks/>
        GERACAO_CARTA_RECURSO_INTEMPESTIVO_CETRAN
        
        '''<remarks/>
        EMISSAO_CARTA_RECURSO_INTEMPESTIVO_CETRAN
        
        '''<remarks/>
        TERMO_RENUNCIA_RECURSO_CETRAN
        
        '''<remarks/>
        TERMO_DESISTENCIA_RECURSO_CETRAN
        
        '''<remarks/>
        CANCELAMENTO_TERMO_RENUNCIA_RECURSO_CETRAN
        
        '''<remarks/>
        CANCELAMENTO_TERMO_DESISTENCIA_RECURSO_CETRAN
        
        '''<remarks/>
        TRANSITO_JULGADO_AIT
        
        '''<remarks/>
        INCLUSAO_IMPEDIMENTO
        
        '''<remarks/>
        RECOLHIMENTO_CNH
        
        '''<remarks/>
        FIM_PRAZO_SUSPENSAO
        
        '''<remarks/>
        ABERTURA_RENACH
        
        '''<remarks/>
        ENCERRAMENTO_RENACH
        
        '''<remarks/>
        CANCELAMENTO_RECOLHIMENTO_CNH
        
        '''<remarks/>
        ALTERACAO_RECOLHIMENTO_CNH
        
        '''<remarks/>
        INICIO_CUMPRIMENTO_PENA
        
        '''<remarks/>
        APROVEITAMENTO_RECOLHIMENTO_CNH
        
        '''<remarks/>
        APROVEITAMENTO_RENACH
        
        '''<remarks/>
        EMISSAO_DE_CNH
        
        '''<remarks/>
        REALIZACAO_DE_EXAMES
        
        '''<remarks/>
        LIBERACAO_DE_IMPEDIMENTO
        
        '''<remarks/>
        REAVALIACAO_RENACH
        
        '''<remarks/>
        REABERTURA_RENACH
        
        '''<remarks/>
        INICIO_PRAZO_SUSPENSAO
        
        '''<remarks/>
        REQ_UNIFICACAO_PENA_ENTREGUE
        
        '''<remarks/>
        CANCELAMENTO_REQ_UNIFICACAO_PENA_ENTREGUE
        
        '''<remarks/>
        UNIFICACAO_PENA
        
        '''<remarks/>
        DESUNIFICACAO_PENA
        
        '''<remarks/>
        PORTARIA_SUSPENSAO
        
        '''<remarks/>
        EMISSAO_CARTA_AVISO
        
        '''<remarks/>
        SUBSTITUICAO_CNH
        
        '''<remarks/>
        GERACAO_NOTIFICACAO_PESSOAL_48H
        
        '''<remarks/>
        CONFIRMACAO_NOTIFICACAO_48H
        
        '''<remarks/>
        RETORNO_NOTIFICACAO_PESSOAL_48H
        
        '''<remarks/>
        CANCELAMENTO_NOTIFICACAO_PESSOAL_48H
        
        '''<remarks/>
        CONFIRMACAO_EDITAL_NOTIFICACAO_48H
        
        '''<remarks/>
        LIBERACAO_CUMPRIMENTO_PENA
        
        '''<remarks/>
        APROVEITAMENTO_DIAS_CUMPRIDOS
        
        '''<remarks/>
        CONFIRMACAO_NOTIFICACAO_IMPOSICAO_ETAPA_6
        
        '''<remarks/>
        ANTECIPACAO_CUMPRIMENTO_PENA
        
        '''<remarks/>
        INCLUSAO_EF_SUSP_CASSACAO_PROCESSOS
        
        '''<remarks/>
        LIBERACAO_EF_SUSP_CASSACAO_PROCESSOS
        
        '''<remarks/>
        INICIO_CUMPRIMENTO_MEDIDA_ADMINISTRATIVA
        
        '''<remarks/>
        CASSACAO_CONDUTOR
        
        '''<remarks/>
        CUMPRIMENTO_PROCESSO_CASSACAO
        
        '''<remarks/>
        DESASSOCIACAO_CUMPRIMENTO_CASSACAO
        
        '''<remarks/>
        ALTERACAO_RENACH
        
        '''<remarks/>
        CONFIRMACAO_IMPEDIMENTO
        
        '''<remarks/>
        ALTERACAO_MANUAL_DATAS_IMPDIMENTO_OU_SUSPENSAO
        
        '''<remarks/>
        ENCERRAMENTO_AUTOMATICO_PROCESSO
        
        '''<remarks/>
        LIBERACAO_IMPEDIMENTO_702
        
        '''<remarks/>
        ENCERRAMENTO_CUMPRIMENTO_PENA
        
        '''<remarks/>
        GERACAO_TERMO_ENCERRAMENTO
        
        '''<remarks/>
        ARQUIVAMENTO_PROCESSO
        
        '''<remarks/>
        DEVOLUCAO_CNH
        
        '''<remarks/>
        ENCERRAMENTO_MANUAL_DE_PROCESSO
        
        '''<remarks/>
        CONFIRMACAO_ENCERRAMENTO
        
        '''<remarks/>
        CANCELAMENTO_SOLICITACAO_ENCERRAMENTO
        
        '''<remarks/>
        REATIVACAO_DE_PROCESSO
        
        '''<remarks/>
        ARQUIVAMENTO_DE_CNH
        
        '''<remarks/>
        RETENCAO_DE_CNH
        
        '''<remarks/>
        DESARQUIVAMENTO_DO_PROCESSO
        
        '''<remarks/>
        PRESCRICAO_DO_PROCESSO
        
        '''<remarks/>
        ENCERRAMENTO_POR_OBITO
        
        '''<remarks/>
        CANCELAMENTO_CUMPRIMENTO_PENA_717
        
        '''<remarks/>
        INTERRUPCAO_CUMPRIMENTO_PENA_718
        
        '''<remarks/>
        ALTERACAO_MOTIVO_ENCERRAMENTO_719
        
        '''<remarks/>
        GERACAO_OFICIO_ORGAO_ORIGEM
        
        '''<remarks/>
        ENVIO_OFICIO_ORGAO_ORIGEM
        
        '''<remarks/>
        ENCERRAMENTO_POR_PARECER_PGE
        
        '''<remarks/>
        FIM_FLUXO_PROCESSO
        
        '''<remarks/>
        INCLUSAO_EFEITO_SUSPENSIVO_AUTOMATICO
        
        '''<remarks/>
        INTERRUPCAO_CUMPRIMENTO_PENA_802
        
        '''<remarks/>
        LIBERACAO_IMPEDIMENTO_803
        
        '''<remarks/>
        LIBERACAO_EFEITO_SUSPENSIVO
        
        '''<remarks/>
        INCLUSAO_EFEITO_SUSPENSIVO_MANUAL
        
        '''<remarks/>
        ALTERACAO_EFEITO_SUSPENSIVO
        
        '''<remarks/>
        CANCELAMENTO_CUMPRIMENTO_PENA
        
        '''<remarks/>
        INCLUSAO_EFEITO_SUSPENSIVO_CASSACAO
        
        '''<remarks/>
        LIBERACAO_EFEITO_SUSPENSIVO_CASSACAO
        
        '''<remarks/>
        CANCELAMENTO_AUTOMATICO_PROCESSO_ETAPA_CANCELAMENTO
        
        '''<remarks/>
        ARQUIVAMENTO_PROCESSO_CANCELAMENTO
        
        '''<remarks/>
        DESARQUIVAMENTO_DO_PROCESSO_CANCELADO
        
        '''<remarks/>
        CANCELAMENTO_TERMO_CIENCIA_INSTAURACAO
        
        '''<remarks/>
        CANCELAMENTO_TERMO_CIENCIA_IMPOSICAO
        
        '''<remarks/>
        EVENTO_MANUAL_RETORNO_NOT_REC_IN
        
        '''<remarks/>
        EVENTO_MANUAL_PROCESSO_BAIXADO
        
        '''<remarks/>
        EVENTO_MANUAL_PROCESSO_BAIXADO_JUDICIALMENTE
        
        '''<remarks/>
        EVENTO_MANUAL_AJUSTE_RESOLUCAO_723
        
        '''<remarks/>
        EVENTO_MANUAL_ALTERACAO_INICIO_SUSPENSAO
    End Enum
End Namespace
