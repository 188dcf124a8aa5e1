' Defines four enumerations that XmlSerializer maps to and from enumeration types of one
' web-service XML namespace, so message fields of these types travel as member names in text. No
' member has an XmlEnumAttribute, so each member name is itself the value written and read.
Imports System.Xml.Serialization

Namespace GpnOficioWS

    ''' <summary>
    ''' The XmlTypeAttribute namespace is the one the serializer uses to qualify this type, so it
    ''' has to match the service schema for these values to be recognised.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Enum codigoEtapaKGID602Enum
        ''' <summary>
        ''' No explicit values are set, so members are numbered from 0 in declaration order:
        ''' EXAME_MEDICO is 0 and also the default of any unset field of this type, and
        ''' PROVA_PRATICA_4_RODAS is 18.
        ''' </summary>
        EXAME_MEDICO
        EXAME_MEDICO_CALMETEC
        EXAME_MEDICO_CETRAN
        AVALIACAO_PSICOLOGICA
        AVALIACAO_PSICOLOGICA_CALMETEC
        AVALIACAO_PSICOLOGICA_CETRAN
        CURSO_TEORICO_FORMACAO
        PROVA_TEORICA_FORMACAO
        CURSO_ATUALIZACAO
        CURSO_TEORICO_ATUALIZACAO
        PROVA_TEORICA_ATUALIZACAO
        APROVEITAMENTO
        CURSO_RECICLAGEM
        CURSO_TEORICO_RECICLAGEM
        PROVA_TEORICA_RECICLAGEM
        CURSO_PRATICO_2_RODAS
        PROVA_PRATICA_2_RODAS
        CURSO_PRATICO_4_RODAS
        PROVA_PRATICA_4_RODAS
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Enum codigoTipoProcessoPenalidadeEnum
        ''' <summary>
        ''' Since names are the wire values, a reply carrying a name not listed here makes
        ''' deserialization fail with an InvalidOperationException; supporting a new value means
        ''' adding its exact name.
        ''' </summary>
        DETERMINACAO_JUDICIAL
        SUSPENSAO_DIREITO_DIRIGIR_POR_PONTOS
        CANCELAMENTO_CNH_DEFINITIVA
        RESTRICAO_ADMINISTRATIVA
        MEDIDA_ADMINISTRATIVA
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO
        PENALIDADE_OUTROS_ESTADOS
        PROCESSO_CASSACAO_CNH
        DETERMINACAO_JUDICIAL_POR_CONDENACAO
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_EXCESSO_VELOCIDADE
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_173
        CASSACAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_162
        CASSACAO_DIREITO_DIRIGIR_MANUAL
        CASSACAO_DIREITO_DIRIGIR_REINCIDENCIA
        CONDUTOR_ENVOLVIDO_EM_ACIDENTE_GRAVE
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_210
        DETERMINACAO_JUDICIAL_OUTROS
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_165_A
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_I
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_II
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_III
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_IV
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_V
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_253_A
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_165_B
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_170
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_174
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_175
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_I
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_II
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_III
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_IV
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_V
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_191
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Enum faixaCepEnum
        ''' <summary>
        ''' The eleven members split 90000000 to 99999999 into contiguous, non-overlapping ranges,
        ''' each upper bound one below the next lower bound, e.g. 90599999 then 90600000; the bounds
        ''' exist only in the names, while the enum values run 0 to 10.
        ''' </summary>
        DE_90000000_ATE_90599999
        DE_90600000_ATE_91299999
        DE_91300000_ATE_91999999
        DE_92000000_ATE_92999999
        DE_93000000_ATE_93999999
        DE_94000000_ATE_94999999
        DE_95000000_ATE_95999999
        DE_96000000_ATE_96999999
        DE_97000000_ATE_97999999
        DE_98000000_ATE_98999999
        DE_99000000_ATE_99999999
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/")>  _
    Public Enum tipoPesquisaIndividuoEnum
        ''' <summary>
        ''' These fifteen members are numbered 0 to 14 by position, so reordering or inserting
        ''' changes any integer obtained by casting a member, though not the XML text.
        ''' </summary>
        AUTORIZACAO_ESTRANGEIRO
        IDENTIDADE
        CNH
        PGU
        RENACH
        CARTEIRA_ESTRANGEIRO
        CARTEIRA_MILITAR
        CPF
        CARTEIRA_PROFISSIONAL
        PASSAPORTE
        FORMULARIO_CNH
        COD_INDIV
        INFO_PESSOAIS
        COD_PROCESSO_PENALIDADE
        PROTOCOLO_DEFESA_RECURSO
    End Enum

End Namespace
