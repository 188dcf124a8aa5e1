' Declares five enumerations that the XML serializer reads and writes by member name, all in one
' shared XML namespace. None sets explicit values or per-member XML names. The member identifier
' is therefore the exact text sent and expected on the wire, and each member's underlying integer
' is its zero-based position in declaration order. Option Strict Off lets code in this file use
' late binding and implicit narrowing conversions.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace GpnEventoWS
    
    ''' <summary>
    ''' Serializable and XmlType tie this type to the same XML namespace as its siblings. Renaming a
    ''' member changes the text the serializer emits and expects, and any incoming value that
    ''' matches no member name makes deserialization throw.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/")>  _
    Public Enum codigoTipoProcessoPenalidadeEnum
        
        ''' <summary>
        ''' DETERMINACAO_JUDICIAL has underlying value 0. Inserting a member above any entry shifts
        ''' the integers of every later entry, which matters wherever the number is stored instead
        ''' of the name.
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
        
        ''' <summary>
        ''' Entries that differ only in the suffix after the number are distinct wire values, so
        ''' each suffix must match the remote schema exactly, case included.
        ''' </summary>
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
    
    ''' <summary>
    ''' Each name spells an inclusive lower and upper bound, and the eleven ranges run without gaps
    ''' from 90000000 to 99999999. The enum holds no numeric bounds, so a value such as 91500000
    ''' maps to DE_91300000_ATE_91999999 only through code that compares it with these spelled
    ''' bounds.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/")>  _
    Public Enum faixaCepEnum
        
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/")>  _
    Public Enum origemCumprimentoCondutorEnum
        
        RECOLHIMENTO_CNH
        
        APROVEITAMENTO_RECOLHIMENTO
        
        OUTRA
    End Enum
    
    ''' <summary>
    ''' A field of this type that is never assigned holds TRANSACAO, because that member has value
    ''' 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/")>  _
    Public Enum tipoOrigemEnum
        
        TRANSACAO
        
        BATCH
        
        FORCADA
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/")>  _
    Public Enum tipoPesquisaIndividuoEnum
        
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
