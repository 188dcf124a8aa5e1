Imports System.Xml.Serialization

Namespace GpnDocumentoArmazenadoWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/")>  _
    Public Enum faixaCepEnum
        
        '''<remarks/>
        DE_90000000_ATE_90599999
        
        '''<remarks/>
        DE_90600000_ATE_91299999
        
        '''<remarks/>
        DE_91300000_ATE_91999999
        
        '''<remarks/>
        DE_92000000_ATE_92999999
        
        '''<remarks/>
        DE_93000000_ATE_93999999
        
        '''<remarks/>
        DE_94000000_ATE_94999999
        
        '''<remarks/>
        DE_95000000_ATE_95999999
        
        '''<remarks/>
        DE_96000000_ATE_96999999
        
        '''<remarks/>
        DE_97000000_ATE_97999999
        
        '''<remarks/>
        DE_98000000_ATE_98999999
        
        '''<remarks/>
        DE_99000000_ATE_99999999
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/")>  _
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/")>  _
    Public Enum codigoEtapaKGID602Enum
        
        '''<remarks/>
        EXAME_MEDICO
        
        '''<remarks/>
        EXAME_MEDICO_CALMETEC
        
        '''<remarks/>
        EXAME_MEDICO_CETRAN
        
        '''<remarks/>
        AVALIACAO_PSICOLOGICA
        
        '''<remarks/>
        AVALIACAO_PSICOLOGICA_CALMETEC
        
        '''<remarks/>
        AVALIACAO_PSICOLOGICA_CETRAN
        
        '''<remarks/>
        CURSO_TEORICO_FORMACAO
        
        '''<remarks/>
        PROVA_TEORICA_FORMACAO
        
        '''<remarks/>
        CURSO_ATUALIZACAO
        
        '''<remarks/>
        CURSO_TEORICO_ATUALIZACAO
        
        '''<remarks/>
        PROVA_TEORICA_ATUALIZACAO
        
        '''<remarks/>
        APROVEITAMENTO
        
        '''<remarks/>
        CURSO_RECICLAGEM
        
        '''<remarks/>
        CURSO_TEORICO_RECICLAGEM
        
        '''<remarks/>
        PROVA_TEORICA_RECICLAGEM
        
        '''<remarks/>
        CURSO_PRATICO_2_RODAS
        
        '''<remarks/>
        PROVA_PRATICA_2_RODAS
        
        '''<remarks/>
        CURSO_PRATICO_4_RODAS
        
        '''<remarks/>
        PROVA_PRATICA_4_RODAS
    End Enum
End Namespace
