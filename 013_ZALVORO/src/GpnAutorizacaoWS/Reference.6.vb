' Declares the client contract for a third SOAP service with five operations (consultaSimples,
' altera, consultaTpAutorizacaoPorProcesso, inclui and lista) and one enumeration carried in its
' messages. Each operation takes a single request object and returns a single response object,
' both shaped by the XmlSerializer under this contract's XML namespace. The enumeration repeats
' the codigoTipoProcessoPenalidadeEnum of the GpnAutoInfrWS namespace member for member and in the
' same order. It is nevertheless a separate type tied to this service's namespace, so values
' moving between the two services need an explicit conversion.
Namespace GpnAutorizacaoWS
    
    ''' <summary>
    ''' The Namespace argument must equal the namespace the service uses for its messages, or
    ''' replies will not deserialize. ConfigurationName is the key an endpoint's contract setting in
    ''' the configuration must match, so the interface can be renamed while that string stays fixed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://autorizacao.gpn.det.teltalix.com/", ConfigurationName:="GpnAutorizacaoWS.GpnAutorizacaoRNImpl")>  _
    Public Interface GpnAutorizacaoRNImpl
        
        ''' <summary>
        ''' The known-type list names nine message types from this service, including the request
        ''' and response types of altera, inclui and consultaTpAutorizacaoPorProcesso. The empty
        ''' Action leaves the server to tell the operations apart by body content alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.consultaTpAutorizacaoPorProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.consultaTpAutorizacaoPorProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.incluiResponse))>  _
        Function consultaSimples(ByVal request As ZALVORO.GpnAutorizacaoWS.consultaSimples1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnAutorizacaoWS.consultaSimplesResponse1
        
        ''' <summary>
        ''' Registers the same nine known types as consultaSimples, with alteraResponse moved to the
        ''' end; the order has no effect. Unlike the other four operations, its return value carries
        ''' no MessageParameter, so no return wire name is forced here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.consultaTpAutorizacaoPorProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.consultaTpAutorizacaoPorProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.alteraResponse))>  _
        Function altera(ByVal request As ZALVORO.GpnAutorizacaoWS.altera1) As ZALVORO.GpnAutorizacaoWS.alteraResponse1
        
        ''' <summary>
        ''' Any query criteria travel as members of the single request object. Adding a criterion
        ''' therefore means changing that request type, not this method's signature, and the service
        ''' must accept the new element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.consultaTpAutorizacaoPorProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.consultaTpAutorizacaoPorProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.alteraResponse))>  _
        Function consultaTpAutorizacaoPorProcesso(ByVal request As ZALVORO.GpnAutorizacaoWS.consultaTpAutorizacaoPorProcesso1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnAutorizacaoWS.consultaTpAutorizacaoPorProcessoResponse1
        
        ''' <summary>
        ''' Uses the same nine known types and the same empty Action as the other operations. No
        ''' per-operation SOAP action separates this call from the others on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.consultaTpAutorizacaoPorProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.consultaTpAutorizacaoPorProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.alteraResponse))>  _
        Function inclui(ByVal request As ZALVORO.GpnAutorizacaoWS.inclui1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnAutorizacaoWS.incluiResponse1
        
        ''' <summary>
        ''' The return type listaResponse appears in none of the known-type lists. The serializer
        ''' learns it from this declared return type alone, and MessageParameter names the result
        ''' return in the XML.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.consultaTpAutorizacaoPorProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.consultaTpAutorizacaoPorProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutorizacaoWS.alteraResponse))>  _
        Function lista(ByVal request As ZALVORO.GpnAutorizacaoWS.lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnAutorizacaoWS.listaResponse
    End Interface
    
    ''' <summary>
    ''' This enum has the same 34 members in the same order as the GpnAutoInfrWS enum, so each
    ''' member's name and integer match across the two; for example, PROCESSO_CASSACAO_CNH is 7 in
    ''' both. The XML namespace differs, so the serializer treats them as distinct types, and a
    ''' value must be converted by name or by number to pass between the services.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autorizacao.gpn.det.teltalix.com/")>  _
    Public Enum codigoTipoProcessoPenalidadeEnum
        ''' <summary>
        ''' Values start at 0 here and rise by one per member. An inserted member shifts the
        ''' integers of all later members but not their XML text, which is the name.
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
        ''' <summary>
        ''' The XmlSerializer writes the member name as text, so these long names are the exact
        ''' strings expected in the XML. A one-character change makes the service's value
        ''' unreadable.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_EXCESSO_VELOCIDADE
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_173
        CASSACAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_162
        CASSACAO_DIREITO_DIRIGIR_MANUAL
        CASSACAO_DIREITO_DIRIGIR_REINCIDENCIA
        CONDUTOR_ENVOLVIDO_EM_ACIDENTE_GRAVE
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_210
        DETERMINACAO_JUDICIAL_OUTROS
        ''' <summary>
        ''' This member is value 17. From here on, suffixes distinguish the members; for example,
        ''' 244_I to 244_V are values 18 to 22.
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
        ''' This is the last member, with value 33. A member appended after it takes 34 and keeps
        ''' every existing value. Parity with the GpnAutoInfrWS enum holds only if the same member
        ''' is added there in the same position.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_191
    End Enum
    
End Namespace
