Option Strict Off
Option Explicit On

' Generated types this service's client needs and the other pieces of the folder lack, written
' from the operations' signatures (client methods, known types and callers), in the style of the
' sibling files.
Namespace GpnProcessoPenalidadeManualWS
    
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>  _
    Public Enum codigoTipoProcessoPenalidadeEnum
        ''' <summary>
        ''' No values are given, so members count up from 0 in declaration order, and this first
        ''' member is 0. A field of this enum type that has never been assigned also holds 0, so an
        ''' unset value goes out as this member's name.
        ''' </summary>
        DETERMINACAO_JUDICIAL
        ''' <summary>
        ''' Underlying value 1. Inserting a member above this one raises its number and every later
        ''' number by one. The XML does not change, because it carries names, but code that casts
        ''' stored integers to this enum would then land on different members.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_PONTOS
        ''' <summary>
        ''' Value 2. XmlSerializer matches incoming text to member names case-sensitively, so this
        ''' name sent in a different letter case does not match any member.
        ''' </summary>
        CANCELAMENTO_CNH_DEFINITIVA
        RESTRICAO_ADMINISTRATIVA
        MEDIDA_ADMINISTRATIVA
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO
        PENALIDADE_OUTROS_ESTADOS
        PROCESSO_CASSACAO_CNH
        ''' <summary>
        ''' Value 8. It is a separate member from DETERMINACAO_JUDICIAL (0) and
        ''' DETERMINACAO_JUDICIAL_OUTROS (16), so a test against one of them does not match the
        ''' other two.
        ''' </summary>
        DETERMINACAO_JUDICIAL_POR_CONDENACAO
        ''' <summary>
        ''' Value 9. SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO is 5, and this member and the later ones
        ''' whose names extend that name are separate values. A check against 5 alone does not cover
        ''' them.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_EXCESSO_VELOCIDADE
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_173
        CASSACAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_162
        CASSACAO_DIREITO_DIRIGIR_MANUAL
        CASSACAO_DIREITO_DIRIGIR_REINCIDENCIA
        CONDUTOR_ENVOLVIDO_EM_ACIDENTE_GRAVE
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_210
        ''' <summary>
        ''' Value 16. The three DETERMINACAO_JUDICIAL members sit at 0, 8 and 16, so a range test on
        ''' underlying values does not group them. Only their names share a prefix.
        ''' </summary>
        DETERMINACAO_JUDICIAL_OUTROS
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_165_A
        ''' <summary>
        ''' This member and the four after it take the values 18 through 22, one per name, in the
        ''' order listed.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_I
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_II
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_III
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_IV
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_V
        ''' <summary>
        ''' Value 23. It comes right after the 244 group, so adding a sixth 244 member just above it
        ''' would move it to 24.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_253_A
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_165_B
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_170
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_174
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_175
        ''' <summary>
        ''' This member and the four after it take the values 28 through 32 in the order listed.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_I
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_II
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_III
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_IV
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_V
        ''' <summary>
        ''' Last member, with underlying value 33: there are 34 members, numbered 0 to 33. A member
        ''' appended after it would get 34 and leave all existing numbers unchanged, which makes
        ''' appending the least disruptive place for an addition.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_191
    End Enum

    ''' <summary>
    ''' Known type of the consultaGeracaoNotificacaoPessoalImposicao request: arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>  _
    Public Class consultaGeracaoNotificacaoPessoalImposicao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing field for arg0, Nothing on a new instance. The setter stores whatever
        ''' processoPenalidadeED it is given without any check. While this field is Nothing,
        ''' XmlSerializer writes no arg0 element.
        ''' </summary>
        Private arg0Field As processoPenalidadeED

        ''' <summary>
        ''' Order 0 is the one position in this type. The unqualified form writes arg0 without a
        ''' namespace, even though the class has an XmlType namespace, so a reader looking for a
        ''' namespaced arg0 would not find it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property arg0() As processoPenalidadeED
            Get
                ' Returns the stored record itself. Later edits made inside that record do not
                ' raise PropertyChanged here; only a new assignment through the setter does.
                Return Me.arg0Field
            End Get
            Set
                ' Set has no parameter list, so VB supplies the implicit value parameter with the
                ' property's type. The field is written before the notification, so a handler that
                ' reads arg0 sees the new record.
                Me.arg0Field = value
                ' The literal must match the property name. Assigning the same record again still
                ' raises the event, because the old and new values are never compared.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Event required by INotifyPropertyChanged. In this class the arg0 setter raises it with
        ''' the name "arg0".
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The arg0 setter sends its notification through here. The method is Protected, so it can
        ''' be called from this class and from derived classes, but not from outside callers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Passes Me as the sender, so one handler attached to several instances can tell which
            ' one changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request message for consultaGeracaoNotificacaoPessoalImposicao. The values travel as arg0 inside
    ''' a consultaGeracaoNotificacaoPessoalImposicao wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaGeracaoNotificacaoPessoalImposicao", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaGeracaoNotificacaoPessoalImposicao1
        
        ''' <summary>
        ''' MessageBodyMember puts arg0 at Order 0 inside the wrapper element. The wrapper name and
        ''' namespace are the same as on the consultaGeracaoNotificacaoPessoalImposicao class above.
        ''' This is a public field, not a property, so assigning it raises no change notification.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        ''' <summary>
        ''' The client's consultaGeracaoNotificacaoPessoalImposicao builds its request with this
        ''' constructor and assigns arg0 afterwards. Until then arg0 is Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills arg0 in one step. It has the same effect as the parameterless constructor followed
        ''' by an assignment.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            ' Me.arg0 is the field. The bare arg0 on the right is the parameter, which shadows the
            ' field inside this constructor.
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Known type of the consultaGeracaoNotificacaoPessoalImposicao reply: the return value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>  _
    Public Class consultaGeracaoNotificacaoPessoalImposicaoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the record from the reply. It stays Nothing when the reply had no return element.
        ''' </summary>
        Private returnField As processoPenalidadeED

        ''' <summary>
        ''' The element name "return" comes from the property name. The brackets around it in VB
        ''' only escape the keyword and do not appear in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property [return]() As processoPenalidadeED
            Get
                Return Me.returnField
            End Get
            Set
                ' The field is stored first and the notification follows, so handlers read the new
                ' record.
                Me.returnField = value
                ' The literal is "return" without brackets. That is the property name that binding
                ' and PropertyChanged handlers see.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        ''' <summary>
        ''' Event for INotifyPropertyChanged. The return setter above raises it after each
        ''' assignment.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Reply of consultaGeracaoNotificacaoPessoalImposicao. The result arrives in a return element
    ''' inside consultaGeracaoNotificacaoPessoalImposicaoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaGeracaoNotificacaoPessoalImposicaoResponse", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaGeracaoNotificacaoPessoalImposicaoResponse1
        
        ''' <summary>
        ''' Order 0 body member read from the reply wrapper. The client's
        ''' consultaGeracaoNotificacaoPessoalImposicao hands this field's value to its caller as the
        ''' method result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As processoPenalidadeED
        
        ''' <summary>
        ''' Creates an empty reply object; [return] stays Nothing until it is filled.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter needs the same bracket escaping as the field, because return is a VB
        ''' keyword.
        ''' </summary>
        Public Sub New(ByVal [return] As processoPenalidadeED)
            MyBase.New
            ' Me.[return] is the field; the unqualified [return] is the parameter.
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Known type of the consultaGeracaoNotificacaoPessoalInstauracao request: arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>  _
    Public Class consultaGeracaoNotificacaoPessoalInstauracao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Same layout as the imposicao request type above, but a separate type with its own XML
        ''' type name. The arg0 payload type, processoPenalidadeED, is the same.
        ''' </summary>
        Private arg0Field As processoPenalidadeED

        ''' <summary>
        ''' Order 0 with unqualified form: the arg0 child carries no namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property arg0() As processoPenalidadeED
            Get
                ' Returns the stored reference; nothing is cloned here.
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raises "arg0" after storing the value, even when the same record is assigned
                ' again.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Event for INotifyPropertyChanged; handlers receive the name of the property that
        ''' changed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent skips the call when no handler is attached, so setting arg0 on an unbound
            ' instance costs only the argument allocation.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request message for consultaGeracaoNotificacaoPessoalInstauracao. The values travel as arg0
    ''' inside a consultaGeracaoNotificacaoPessoalInstauracao wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaGeracaoNotificacaoPessoalInstauracao", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaGeracaoNotificacaoPessoalInstauracao1
        
        ''' <summary>
        ''' Body member arg0 at Order 0. The client's consultaGeracaoNotificacaoPessoalInstauracao
        ''' sets it from its own argument before the request is sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing. The client assigns it right after construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience form that sets arg0 when the request is created.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Known type of the consultaGeracaoNotificacaoPessoalInstauracao reply: the return value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>  _
    Public Class consultaGeracaoNotificacaoPessoalInstauracaoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The record from the reply. It is Nothing until a return element is read or the setter
        ''' runs.
        ''' </summary>
        Private returnField As processoPenalidadeED

        ''' <summary>
        ''' Order 0 with unqualified form; this is the reply type's single element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property [return]() As processoPenalidadeED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Uses the bracket-free name "return", matching what binding sees for the escaped
                ' property.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is this reply instance; the event arguments carry only the property name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Reply of consultaGeracaoNotificacaoPessoalInstauracao. The result arrives in a return element
    ''' inside consultaGeracaoNotificacaoPessoalInstauracaoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaGeracaoNotificacaoPessoalInstauracaoResponse", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaGeracaoNotificacaoPessoalInstauracaoResponse1
        
        ''' <summary>
        ''' Read from the reply wrapper and handed back as the result of the client's
        ''' consultaGeracaoNotificacaoPessoalInstauracao.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As processoPenalidadeED
        
        ''' <summary>
        ''' Creates the reply with [return] as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Brackets escape the keyword, so this parameter and the field share the name return.
        ''' </summary>
        Public Sub New(ByVal [return] As processoPenalidadeED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for consultaGeracaoNotificacaoPostalImposicao. The values travel as arg0 inside
    ''' a consultaGeracaoNotificacaoPostalImposicao wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaGeracaoNotificacaoPostalImposicao", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaGeracaoNotificacaoPostalImposicao1
        
        ''' <summary>
        ''' Carries processoPenalidadeED, the same payload type as the two personal-notification
        ''' queries above, under its own wrapper name. The client's
        ''' consultaGeracaoNotificacaoPostalImposicao fills it before sending.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        ''' <summary>
        ''' arg0 is Nothing until the client method assigns it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets arg0 when the request is created.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of consultaGeracaoNotificacaoPostalImposicao. The result arrives in a return element
    ''' inside consultaGeracaoNotificacaoPostalImposicaoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaGeracaoNotificacaoPostalImposicaoResponse", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaGeracaoNotificacaoPostalImposicaoResponse1
        
        ''' <summary>
        ''' The reply's processoPenalidadeED. The client returns it directly from
        ''' consultaGeracaoNotificacaoPostalImposicao.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As processoPenalidadeED
        
        ''' <summary>
        ''' [return] starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As processoPenalidadeED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for consultaOrigemMedidaAdm. The values travel as arg0 inside a
    ''' consultaOrigemMedidaAdm wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaOrigemMedidaAdm", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaOrigemMedidaAdm1
        
        ''' <summary>
        ''' The payload is an origemMedidaAdmED, which is also the reply type of this operation, so
        ''' the request and the reply carry the same record type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As origemMedidaAdmED
        
        ''' <summary>
        ''' The client's consultaOrigemMedidaAdm uses this constructor and then sets arg0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets arg0 to the given origemMedidaAdmED at construction.
        ''' </summary>
        Public Sub New(ByVal arg0 As origemMedidaAdmED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of consultaOrigemMedidaAdm. The result arrives in a return element inside
    ''' consultaOrigemMedidaAdmResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaOrigemMedidaAdmResponse", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaOrigemMedidaAdmResponse1
        
        ''' <summary>
        ''' The reply's origemMedidaAdmED, built by reading the reply XML, not taken from the
        ''' request's arg0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As origemMedidaAdmED
        
        ''' <summary>
        ''' [return] starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As origemMedidaAdmED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for consultaPenaResultante. The values travel as arg0 inside a
    ''' consultaPenaResultante wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPenaResultante", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaPenaResultante1
        
        ''' <summary>
        ''' The request takes a processoPenalidadeManualED. Of that record, XmlSerializer writes the
        ''' members that are not Nothing and the value members whose Specified flag is True.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeManualED
        
        ''' <summary>
        ''' Used by the client's consultaPenaResultante; arg0 is set after construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As processoPenalidadeManualED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of consultaPenaResultante. The result arrives in a return element inside
    ''' consultaPenaResultanteResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPenaResultanteResponse", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaPenaResultanteResponse1
        
        ''' <summary>
        ''' The reply type is penaCnhED, the same type as the three pena properties on
        ''' processoPenalidadeManualED. The client does not store this value into any of them; it
        ''' only returns it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As penaCnhED
        
        ''' <summary>
        ''' [return] starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As penaCnhED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Known type of the consultaPorCodProcessoPenalidade request: arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>  _
    Public Class consultaPorCodProcessoPenalidade
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Argument record of type processoPenalidadeManualED. The whole record travels, but a
        ''' value member such as codProcessoPenalidade goes out only if its Specified flag is True.
        ''' </summary>
        Private arg0Field As processoPenalidadeManualED

        ''' <summary>
        ''' Order 0, unqualified: arg0 is written without a namespace inside the type's element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property arg0() As processoPenalidadeManualED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Stores the record reference and then notifies listeners.
                Me.arg0Field = value
                ' The literal "arg0" must stay in step with the property name.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Event for INotifyPropertyChanged. It fires on assignment to arg0, not on changes inside
        ''' the record.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request message for consultaPorCodProcessoPenalidade. The values travel as arg0 inside a
    ''' consultaPorCodProcessoPenalidade wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPorCodProcessoPenalidade", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaPorCodProcessoPenalidade1
        
        ''' <summary>
        ''' Body member at Order 0 of the consultaPorCodProcessoPenalidade request. The client
        ''' wrapper sets it from the caller's record.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeManualED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets arg0 at construction; same effect as the parameterless form plus an assignment.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeManualED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Known type of the consultaPorCodProcessoPenalidadeAndTpSituacao request: arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>  _
    Public Class consultaPorCodProcessoPenalidadeAndTpSituacao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Same record type as in consultaPorCodProcessoPenalidade. The record's tpSituacao goes
        ''' out only when tpSituacaoSpecified is True, so setting the number alone sends no
        ''' situation value.
        ''' </summary>
        Private arg0Field As processoPenalidadeManualED

        ''' <summary>
        ''' Single element at Order 0, unqualified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property arg0() As processoPenalidadeManualED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Notifies after storing, so a handler reading arg0 gets the new record.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Event for INotifyPropertyChanged, raised by the arg0 setter.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request message for consultaPorCodProcessoPenalidadeAndTpSituacao. The values travel as arg0
    ''' inside a consultaPorCodProcessoPenalidadeAndTpSituacao wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPorCodProcessoPenalidadeAndTpSituacao", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaPorCodProcessoPenalidadeAndTpSituacao1
        
        ''' <summary>
        ''' Built by the client's consultaPorCodProcessoPenalidadeAndTpSituacao. Set both tpSituacao
        ''' and tpSituacaoSpecified on arg0 before the call, or the situation value is not sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeManualED
        
        ''' <summary>
        ''' arg0 starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns arg0 from the parameter at construction.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeManualED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Known type of the consultaPorCodProcessoPenalidadeAndTpSituacao reply: the return value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>  _
    Public Class consultaPorCodProcessoPenalidadeAndTpSituacaoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The reply's record, of the same processoPenalidadeManualED type as the request. It is
        ''' Nothing until set.
        ''' </summary>
        Private returnField As processoPenalidadeManualED

        ''' <summary>
        ''' Element named "return" at Order 0, unqualified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property [return]() As processoPenalidadeManualED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Raised with "return", the bracket-free property name.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Reply of consultaPorCodProcessoPenalidadeAndTpSituacao. The result arrives in a return element
    ''' inside consultaPorCodProcessoPenalidadeAndTpSituacaoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPorCodProcessoPenalidadeAndTpSituacaoResponse", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaPorCodProcessoPenalidadeAndTpSituacaoResponse1
        
        ''' <summary>
        ''' Read from the reply and returned by the client's
        ''' consultaPorCodProcessoPenalidadeAndTpSituacao. Value members of this record that the
        ''' reply omits keep their defaults, with Specified flags False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As processoPenalidadeManualED
        
        ''' <summary>
        ''' [return] starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Escaped parameter name; it fills the escaped field of the same name.
        ''' </summary>
        Public Sub New(ByVal [return] As processoPenalidadeManualED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Known type of the consultaPorCodProcessoPenalidade reply: the return value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>  _
    Public Class consultaPorCodProcessoPenalidadeResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Reply record for consultaPorCodProcessoPenalidade, Nothing until read or assigned.
        ''' </summary>
        Private returnField As processoPenalidadeManualED

        ''' <summary>
        ''' One element, "return", at Order 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property [return]() As processoPenalidadeManualED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The name passed is "return", matching the property without its escaping
                ' brackets.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sender is Me; handlers get the reply instance that changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Reply of consultaPorCodProcessoPenalidade. The result arrives in a return element inside
    ''' consultaPorCodProcessoPenalidadeResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPorCodProcessoPenalidadeResponse", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaPorCodProcessoPenalidadeResponse1
        
        ''' <summary>
        ''' Returned to the caller of the client's consultaPorCodProcessoPenalidade. Check flags
        ''' such as codProcessoPenalidadeSpecified on it before relying on the numbers they guard.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As processoPenalidadeManualED
        
        ''' <summary>
        ''' [return] starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the escaped field from the escaped parameter.
        ''' </summary>
        Public Sub New(ByVal [return] As processoPenalidadeManualED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Known type of the geraNotificacaoPostalImposicao request: arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>  _
    Public Class geraNotificacaoPostalImposicao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Argument of the geraNotificacaoPostalImposicao request, of type processoPenalidadeED.
        ''' Nothing on a new instance.
        ''' </summary>
        Private arg0Field As processoPenalidadeED

        ''' <summary>
        ''' Order 0, unqualified; the one child of this type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property arg0() As processoPenalidadeED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Notification follows the assignment, so listeners see the new record.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Event for INotifyPropertyChanged; the arg0 setter raises it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Known type of the geraNotificacaoPostalImposicao reply: it carries nothing back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>  _
    Public Class geraNotificacaoPostalImposicaoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Implements INotifyPropertyChanged. This reply type declares no properties of its own to
        ''' report.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Reply of incluiInformacaoMedica. It has no body members: a successful call yields nothing to
    ''' read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiInformacaoMedicaResponse", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiInformacaoMedicaResponse1
        
        ''' <summary>
        ''' This is the class's only member. The call still waits for this reply wrapper before
        ''' returning to the caller.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Known type of the incluiProcessoPenalidadeManualMigracao request: arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>  _
    Public Class incluiProcessoPenalidadeManualMigracao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The migration request's argument, a full processoPenalidadeManualED record.
        ''' </summary>
        Private arg0Field As processoPenalidadeManualED

        ''' <summary>
        ''' Order 0, unqualified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property arg0() As processoPenalidadeManualED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raises "arg0" after the new record is stored.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Event for INotifyPropertyChanged, raised on assignment to arg0.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request message for incluiProcessoPenalidadeManualMigracao. The values travel as arg0 inside a
    ''' incluiProcessoPenalidadeManualMigracao wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiProcessoPenalidadeManualMigracao", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiProcessoPenalidadeManualMigracao1
        
        ''' <summary>
        ''' Body member filled by the client's incluiProcessoPenalidadeManualMigracao from its
        ''' argument.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeManualED
        
        ''' <summary>
        ''' arg0 starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills arg0 at construction.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeManualED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Known type of the incluiProcessoPenalidadeManualMigracao reply: the return value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>  _
    Public Class incluiProcessoPenalidadeManualMigracaoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The record sent back by the migration call, of the same type as its argument.
        ''' </summary>
        Private returnField As processoPenalidadeManualED

        ''' <summary>
        ''' Element "return" at Order 0, unqualified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property [return]() As processoPenalidadeManualED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Uses the bracket-free name "return".
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Reply of incluiProcessoPenalidadeManualMigracao. The result arrives in a return element inside
    ''' incluiProcessoPenalidadeManualMigracaoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiProcessoPenalidadeManualMigracaoResponse", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiProcessoPenalidadeManualMigracaoResponse1
        
        ''' <summary>
        ''' Returned from the client's incluiProcessoPenalidadeManualMigracao as a record built from
        ''' the reply, separate from the argument the caller passed.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As processoPenalidadeManualED
        
        ''' <summary>
        ''' [return] starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Escaped parameter that fills the escaped field.
        ''' </summary>
        Public Sub New(ByVal [return] As processoPenalidadeManualED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for incluiVerificacaoProntuario. The values travel as arg0, arg1 inside a
    ''' incluiVerificacaoProntuario wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiVerificacaoProntuario", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiVerificacaoProntuario1
        
        ''' <summary>
        ''' First body member, at Order 0, so arg0 is written before arg1 inside the wrapper.
        ''' Swapping the two Order values would swap their places in the XML.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeManualED
        
        ''' <summary>
        ''' codigoEventoEnum is a value type with no Specified flag, so arg1 is written on every
        ''' send. Left unassigned it holds 0, the first member
        ''' GERACAO_COMUNICADO_CUMPRIMENTO_LISTA1, and that name is what goes out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As codigoEventoEnum
        
        ''' <summary>
        ''' The client's incluiVerificacaoProntuario uses this constructor and then sets both
        ''' fields. arg1 must be set on purpose, because its default is itself a valid member.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both body members at once; the parameter order matches their Order values, 0 and 1.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeManualED, ByVal arg1 As codigoEventoEnum)
            MyBase.New
            Me.arg0 = arg0
            ' Stores the event code. Being an enum, it is serialized by its member name, not by
            ' its number.
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Known type of the listaInformacaoMedica request: arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>  _
    Public Class listaInformacaoMedica
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Argument record for listaInformacaoMedica.
        ''' </summary>
        Private arg0Field As processoPenalidadeManualED

        ''' <summary>
        ''' Order 0 with unqualified form.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property arg0() As processoPenalidadeManualED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raised with "arg0" once the new record is stored.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Event for INotifyPropertyChanged, raised by the arg0 setter.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request message for listaInformacaoMedica. The values travel as arg0 inside a
    ''' listaInformacaoMedica wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaInformacaoMedica", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaInformacaoMedica1
        
        ''' <summary>
        ''' Body member that the client's listaInformacaoMedica fills from its argument.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeManualED
        
        ''' <summary>
        ''' arg0 starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets arg0 at construction.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeManualED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of listaInformacaoMedica. The result arrives in a return element inside
    ''' listaInformacaoMedicaResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaInformacaoMedicaResponse", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaInformacaoMedicaResponse
        
        ''' <summary>
        ''' The explicit element name "return" applies to each array item. A reply with three
        ''' records therefore carries three sibling return elements directly inside the wrapper,
        ''' with no list element around them. Unlike the other reply contracts, this class name has
        ''' no trailing 1, and the client refers to it by this exact name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As processoPenalidadeManualED
        
        ''' <summary>
        ''' Leaves [return] as Nothing, not as an empty array.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parentheses after [return] make this parameter an array of records.
        ''' </summary>
        Public Sub New(ByVal [return]() As processoPenalidadeManualED)
            MyBase.New
            ' Stores the caller's array reference, so later changes to that array's elements show
            ' through this field.
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Origin of an administrative measure, nested in processoPenalidadeManualED at Order 27 and
    ''' also usable on its own. It follows the same rules for serialization and change notification.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")> _
    Public Class origemMedidaAdmED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged


        ''' <summary>
        ''' The only property here of type controlePropriedadesOrg. Like other object properties, it
        ''' is omitted when Nothing.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        ''' <summary>
        ''' A reference separate from processoPenalidadeManualED.dadosSessao. Assigning a record to
        ''' one leaves the other as it was.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Nothing on a new instance. It is sent exactly as assigned, with no trimming or length
        ''' check.
        ''' </summary>
        Private descricaoField As String

        ''' <summary>
        ''' indAtivo is a String, not a Boolean. It is sent exactly as assigned and has no Specified
        ''' flag.
        ''' </summary>
        Private indAtivoField As String

        ''' <summary>
        ''' Integer, 0 on a new instance. Because 0 is also a value a caller may want to send, the
        ''' paired flag decides whether the element is written.
        ''' </summary>
        Private nroIntOrigemMedAdmField As Integer

        ''' <summary>
        ''' False on construction. XmlSerializer links this flag to nroIntOrigemMedAdm through the
        ''' Specified property's name, not through this field's name.
        ''' </summary>
        Private nroIntOrigemMedAdmFieldSpecified As Boolean

        ''' <summary>
        ''' Order numbering starts again at 0 in each type. These numbers are independent of those
        ''' in processoPenalidadeManualED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                ' Returns the stored controlePropriedadesOrg reference; Nothing unless one was
                ' assigned or read.
                Return Me.controlePropriedadesField
            End Get
            Set(ByVal value As controlePropriedadesOrg)
                Me.controlePropriedadesField = value
                ' The literal matches the property name so that bound controls refresh.
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        ''' <summary>
        ''' Order 1: dadosSessao is written after controlePropriedades (0) and before descricao (2).
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                ' Raised after storing, whether or not the session record actually changed.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' Order 2, between dadosSessao and indAtivo.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set(ByVal value As String)
                Me.descricaoField = value
                ' Raises "descricao" once the new text is stored.
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        ''' <summary>
        ''' Order 3. indAtivo goes before nroIntOrigemMedAdm (4), the last element of this type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set(ByVal value As String)
                Me.indAtivoField = value
                ' Raises "indAtivo" after the assignment.
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property

        ''' <summary>
        ''' Has the same name as the number on processoPenalidadeManualED, but the two are separate
        ''' fields. Setting one does not update the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property nroIntOrigemMedAdm() As Integer
            Get
                ' Returns the stored number. After reading, check nroIntOrigemMedAdmSpecified,
                ' because 0 here can mean the element was absent.
                Return Me.nroIntOrigemMedAdmField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntOrigemMedAdmField = value
                ' Raised for the number alone. The flag has its own notification below.
                Me.RaisePropertyChanged("nroIntOrigemMedAdm")
            End Set
        End Property

        ''' <summary>
        ''' Must be set to True together with nroIntOrigemMedAdm, or the number is left out of the
        ''' XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntOrigemMedAdmSpecified() As Boolean
            Get
                ' Reports whether nroIntOrigemMedAdm will be written on the next serialization.
                Return Me.nroIntOrigemMedAdmFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntOrigemMedAdmFieldSpecified = value
                ' Raised with the flag's own name, so a control bound to the flag refreshes
                ' separately from one bound to the number.
                Me.RaisePropertyChanged("nroIntOrigemMedAdmSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Event for INotifyPropertyChanged, raised by each setter in this class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        ''' <summary>
        ''' Separate from the method of the same name in processoPenalidadeManualED. Each class
        ''' raises its own event, so handlers on the outer record are not notified of changes made
        ''' inside this nested record.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Passes Me as the sender and a new event-argument object per change.
            RaiseEvent PropertyChanged(Me, New  _
                    System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Record for one manual licence penalty process, read and written with XmlSerializer under the
    ''' type namespace given in XmlTypeAttribute. Every property setter raises PropertyChanged, so
    ''' it can be bound directly to Windows Forms controls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")> _
    Public Class processoPenalidadeManualED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each value-type field that may be left out of the XML has a paired Boolean
        ''' "FieldSpecified" flag. XmlSerializer writes the element only when that flag is True.
        ''' When reading, it sets the flag to True only if the element was present.
        ''' </summary>
        Private codGddTpBenefPrevField As Short

        ''' <summary>
        ''' False on a new instance, so codGddTpBenefPrev is left out of any request until a caller
        ''' sets this flag.
        ''' </summary>
        Private codGddTpBenefPrevFieldSpecified As Boolean

        ''' <summary>
        ''' Long covers the full 64-bit range, so a code above 2147483647 fits here, though it would
        ''' overflow the Integer fields of this class.
        ''' </summary>
        Private codProcessoPenalidadeField As Long

        ''' <summary>
        ''' Flag for codProcessoPenalidade. A reply that omits the code leaves this False and the
        ''' code 0.
        ''' </summary>
        Private codProcessoPenalidadeFieldSpecified As Boolean

        ''' <summary>
        ''' Plain Integer. The setter accepts any value, and no enum restricts it.
        ''' </summary>
        Private codTpProcPenlField As Integer

        ''' <summary>
        ''' Flag for codTpProcPenl; False until set or until the element is read.
        ''' </summary>
        Private codTpProcPenlFieldSpecified As Boolean

        ''' <summary>
        ''' Nothing on a new instance.
        ''' </summary>
        Private confirmaField As String

        ''' <summary>
        ''' Reference to a sessionED record. The property hands back this same reference, so edits
        ''' made through it are not announced by this class's event.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Nested record, Nothing until assigned or read. While it is Nothing, no
        ''' documentoExternoED element is written.
        ''' </summary>
        Private documentoExternoEDField As documentoExternoED

        ''' <summary>
        ''' DateTime, a value type, so it can never be Nothing. Absence is tracked by the flag on
        ''' the next line instead.
        ''' </summary>
        Private dthCessacaoField As System.DateTime

        ''' <summary>
        ''' Flag for dthCessacao; False on a new instance.
        ''' </summary>
        Private dthCessacaoFieldSpecified As Boolean

        ''' <summary>
        ''' Second DateTime of the record, handled the same way through its own flag.
        ''' </summary>
        Private dthConcessaoField As System.DateTime

        ''' <summary>
        ''' Flag for dthConcessao; independent of the dthCessacao flag.
        ''' </summary>
        Private dthConcessaoFieldSpecified As Boolean

        ''' <summary>
        ''' Free-text string, sent as is.
        ''' </summary>
        Private emailRespostaField As String

        ''' <summary>
        ''' Boolean defaulting to False. Whether it is written depends on the next field, not on its
        ''' own value.
        ''' </summary>
        Private exibirPreviewNotificacaoField As Boolean

        ''' <summary>
        ''' Flag for exibirPreviewNotificacao. With this False, even a True value stays off the
        ''' wire.
        ''' </summary>
        Private exibirPreviewNotificacaoFieldSpecified As Boolean

        ''' <summary>
        ''' First of six ind* strings, written in turn at Orders 10 to 15.
        ''' </summary>
        Private indImpedCondutorField As String

        Private indJuntaMedicaField As String

        Private indNotificaCondutorField As String

        Private indRecolhimentoField As String

        Private indRequerDthCessacaoField As String

        ''' <summary>
        ''' Last of the ind* strings, at Order 15. Like the others, it is omitted when Nothing.
        ''' </summary>
        Private indRespostaAutomaticaField As String

        ''' <summary>
        ''' Array of nullable integers. A Nothing entry is still written as an element, marked
        ''' xsi:nil, so its position in the list is kept on the wire.
        ''' </summary>
        Private lstSeqInfMedPsiField() As System.Nullable(Of Integer)

        ''' <summary>
        ''' Message text, kept as a String and written at Order 17.
        ''' </summary>
        Private mensagemPerguntaField As String

        ''' <summary>
        ''' Message text at Order 18, right after mensagemPergunta.
        ''' </summary>
        Private mensagemStatusField As String

        ''' <summary>
        ''' Integer with a Specified flag; a 0 here is sent only if the flag is True.
        ''' </summary>
        Private nroIntDocExternoField As Integer

        ''' <summary>
        ''' Flag for nroIntDocExterno; False on a new instance.
        ''' </summary>
        Private nroIntDocExternoFieldSpecified As Boolean

        ''' <summary>
        ''' Separate from origemMedidaAdmED.nroIntOrigemMedAdm, which lives in the nested record.
        ''' </summary>
        Private nroIntOrigemMedAdmField As Integer

        ''' <summary>
        ''' Flag for this class's own nroIntOrigemMedAdm only; the nested record has its own flag.
        ''' </summary>
        Private nroIntOrigemMedAdmFieldSpecified As Boolean

        ''' <summary>
        ''' First of the three pena numbers, each paired with its own flag.
        ''' </summary>
        Private nroIntPenaCnhField As Integer

        ''' <summary>
        ''' Flag for nroIntPenaCnh.
        ''' </summary>
        Private nroIntPenaCnhFieldSpecified As Boolean

        ''' <summary>
        ''' Second pena number.
        ''' </summary>
        Private nroIntPenaCnhDetField As Integer

        ''' <summary>
        ''' Flag for nroIntPenaCnhDet.
        ''' </summary>
        Private nroIntPenaCnhDetFieldSpecified As Boolean

        ''' <summary>
        ''' Third pena number.
        ''' </summary>
        Private nroIntPenaCnhJudField As Integer

        ''' <summary>
        ''' Flag for nroIntPenaCnhJud.
        ''' </summary>
        Private nroIntPenaCnhJudFieldSpecified As Boolean

        ''' <summary>
        ''' Integer number of the manual process, with its own flag.
        ''' </summary>
        Private nroIntProcPenlManualField As Integer

        ''' <summary>
        ''' Flag for nroIntProcPenlManual; False until set or read.
        ''' </summary>
        Private nroIntProcPenlManualFieldSpecified As Boolean

        ''' <summary>
        ''' Held as a String, so leading zeros and separators survive exactly as typed.
        ''' </summary>
        Private nroProcJudicialField As String

        ''' <summary>
        ''' Free text, written at Order 26.
        ''' </summary>
        Private observacaoField As String

        ''' <summary>
        ''' Nested origemMedidaAdmED record, Nothing until assigned or read.
        ''' </summary>
        Private origemMedidaAdmEDField As origemMedidaAdmED

        ''' <summary>
        ''' First of three penaCnhED references; Nothing on a new instance.
        ''' </summary>
        Private penaCnhCalmetecEDField As penaCnhED

        ''' <summary>
        ''' Second penaCnhED reference; independent of the other two.
        ''' </summary>
        Private penaCnhJudicialEDField As penaCnhED

        ''' <summary>
        ''' Third penaCnhED reference. Its type is the one consultaPenaResultante returns, but the
        ''' client does not fill this field from that call.
        ''' </summary>
        Private penaCnhResultanteField As penaCnhED

        ''' <summary>
        ''' Nested processoPenalidadeED record, written at Order 31 when it is not Nothing.
        ''' </summary>
        Private processoPenalidadeEDField As processoPenalidadeED

        ''' <summary>
        ''' Integer with its own Specified flag.
        ''' </summary>
        Private samdInfMedPsiField As Integer

        ''' <summary>
        ''' Flag for samdInfMedPsi.
        ''' </summary>
        Private samdInfMedPsiFieldSpecified As Boolean

        ''' <summary>
        ''' Short code, 0 on a new instance.
        ''' </summary>
        Private tpSituacaoField As Short

        ''' <summary>
        ''' Flag for tpSituacao; with it False, the code stays in memory but is not sent.
        ''' </summary>
        Private tpSituacaoFieldSpecified As Boolean

        ''' <summary>
        ''' String, last in the write order at Order 34.
        ''' </summary>
        Private ufOrigemField As String

        ''' <summary>
        ''' Order values run from 0 to 34 without gaps and set the order in which child elements are
        ''' written. XmlSerializer requires Order on every serialized member once any member has it.
        ''' A new element therefore needs its own Order and must not reuse an existing number.
        ''' Unqualified form writes the child elements without a namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property codGddTpBenefPrev() As Short
            Get
                ' Returns the stored Short as it is. After reading a reply whose flag is False,
                ' this is 0 rather than a value from the service.
                Return Me.codGddTpBenefPrevField
            End Get
            Set(ByVal value As Short)
                ' The field is assigned before the event is raised, so handlers that read the
                ' property see the new value.
                Me.codGddTpBenefPrevField = value
                ' The name passed here must match the property name exactly, or bound controls
                ' will not refresh. The event fires even when the new value equals the old one.
                Me.RaisePropertyChanged("codGddTpBenefPrev")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML while XmlSerializer still uses it to decide
        ''' whether codGddTpBenefPrev is written. Setting codGddTpBenefPrev alone leaves this flag
        ''' False, so the value is dropped on send. Callers must set both.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codGddTpBenefPrevSpecified() As Boolean
            Get
                ' True once the caller has set it, or when the element was present in XML that was
                ' read.
                Return Me.codGddTpBenefPrevFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Setting this flag does not change the value, and setting the value does not
                ' change this flag.
                Me.codGddTpBenefPrevFieldSpecified = value
                ' Raised with the flag's own name, so a control bound to the flag refreshes
                ' independently of the number.
                Me.RaisePropertyChanged("codGddTpBenefPrevSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Long, unlike the Integer numbers below. After reading, 0 with
        ''' codProcessoPenalidadeSpecified False means the element was absent. 0 with the flag True
        ''' means 0 was actually sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property codProcessoPenalidade() As Long
            Get
                ' Returns the Long unchanged; nothing here narrows it to a smaller type.
                Return Me.codProcessoPenalidadeField
            End Get
            Set(ByVal value As Long)
                ' Stored as a 64-bit value, so any Long is accepted.
                Me.codProcessoPenalidadeField = value
                ' Notifies for the code alone; the flag has its own notification.
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. It pairs with codProcessoPenalidade at Order
        ''' 1.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codProcessoPenalidadeSpecified() As Boolean
            Get
                ' Reports whether the code will be written on the next send.
                Return Me.codProcessoPenalidadeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codProcessoPenalidadeFieldSpecified = value
                ' Raised only when this flag is assigned, not when the code changes.
                Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 2 puts codTpProcPenl after codProcessoPenalidade (1) and before confirma (3).
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property codTpProcPenl() As Integer
            Get
                ' Returns the stored Integer, 0 when neither a caller nor a reply has set it.
                Return Me.codTpProcPenlField
            End Get
            Set(ByVal value As Integer)
                Me.codTpProcPenlField = value
                ' Raises "codTpProcPenl" after the assignment.
                Me.RaisePropertyChanged("codTpProcPenl")
            End Set
        End Property

        ''' <summary>
        ''' Flag paired with codTpProcPenl; excluded from the XML itself.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codTpProcPenlSpecified() As Boolean
            Get
                ' True means codTpProcPenl will be written.
                Return Me.codTpProcPenlFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codTpProcPenlFieldSpecified = value
                ' Raised with the flag's own name.
                Me.RaisePropertyChanged("codTpProcPenlSpecified")
            End Set
        End Property

        ''' <summary>
        ''' String and object properties have no Specified flag. Nothing omits the element because
        ''' IsNullable is not set. An empty string is written as an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property confirma() As String
            Get
                ' Returns the stored text, which is Nothing when neither a caller nor a reply has
                ' set it.
                Return Me.confirmaField
            End Get
            Set(ByVal value As String)
                Me.confirmaField = value
                ' Raises "confirma" after the new text is stored.
                Me.RaisePropertyChanged("confirma")
            End Set
        End Property

        ''' <summary>
        ''' Nested session record. The same sessionED type is also carried by origemMedidaAdmED, so
        ''' one instance can be assigned to both.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns the shared session reference itself.
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                ' Notifies only when the reference is replaced, not when the record behind it
                ' changes.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' Order 5. The property shares its name with its type, and the XML element is named
        ''' documentoExternoED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property documentoExternoED() As documentoExternoED
            Get
                ' Returns the nested record, Nothing unless assigned or read.
                Return Me.documentoExternoEDField
            End Get
            Set(ByVal value As documentoExternoED)
                Me.documentoExternoEDField = value
                ' Raised with the property's own name.
                Me.RaisePropertyChanged("documentoExternoED")
            End Set
        End Property

        ''' <summary>
        ''' If dthCessacaoSpecified stays False, the DateTime default (0001-01-01 00:00:00) remains
        ''' in memory but is never sent. Code that reads this value after deserializing should check
        ''' the flag first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property dthCessacao() As System.DateTime
            Get
                ' Returns the stored date. If the flag is False, this is the default date and was
                ' not sent.
                Return Me.dthCessacaoField
            End Get
            Set(ByVal value As System.DateTime)
                Me.dthCessacaoField = value
                ' Raises "dthCessacao" without touching its flag.
                Me.RaisePropertyChanged("dthCessacao")
            End Set
        End Property

        ''' <summary>
        ''' Clearing this flag suppresses dthCessacao on the next serialization without changing the
        ''' stored date.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthCessacaoSpecified() As Boolean
            Get
                ' Reports whether dthCessacao will be written.
                Return Me.dthCessacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthCessacaoFieldSpecified = value
                ' Notifies listeners bound to the flag.
                Me.RaisePropertyChanged("dthCessacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 7. The date is written as xs:dateTime, and the value's Kind decides the time-zone
        ''' suffix: Z for Utc, the machine offset for Local, none for Unspecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property dthConcessao() As System.DateTime
            Get
                ' Returns the stored date; check dthConcessaoSpecified before trusting it after a
                ' read.
                Return Me.dthConcessaoField
            End Get
            Set(ByVal value As System.DateTime)
                Me.dthConcessaoField = value
                ' Raises "dthConcessao" once the date is stored.
                Me.RaisePropertyChanged("dthConcessao")
            End Set
        End Property

        ''' <summary>
        ''' Flag for dthConcessao; never written itself.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthConcessaoSpecified() As Boolean
            Get
                ' True means dthConcessao goes out on the next send.
                Return Me.dthConcessaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthConcessaoFieldSpecified = value
                ' Raised with the flag's own name.
                Me.RaisePropertyChanged("dthConcessaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 8, after dthConcessao (7) and before exibirPreviewNotificacao (9).
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property emailResposta() As String
            Get
                ' Returns the stored address text.
                Return Me.emailRespostaField
            End Get
            Set(ByVal value As String)
                Me.emailRespostaField = value
                ' Raises "emailResposta" after the assignment.
                Me.RaisePropertyChanged("emailResposta")
            End Set
        End Property

        ''' <summary>
        ''' Serialized as the literal "true" or "false". False and absent can only be told apart
        ''' through exibirPreviewNotificacaoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property exibirPreviewNotificacao() As Boolean
            Get
                ' Returns the stored Boolean, False when neither a caller nor a reply has set it.
                Return Me.exibirPreviewNotificacaoField
            End Get
            Set(ByVal value As Boolean)
                Me.exibirPreviewNotificacaoField = value
                ' Raises the value's name; the flag is notified separately.
                Me.RaisePropertyChanged("exibirPreviewNotificacao")
            End Set
        End Property

        ''' <summary>
        ''' Flag paired with exibirPreviewNotificacao at Order 9.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property exibirPreviewNotificacaoSpecified() As Boolean
            Get
                ' True means the Boolean is written, whether it is True or False.
                Return Me.exibirPreviewNotificacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.exibirPreviewNotificacaoFieldSpecified = value
                ' Raised with the flag's own name.
                Me.RaisePropertyChanged("exibirPreviewNotificacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The ind* properties accept any string, and the setter does no validation. Whatever is
        ''' assigned is sent as is.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property indImpedCondutor() As String
            Get
                ' Returns whatever string was assigned, Nothing by default.
                Return Me.indImpedCondutorField
            End Get
            Set(ByVal value As String)
                Me.indImpedCondutorField = value
                ' Raises "indImpedCondutor" after storing.
                Me.RaisePropertyChanged("indImpedCondutor")
            End Set
        End Property

        ''' <summary>
        ''' Order 11, the second ind* element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property indJuntaMedica() As String
            Get
                Return Me.indJuntaMedicaField
            End Get
            Set(ByVal value As String)
                Me.indJuntaMedicaField = value
                ' Raises "indJuntaMedica" after storing.
                Me.RaisePropertyChanged("indJuntaMedica")
            End Set
        End Property

        ''' <summary>
        ''' Order 12. gravaIndNotificaCondutor sends the whole record, so this string goes out with
        ''' it when it is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property indNotificaCondutor() As String
            Get
                Return Me.indNotificaCondutorField
            End Get
            Set(ByVal value As String)
                Me.indNotificaCondutorField = value
                ' Raises "indNotificaCondutor" after storing.
                Me.RaisePropertyChanged("indNotificaCondutor")
            End Set
        End Property

        ''' <summary>
        ''' Order 13, the fourth ind* element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property indRecolhimento() As String
            Get
                Return Me.indRecolhimentoField
            End Get
            Set(ByVal value As String)
                Me.indRecolhimentoField = value
                ' Raises "indRecolhimento" after storing.
                Me.RaisePropertyChanged("indRecolhimento")
            End Set
        End Property

        ''' <summary>
        ''' Order 14. The string is independent of dthCessacao; neither one changes the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
        Public Property indRequerDthCessacao() As String
            Get
                Return Me.indRequerDthCessacaoField
            End Get
            Set(ByVal value As String)
                Me.indRequerDthCessacaoField = value
                ' Raises "indRequerDthCessacao" after storing.
                Me.RaisePropertyChanged("indRequerDthCessacao")
            End Set
        End Property

        ''' <summary>
        ''' Order 15, the last of the ind* elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
        Public Property indRespostaAutomatica() As String
            Get
                Return Me.indRespostaAutomaticaField
            End Get
            Set(ByVal value As String)
                Me.indRespostaAutomaticaField = value
                ' Raises "indRespostaAutomatica" after storing.
                Me.RaisePropertyChanged("indRespostaAutomatica")
            End Set
        End Property

        ''' <summary>
        ''' Because XmlElementAttribute is on an array, each item becomes a repeated
        ''' "lstSeqInfMedPsi" element with no wrapper element. A Nothing array writes no elements.
        ''' An empty array also writes none, so the two cannot be told apart after a round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lstSeqInfMedPsi", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=16)> _
        Public Property lstSeqInfMedPsi() As System.Nullable(Of Integer)()
            Get
                ' Returns the array reference itself, so changing an element in it raises no
                ' event.
                Return Me.lstSeqInfMedPsiField
            End Get
            Set(ByVal value As System.Nullable(Of Integer)())
                ' Replaces the whole array. Element-level edits bypass this setter.
                Me.lstSeqInfMedPsiField = value
                ' Raised only when a new array is assigned.
                Me.RaisePropertyChanged("lstSeqInfMedPsi")
            End Set
        End Property

        ''' <summary>
        ''' Order 17, right after the repeated lstSeqInfMedPsi elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)> _
        Public Property mensagemPergunta() As String
            Get
                Return Me.mensagemPerguntaField
            End Get
            Set(ByVal value As String)
                Me.mensagemPerguntaField = value
                ' Raises "mensagemPergunta" after storing.
                Me.RaisePropertyChanged("mensagemPergunta")
            End Set
        End Property

        ''' <summary>
        ''' Order 18, after mensagemPergunta.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)> _
        Public Property mensagemStatus() As String
            Get
                Return Me.mensagemStatusField
            End Get
            Set(ByVal value As String)
                Me.mensagemStatusField = value
                ' Raises "mensagemStatus" after storing.
                Me.RaisePropertyChanged("mensagemStatus")
            End Set
        End Property

        ''' <summary>
        ''' Order 19; written only while nroIntDocExternoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)> _
        Public Property nroIntDocExterno() As Integer
            Get
                Return Me.nroIntDocExternoField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntDocExternoField = value
                ' Raises "nroIntDocExterno" without setting the flag.
                Me.RaisePropertyChanged("nroIntDocExterno")
            End Set
        End Property

        ''' <summary>
        ''' Flag for nroIntDocExterno; never written itself.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntDocExternoSpecified() As Boolean
            Get
                Return Me.nroIntDocExternoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntDocExternoFieldSpecified = value
                ' Raised with the flag's own name.
                Me.RaisePropertyChanged("nroIntDocExternoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 20. This number belongs to this class; the nested origemMedidaAdmED at Order 27
        ''' holds its own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)> _
        Public Property nroIntOrigemMedAdm() As Integer
            Get
                Return Me.nroIntOrigemMedAdmField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntOrigemMedAdmField = value
                ' Raises "nroIntOrigemMedAdm" after storing.
                Me.RaisePropertyChanged("nroIntOrigemMedAdm")
            End Set
        End Property

        ''' <summary>
        ''' Flag for this class's nroIntOrigemMedAdm only.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntOrigemMedAdmSpecified() As Boolean
            Get
                Return Me.nroIntOrigemMedAdmFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntOrigemMedAdmFieldSpecified = value
                ' Raised with the flag's own name.
                Me.RaisePropertyChanged("nroIntOrigemMedAdmSpecified")
            End Set
        End Property

        ''' <summary>
        ''' nroIntPenaCnh, nroIntPenaCnhDet and nroIntPenaCnhJud each have their own Specified flag
        ''' and are written independently. For example, setting only nroIntPenaCnhJud = 7 and
        ''' nroIntPenaCnhJudSpecified = True writes just that one of the three elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)> _
        Public Property nroIntPenaCnh() As Integer
            Get
                ' Returns the stored number, 0 by default.
                Return Me.nroIntPenaCnhField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntPenaCnhField = value
                ' Raises "nroIntPenaCnh" after storing.
                Me.RaisePropertyChanged("nroIntPenaCnh")
            End Set
        End Property

        ''' <summary>
        ''' Flag for nroIntPenaCnh, at Order 21.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntPenaCnhSpecified() As Boolean
            Get
                Return Me.nroIntPenaCnhFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntPenaCnhFieldSpecified = value
                ' Raised with the flag's own name.
                Me.RaisePropertyChanged("nroIntPenaCnhSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 22, between nroIntPenaCnh and nroIntPenaCnhJud.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)> _
        Public Property nroIntPenaCnhDet() As Integer
            Get
                Return Me.nroIntPenaCnhDetField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntPenaCnhDetField = value
                ' Raises "nroIntPenaCnhDet" after storing.
                Me.RaisePropertyChanged("nroIntPenaCnhDet")
            End Set
        End Property

        ''' <summary>
        ''' Flag for nroIntPenaCnhDet.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntPenaCnhDetSpecified() As Boolean
            Get
                Return Me.nroIntPenaCnhDetFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntPenaCnhDetFieldSpecified = value
                ' Raised with the flag's own name.
                Me.RaisePropertyChanged("nroIntPenaCnhDetSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 23, the last of the three pena numbers.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)> _
        Public Property nroIntPenaCnhJud() As Integer
            Get
                Return Me.nroIntPenaCnhJudField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntPenaCnhJudField = value
                ' Raises "nroIntPenaCnhJud" after storing.
                Me.RaisePropertyChanged("nroIntPenaCnhJud")
            End Set
        End Property

        ''' <summary>
        ''' Flag for nroIntPenaCnhJud.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntPenaCnhJudSpecified() As Boolean
            Get
                Return Me.nroIntPenaCnhJudFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntPenaCnhJudFieldSpecified = value
                ' Raised with the flag's own name.
                Me.RaisePropertyChanged("nroIntPenaCnhJudSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 24; sent only while nroIntProcPenlManualSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)> _
        Public Property nroIntProcPenlManual() As Integer
            Get
                Return Me.nroIntProcPenlManualField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntProcPenlManualField = value
                ' Raises "nroIntProcPenlManual" after storing.
                Me.RaisePropertyChanged("nroIntProcPenlManual")
            End Set
        End Property

        ''' <summary>
        ''' Flag for nroIntProcPenlManual.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntProcPenlManualSpecified() As Boolean
            Get
                Return Me.nroIntProcPenlManualFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntProcPenlManualFieldSpecified = value
                ' Raised with the flag's own name.
                Me.RaisePropertyChanged("nroIntProcPenlManualSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 25. Written as text, so its format is whatever the caller assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)> _
        Public Property nroProcJudicial() As String
            Get
                Return Me.nroProcJudicialField
            End Get
            Set(ByVal value As String)
                Me.nroProcJudicialField = value
                ' Raises "nroProcJudicial" after storing.
                Me.RaisePropertyChanged("nroProcJudicial")
            End Set
        End Property

        ''' <summary>
        ''' Order 26, just before the nested origemMedidaAdmED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)> _
        Public Property observacao() As String
            Get
                Return Me.observacaoField
            End Get
            Set(ByVal value As String)
                Me.observacaoField = value
                ' Raises "observacao" after storing.
                Me.RaisePropertyChanged("observacao")
            End Set
        End Property

        ''' <summary>
        ''' Order 27. The nested record's own elements are written inside this element, following
        ''' that type's own Order numbers 0 to 4.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)> _
        Public Property origemMedidaAdmED() As origemMedidaAdmED
            Get
                Return Me.origemMedidaAdmEDField
            End Get
            Set(ByVal value As origemMedidaAdmED)
                Me.origemMedidaAdmEDField = value
                ' Notifies when the nested record is replaced, not when its contents change.
                Me.RaisePropertyChanged("origemMedidaAdmED")
            End Set
        End Property

        ''' <summary>
        ''' Three properties share the penaCnhED type. Assigning the same instance to more than one
        ''' writes it once per element, and the copies become separate objects after
        ''' deserialization.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)> _
        Public Property penaCnhCalmetecED() As penaCnhED
            Get
                ' Returns the first penaCnhED reference.
                Return Me.penaCnhCalmetecEDField
            End Get
            Set(ByVal value As penaCnhED)
                Me.penaCnhCalmetecEDField = value
                ' Raises "penaCnhCalmetecED" after storing.
                Me.RaisePropertyChanged("penaCnhCalmetecED")
            End Set
        End Property

        ''' <summary>
        ''' Order 29, the second of the three penaCnhED elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)> _
        Public Property penaCnhJudicialED() As penaCnhED
            Get
                Return Me.penaCnhJudicialEDField
            End Get
            Set(ByVal value As penaCnhED)
                Me.penaCnhJudicialEDField = value
                ' Raises "penaCnhJudicialED" after storing.
                Me.RaisePropertyChanged("penaCnhJudicialED")
            End Set
        End Property

        ''' <summary>
        ''' Order 30, the last penaCnhED element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)> _
        Public Property penaCnhResultante() As penaCnhED
            Get
                Return Me.penaCnhResultanteField
            End Get
            Set(ByVal value As penaCnhED)
                Me.penaCnhResultanteField = value
                ' Raises "penaCnhResultante" after storing.
                Me.RaisePropertyChanged("penaCnhResultante")
            End Set
        End Property

        ''' <summary>
        ''' Order 31: the nested processoPenalidadeED comes after the three pena records.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)> _
        Public Property processoPenalidadeED() As processoPenalidadeED
            Get
                Return Me.processoPenalidadeEDField
            End Get
            Set(ByVal value As processoPenalidadeED)
                Me.processoPenalidadeEDField = value
                ' Notifies when the nested record is replaced.
                Me.RaisePropertyChanged("processoPenalidadeED")
            End Set
        End Property

        ''' <summary>
        ''' Order 32; written only while samdInfMedPsiSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)> _
        Public Property samdInfMedPsi() As Integer
            Get
                Return Me.samdInfMedPsiField
            End Get
            Set(ByVal value As Integer)
                Me.samdInfMedPsiField = value
                ' Raises "samdInfMedPsi" after storing.
                Me.RaisePropertyChanged("samdInfMedPsi")
            End Set
        End Property

        ''' <summary>
        ''' Flag for samdInfMedPsi.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property samdInfMedPsiSpecified() As Boolean
            Get
                Return Me.samdInfMedPsiFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.samdInfMedPsiFieldSpecified = value
                ' Raised with the flag's own name.
                Me.RaisePropertyChanged("samdInfMedPsiSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Short, so the range is -32768 to 32767. A larger value is rejected by the type at
        ''' assignment.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)> _
        Public Property tpSituacao() As Short
            Get
                ' Returns the stored Short; 0 with a False flag means no value was read.
                Return Me.tpSituacaoField
            End Get
            Set(ByVal value As Short)
                Me.tpSituacaoField = value
                ' Raises "tpSituacao" after storing.
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property

        ''' <summary>
        ''' Flag for tpSituacao, at Order 33.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tpSituacaoFieldSpecified = value
                ' Raised with the flag's own name.
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 34, the last element of the record.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)> _
        Public Property ufOrigem() As String
            Get
                Return Me.ufOrigemField
            End Get
            Set(ByVal value As String)
                Me.ufOrigemField = value
                ' Raises "ufOrigem" after storing.
                Me.RaisePropertyChanged("ufOrigem")
            End Set
        End Property

        ''' <summary>
        ''' Declared as a VB event, so RaiseEvent does nothing when no handler is attached. No null
        ''' check is needed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        ''' <summary>
        ''' Protected, so derived classes can raise notifications for their own properties through
        ''' the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Builds a new PropertyChangedEventArgs on each call. XmlSerializer fills a record
            ' through these same setters, so reading a reply runs this once per element set,
            ' though a freshly created record has no handlers yet.
            RaiseEvent PropertyChanged(Me, New  _
                    System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Known type of the validaCancelaProcessoPenalidadeManual request: arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>  _
    Public Class validaCancelaProcessoPenalidadeManual
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Takes a pesquisaProcessoED, not the processoPenalidadeED that
        ''' cancelaProcessoPenalidadeManual takes, so one object cannot be passed to both
        ''' operations.
        ''' </summary>
        Private arg0Field As pesquisaProcessoED

        ''' <summary>
        ''' Order 0, unqualified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property arg0() As pesquisaProcessoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raises "arg0" once the new record is stored.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Event for INotifyPropertyChanged, raised by the arg0 setter.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request message for validaCancelaProcessoPenalidadeManual. The values travel as arg0 inside a
    ''' validaCancelaProcessoPenalidadeManual wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaCancelaProcessoPenalidadeManual", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class validaCancelaProcessoPenalidadeManual1
        
        ''' <summary>
        ''' Body member that the client's validaCancelaProcessoPenalidadeManual fills from its
        ''' pesquisaProcessoED argument.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As pesquisaProcessoED
        
        ''' <summary>
        ''' arg0 starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets arg0 at construction.
        ''' </summary>
        Public Sub New(ByVal arg0 As pesquisaProcessoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Known type of the validaCancelaProcessoPenalidadeManual reply: it carries nothing back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>  _
    Public Class validaCancelaProcessoPenalidadeManualResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Implements INotifyPropertyChanged; this reply type has no properties of its own.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Reply of validaCancelaProcessoPenalidadeManual. It has no body members: a successful call yields
    ''' nothing to read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaCancelaProcessoPenalidadeManualResponse", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class validaCancelaProcessoPenalidadeManualResponse1
        
        ''' <summary>
        ''' This is the class's only member. Success shows as the call returning without an
        ''' exception.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Known type of the validaEdicaoDetJudCond request: arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>  _
    Public Class validaEdicaoDetJudCond
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Argument record for validaEdicaoDetJudCond.
        ''' </summary>
        Private arg0Field As processoPenalidadeManualED

        ''' <summary>
        ''' Order 0 with unqualified form.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property arg0() As processoPenalidadeManualED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raises "arg0" after storing.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Event for INotifyPropertyChanged, raised by the arg0 setter.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request message for validaEdicaoDetJudCond. The values travel as arg0 inside a
    ''' validaEdicaoDetJudCond wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaEdicaoDetJudCond", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class validaEdicaoDetJudCond1
        
        ''' <summary>
        ''' Body member filled by the client's validaEdicaoDetJudCond from its argument.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeManualED
        
        ''' <summary>
        ''' arg0 starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets arg0 at construction.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeManualED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Known type of the validaEdicaoDetJudCond reply: the return value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>  _
    Public Class validaEdicaoDetJudCondResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Boolean with no Specified flag. It is written on every send, and when reading, a missing
        ''' element leaves it False, the same as an explicit false.
        ''' </summary>
        Private returnField As Boolean

        ''' <summary>
        ''' Element "return" at Order 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property [return]() As Boolean
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Raises "return", the bracket-free name.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        ''' <summary>
        ''' Event for INotifyPropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Reply of validaEdicaoDetJudCond. The result arrives in a return element inside
    ''' validaEdicaoDetJudCondResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaEdicaoDetJudCondResponse", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class validaEdicaoDetJudCondResponse1
        
        ''' <summary>
        ''' Boolean reply value. The client returns it directly, so false and absent look the same
        ''' to the caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
        
        ''' <summary>
        ''' [return] starts as False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the Boolean from the escaped parameter.
        ''' </summary>
        Public Sub New(ByVal [return] As Boolean)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Known type of the verificaBeneficioINSSCondutor reply: the return value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>  _
    Public Class verificaBeneficioINSSCondutorResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Boolean reply value with no Specified flag; False by default.
        ''' </summary>
        Private returnField As Boolean

        ''' <summary>
        ''' Element "return" at Order 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property [return]() As Boolean
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Raises "return" after storing.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        ''' <summary>
        ''' Event for INotifyPropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Reply of verificaBeneficioINSSCondutor. The result arrives in a return element inside
    ''' verificaBeneficioINSSCondutorResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="verificaBeneficioINSSCondutorResponse", WrapperNamespace:="http://processopenalidademanual.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class verificaBeneficioINSSCondutorResponse1
        
        ''' <summary>
        ''' Returned as the Boolean result of the client's verificaBeneficioINSSCondutor. A missing
        ''' element reads as False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
        
        ''' <summary>
        ''' [return] starts as False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the escaped field from the escaped parameter.
        ''' </summary>
        Public Sub New(ByVal [return] As Boolean)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Client of GpnProcessoPenalidadeManualRNImpl. Build it with a binding and an address; each call
    ''' opens the channel on first use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GpnProcessoPenalidadeManualRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl)
        Implements ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl
        
        ''' <summary>
        ''' ClientBase looks in the application configuration for the endpoint of this contract.
        ''' Construction throws if none, or more than one, is configured.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the endpoint whose configuration name matches. A name not found in configuration
        ''' makes construction throw.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the named endpoint's binding and behaviours but sends to remoteAddress, given as a
        ''' URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same override as above, with the address already built as an EndpointAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration: binding and address both come from code, so timeouts, security
        ''' and message sizes are whatever the given Binding holds.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Interface method that works on message contracts. EditorBrowsable Advanced hides it from
        ''' ordinary IntelliSense lists, so callers see the plain method below, which still reaches
        ''' this one through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeManualWS_GpnProcessoPenalidadeManualRNImpl_validaCancelaProcessoPenalidadeManual(ByVal request As ZALVORO.GpnProcessoPenalidadeManualWS.validaCancelaProcessoPenalidadeManual1) As ZALVORO.GpnProcessoPenalidadeManualWS.validaCancelaProcessoPenalidadeManualResponse1 Implements ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl.validaCancelaProcessoPenalidadeManual
            ' Channel is the proxy ClientBase creates for the contract. The call serializes
            ' request, blocks until the reply arrives and returns it. A service fault arrives as
            ' FaultException and transport trouble as CommunicationException or TimeoutException;
            ' after that the client is faulted and must be aborted and replaced.
            Return MyBase.Channel.validaCancelaProcessoPenalidadeManual(request)
        End Function
        
        ''' <summary>
        ''' Sub form: the reply has no body members, so there is nothing to return. Success is the
        ''' call coming back without an exception.
        ''' </summary>
        Public Sub validaCancelaProcessoPenalidadeManual(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.pesquisaProcessoED)
            ' A new request object on each call, so calls do not share message state.
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeManualWS.validaCancelaProcessoPenalidadeManual1 = New ZALVORO.GpnProcessoPenalidadeManualWS.validaCancelaProcessoPenalidadeManual1()
            ' arg0 is not checked here. What is sent is whatever the argument holds when the
            ' channel serializes it.
            inputMessage.arg0 = arg0
            ' The cast sends the call through the interface to the Implements method above.
            ' Returning from this line means the service answered without a fault.
            Dim retVal As ZALVORO.GpnProcessoPenalidadeManualWS.validaCancelaProcessoPenalidadeManualResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl).validaCancelaProcessoPenalidadeManual(inputMessage)
        End Sub
        
        ''' <summary>
        ''' Interface side of consultaGeracaoNotificacaoPessoalImposicao. It takes and returns
        ''' message contracts, while the public function below works with processoPenalidadeED
        ''' directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeManualWS_GpnProcessoPenalidadeManualRNImpl_consultaGeracaoNotificacaoPessoalImposicao(ByVal request As ZALVORO.GpnProcessoPenalidadeManualWS.consultaGeracaoNotificacaoPessoalImposicao1) As ZALVORO.GpnProcessoPenalidadeManualWS.consultaGeracaoNotificacaoPessoalImposicaoResponse1 Implements ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl.consultaGeracaoNotificacaoPessoalImposicao
            ' Forwards the request unchanged. WCF takes the wrapper name and namespace from the
            ' attributes on consultaGeracaoNotificacaoPessoalImposicao1.
            Return MyBase.Channel.consultaGeracaoNotificacaoPessoalImposicao(request)
        End Function
        
        ''' <summary>
        ''' Plain-argument form. The record it returns is read from the reply, so it is a new
        ''' object, not arg0 updated in place.
        ''' </summary>
        Public Function consultaGeracaoNotificacaoPessoalImposicao(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeED) As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeED
            ' Parameterless constructor; arg0 is set on the next line.
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeManualWS.consultaGeracaoNotificacaoPessoalImposicao1 = New ZALVORO.GpnProcessoPenalidadeManualWS.consultaGeracaoNotificacaoPessoalImposicao1()
            inputMessage.arg0 = arg0
            ' Blocks until the reply wrapper is read into
            ' consultaGeracaoNotificacaoPessoalImposicaoResponse1.
            Dim retVal As ZALVORO.GpnProcessoPenalidadeManualWS.consultaGeracaoNotificacaoPessoalImposicaoResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl).consultaGeracaoNotificacaoPessoalImposicao(inputMessage)
            ' Unwraps the single body member. The result is Nothing if the reply had no return
            ' element.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Interface side of the personal instauracao query, hidden from ordinary IntelliSense
        ''' lists.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeManualWS_GpnProcessoPenalidadeManualRNImpl_consultaGeracaoNotificacaoPessoalInstauracao(ByVal request As ZALVORO.GpnProcessoPenalidadeManualWS.consultaGeracaoNotificacaoPessoalInstauracao1) As ZALVORO.GpnProcessoPenalidadeManualWS.consultaGeracaoNotificacaoPessoalInstauracaoResponse1 Implements ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl.consultaGeracaoNotificacaoPessoalInstauracao
            ' Sends the wrapped request and hands back the wrapped reply without unpacking it.
            Return MyBase.Channel.consultaGeracaoNotificacaoPessoalInstauracao(request)
        End Function
        
        ''' <summary>
        ''' Same argument and result types as consultaGeracaoNotificacaoPessoalImposicao, but a
        ''' different operation and wrapper name on the wire.
        ''' </summary>
        Public Function consultaGeracaoNotificacaoPessoalInstauracao(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeED) As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeED
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeManualWS.consultaGeracaoNotificacaoPessoalInstauracao1 = New ZALVORO.GpnProcessoPenalidadeManualWS.consultaGeracaoNotificacaoPessoalInstauracao1()
            ' The caller's record becomes the request body.
            inputMessage.arg0 = arg0
            ' Goes through the interface so the call reaches the Implements method above.
            Dim retVal As ZALVORO.GpnProcessoPenalidadeManualWS.consultaGeracaoNotificacaoPessoalInstauracaoResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl).consultaGeracaoNotificacaoPessoalInstauracao(inputMessage)
            ' Returns the reply's record, or Nothing when the reply had none.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Interface side of consultaPorCodProcessoPenalidade.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeManualWS_GpnProcessoPenalidadeManualRNImpl_consultaPorCodProcessoPenalidade(ByVal request As ZALVORO.GpnProcessoPenalidadeManualWS.consultaPorCodProcessoPenalidade1) As ZALVORO.GpnProcessoPenalidadeManualWS.consultaPorCodProcessoPenalidadeResponse1 Implements ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl.consultaPorCodProcessoPenalidade
            ' Passes the request through unchanged; any fault from the service surfaces here as an
            ' exception.
            Return MyBase.Channel.consultaPorCodProcessoPenalidade(request)
        End Function
        
        ''' <summary>
        ''' Takes and returns processoPenalidadeManualED. In the returned record, value members that
        ''' the reply omitted have their Specified flags False, so check a flag such as
        ''' codProcessoPenalidadeSpecified before reading its number.
        ''' </summary>
        Public Function consultaPorCodProcessoPenalidade(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED) As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeManualWS.consultaPorCodProcessoPenalidade1 = New ZALVORO.GpnProcessoPenalidadeManualWS.consultaPorCodProcessoPenalidade1()
            ' Only members that are set, or flagged for value types, end up in the request.
            inputMessage.arg0 = arg0
            ' Calls through the interface and waits for the reply.
            Dim retVal As ZALVORO.GpnProcessoPenalidadeManualWS.consultaPorCodProcessoPenalidadeResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl).consultaPorCodProcessoPenalidade(inputMessage)
            ' Unwraps the record; Nothing if the reply carried none.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Interface side of incluiProcessoPenalidadeManualMigracao.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeManualWS_GpnProcessoPenalidadeManualRNImpl_incluiProcessoPenalidadeManualMigracao(ByVal request As ZALVORO.GpnProcessoPenalidadeManualWS.incluiProcessoPenalidadeManualMigracao1) As ZALVORO.GpnProcessoPenalidadeManualWS.incluiProcessoPenalidadeManualMigracaoResponse1 Implements ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl.incluiProcessoPenalidadeManualMigracao
            ' Forwards to the channel and returns the reply contract as it is.
            Return MyBase.Channel.incluiProcessoPenalidadeManualMigracao(request)
        End Function
        
        ''' <summary>
        ''' Sends a record and returns the record the service sends back, a new object read from the
        ''' reply.
        ''' </summary>
        Public Function incluiProcessoPenalidadeManualMigracao(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED) As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeManualWS.incluiProcessoPenalidadeManualMigracao1 = New ZALVORO.GpnProcessoPenalidadeManualWS.incluiProcessoPenalidadeManualMigracao1()
            ' The caller's record becomes the request body.
            inputMessage.arg0 = arg0
            ' Blocks until the service replies or faults.
            Dim retVal As ZALVORO.GpnProcessoPenalidadeManualWS.incluiProcessoPenalidadeManualMigracaoResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl).incluiProcessoPenalidadeManualMigracao(inputMessage)
            ' Hands back the reply's record.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Interface side of consultaPorCodProcessoPenalidadeAndTpSituacao.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeManualWS_GpnProcessoPenalidadeManualRNImpl_consultaPorCodProcessoPenalidadeAndTpSituacao(ByVal request As ZALVORO.GpnProcessoPenalidadeManualWS.consultaPorCodProcessoPenalidadeAndTpSituacao1) As ZALVORO.GpnProcessoPenalidadeManualWS.consultaPorCodProcessoPenalidadeAndTpSituacaoResponse1 Implements ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl.consultaPorCodProcessoPenalidadeAndTpSituacao
            ' Forwards unchanged to the channel.
            Return MyBase.Channel.consultaPorCodProcessoPenalidadeAndTpSituacao(request)
        End Function
        
        ''' <summary>
        ''' Set tpSituacao together with tpSituacaoSpecified on arg0 before calling, or the
        ''' situation code is not sent.
        ''' </summary>
        Public Function consultaPorCodProcessoPenalidadeAndTpSituacao(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED) As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeManualWS.consultaPorCodProcessoPenalidadeAndTpSituacao1 = New ZALVORO.GpnProcessoPenalidadeManualWS.consultaPorCodProcessoPenalidadeAndTpSituacao1()
            ' Stores the caller's record in the request.
            inputMessage.arg0 = arg0
            ' Calls through the interface and waits for the reply.
            Dim retVal As ZALVORO.GpnProcessoPenalidadeManualWS.consultaPorCodProcessoPenalidadeAndTpSituacaoResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl).consultaPorCodProcessoPenalidadeAndTpSituacao(inputMessage)
            ' Returns the reply's record.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Interface side of validaEdicaoDetJudCond.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeManualWS_GpnProcessoPenalidadeManualRNImpl_validaEdicaoDetJudCond(ByVal request As ZALVORO.GpnProcessoPenalidadeManualWS.validaEdicaoDetJudCond1) As ZALVORO.GpnProcessoPenalidadeManualWS.validaEdicaoDetJudCondResponse1 Implements ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl.validaEdicaoDetJudCond
            ' Forwards unchanged; a fault arrives as an exception, not as a False result.
            Return MyBase.Channel.validaEdicaoDetJudCond(request)
        End Function
        
        ''' <summary>
        ''' Returns a Boolean. A reply without its return element reads as False, just like an
        ''' explicit false.
        ''' </summary>
        Public Function validaEdicaoDetJudCond(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED) As Boolean
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeManualWS.validaEdicaoDetJudCond1 = New ZALVORO.GpnProcessoPenalidadeManualWS.validaEdicaoDetJudCond1()
            ' The record under check becomes the request body.
            inputMessage.arg0 = arg0
            ' Blocks until validaEdicaoDetJudCondResponse1 is read.
            Dim retVal As ZALVORO.GpnProcessoPenalidadeManualWS.validaEdicaoDetJudCondResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl).validaEdicaoDetJudCond(inputMessage)
            ' Unwraps the Boolean result.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Interface side of listaInformacaoMedica. Its reply contract is named
        ''' listaInformacaoMedicaResponse, without the trailing 1.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeManualWS_GpnProcessoPenalidadeManualRNImpl_listaInformacaoMedica(ByVal request As ZALVORO.GpnProcessoPenalidadeManualWS.listaInformacaoMedica1) As ZALVORO.GpnProcessoPenalidadeManualWS.listaInformacaoMedicaResponse Implements ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl.listaInformacaoMedica
            ' Forwards the request and returns the reply contract as it is.
            Return MyBase.Channel.listaInformacaoMedica(request)
        End Function
        
        ''' <summary>
        ''' Returns an array of processoPenalidadeManualED, one entry per return element in the
        ''' reply.
        ''' </summary>
        Public Function listaInformacaoMedica(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED) As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED()
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeManualWS.listaInformacaoMedica1 = New ZALVORO.GpnProcessoPenalidadeManualWS.listaInformacaoMedica1()
            ' The caller's record becomes the request body.
            inputMessage.arg0 = arg0
            ' Blocks until the reply's repeated return elements have been read.
            Dim retVal As ZALVORO.GpnProcessoPenalidadeManualWS.listaInformacaoMedicaResponse = CType(Me,ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl).listaInformacaoMedica(inputMessage)
            ' Hands back the array field of the reply.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Interface side of consultaGeracaoNotificacaoPostalImposicao.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeManualWS_GpnProcessoPenalidadeManualRNImpl_consultaGeracaoNotificacaoPostalImposicao(ByVal request As ZALVORO.GpnProcessoPenalidadeManualWS.consultaGeracaoNotificacaoPostalImposicao1) As ZALVORO.GpnProcessoPenalidadeManualWS.consultaGeracaoNotificacaoPostalImposicaoResponse1 Implements ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl.consultaGeracaoNotificacaoPostalImposicao
            ' Forwards unchanged to the channel.
            Return MyBase.Channel.consultaGeracaoNotificacaoPostalImposicao(request)
        End Function
        
        ''' <summary>
        ''' Takes and returns processoPenalidadeED, like the personal-notification queries, under
        ''' its own operation.
        ''' </summary>
        Public Function consultaGeracaoNotificacaoPostalImposicao(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeED) As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeED
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeManualWS.consultaGeracaoNotificacaoPostalImposicao1 = New ZALVORO.GpnProcessoPenalidadeManualWS.consultaGeracaoNotificacaoPostalImposicao1()
            ' Stores the argument in the request.
            inputMessage.arg0 = arg0
            ' Calls through the interface and waits for the reply.
            Dim retVal As ZALVORO.GpnProcessoPenalidadeManualWS.consultaGeracaoNotificacaoPostalImposicaoResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl).consultaGeracaoNotificacaoPostalImposicao(inputMessage)
            ' Returns the reply's record, or Nothing if the reply had none.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Interface side of consultaPenaResultante.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeManualWS_GpnProcessoPenalidadeManualRNImpl_consultaPenaResultante(ByVal request As ZALVORO.GpnProcessoPenalidadeManualWS.consultaPenaResultante1) As ZALVORO.GpnProcessoPenalidadeManualWS.consultaPenaResultanteResponse1 Implements ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl.consultaPenaResultante
            ' Forwards unchanged to the channel.
            Return MyBase.Channel.consultaPenaResultante(request)
        End Function
        
        ''' <summary>
        ''' The argument is a processoPenalidadeManualED, but the result is a penaCnhED. The result
        ''' is not stored into arg0's penaCnhResultante; callers who want it there must assign it.
        ''' </summary>
        Public Function consultaPenaResultante(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED) As ZALVORO.GpnProcessoPenalidadeManualWS.penaCnhED
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeManualWS.consultaPenaResultante1 = New ZALVORO.GpnProcessoPenalidadeManualWS.consultaPenaResultante1()
            ' The caller's record becomes the request body.
            inputMessage.arg0 = arg0
            ' Blocks until consultaPenaResultanteResponse1 is read.
            Dim retVal As ZALVORO.GpnProcessoPenalidadeManualWS.consultaPenaResultanteResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl).consultaPenaResultante(inputMessage)
            ' Returns the penaCnhED from the reply.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Interface side of consultaOrigemMedidaAdm.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeManualWS_GpnProcessoPenalidadeManualRNImpl_consultaOrigemMedidaAdm(ByVal request As ZALVORO.GpnProcessoPenalidadeManualWS.consultaOrigemMedidaAdm1) As ZALVORO.GpnProcessoPenalidadeManualWS.consultaOrigemMedidaAdmResponse1 Implements ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl.consultaOrigemMedidaAdm
            ' Forwards unchanged to the channel.
            Return MyBase.Channel.consultaOrigemMedidaAdm(request)
        End Function
        
        ''' <summary>
        ''' Sends and receives origemMedidaAdmED. Set nroIntOrigemMedAdmSpecified along with
        ''' nroIntOrigemMedAdm on arg0, or the number is not sent.
        ''' </summary>
        Public Function consultaOrigemMedidaAdm(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.origemMedidaAdmED) As ZALVORO.GpnProcessoPenalidadeManualWS.origemMedidaAdmED
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeManualWS.consultaOrigemMedidaAdm1 = New ZALVORO.GpnProcessoPenalidadeManualWS.consultaOrigemMedidaAdm1()
            ' Stores the argument in the request.
            inputMessage.arg0 = arg0
            ' Calls through the interface and waits for the reply.
            Dim retVal As ZALVORO.GpnProcessoPenalidadeManualWS.consultaOrigemMedidaAdmResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl).consultaOrigemMedidaAdm(inputMessage)
            ' Returns the reply's record, a new object read from the reply.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Interface side of listaTodasOrigemMedidaAdm. Its reply contract has no trailing 1 in its
        ''' name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeManualWS_GpnProcessoPenalidadeManualRNImpl_listaTodasOrigemMedidaAdm(ByVal request As ZALVORO.GpnProcessoPenalidadeManualWS.listaTodasOrigemMedidaAdm1) As ZALVORO.GpnProcessoPenalidadeManualWS.listaTodasOrigemMedidaAdmResponse Implements ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl.listaTodasOrigemMedidaAdm
            ' Forwards unchanged to the channel.
            Return MyBase.Channel.listaTodasOrigemMedidaAdm(request)
        End Function
        
        ''' <summary>
        ''' Two arguments: an origemMedidaAdmED and a propriedadesLista. The result is an array of
        ''' origemMedidaAdmED.
        ''' </summary>
        Public Function listaTodasOrigemMedidaAdm(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.origemMedidaAdmED, ByVal arg1 As ZALVORO.GpnProcessoPenalidadeManualWS.propriedadesLista) As ZALVORO.GpnProcessoPenalidadeManualWS.origemMedidaAdmED()
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeManualWS.listaTodasOrigemMedidaAdm1 = New ZALVORO.GpnProcessoPenalidadeManualWS.listaTodasOrigemMedidaAdm1()
            ' First body member from the first argument.
            inputMessage.arg0 = arg0
            ' Second body member from the second argument; both are set before the call.
            inputMessage.arg1 = arg1
            ' Blocks until listaTodasOrigemMedidaAdmResponse is read.
            Dim retVal As ZALVORO.GpnProcessoPenalidadeManualWS.listaTodasOrigemMedidaAdmResponse = CType(Me,ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl).listaTodasOrigemMedidaAdm(inputMessage)
            ' Hands back the array from the reply.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Interface side of verificaProcessoHAB.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeManualWS_GpnProcessoPenalidadeManualRNImpl_verificaProcessoHAB(ByVal request As ZALVORO.GpnProcessoPenalidadeManualWS.verificaProcessoHAB1) As ZALVORO.GpnProcessoPenalidadeManualWS.verificaProcessoHABResponse1 Implements ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl.verificaProcessoHAB
            ' Forwards unchanged to the channel.
            Return MyBase.Channel.verificaProcessoHAB(request)
        End Function
        
        ''' <summary>
        ''' Takes a processoPenalidadeManualED and returns a condutorED, a different record type.
        ''' </summary>
        Public Function verificaProcessoHAB(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED) As ZALVORO.GpnProcessoPenalidadeManualWS.condutorED
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeManualWS.verificaProcessoHAB1 = New ZALVORO.GpnProcessoPenalidadeManualWS.verificaProcessoHAB1()
            ' The caller's record becomes the request body.
            inputMessage.arg0 = arg0
            ' Calls through the interface and waits for the reply.
            Dim retVal As ZALVORO.GpnProcessoPenalidadeManualWS.verificaProcessoHABResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl).verificaProcessoHAB(inputMessage)
            ' Returns the condutorED from the reply.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Interface side of geraNotificacaoPostalInstauracao.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeManualWS_GpnProcessoPenalidadeManualRNImpl_geraNotificacaoPostalInstauracao(ByVal request As ZALVORO.GpnProcessoPenalidadeManualWS.geraNotificacaoPostalInstauracao1) As ZALVORO.GpnProcessoPenalidadeManualWS.geraNotificacaoPostalInstauracaoResponse1 Implements ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl.geraNotificacaoPostalInstauracao
            ' Forwards unchanged; a fault from the service surfaces here as an exception.
            Return MyBase.Channel.geraNotificacaoPostalInstauracao(request)
        End Function
        
        ''' <summary>
        ''' Sub form: nothing is returned, so success shows as the call finishing without an
        ''' exception.
        ''' </summary>
        Public Sub geraNotificacaoPostalInstauracao(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeED)
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeManualWS.geraNotificacaoPostalInstauracao1 = New ZALVORO.GpnProcessoPenalidadeManualWS.geraNotificacaoPostalInstauracao1()
            ' Stores the processoPenalidadeED argument in the request.
            inputMessage.arg0 = arg0
            ' Blocks until the reply arrives.
            Dim retVal As ZALVORO.GpnProcessoPenalidadeManualWS.geraNotificacaoPostalInstauracaoResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl).geraNotificacaoPostalInstauracao(inputMessage)
        End Sub
        
        ''' <summary>
        ''' Interface side of incluiVerificacaoProntuario.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeManualWS_GpnProcessoPenalidadeManualRNImpl_incluiVerificacaoProntuario(ByVal request As ZALVORO.GpnProcessoPenalidadeManualWS.incluiVerificacaoProntuario1) As ZALVORO.GpnProcessoPenalidadeManualWS.incluiVerificacaoProntuarioResponse1 Implements ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl.incluiVerificacaoProntuario
            ' Forwards unchanged to the channel.
            Return MyBase.Channel.incluiVerificacaoProntuario(request)
        End Function
        
        ''' <summary>
        ''' Takes a record and a codigoEventoEnum. The enum travels as its member name, so passing
        ''' codigoEventoEnum.INFORMACAO_MEDICA sends the text INFORMACAO_MEDICA.
        ''' </summary>
        Public Sub incluiVerificacaoProntuario(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED, ByVal arg1 As ZALVORO.GpnProcessoPenalidadeManualWS.codigoEventoEnum)
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeManualWS.incluiVerificacaoProntuario1 = New ZALVORO.GpnProcessoPenalidadeManualWS.incluiVerificacaoProntuario1()
            ' arg0 goes first in the wrapper (Order 0).
            inputMessage.arg0 = arg0
            ' arg1 follows (Order 1). Because it is a value type, it is always sent, even if the
            ' caller passed the default first member.
            inputMessage.arg1 = arg1
            ' Blocks until the reply arrives; returning means the service accepted the request
            ' without a fault.
            Dim retVal As ZALVORO.GpnProcessoPenalidadeManualWS.incluiVerificacaoProntuarioResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl).incluiVerificacaoProntuario(inputMessage)
        End Sub
        
        ''' <summary>
        ''' Interface side of consultaGeracaoNotificacaoPostalInstauracao.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeManualWS_GpnProcessoPenalidadeManualRNImpl_consultaGeracaoNotificacaoPostalInstauracao(ByVal request As ZALVORO.GpnProcessoPenalidadeManualWS.consultaGeracaoNotificacaoPostalInstauracao1) As ZALVORO.GpnProcessoPenalidadeManualWS.consultaGeracaoNotificacaoPostalInstauracaoResponse1 Implements ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl.consultaGeracaoNotificacaoPostalInstauracao
            ' Forwards unchanged to the channel.
            Return MyBase.Channel.consultaGeracaoNotificacaoPostalInstauracao(request)
        End Function
        
        ''' <summary>
        ''' Takes and returns processoPenalidadeED; the result is built from the reply.
        ''' </summary>
        Public Function consultaGeracaoNotificacaoPostalInstauracao(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeED) As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeED
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeManualWS.consultaGeracaoNotificacaoPostalInstauracao1 = New ZALVORO.GpnProcessoPenalidadeManualWS.consultaGeracaoNotificacaoPostalInstauracao1()
            ' Stores the argument in the request.
            inputMessage.arg0 = arg0
            ' Calls through the interface and waits for the reply.
            Dim retVal As ZALVORO.GpnProcessoPenalidadeManualWS.consultaGeracaoNotificacaoPostalInstauracaoResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl).consultaGeracaoNotificacaoPostalInstauracao(inputMessage)
            ' Returns the reply's record, or Nothing if the reply had none.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Interface side of consultaExameMedicoProntuario.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeManualWS_GpnProcessoPenalidadeManualRNImpl_consultaExameMedicoProntuario(ByVal request As ZALVORO.GpnProcessoPenalidadeManualWS.consultaExameMedicoProntuario1) As ZALVORO.GpnProcessoPenalidadeManualWS.consultaExameMedicoProntuarioResponse1 Implements ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl.consultaExameMedicoProntuario
            ' Forwards unchanged to the channel.
            Return MyBase.Channel.consultaExameMedicoProntuario(request)
        End Function
        
        ''' <summary>
        ''' Takes a processoPenalidadeManualED and returns an exameMedicoProntuarioED.
        ''' </summary>
        Public Function consultaExameMedicoProntuario(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED) As ZALVORO.GpnProcessoPenalidadeManualWS.exameMedicoProntuarioED
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeManualWS.consultaExameMedicoProntuario1 = New ZALVORO.GpnProcessoPenalidadeManualWS.consultaExameMedicoProntuario1()
            ' The caller's record becomes the request body.
            inputMessage.arg0 = arg0
            ' Blocks until the reply arrives.
            Dim retVal As ZALVORO.GpnProcessoPenalidadeManualWS.consultaExameMedicoProntuarioResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl).consultaExameMedicoProntuario(inputMessage)
            ' Returns the exameMedicoProntuarioED from the reply.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Interface side of consultaSamdInfMedica.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeManualWS_GpnProcessoPenalidadeManualRNImpl_consultaSamdInfMedica(ByVal request As ZALVORO.GpnProcessoPenalidadeManualWS.consultaSamdInfMedica1) As ZALVORO.GpnProcessoPenalidadeManualWS.consultaSamdInfMedicaResponse1 Implements ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl.consultaSamdInfMedica
            ' Forwards unchanged to the channel.
            Return MyBase.Channel.consultaSamdInfMedica(request)
        End Function
        
        ''' <summary>
        ''' Returns a String. A missing return element gives Nothing, while an empty element gives
        ''' an empty string.
        ''' </summary>
        Public Function consultaSamdInfMedica(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED) As String
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeManualWS.consultaSamdInfMedica1 = New ZALVORO.GpnProcessoPenalidadeManualWS.consultaSamdInfMedica1()
            ' The caller's record becomes the request body.
            inputMessage.arg0 = arg0
            ' Calls through the interface and waits for the reply.
            Dim retVal As ZALVORO.GpnProcessoPenalidadeManualWS.consultaSamdInfMedicaResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl).consultaSamdInfMedica(inputMessage)
            ' Unwraps the string result.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Interface side of listaOrigemMedidaAdm. Its reply contract has no trailing 1 in its
        ''' name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeManualWS_GpnProcessoPenalidadeManualRNImpl_listaOrigemMedidaAdm(ByVal request As ZALVORO.GpnProcessoPenalidadeManualWS.listaOrigemMedidaAdm1) As ZALVORO.GpnProcessoPenalidadeManualWS.listaOrigemMedidaAdmResponse Implements ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl.listaOrigemMedidaAdm
            ' Forwards unchanged to the channel.
            Return MyBase.Channel.listaOrigemMedidaAdm(request)
        End Function
        
        ''' <summary>
        ''' Same argument and result types as listaTodasOrigemMedidaAdm, but a separate operation
        ''' with its own wrapper.
        ''' </summary>
        Public Function listaOrigemMedidaAdm(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.origemMedidaAdmED, ByVal arg1 As ZALVORO.GpnProcessoPenalidadeManualWS.propriedadesLista) As ZALVORO.GpnProcessoPenalidadeManualWS.origemMedidaAdmED()
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeManualWS.listaOrigemMedidaAdm1 = New ZALVORO.GpnProcessoPenalidadeManualWS.listaOrigemMedidaAdm1()
            ' First body member from the origemMedidaAdmED argument.
            inputMessage.arg0 = arg0
            ' Second body member from the propriedadesLista argument.
            inputMessage.arg1 = arg1
            ' Blocks until listaOrigemMedidaAdmResponse is read.
            Dim retVal As ZALVORO.GpnProcessoPenalidadeManualWS.listaOrigemMedidaAdmResponse = CType(Me,ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl).listaOrigemMedidaAdm(inputMessage)
            ' Hands back the array from the reply.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Interface side of incluiInformacaoMedica. Its reply, incluiInformacaoMedicaResponse1,
        ''' has no body members.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeManualWS_GpnProcessoPenalidadeManualRNImpl_incluiInformacaoMedica(ByVal request As ZALVORO.GpnProcessoPenalidadeManualWS.incluiInformacaoMedica1) As ZALVORO.GpnProcessoPenalidadeManualWS.incluiInformacaoMedicaResponse1 Implements ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl.incluiInformacaoMedica
            ' Forwards unchanged; a service fault surfaces as an exception.
            Return MyBase.Channel.incluiInformacaoMedica(request)
        End Function
        
        ''' <summary>
        ''' Sub form: the reply carries nothing, so only the absence of an exception signals
        ''' success.
        ''' </summary>
        Public Sub incluiInformacaoMedica(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED)
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeManualWS.incluiInformacaoMedica1 = New ZALVORO.GpnProcessoPenalidadeManualWS.incluiInformacaoMedica1()
            ' The caller's record becomes the request body.
            inputMessage.arg0 = arg0
            ' Blocks until the empty reply wrapper arrives.
            Dim retVal As ZALVORO.GpnProcessoPenalidadeManualWS.incluiInformacaoMedicaResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl).incluiInformacaoMedica(inputMessage)
        End Sub
        
        ''' <summary>
        ''' Interface side of verificaBeneficioINSSCondutor.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeManualWS_GpnProcessoPenalidadeManualRNImpl_verificaBeneficioINSSCondutor(ByVal request As ZALVORO.GpnProcessoPenalidadeManualWS.verificaBeneficioINSSCondutor1) As ZALVORO.GpnProcessoPenalidadeManualWS.verificaBeneficioINSSCondutorResponse1 Implements ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl.verificaBeneficioINSSCondutor
            ' Forwards unchanged; a fault is an exception here, never a False result.
            Return MyBase.Channel.verificaBeneficioINSSCondutor(request)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean from the reply; a missing return element reads as False.
        ''' </summary>
        Public Function verificaBeneficioINSSCondutor(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED) As Boolean
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeManualWS.verificaBeneficioINSSCondutor1 = New ZALVORO.GpnProcessoPenalidadeManualWS.verificaBeneficioINSSCondutor1()
            ' The caller's record becomes the request body.
            inputMessage.arg0 = arg0
            ' Calls through the interface and waits for the reply.
            Dim retVal As ZALVORO.GpnProcessoPenalidadeManualWS.verificaBeneficioINSSCondutorResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl).verificaBeneficioINSSCondutor(inputMessage)
            ' Unwraps the Boolean result.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Interface side of geraNotificacaoPostalImposicao.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeManualWS_GpnProcessoPenalidadeManualRNImpl_geraNotificacaoPostalImposicao(ByVal request As ZALVORO.GpnProcessoPenalidadeManualWS.geraNotificacaoPostalImposicao1) As ZALVORO.GpnProcessoPenalidadeManualWS.geraNotificacaoPostalImposicaoResponse1 Implements ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl.geraNotificacaoPostalImposicao
            ' Forwards unchanged to the channel.
            Return MyBase.Channel.geraNotificacaoPostalImposicao(request)
        End Function
        
        ''' <summary>
        ''' Sub form taking processoPenalidadeED; nothing is returned to the caller.
        ''' </summary>
        Public Sub geraNotificacaoPostalImposicao(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeED)
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeManualWS.geraNotificacaoPostalImposicao1 = New ZALVORO.GpnProcessoPenalidadeManualWS.geraNotificacaoPostalImposicao1()
            ' Stores the argument in the request.
            inputMessage.arg0 = arg0
            ' Blocks until the reply arrives; returning means no fault came back.
            Dim retVal As ZALVORO.GpnProcessoPenalidadeManualWS.geraNotificacaoPostalImposicaoResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl).geraNotificacaoPostalImposicao(inputMessage)
        End Sub
        
        ''' <summary>
        ''' Interface side of gravaIndNotificaCondutor.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeManualWS_GpnProcessoPenalidadeManualRNImpl_gravaIndNotificaCondutor(ByVal request As ZALVORO.GpnProcessoPenalidadeManualWS.gravaIndNotificaCondutor1) As ZALVORO.GpnProcessoPenalidadeManualWS.gravaIndNotificaCondutorResponse1 Implements ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl.gravaIndNotificaCondutor
            ' Forwards unchanged to the channel.
            Return MyBase.Channel.gravaIndNotificaCondutor(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole processoPenalidadeManualED, including indNotificaCondutor (Order 12)
        ''' when that string is not Nothing.
        ''' </summary>
        Public Sub gravaIndNotificaCondutor(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED)
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeManualWS.gravaIndNotificaCondutor1 = New ZALVORO.GpnProcessoPenalidadeManualWS.gravaIndNotificaCondutor1()
            ' The caller's record becomes the request body.
            inputMessage.arg0 = arg0
            ' Blocks until the reply arrives.
            Dim retVal As ZALVORO.GpnProcessoPenalidadeManualWS.gravaIndNotificaCondutorResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl).gravaIndNotificaCondutor(inputMessage)
        End Sub
        
        ''' <summary>
        ''' Interface side of cancelaProcessoPenalidadeManual.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeManualWS_GpnProcessoPenalidadeManualRNImpl_cancelaProcessoPenalidadeManual(ByVal request As ZALVORO.GpnProcessoPenalidadeManualWS.cancelaProcessoPenalidadeManual1) As ZALVORO.GpnProcessoPenalidadeManualWS.cancelaProcessoPenalidadeManualResponse1 Implements ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl.cancelaProcessoPenalidadeManual
            ' Forwards unchanged; a fault from the service surfaces as an exception.
            Return MyBase.Channel.cancelaProcessoPenalidadeManual(request)
        End Function
        
        ''' <summary>
        ''' Takes a processoPenalidadeED, unlike validaCancelaProcessoPenalidadeManual, which takes
        ''' a pesquisaProcessoED.
        ''' </summary>
        Public Sub cancelaProcessoPenalidadeManual(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeED)
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeManualWS.cancelaProcessoPenalidadeManual1 = New ZALVORO.GpnProcessoPenalidadeManualWS.cancelaProcessoPenalidadeManual1()
            ' Stores the argument in the request.
            inputMessage.arg0 = arg0
            ' Blocks until the reply arrives; returning means the service answered without a
            ' fault.
            Dim retVal As ZALVORO.GpnProcessoPenalidadeManualWS.cancelaProcessoPenalidadeManualResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl).cancelaProcessoPenalidadeManual(inputMessage)
        End Sub
        
    End Class

End Namespace
