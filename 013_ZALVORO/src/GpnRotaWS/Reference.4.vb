' Declares the client-side WCF service contract for the rota SOAP service, plus an enum that
' XmlSerializer maps to and from that service's XML namespace. Every call goes through
' GpnRotaRNImpl: each of its five operations takes one request object and returns one response
' object, and each uses XmlSerializer rather than the data contract serializer. The enum repeats
' the member names of codigoTipoProcessoPenalidadeEnum in GpnRenachGidHabWS but is bound to a
' different XML namespace, so the two are separate CLR types and are not assignable to each other.
' XmlSerializer writes enum members by name, so renaming or removing a member changes what goes on
' the wire. Reordering members changes only their numeric values.
Option Strict On
Option Explicit On


Namespace GpnRotaWS
    
    ''' <summary>
    ''' ConfigurationName is the key that the contract attribute of the client endpoint
    ''' configuration must match, and Namespace sets the XML namespace of the contract's messages.
    ''' Changing either one without matching changes in the configuration and on the service side
    ''' breaks the binding.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://rota.gpn.det.teltalix.com/", ConfigurationName:="GpnRotaWS.GpnRotaRNImpl")>  _
    Public Interface GpnRotaRNImpl
        
        ''' <summary>
        ''' Action "" sends an empty SOAPAction, and ReplyAction "*" lets the proxy accept a reply
        ''' with any action. Every operation repeats the same nine known types, which cover each
        ''' request and response body type of the contract except listaResponse, in a different
        ''' order each time; the order has no effect. The request type consultaSimples1 and the
        ''' known type consultaSimples are distinct, and both must exist in this namespace. The
        ''' return part is named "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeResultadoParaEvento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeResultadoParaEventoResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaSimples(ByVal request As GpnRotaWS.consultaSimples1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> GpnRotaWS.consultaSimplesResponse1
        
        ''' <summary>
        ''' Uses the same action, serializer and known-type setup as consultaSimples. It takes an
        ''' existeResultadoParaEvento1 and returns an existeResultadoParaEventoResponse1 whose
        ''' return part is named "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeResultadoParaEvento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeResultadoParaEventoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function existeResultadoParaEvento(ByVal request As GpnRotaWS.existeResultadoParaEvento1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> GpnRotaWS.existeResultadoParaEventoResponse1
        
        ''' <summary>
        ''' Unlike the other four operations, exclui puts no MessageParameterAttribute on its
        ''' return, so its return part keeps the default name rather than "return". Otherwise it
        ''' shares their empty action, their known types and the XmlSerializer format.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeResultadoParaEventoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeResultadoParaEvento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function exclui(ByVal request As GpnRotaWS.exclui1) As GpnRotaWS.excluiResponse1
        
        ''' <summary>
        ''' inclui follows the same pattern as consultaSimples: it takes one inclui1 request and
        ''' returns an incluiResponse1 whose return part is named "return". It uses the same nine
        ''' known types and the empty action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeResultadoParaEvento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeResultadoParaEventoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function inclui(ByVal request As GpnRotaWS.inclui1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> GpnRotaWS.incluiResponse1
        
        ''' <summary>
        ''' lista returns listaResponse, the only reply type without the "1" suffix.
        ''' XmlSerializerFormatAttribute sits among the known types here, which has the same effect
        ''' as in the other operations because attribute order is not significant.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeResultadoParaEvento)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(existeResultadoParaEventoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        Function lista(ByVal request As GpnRotaWS.lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> GpnRotaWS.listaResponse
        
    End Interface
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://rota.gpn.det.teltalix.com/")>  _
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
