' Declares two enumerations that XmlSerializer reads and writes as simple XML types in one shared
' namespace. The serializer matches an XML text value to a member by its exact name, not by its
' number. Because of that, the member names form the data format, while the numeric values only
' matter inside the program.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace GpnPenaCnhWS
    
    ''' <summary>
    ''' Renaming a member changes the text that is written and accepted. Renumbering a member
    ''' affects only casts to or from Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://penacnh.gpn.det.teltalix.com/")>  _
    Public Enum codigoTipoProcessoPenalidadeEnum
        
        ''' <summary>
        ''' The explicit values run without gaps from 0 to 33. For example, a variable holding 9 is
        ''' serialized as the text SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_EXCESSO_VELOCIDADE.
        ''' </summary>
        DETERMINACAO_JUDICIAL = 0
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_PONTOS = 1
        
        CANCELAMENTO_CNH_DEFINITIVA = 2
        
        RESTRICAO_ADMINISTRATIVA = 3
        
        MEDIDA_ADMINISTRATIVA = 4
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO = 5
        
        PENALIDADE_OUTROS_ESTADOS = 6
        
        PROCESSO_CASSACAO_CNH = 7
        
        DETERMINACAO_JUDICIAL_POR_CONDENACAO = 8
        
        ''' <summary>
        ''' If the XML carries a name that no member matches, deserialization fails with an
        ''' InvalidOperationException instead of producing a default value.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_EXCESSO_VELOCIDADE = 9
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_173 = 10
        
        CASSACAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_162 = 11
        
        CASSACAO_DIREITO_DIRIGIR_MANUAL = 12
        
        CASSACAO_DIREITO_DIRIGIR_REINCIDENCIA = 13
        
        CONDUTOR_ENVOLVIDO_EM_ACIDENTE_GRAVE = 14
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_210 = 15
        
        DETERMINACAO_JUDICIAL_OUTROS = 16
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_165_A = 17
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_I = 18
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_II = 19
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_III = 20
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_IV = 21
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_V = 22
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_253_A = 23
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_165_B = 24
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_170 = 25
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_174 = 26
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_175 = 27
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_I = 28
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_II = 29
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_III = 30
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_IV = 31
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_V = 32
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_191 = 33
    End Enum
    
    ''' <summary>
    ''' Serialized under the same XML namespace as codigoTipoProcessoPenalidadeEnum, and matched by
    ''' member name in the same way.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://penacnh.gpn.det.teltalix.com/")>  _
    Public Enum categoriaEnum
        
        ''' <summary>
        ''' The members have no explicit values, so DUAS_RODAS is 0, QUATRO_RODAS is 1 and AMBAS is
        ''' 2. Reordering them changes these numbers but not the XML text.
        ''' </summary>
        DUAS_RODAS
        
        QUATRO_RODAS
        
        AMBAS
    End Enum
End Namespace
