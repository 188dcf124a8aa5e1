' Declares the WCF client contract for the quantitativogpt service, together with three enums
' whose member names travel as XML text in its messages. A caller reaches one of the seven
' operations of GpnQuantitativoGPTRNImpl through a channel typed by that interface. Each call
' passes one request object and gets one response object back. Every operation serializes with
' XmlSerializer and carries the same known-type list, and the contract and all three enums share
' one XML namespace. The interface holds no state and fixes no order among its operations, so each
' call stands on its own.
Namespace GpnQuantitativoGPTWS
    
    ''' <summary>
    ''' ConfigurationName is the string that the contract setting of a client endpoint in
    ''' configuration must equal, so changing it alone makes the endpoint lookup fail. Namespace is
    ''' the XML namespace of the operation messages, so changing it makes requests stop matching
    ''' what the service reads.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.example/", ConfigurationName:="GpnQuantitativoGPTWS.GpnQuantitativoGPTRNImpl")>  _
    Public Interface GpnQuantitativoGPTRNImpl
        
        ''' <summary>
        ''' Action is empty, so the request goes out with an empty SOAP action, and ReplyAction "*"
        ''' accepts the reply whatever action it carries. XmlSerializerFormat makes the request and
        ''' response types serialize through their XML serialization attributes instead of data
        ''' contracts. The known-type list is repeated verbatim on every operation of this
        ''' interface, so a type that all of them must recognize has to be added to each list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRelatorioProcessosInstaurados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRelatorioProcessosInstauradosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessosInstaurados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaRequerimentosRecGPT)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTotaisGPTRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTotaisRecolhimentosGPT)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTotaisRecolhimentosGPTResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED))>  _
        Function consultaSimples(ByVal request As ZALVORO.GpnQuantitativoGPTWS.consultaSimples1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnQuantitativoGPTWS.consultaSimplesResponse1
        
        ''' <summary>
        ''' The result type is listaResponse, with no 1 suffix, unlike the consultaSimples result.
        ''' XmlSerializer skips reply elements that the response type does not declare instead of
        ''' raising an error, so a field the server adds stays unread until the type declares it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRelatorioProcessosInstaurados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRelatorioProcessosInstauradosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessosInstaurados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaRequerimentosRecGPT)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTotaisGPTRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTotaisRecolhimentosGPT)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTotaisRecolhimentosGPTResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED))>  _
        Function lista(ByVal request As ZALVORO.GpnQuantitativoGPTWS.lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnQuantitativoGPTWS.listaResponse
        
        ''' <summary>
        ''' The call is synchronous: the calling thread blocks until the reply arrives. If the
        ''' binding's timeout passes first, a TimeoutException is thrown from this method and no
        ''' result is returned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRelatorioProcessosInstaurados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRelatorioProcessosInstauradosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessosInstaurados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaRequerimentosRecGPT)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTotaisGPTRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTotaisRecolhimentosGPT)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTotaisRecolhimentosGPTResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED))>  _
        Function listaProcessosInstaurados(ByVal request As ZALVORO.GpnQuantitativoGPTWS.listaProcessosInstaurados1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnQuantitativoGPTWS.listaProcessosInstauradosResponse
        
        ''' <summary>
        ''' The parameter and result are the suffixed geraRelatorioProcessosInstaurados1 and
        ''' geraRelatorioProcessosInstauradosResponse1. In this contract the plain-named
        ''' geraRelatorioProcessosInstaurados and geraRelatorioProcessosInstauradosResponse appear
        ''' only in the known-type lists, never as parameter or result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRelatorioProcessosInstaurados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRelatorioProcessosInstauradosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessosInstaurados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaRequerimentosRecGPT)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTotaisGPTRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTotaisRecolhimentosGPT)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTotaisRecolhimentosGPTResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED))>  _
        Function geraRelatorioProcessosInstaurados(ByVal request As ZALVORO.GpnQuantitativoGPTWS.geraRelatorioProcessosInstaurados1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnQuantitativoGPTWS.geraRelatorioProcessosInstauradosResponse1
        
        ''' <summary>
        ''' listaTotaisRecolhimentosGPT and the next operation, listaTotaisGPTRecolhimento, differ
        ''' only in word order. They are still separate operations with separate request and
        ''' response types, so choosing the wrong one calls a different operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRelatorioProcessosInstaurados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRelatorioProcessosInstauradosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessosInstaurados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaRequerimentosRecGPT)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTotaisGPTRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTotaisRecolhimentosGPT)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTotaisRecolhimentosGPTResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED))>  _
        Function listaTotaisRecolhimentosGPT(ByVal request As ZALVORO.GpnQuantitativoGPTWS.listaTotaisRecolhimentosGPT1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnQuantitativoGPTWS.listaTotaisRecolhimentosGPTResponse1
        
        ''' <summary>
        ''' Its result type is listaTotaisGPTRecolhimentoResponse, with no 1 suffix, while the
        ''' sibling above returns listaTotaisRecolhimentosGPTResponse1.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRelatorioProcessosInstaurados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRelatorioProcessosInstauradosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessosInstaurados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaRequerimentosRecGPT)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTotaisGPTRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTotaisRecolhimentosGPT)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTotaisRecolhimentosGPTResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED))>  _
        Function listaTotaisGPTRecolhimento(ByVal request As ZALVORO.GpnQuantitativoGPTWS.listaTotaisGPTRecolhimento1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnQuantitativoGPTWS.listaTotaisGPTRecolhimentoResponse
        
        ''' <summary>
        ''' A fault sent by the service arrives as a FaultException thrown from this call. A channel
        ''' that has itself faulted cannot be reused, so later calls need a new channel.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRelatorioProcessosInstaurados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRelatorioProcessosInstauradosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessosInstaurados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaRequerimentosRecGPT)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTotaisGPTRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTotaisRecolhimentosGPT)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTotaisRecolhimentosGPTResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED))>  _
        Function listaRequerimentosRecGPT(ByVal request As ZALVORO.GpnQuantitativoGPTWS.listaRequerimentosRecGPT1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnQuantitativoGPTWS.listaRequerimentosRecGPTResponse
        
    End Interface
    
    ''' <summary>
    ''' XmlSerializer writes and reads each member by its name, so the text on the wire is exactly
    ''' the member name. Renaming a member changes what is sent, and incoming text that matches no
    ''' member makes deserialization throw. The underlying integers are not sent; they follow
    ''' declaration order from 0, so EXAME_MEDICO is 0 and PROVA_PRATICA_4_RODAS is 18. A variable
    ''' of this type that is never assigned holds EXAME_MEDICO.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.example/")>  _
    Public Enum codigoEtapaKGID602Enum
        
        ''' <summary>
        ''' Several stages come as a plain code followed by _CALMETEC and _CETRAN variants. These are
        ''' three distinct wire values, not one value with a qualifier.
        ''' </summary>
        EXAME_MEDICO
        
        ''' <summary>
        ''' EXAME_MEDICO_CALMETEC is 1 and EXAME_MEDICO_CETRAN is 2. Inserting a member above them
        ''' shifts these integers, which matters to code that stores or compares the numbers but not
        ''' to the XML.
        ''' </summary>
        EXAME_MEDICO_CALMETEC
        
        EXAME_MEDICO_CETRAN
        
        AVALIACAO_PSICOLOGICA
        
        AVALIACAO_PSICOLOGICA_CALMETEC
        
        AVALIACAO_PSICOLOGICA_CETRAN
        
        CURSO_TEORICO_FORMACAO
        
        PROVA_TEORICA_FORMACAO
        
        ''' <summary>
        ''' CURSO_ATUALIZACAO (8) and CURSO_TEORICO_ATUALIZACAO (9) are separate members with
        ''' separate wire text. The same holds for CURSO_RECICLAGEM (12) and
        ''' CURSO_TEORICO_RECICLAGEM (13), so mapping one to the other changes what is sent.
        ''' </summary>
        CURSO_ATUALIZACAO
        
        CURSO_TEORICO_ATUALIZACAO
        
        PROVA_TEORICA_ATUALIZACAO
        
        APROVEITAMENTO
        
        CURSO_RECICLAGEM
        
        CURSO_TEORICO_RECICLAGEM
        
        PROVA_TEORICA_RECICLAGEM
        
        ''' <summary>
        ''' The practical stages come as course and test pairs per wheel count.
        ''' CURSO_PRATICO_2_RODAS is 15, and PROVA_PRATICA_4_RODAS closes the list at 18.
        ''' </summary>
        CURSO_PRATICO_2_RODAS
        
        PROVA_PRATICA_2_RODAS
        
        CURSO_PRATICO_4_RODAS
        
        PROVA_PRATICA_4_RODAS
    End Enum
    
    ''' <summary>
    ''' The same name-as-text rule applies here: 34 members, numbered 0 to 33 in declaration order.
    ''' DETERMINACAO_JUDICIAL is the 0 value that an unassigned variable holds. Members that share a
    ''' prefix, such as DETERMINACAO_JUDICIAL, DETERMINACAO_JUDICIAL_POR_CONDENACAO and
    ''' DETERMINACAO_JUDICIAL_OUTROS, are distinct wire values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.example/")>  _
    Public Enum codigoTipoProcessoPenalidadeEnum
        
        DETERMINACAO_JUDICIAL
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_PONTOS
        
        CANCELAMENTO_CNH_DEFINITIVA
        
        RESTRICAO_ADMINISTRATIVA
        
        MEDIDA_ADMINISTRATIVA
        
        ''' <summary>
        ''' SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO (5) is its own member. The suffixed forms below,
        ''' such as _ARTIGO_173 or _191, are separate values and do not reduce to it on the wire.
        ''' </summary>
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
        ''' The numbers follow declaration order, not article order.
        ''' SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_165_A is 17, while _165_B, declared later, is 24,
        ''' so sorting by the integer value does not group members of the same article.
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
    ''' Each member names an inclusive range of eight-digit numbers in the form DE_low_ATE_high, and
    ''' the enum holds only these names, numbered 0 to 10. Taken together, the ranges run from
    ''' 90000000 to 99999999 with no gaps or overlaps. A number inside that span therefore matches
    ''' exactly one member, and a number outside it matches none.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.example/")>  _
    Public Enum faixaCepEnum
        
        ''' <summary>
        ''' The first range is 600000 wide and the next two are 700000 each. Every range from
        ''' DE_92000000_ATE_92999999 on spans one full million.
        ''' </summary>
        DE_90000000_ATE_90599999
        
        ''' <summary>
        ''' For example, 91250000 is at least 90600000 and at most 91299999, so it falls in this
        ''' member, whose integer value is 1.
        ''' </summary>
        DE_90600000_ATE_91299999
        
        DE_91300000_ATE_91999999
        
        DE_92000000_ATE_92999999
        
        DE_93000000_ATE_93999999
        
        DE_94000000_ATE_94999999
        
        DE_95000000_ATE_95999999
        
        DE_96000000_ATE_96999999
        
        DE_97000000_ATE_97999999
        
        DE_98000000_ATE_98999999
        
        ''' <summary>
        ''' The highest range ends at 99999999. A number such as 89999999 lies below the first range
        ''' and fits no member.
        ''' </summary>
        DE_99000000_ATE_99999999
    End Enum
    
End Namespace
