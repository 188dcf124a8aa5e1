' Enumerates the field-name codes of nomeCampoAndamentoEnum, exchanged as XML under the
' processopenalidade namespace. Each member is sent and read by its exact name. Renaming a member
' changes the XML the service receives, and a reply that carries a name missing here makes
' deserialization throw. The 83 members take Integer values 0 to 82 in declaration order.
' Inserting a member anywhere but the end shifts every later value for any code that stores or
' compares these values as numbers.
Option Strict Off
Option Explicit On


Namespace GpnDetalhesProcessoPenalidadeWS
    
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Enum nomeCampoAndamentoEnum
        
        ''' <summary>
        ''' MOTIVO is 0, so a field of this type that is never assigned holds MOTIVO.
        ''' </summary>
        MOTIVO
        
        DATA_LIMITE_DEFESA
        
        DATA_LIMITE_RECURSO
        
        NRO_INT_JULGAMENTO
        
        FORMA_NOTIFICACAO
        
        NRO_INT_PROC_PENL_MANUAL
        
        NRO_INT_DEFESA_RECURSO
        
        NRO_INT_ENCERR_PROC
        
        NRO_INT_ANDAMENTO_REINICIO
        
        NRO_PROTOCOLO_GPD
        
        IND_NOTIFICA_CONDUTOR
        
        NRO_INT_PENA_CNH
        
        SEQ_RECOLHE
        
        RENACH
        
        DATA_RECOLHIMENTO
        
        ORIGEM_CUMPRIMENTO
        
        NRO_INT_MOT_ENCERR_PENL
        
        DATA_IMPOSICAO
        
        MOTIVO_CANC_INFRACAO
        
        SEQ_IMPED
        
        MOTIVO_LIBER_EF_SUSP
        
        NRO_INT_CUMPR_CONDUTOR
        
        NRO_INT_CUMPRIMENTO_PROCESSO
        
        OBSERVACAO
        
        DATA_NOTIFICACAO
        
        NRO_PROTOCOLO_SIT
        
        OBSERVACAO_HAB
        
        NOME_DOCTO
        
        NRO_NOTIFICACAO
        
        DATA_LANCAMENTO
        
        TIPO_LANCAMENTO
        
        ENDERECO
        
        MUNICIPIO
        
        NRO_PROTOCOLO_AIT
        
        MOTIVO_EFEITO_SUSP
        
        PCDD
        
        NRO_INT_DOC_ARMAZENADO
        
        SEQ_INF_MEDPSI
        
        ''' <summary>
        ''' The EMAIL_ members sit together, from EMAIL_ASSUNTO at 38 to EMAIL_CORPO at 43.
        ''' </summary>
        EMAIL_ASSUNTO
        
        EMAIL_DATA
        
        EMAIL_REMETENTE
        
        EMAIL_PARA
        
        EMAIL_CC
        
        EMAIL_CORPO
        
        MOTIVO_CANC_NOT_POSTAL
        
        MOTIVO_LIB_BLOQUEIO
        
        NUMERO_ITEM_EDITAL
        
        ANO_SIP
        
        ARTIGO_PRE
        
        CODIGO_CID
        
        DESCRICAO
        
        NRO_FICHA
        
        INFRACOES_COMPL
        
        INFRACOES
        
        ITEM_PRE
        
        LOCAL
        
        MARCA_VEICULO
        
        MATRICULA
        
        MUNICIPIO_VEICULO
        
        NRO_AUTO
        
        NRO_DOCTO
        
        NRO_LAUDO
        
        NRO_PRE
        
        NRO_OCOR_SIP
        
        NRO_TERMO
        
        ORGAO_OAT
        
        ORGAO_SIP
        
        ORIGEM_DOCTO
        
        PLACA_VEICULO
        
        PRONTUARIO
        
        REGISTRO_PRE
        
        RESPONSAVEL
        
        TEOR_ALCOOLICO
        
        UF_VEICULO
        
        UNIDADE_MILITAR
        
        DATA_HORA_FATO
        
        NAO_EXIBE_OPERADOR
        
        RESOLUCAO_INSTAURACAO
        
        ''' <summary>
        ''' REINCIDENCIA_PSDD is 78, while PSDD, declared last, is 82. Their positions are
        ''' unrelated, so code must compare them by member, not by numeric closeness.
        ''' </summary>
        REINCIDENCIA_PSDD
        
        MOTIVO_CANCELAMENTO
        
        SETOR_INCLUSAO
        
        NRO_PARECER
        
        ''' <summary>
        ''' This is the last member, with value 82. A new member appended after it would take 83 and
        ''' leave every existing value unchanged.
        ''' </summary>
        PSDD
    End Enum
    
End Namespace
