' Declares the client contract for a second SOAP service with two operations, pesquisaProcesso and
' consultaNotificacaoSITRest, plus three enumerations that travel inside its messages. Both
' operations take one request object and return one response object, and the XmlSerializer
' serializes both under the contract's XML namespace. The enumerations are written as their member
' names in that same namespace, so the member names themselves form part of the wire format.
Namespace GpnAutoInfrWS
    
    ''' <summary>
    ''' ConfigurationName is the value that the endpoint's contract setting in the application
    ''' configuration must match, independent of the interface's own name. The Namespace argument
    ''' must match the namespace the service uses for its messages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://autoinfr.gpn.det.teltalix.com/", ConfigurationName:="GpnAutoInfrWS.GpnAutoInfrRNImpl")>  _
    Public Interface GpnAutoInfrRNImpl
        
        ''' <summary>
        ''' Both operations register the same five known types, which include each other's request
        ''' and response types. The empty Action leaves the choice of operation to the server's
        ''' reading of the message body.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrWS.pesquisaProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrWS.teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrWS.pesquisaProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrWS.consultaNotificacaoSITRest)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrWS.consultaNotificacaoSITRestResponse))>  _
        Function pesquisaProcesso(ByVal request As ZALVORO.GpnAutoInfrWS.pesquisaProcesso1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnAutoInfrWS.pesquisaProcessoResponse1
        
        ''' <summary>
        ''' Has the same attribute set as pesquisaProcesso. MessageParameter gives the result the
        ''' XML name return, whatever the response type is called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrWS.pesquisaProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrWS.teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrWS.pesquisaProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrWS.consultaNotificacaoSITRest)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrWS.consultaNotificacaoSITRestResponse))>  _
        Function consultaNotificacaoSITRest(ByVal request As ZALVORO.GpnAutoInfrWS.consultaNotificacaoSITRest1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnAutoInfrWS.consultaNotificacaoSITRestResponse1
    End Interface
    
    ''' <summary>
    ''' There are no XmlEnum attributes, so the XmlSerializer writes and reads each member by its
    ''' exact name. A renamed member stops matching the text the service sends, and deserialization
    ''' of that value fails. Reordering members changes only their integer values, which start at 0
    ''' and rise by one: DETERMINACAO_JUDICIAL is 0 and SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_191
    ''' is 33.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfr.gpn.det.teltalix.com/")>  _
    Public Enum codigoTipoProcessoPenalidadeEnum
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
        ''' From here down, members often differ only by a suffix, and that suffix is part of the
        ''' wire text. For example, the 165_A member is value 17 and the 165_B member is value 24,
        ''' and they are distinct values.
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
        ''' <summary>
        ''' This is the last of the 34 members, with value 33. A member appended after it takes 34
        ''' and leaves every existing value unchanged.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_191
    End Enum
    
    ''' <summary>
    ''' The nineteen members are numbered 0 to 18 by position. As with the other enums, it is the
    ''' name, not the number, that crosses the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfr.gpn.det.teltalix.com/")>  _
    Public Enum codigoEtapaKGID602Enum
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
        ''' <summary>
        ''' This is the last member, with value 18. The digits inside names such as this one are
        ''' plain parts of the identifier and of its XML text.
        ''' </summary>
        PROVA_PRATICA_4_RODAS
    End Enum
    
    ''' <summary>
    ''' Each member's name spells out an inclusive numeric range. The eleven ranges run contiguously
    ''' from 90000000 to 99999999 with no gaps or overlaps. The enum holds no lookup logic, so
    ''' turning a number such as 91500000 into DE_91300000_ATE_91999999 is left to the code that
    ''' uses it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfr.gpn.det.teltalix.com/")>  _
    Public Enum faixaCepEnum
        ''' <summary>
        ''' The first three ranges are narrower than the rest: 90000000–90599999 spans 600000
        ''' values, and the next two span 700000 each. From 92000000 on, each range spans 1000000.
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
    
End Namespace
