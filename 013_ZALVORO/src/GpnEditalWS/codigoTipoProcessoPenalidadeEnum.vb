' Declares the codes of codigoTipoProcessoPenalidadeEnum for messages in the GpnEditalWS
' namespace. XmlSerializer reads and writes each member by its name, so the numbers 0 to 33 matter
' only inside the program, for example in casts, comparisons or stored integers. Option Strict On
' means an Integer becomes one of these codes only through an explicit conversion.
Option Strict On
Option Explicit On

Namespace GpnEditalWS
    
    ''' <summary>
    ''' The XmlType namespace ties these names to this one service. The same member list declared
    ''' under the other namespaces in this document is a separate .NET type, so a value moves
    ''' between them only through a cast via Integer or by its name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/")>  _
    Public Enum codigoTipoProcessoPenalidadeEnum
        
        ''' <summary>
        ''' The values run from 0 to 33 with no gaps, and zero is the default of an unassigned
        ''' field. CType(6, codigoTipoProcessoPenalidadeEnum) gives PENALIDADE_OUTROS_ESTADOS. A
        ''' cast of 34 also compiles and runs, but it names no member, and XmlSerializer throws when
        ''' it is asked to write it.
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
    
End Namespace
