' Declares the XML enumerations and the WCF service contract for a web service in the
' controleinfracao namespace. The contract's three query operations each take one request object
' and return one response object. All three are serialized with XmlSerializer, which is why the
' enums carry XmlType attributes naming this namespace. A client channel built for the contract
' sends the request, waits synchronously and hands back the deserialized response. The contract
' keeps no state between calls.
Option Strict On
Option Explicit On


Namespace GpnControleInfracaoWS
    
    ''' <summary>
    ''' This type is distinct from the codigoTipoProcessoPenalidadeEnum in the condutor namespace
    ''' because its XML namespace differs. A value from one cannot be passed where the other is
    ''' expected without converting it. In the shown code both lists have the same members in the
    ''' same order. So an integer cast maps each name to the same name today, but only as long as
    ''' both stay aligned. Converting through the member name does not depend on order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://controleinfracao.gpn.det.teltalix.com/")>  _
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://controleinfracao.gpn.det.teltalix.com/")>  _
    Public Enum tipoOperacaoAITEnum
        
        '''<remarks/>
        SUSPENDER
        
        '''<remarks/>
        REATIVAR
    End Enum
    
    ''' <summary>
    ''' ConfigurationName is the contract name that an endpoint in the application's configuration
    ''' must use to bind to this interface. Renaming it here without changing the configuration
    ''' leaves the client unable to find its endpoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://controleinfracao.gpn.det.teltalix.com/", ConfigurationName:="GpnControleInfracaoWS.GpnControleInfracaoRNImpl")>  _
    Public Interface GpnControleInfracaoRNImpl
        
        ''' <summary>
        ''' The empty Action sends requests with an empty SOAP action. The "*" ReplyAction accepts a
        ''' reply carrying any action. XmlSerializerFormat makes the message body use XmlSerializer
        ''' rather than the data contract serializer. The ServiceKnownType list is the same on all
        ''' three operations, so each can recognise the same set of types in its messages.
        ''' MessageParameter names the returned part "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeComPontuacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeComPontuacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaInfracao162IICondutor))>  _
        Function consultaPorCodProcessoPenalidadeComPontuacao(ByVal request As consultaPorCodProcessoPenalidadeComPontuacao1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaPorCodProcessoPenalidadeComPontuacaoResponse1
        
        ''' <summary>
        ''' The call is synchronous and follows the same serialization, action and known-type rules
        ''' as the operation above. It accepts one request object and returns its own response type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeComPontuacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeComPontuacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaInfracao162IICondutor))>  _
        Function consultaInfracao162IICondutor(ByVal request As consultaInfracao162IICondutor1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaInfracao162IICondutorResponse
        
        ''' <summary>
        ''' The shape matches the operation with pontuacao in its name, but the request and response
        ''' types are separate. Changing one operation's message types does not affect the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeComPontuacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeComPontuacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaInfracao162IICondutor))>  _
        Function consultaPorCodProcessoPenalidade(ByVal request As consultaPorCodProcessoPenalidade1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaPorCodProcessoPenalidadeResponse1
    End Interface
End Namespace
