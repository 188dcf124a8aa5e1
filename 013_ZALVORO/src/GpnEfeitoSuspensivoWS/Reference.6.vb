' Declares a service contract with two synchronous remote operations, plus a copy of the
' codigoTipoProcessoPenalidadeEnum codes bound to the same XML namespace. Both operations use
' XmlSerializer, so any enum value in their messages is read and written by its XML name, not its
' number. The interface holds no state and does no network work itself. A WCF channel or client
' built from it carries out each call and returns the reply object.
Option Strict On
Option Explicit On


Namespace GpnEfeitoSuspensivoWS
    
    ''' <summary>
    ''' WCF looks up the endpoint's contract setting by ConfigurationName. If this string changes
    ''' without a matching change in configuration, creating the channel no longer finds the
    ''' endpoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="GpnEfeitoSuspensivoWS.GpnEfeitoSuspensivoRNImpl", [Namespace]:="http://efeitosuspensivo.gpn.det.teltalix.com/")>  _
    Public Interface GpnEfeitoSuspensivoRNImpl
        
        ''' <summary>
        ''' Action is empty and ReplyAction is "*", so requests carry an empty action and replies
        ''' are accepted whatever action they carry. The known-type list holds the same three types
        ''' as the other operation, only reordered, and the order has no effect.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(interrompeCumprCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(interrompeCumprCondutor)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function interrompeCumprCondutor(ByVal request As ZALVORO.GpnEfeitoSuspensivoWS.interrompeCumprCondutor1) As ZALVORO.GpnEfeitoSuspensivoWS.interrompeCumprCondutorResponse1
        
        ''' <summary>
        ''' Synchronous like interrompeCumprCondutor, and with the same three known types. Only this
        ''' operation marks its return value with MessageParameter named "return". Its reply type
        ''' also lacks the trailing 1 that the other operation's reply type has.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(interrompeCumprCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(interrompeCumprCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorProcessoPenalidade)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaPorProcessoPenalidade(ByVal request As ZALVORO.GpnEfeitoSuspensivoWS.listaPorProcessoPenalidade1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnEfeitoSuspensivoWS.listaPorProcessoPenalidadeResponse
    End Interface
    
    ''' <summary>
    ''' Has the same names and values 0 to 33 as the enum in GpnEditalWS, but it is a distinct type
    ''' bound to this service's XML namespace. Pass values across with CType through Integer, or by
    ''' parsing the name. A code added on the service must be added here too, or replies that
    ''' contain it cannot be read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://efeitosuspensivo.gpn.det.teltalix.com/")>  _
    Public Enum codigoTipoProcessoPenalidadeEnum
        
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
