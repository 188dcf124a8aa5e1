' Holds the same 34 names, in the same order, as the enum of the same name in GpnDefesaRecursoWS.
' It is a separate type, bound to the processopenalidade XML namespace, so values cannot pass
' between the two services without a conversion. A cast through Integer works only while both
' lists keep one order. Converting by name with ToString and Enum.Parse works only while both
' lists keep the same names, which are also the text that XmlSerializer writes.
Option Strict Off
Option Explicit On


Namespace GpnDetalhesProcessoPenalidadeWS
    
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Enum codigoTipoProcessoPenalidadeEnum
        
        ''' <summary>
        ''' This first member is 0 and is the value of any unset field; values run up to 33 for
        ''' SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_191.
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
    
End Namespace
