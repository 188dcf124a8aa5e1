Option Strict On
Option Explicit On


Namespace GpnRenachGidHabWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://renachgidhab.gpn.det.teltalix.com/")>  _
    Public Enum codigoTipoProcessoPenalidadeEnum
        
        '''<remarks/>
        DETERMINACAO_JUDICIAL
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_PONTOS
        
        '''<remarks/>
        CANCELAMENTO_CNH_DEFINITIVA
        
        '''<remarks/>
        RESTRICAO_ADMINISTRATIVA
        
        '''<remarks/>
        MEDIDA_ADMINISTRATIVA
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO
        
        '''<remarks/>
        PENALIDADE_OUTROS_ESTADOS
        
        '''<remarks/>
        PROCESSO_CASSACAO_CNH
        
        '''<remarks/>
        DETERMINACAO_JUDICIAL_POR_CONDENACAO
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_EXCESSO_VELOCIDADE
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_173
        
        '''<remarks/>
        CASSACAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_162
        
        '''<remarks/>
        CASSACAO_DIREITO_DIRIGIR_MANUAL
        
        '''<remarks/>
        CASSACAO_DIREITO_DIRIGIR_REINCIDENCIA
        
        '''<remarks/>
        CONDUTOR_ENVOLVIDO_EM_ACIDENTE_GRAVE
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_210
        
        '''<remarks/>
        DETERMINACAO_JUDICIAL_OUTROS
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_165_A
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_I
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_II
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_III
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_IV
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_V
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_253_A
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_165_B
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_170
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_174
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_175
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_I
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_II
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_III
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_IV
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_V
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_191
    End Enum
End Namespace
