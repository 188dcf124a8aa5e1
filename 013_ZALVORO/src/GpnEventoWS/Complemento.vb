Option Strict Off
Option Explicit On

' Generated types this service's client needs and the other pieces of the folder lack, written
' from the operations' signatures (client methods, known types and callers), in the style of the
' sibling files.
Namespace GpnEventoWS
    
    ''' <summary>
    ''' Member names are the XML text sent and received, since no XmlEnumAttribute overrides them.
    ''' Renaming a member changes the wire value, and a name the service sends that is missing here
    ''' makes deserialization throw.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/")>  _
    Public Enum codigoEtapaKGID602Enum
        ''' <summary>
        ''' Numeric values follow declaration order from zero and never reach the XML, so only code
        ''' that stores the integer depends on this order.
        ''' </summary>
        EXAME_MEDICO
        ''' <summary>
        ''' Value 1, right after EXAME_MEDICO at 0. Inserting a member above it would turn a stored
        ''' 1 into a different stage.
        ''' </summary>
        EXAME_MEDICO_CALMETEC
        ''' <summary>
        ''' Value 2. It is a distinct wire text from EXAME_MEDICO_CALMETEC, and matching is exact
        ''' and case-sensitive.
        ''' </summary>
        EXAME_MEDICO_CETRAN
        ''' <summary>
        ''' Value 3, the first of the AVALIACAO_PSICOLOGICA group.
        ''' </summary>
        AVALIACAO_PSICOLOGICA
        ''' <summary>
        ''' Value 4.
        ''' </summary>
        AVALIACAO_PSICOLOGICA_CALMETEC
        ''' <summary>
        ''' Value 5, which closes the AVALIACAO_PSICOLOGICA group.
        ''' </summary>
        AVALIACAO_PSICOLOGICA_CETRAN
        ''' <summary>
        ''' Value 6.
        ''' </summary>
        CURSO_TEORICO_FORMACAO
        ''' <summary>
        ''' Value 7.
        ''' </summary>
        PROVA_TEORICA_FORMACAO
        ''' <summary>
        ''' Value 8. It is a separate member from CURSO_TEORICO_ATUALIZACAO at 9, with different
        ''' wire text.
        ''' </summary>
        CURSO_ATUALIZACAO
        ''' <summary>
        ''' Value 9.
        ''' </summary>
        CURSO_TEORICO_ATUALIZACAO
        ''' <summary>
        ''' Value 10. CInt(PROVA_TEORICA_ATUALIZACAO) gives 10, and CType(10,
        ''' codigoEtapaKGID602Enum) gives this member back.
        ''' </summary>
        PROVA_TEORICA_ATUALIZACAO
        ''' <summary>
        ''' Value 11.
        ''' </summary>
        APROVEITAMENTO
        ''' <summary>
        ''' Value 12. It is a separate member from CURSO_TEORICO_RECICLAGEM at 13.
        ''' </summary>
        CURSO_RECICLAGEM
        ''' <summary>
        ''' Value 13.
        ''' </summary>
        CURSO_TEORICO_RECICLAGEM
        ''' <summary>
        ''' Value 14.
        ''' </summary>
        PROVA_TEORICA_RECICLAGEM
        ''' <summary>
        ''' Value 15. The digit 2 is part of the name, so it is also part of the wire text.
        ''' </summary>
        CURSO_PRATICO_2_RODAS
        ''' <summary>
        ''' Value 16.
        ''' </summary>
        PROVA_PRATICA_2_RODAS
        ''' <summary>
        ''' Value 17.
        ''' </summary>
        CURSO_PRATICO_4_RODAS
        ''' <summary>
        ''' Value 18, the highest. CType(19, codigoEtapaKGID602Enum) does not throw, but it yields
        ''' an unnamed value that XmlSerializer refuses to write.
        ''' </summary>
        PROVA_PRATICA_4_RODAS
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://condutor.gpn.det.teltalix.com/")>  _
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

    ''' <summary>
    ''' Holds 47 members with values 0 to 46 in declaration order. Only the name goes on the wire,
    ''' so the numbers matter only to code that converts to or from Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://cumprimentocondutor.gpn.det.teltalix.com/")>  _
    Public Enum codigoResultEnum
        
        ''' <summary>
        ''' Because this member is value 0, a new or unset field of this type already reads OK. That
        ''' state is indistinguishable from an explicit OK.
        ''' </summary>
        OK
        
        ''' <summary>
        ''' Value 1, so a freshly created field of this type never reads NAO_OK.
        ''' </summary>
        NAO_OK
        
        ''' <summary>
        ''' Value 2.
        ''' </summary>
        ENTREGUE
        
        ''' <summary>
        ''' Value 3. Its wire text differs from ENTREGUE only by the NAO_ prefix, and matching is
        ''' exact.
        ''' </summary>
        NAO_ENTREGUE
        
        ''' <summary>
        ''' Value 4.
        ''' </summary>
        FIM_TENTATIVAS
        
        ''' <summary>
        ''' Value 5.
        ''' </summary>
        NAO_NOTIFICAR
        
        ''' <summary>
        ''' Value 6. NAO_NOTIFICAR comes before it at 5.
        ''' </summary>
        NOTIFICAR
        
        ''' <summary>
        ''' Value 7.
        ''' </summary>
        DEFERIDO
        
        ''' <summary>
        ''' Value 8.
        ''' </summary>
        INDEFERIDO
        
        ''' <summary>
        ''' Value 9. It is a separate member from RETORNA_FLUXO at 30, with different wire text.
        ''' </summary>
        RETORNA_FLUXO_PRINCIPAL
        
        ''' <summary>
        ''' Value 10. CInt(CUMPRE_PENA) gives 10, and CType(10, codigoResultEnum) gives it back.
        ''' </summary>
        CUMPRE_PENA
        
        ''' <summary>
        ''' Value 11.
        ''' </summary>
        NAO_AVANCA
        
        ''' <summary>
        ''' Value 12.
        ''' </summary>
        JA_POSSUI_EFEITO_SUSPENSIVO
        
        ''' <summary>
        ''' Value 13.
        ''' </summary>
        ENCERRA_PROCESSO
        
        ''' <summary>
        ''' Value 14.
        ''' </summary>
        INCLUI_EFEITO_SUSPENSIVO
        
        ''' <summary>
        ''' Value 15. It is a separate member from INCLUI_EFEITO_SUSPENSIVO at 14.
        ''' </summary>
        LIBERA_EFEITO_SUSPENSIVO
        
        ''' <summary>
        ''' Value 16.
        ''' </summary>
        AGUARDA_CONFIRMACAO
        
        ''' <summary>
        ''' Value 17.
        ''' </summary>
        CONFIRMADO
        
        ''' <summary>
        ''' Value 18.
        ''' </summary>
        EMITIR_TERMO
        
        ''' <summary>
        ''' Value 19.
        ''' </summary>
        IMPEDIR
        
        ''' <summary>
        ''' Value 20. It is a separate member from LIBERA_IMPEDIMENTO at 29 and LIBERA_CUMPRIMENTO
        ''' at 33.
        ''' </summary>
        LIBERADO
        
        ''' <summary>
        ''' Value 21.
        ''' </summary>
        EXPIRADO
        
        ''' <summary>
        ''' Value 22.
        ''' </summary>
        RECOLHE_CNH
        
        ''' <summary>
        ''' Value 23.
        ''' </summary>
        ABRE_RENACH
        
        ''' <summary>
        ''' Value 24.
        ''' </summary>
        AGUARDA_SUSPENSAO
        
        ''' <summary>
        ''' Value 25.
        ''' </summary>
        EMITE_CNH
        
        ''' <summary>
        ''' Value 26.
        ''' </summary>
        ENCERRA_RENACH
        
        ''' <summary>
        ''' Value 27.
        ''' </summary>
        APROVEITA_RENACH
        
        ''' <summary>
        ''' Value 28.
        ''' </summary>
        APROVEITA_RECOLHIMENTO
        
        ''' <summary>
        ''' Value 29.
        ''' </summary>
        LIBERA_IMPEDIMENTO
        
        ''' <summary>
        ''' Value 30. A reply reading RETORNA_FLUXO_PRINCIPAL maps to 9, not here.
        ''' </summary>
        RETORNA_FLUXO
        
        ''' <summary>
        ''' Value 31.
        ''' </summary>
        NAO_RETORNA_FLUXO
        
        ''' <summary>
        ''' Value 32.
        ''' </summary>
        FLUXO_ALTERNATIVO
        
        ''' <summary>
        ''' Value 33.
        ''' </summary>
        LIBERA_CUMPRIMENTO
        
        ''' <summary>
        ''' Value 34.
        ''' </summary>
        DEVOLVE_CNH
        
        ''' <summary>
        ''' Value 35.
        ''' </summary>
        ARQUIVA_PROCESSO
        
        ''' <summary>
        ''' Value 36.
        ''' </summary>
        REALIZA_EXAMES
        
        ''' <summary>
        ''' Value 37.
        ''' </summary>
        AGUARDA_PRAZO_RECURSO
        
        ''' <summary>
        ''' Value 38.
        ''' </summary>
        AGUARDA_JULGAMENTO
        
        ''' <summary>
        ''' Value 39.
        ''' </summary>
        FIM_FLUXO
        
        ''' <summary>
        ''' Value 40.
        ''' </summary>
        RETORNA_INSTAURACAO
        
        ''' <summary>
        ''' Value 41.
        ''' </summary>
        AGUARDA_INFORMACAO_MEDICA
        
        ''' <summary>
        ''' Value 42.
        ''' </summary>
        VERIFICA_PRONTUARIO
        
        ''' <summary>
        ''' Value 43.
        ''' </summary>
        IMPOR_PENA
        
        ''' <summary>
        ''' Value 44.
        ''' </summary>
        GERAR_OFICIO
        
        ''' <summary>
        ''' Value 45.
        ''' </summary>
        DESISTENCIA_DEFESA
        
        ''' <summary>
        ''' Value 46, the highest. CType(47, codigoResultEnum) does not throw, but it gives an
        ''' unnamed value that XmlSerializer rejects when writing.
        ''' </summary>
        AGUARDA_TRANSITO_JULGADO_AIT
    End Enum

    ''' <summary>
    ''' Contract of the service, one operation per method the client implements. Every operation is SOAP
    ''' 1.1 document/literal wrapped with an empty SOAPAction.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/", ConfigurationName:="GpnEventoWS.GpnEventoRNImpl")>  _
    Public Interface GpnEventoRNImpl
        
        ''' <summary>
        ''' With the empty SOAPAction, the service tells inclui apart from the other operations only
        ''' by the wrapper element of inclui1. ReplyAction "*" makes the client accept the reply
        ''' whatever action it carries.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function inclui(ByVal request As ZALVORO.GpnEventoWS.inclui1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnEventoWS.incluiResponse1
        
        ''' <summary>
        ''' Its return type carries no MessageParameterAttribute, unlike inclui,
        ''' executaEventoAutomatico, lista and executaOperacao.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function desativa(ByVal request As ZALVORO.GpnEventoWS.desativa1) As ZALVORO.GpnEventoWS.desativaResponse1
        
        ''' <summary>
        ''' Uses XmlSerializerFormatAttribute like the rest, so the XmlElement and XmlType
        ''' attributes on the message and enum types control the XML of this call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function executaEventoAutomatico(ByVal request As ZALVORO.GpnEventoWS.executaEventoAutomatico1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnEventoWS.executaEventoAutomaticoResponse1
        
        ''' <summary>
        ''' The response type is listaResponse, not a name ending in 1 as the other operations use,
        ''' so code that handles replies must use this exact type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function lista(ByVal request As ZALVORO.GpnEventoWS.lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnEventoWS.listaResponse
        
        ''' <summary>
        ''' Like desativa, its return type carries no MessageParameterAttribute.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function altera(ByVal request As ZALVORO.GpnEventoWS.altera1) As ZALVORO.GpnEventoWS.alteraResponse1
        
        ''' <summary>
        ''' Follows the same wrapped, empty-action pattern as the other operations, and the request
        ''' type executaOperacao1 sets the wrapper element the service dispatches on.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function executaOperacao(ByVal request As ZALVORO.GpnEventoWS.executaOperacao1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnEventoWS.executaOperacaoResponse1
        
    End Interface

End Namespace
