''' <summary>
''' Holds the enumerations the program uses for penalty process types, search and document kinds,
''' notice and edital states, event and field codes, stages and statuses. Most enums give some or
''' all members explicit numbers with gaps, and a member without a number takes the previous value
''' plus one, so inserting or reordering members changes the numbers of those that follow. Several
''' enums reuse a member name with a different value, so conversions between them must go by number
''' or by name deliberately.
''' </summary>
Public Class Enums

    ''' <summary>
    ''' Values are neither contiguous nor in order (8, 28, 12, 13, 15, 18, then 22 to 25), so tests
    ''' must name members rather than rely on ranges or positions.
    ''' </summary>
    Public Enum enTipoProcessoPenalidade
        DETERMINACAO_JUDICIAL = 8
        DETERMINACAO_JUDICIAL_OUTROS = 28
        RESTRICAO_ADMINISTRATIVA = 12
        MEDIDA_ADMINISTRATIVA = 13
        PENALIDADE_OUTROS_ESTADOS = 15
        DETERMINACAO_JUDICIAL_CONDENACAO = 18
        'Cassação por PCCD 263 inciso I (CP263I) -  23/10/2015 - CH 126558
        CASSACAO_PCCD_263_I = 22
        'Cassação por PCCD 263 inciso III (CP263III) -  29/10/2015 - CH 126559
        CASSACAO_PCCD_263_III = 23
        'Cassação por PCCD 263 inciso II (CP263II) -  29/07/2016 - CH 148688
        CASSACAO_PCCD_263_II = 24
        'Cassação por Acidente grave (CP264) - 28/02/2019 - Regras do Acidente Grave
        ACIDENTE_GRAVE = 25
    End Enum

    ''' <summary>
    ''' Values 0 through 12 match enTipoDocumento number for number, so casting between the two is
    ''' consistent in that range; 7 and 8 are unused, 30 to 33 exist only here and 13 only in
    ''' enTipoDocumento.
    ''' </summary>
    Public Enum enTipoPesquisaIndividuo
        AUTORIZACAO_ESTRANGEIRO = 0
        IDENTIDADE = 1
        CNH = 2
        PGU = 3
        RENACH = 4
        CARTEIRA_ESTRANGEIRO = 5
        CARTEIRA_MILITAR = 6
        CPF = 9
        CARTEIRA_PROFISSIONAL = 10
        PASSAPORTE = 11
        'Novo tipo de pesquisa - CH 140177
        FORMULARIO_CNH = 12
        COD_INDIV = 30
        INFO_PESSOAIS = 31
        COD_PROCESSO_PENALIDADE = 32
        ''' <summary>
        ''' enAbaPesquisa has a member with this same name valued 3, so converting between the two
        ''' by name and by number gives different results.
        ''' </summary>
        PROTOCOLO_DEFESA_RECURSO = 33
    End Enum

    ''' <summary>
    ''' Only GERADO is numbered; the rest follow as 2 to 5. No member is 0, so an unset variable of
    ''' this type holds a value with no name.
    ''' </summary>
    Public Enum enEstadoEdital
        GERADO = 1
        CONFIRMADO
        PUBLICADO
        CANCELADO
        ENVIADO
    End Enum

    Public Enum enAbaPesquisa
        IDENTIFICACAO = 0
        CRITERIOS = 1
        AIT = 2
        PROTOCOLO_DEFESA_RECURSO = 3
        DOCUMENTO_CONDUTOR = 4
        INFORMACOES_PESSOAIS = 5
    End Enum

    Public Enum enAmbienteLogado
        PRODUCAO = 0
        DESENVOLVIMENTO = 1
        TREINAMENTO = 2
        HOMOLOGACAO = 3
    End Enum

    Public Enum enLocalProcesso
        NENHUM = 0
        HAB = 1
        GPN = 2
        ''' <summary>
        ''' 3 is HAB 1 plus GPN 2, so HAB Or GPN yields HAB_GPN, although no Flags attribute is
        ''' declared.
        ''' </summary>
        HAB_GPN = 3
    End Enum

    Public Enum enTipoEmissaoNotificacaoPessoal
        EMISSAO = 1
        SEGUNDA_VIA_INSTAURACAO = 2
        SEGUNDA_VIA_IMPOSICAO = 3
        ''' <summary>
        ''' SEGUNDA_VIA_JARI is 4 here but 2 in enTipoEmissaoRequerimentoAntecipacao, and CETRAN is
        ''' 5 against 3, so values of the two enums can't be cast into each other.
        ''' </summary>
        SEGUNDA_VIA_JARI = 4
        SEGUNDA_VIA_CETRAN = 5
    End Enum

    Public Enum enTipoEmissaoRequerimentoAntecipacao
        EMISSAO = 1
        SEGUNDA_VIA_JARI = 2
        SEGUNDA_VIA_CETRAN = 3
        SEGUNDA_VIA_DEFESA = 4
    End Enum

    Public Enum enEmissao
        EMISSAO = 1
        REEMISSAO = 2
        CANCELAR = 3
    End Enum

    Public Enum enCodEvento
        GERACAO_NOTIFICACAO_POSTAL_INSTAURACAO = 103
        ''' <summary>
        ''' Unnumbered members continue from the one before: this is 104, the next 105, and
        ''' GERACAO_NOTIFICACAO_PESSOAL_INSTAURACAO is 108.
        ''' </summary>
        RETORNO_CORREIO_NOTIFICAO_INSTAURACAO
        CONFIRMACAO_EDITAL_INSTAURACAO
        PUBLICACAO_EDITAL_INSTAURACAO = 107
        GERACAO_NOTIFICACAO_PESSOAL_INSTAURACAO
        SOLICITACAO_NOTIFICACAO_POSTAL_INSTAURACAO = 111

        PROTOCOLO_DEFESA = 201
        CANCELAMENTO_JULGAMENTO_DEFESA = 206 'Acerto Cancelamento do Julgamento CH 172543
        GERA_RELATORIO_JULGAMENTO = 211
        GERACAO_RELATORIO_JULGAMENTO_REVELIA = 219

        GERACAO_NOTIFICACAO_POSTAL_IMPOSICAO = 303
        ''' <summary>
        ''' Same pattern as instauração: 304, 305, then 308 after the explicit 307.
        ''' </summary>
        RETORNO_CORREIO_NOTIFICAO_IMPOSICAO
        CONFIRMACAO_EDITAL_IMPOSICAO
        PUBLICACAO_EDITAL_IMPOSICAO = 307
        GERACAO_NOTIFICACAO_PESSOAL_IMPOSICAO
        SOLICITACAO_NOTIFICACAO_POSTAL_IMPOSICAO = 311

        VERIFICACAO_PRONTUARIO = 362

        PROTOCOLO_RECURSO_JARI = 401
        GERACAO_NOTIFICAO_RECURSO_JARI = 403
        ''' <summary>
        ''' The run from 403 gives 404 through 409 before the explicit 411, and the CETRAN run below
        ''' mirrors it at 504 to 509; inserting a member inside a run shifts every later one.
        ''' </summary>
        RETORNO_CORREIO_NOTIFICACAO_RECURSO_JARI
        CONFIRMACAO_EDITAL_RECURSO_JARI
        CANCELAMENTO_EDITAL_RECURSO_JARI
        PUBLICACAO_EDITAL_RECURSO_JARI
        GERACAO_NOTIFICACAO_PESSOAL_RECURSO_JARI
        CONFIRMACAO_NOTIFICACAO_RECURSO_JARI
        SOLICITACAO_NOTIFICACAO_RECURSO_JARI = 411
        ENCERRAMENTO_PRAZO_RECURSO_JARI = 419

        PROTOCOLO_RECURSO_CETRAN = 501
        GERACAO_NOTIFICAO_RECURSO_CETRAN = 503
        RETORNO_CORREIO_NOTIFICACAO_RECURSO_CETRAN
        CONFIRMACAO_EDITAL_RECURSO_CETRAN
        CANCELAMENTO_EDITAL_RECURSO_CETRAN
        PUBLICACAO_EDITAL_RECURSO_CETRAN
        GERACAO_NOTIFICACAO_PESSOAL_RECURSO_CETRAN
        CONFIRMACAO_NOTIFICACAO_RECURSO_CETRAN
        SOLICITACAO_NOTIFICACAO_RECURSO_CETRAN = 511
        ENCERRAMENTO_PRAZO_RECURSO_CETRAN = 519

        TRANSITO_EM_JULGADO_AIT = 600
        INICIO_PRAZO_SUSPENSAO = 621
        LIBERACAO_CUMPRIMENTO_PENA = 636
        CONFIRMACAO_NOTIFICACAO_IMPOSICAO = 638
        ARQUIVAMENTO_PROCESSO = 705
        DEVOLUCAO_CNH = 706
        CONFIRMACAO_ENCERRAMENTO = 708

        GERACAO_OFICIO_ORGAO_ORIGEM = 730
        ENVIO_OFICIO_ORGAO_ORIGEM = 731

        FIM_FLUXO_PROCESSO = 799

        ARQUIVAMENTO_PROCESSO_CANCELAMENTO = 905
    End Enum

    ''' <summary>
    ''' Values are unordered but each is distinct, so mapping a number back to a member is
    ''' unambiguous.
    ''' </summary>
    Public Enum enNroIntCampoAndamento
        DATA_HORA_FATO = 106
        LOCAL = 83
        MUNICIPIO = 60
        DESCRICAO = 78
        ANO_SIP = 75
        NRO_OCOR_SIP = 91
        ORGAO_SIP = 94
        NRO_DOCTO = 88
        NRO_LAUDO = 89
        NRO_PRE = 90
        NRO_TERMO = 92
        ORIGEM_DOCTO = 95
        PRONTUARIO = 98
        NRO_FICHA = 79
        CODIGO_CID = 77
        PLACA_VEICULO = 96
        UF_VEICULO = 104
        MARCA_VEICULO = 84
        MUNICIPIO_VEICULO = 86
        INFRACOES = 81
        INFRACOES_COMPL = 80
        ARTIGO_PRE = 76
        ITEM_PRE = 82
        TEOR_ALCOOLICO = 103
        NRO_AUTO = 87
        ORGAO_OAT = 93
        MATRICULA = 85
        REGISTRO_PRE = 101
        RESPONSAVEL = 102
        UNIDADE_MILITAR = 105
        OBSERVACAO = 51
    End Enum

    Public Enum enTipoDocumento
        AUTORIZACAO_ESTRANGEIRO = 0
        IDENTIDADE = 1
        CNH = 2
        PGU = 3
        FORMULARIO_RENACH = 4
        CARTEIRA_ESTRANGEIRO = 5
        IDENTIDADE_MILITAR = 6
        CPF = 9
        CARTEIRA_PROFISSIONAL = 10
        PASSAPORTE = 11
        'Novo tipo de pesquisa - CH 140177
        FORMULARIO_CNH = 12
        ''' <summary>
        ''' A biometric registration: a search by it may find several drivers.
        ''' </summary>
        CADASTRAMENTO_DE_BIOMETRIA = 13
    End Enum

    Public Enum enTipoInstauracao
        AUTOMATICA = 1
        MANUAL
    End Enum

    ''' <summary>
    ''' Backed by Short, so assigning from an Integer needs a narrowing conversion; 5 to 8 are
    ''' unused.
    ''' </summary>
    Public Enum enStatusProcesso As Short
        ATIVO = 1
        SUSPENSO
        CANCELADO
        INCLUIDO
        ENCERRADO = 9
    End Enum

    ''' <summary>
    ''' No member is numbered, so they run from 0 for ROTINAS_BATCH to 10 for EVENTOS_MANUAIS; an
    ''' unset variable reads as ROTINAS_BATCH.
    ''' </summary>
    Public Enum enCodEtapa
        ROTINAS_BATCH
        INSTAURACAO
        DEFESA
        IMPOSICAO
        RECURSO_JARI
        RECURSO_CETRAN
        CUMPRIMENTO
        ENCERRAMENTO
        EFEITO_SUSPENSIVO
        CANCELAMENTO
        EVENTOS_MANUAIS
    End Enum

    Public Enum enTipoValor
        DATA = 1
        NUMERICO = 2
        ALFANUMERICO = 3
    End Enum

    ''' <summary>
    ''' How a notice reached the driver (the codes the case details show: 1 Postal, 2 Pessoal,
    ''' 3 Edital, 4 Tácita). ImpDiario is the personal notice printed at the counter.
    ''' </summary>
    Public Enum enFormaEntregaNotificacao
        Postal = 1
        ImpDiario = 2
        Edital = 3
        Tacita = 4
    End Enum

End Class
