' Declares the WCF service contract for a third SOAP service with nine operations, plus the code
' enum its XML types use. Every operation follows the same path: the caller fills a request
' wrapper, and the channel built on this interface serializes it with XmlSerializer under the
' interface's XML namespace. The channel sends it with an empty SOAP action and reads the reply
' back as the declared response type. Nothing is shared between calls, and the contract enforces
' no order. All nine operations register one set of fourteen known types.
Imports ZALVORO.GpnTipoProcessoPenalidadeWS
Imports System.ServiceModel

Namespace GpnTipoProcessoPenalidadeWS

    ''' <summary>
    ''' ConfigurationName must equal the contract attribute of a configured endpoint, and Namespace
    ''' must match the namespace the service publishes for its message elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     ServiceContract([Namespace]:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", ConfigurationName:="GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImpl")>  _
    Public Interface GpnTipoProcessoPenalidadeRNImpl

        ''' <summary>
        ''' consultaSimples returns a 1-suffixed wrapper whose return part is named return. Every
        ''' operation lists the same fourteen known types in varying order, so a change to the
        ''' service's message types is kept consistent by editing all nine lists together.
        ''' </summary>
        <ServiceKnownType(GetType(consultaSimplesResponse)),  _
         OperationContract(Action:="", ReplyAction:="*"),  _
         ServiceKnownType(GetType(consultaSimples)),  _
         ServiceKnownType(GetType(lista2)),  _
         ServiceKnownType(GetType(altera)),  _
         ServiceKnownType(GetType(alteraResponse)),  _
         ServiceKnownType(GetType(lista)),  _
         ServiceKnownType(GetType(inclui)),  _
         ServiceKnownType(GetType(incluiResponse)),  _
         ServiceKnownType(GetType(listaAtivos)),  _
         ServiceKnownType(GetType(desativa)),  _
         ServiceKnownType(GetType(desativaResponse)),  _
         ServiceKnownType(GetType(listaInfracoesAssociadas)),  _
         ServiceKnownType(GetType(associaInfracaoTipoPenalidade)),  _
         ServiceKnownType(GetType(associaInfracaoTipoPenalidadeResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute>  _
        Function consultaSimples(ByVal request As consultaSimples1) As <MessageParameter(Name:="return")> consultaSimplesResponse1

        ''' <summary>
        ''' The request type lista21 is lista2's wrapper with the same 1 suffix the other wrappers
        ''' carry; it is not related to lista. lista2 returns lista2Response, which is not itself
        ''' among the known types.
        ''' </summary>
        <ServiceKnownType(GetType(listaInfracoesAssociadas)),  _
         ServiceKnownType(GetType(desativa)),  _
         ServiceKnownType(GetType(associaInfracaoTipoPenalidade)),  _
         ServiceKnownType(GetType(associaInfracaoTipoPenalidadeResponse)),  _
         ServiceKnownType(GetType(incluiResponse)),  _
         ServiceKnownType(GetType(listaAtivos)),  _
         ServiceKnownType(GetType(desativaResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         OperationContract(Action:="", ReplyAction:="*"),  _
         ServiceKnownType(GetType(consultaSimples)),  _
         ServiceKnownType(GetType(consultaSimplesResponse)),  _
         ServiceKnownType(GetType(lista2)),  _
         ServiceKnownType(GetType(altera)),  _
         ServiceKnownType(GetType(alteraResponse)),  _
         ServiceKnownType(GetType(lista)),  _
         ServiceKnownType(GetType(inclui))>  _
        Function lista2(ByVal request As lista21) As <MessageParameter(Name:="return")> lista2Response

        ''' <summary>
        ''' altera here is a separate type from altera in GpnTipoOrgaoOficialWS. Each name resolves
        ''' inside its own VB namespace and is written under its own service's XML namespace, so
        ''' objects cannot be passed between the two contracts.
        ''' </summary>
        <ServiceKnownType(GetType(associaInfracaoTipoPenalidade)),  _
         ServiceKnownType(GetType(consultaSimples)),  _
         ServiceKnownType(GetType(associaInfracaoTipoPenalidadeResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         OperationContract(Action:="", ReplyAction:="*"),  _
         ServiceKnownType(GetType(consultaSimplesResponse)),  _
         ServiceKnownType(GetType(lista2)),  _
         ServiceKnownType(GetType(altera)),  _
         ServiceKnownType(GetType(alteraResponse)),  _
         ServiceKnownType(GetType(lista)),  _
         ServiceKnownType(GetType(inclui)),  _
         ServiceKnownType(GetType(incluiResponse)),  _
         ServiceKnownType(GetType(listaAtivos)),  _
         ServiceKnownType(GetType(desativa)),  _
         ServiceKnownType(GetType(desativaResponse)),  _
         ServiceKnownType(GetType(listaInfracoesAssociadas))>  _
        Function altera(ByVal request As altera1) As <MessageParameter(Name:="return")> alteraResponse1

        ''' <summary>
        ''' lista and lista2 are distinct operations with distinct request and response types. Their
        ''' wire names come from the method names because OperationContract sets no Name, so
        ''' renaming either method changes the operation it calls.
        ''' </summary>
        <ServiceKnownType(GetType(altera)),  _
         ServiceKnownType(GetType(consultaSimplesResponse)),  _
         ServiceKnownType(GetType(listaInfracoesAssociadas)),  _
         ServiceKnownType(GetType(consultaSimples)),  _
         ServiceKnownType(GetType(lista)),  _
         ServiceKnownType(GetType(associaInfracaoTipoPenalidadeResponse)),  _
         ServiceKnownType(GetType(associaInfracaoTipoPenalidade)),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         OperationContract(Action:="", ReplyAction:="*"),  _
         ServiceKnownType(GetType(inclui)),  _
         ServiceKnownType(GetType(incluiResponse)),  _
         ServiceKnownType(GetType(listaAtivos)),  _
         ServiceKnownType(GetType(desativa)),  _
         ServiceKnownType(GetType(lista2)),  _
         ServiceKnownType(GetType(desativaResponse)),  _
         ServiceKnownType(GetType(alteraResponse))>  _
        Function lista(ByVal request As lista1) As <MessageParameter(Name:="return")> listaResponse

        ''' <summary>
        ''' inclui blocks until the reply is read or the binding's send timeout expires. A SOAP
        ''' fault arrives as a FaultException and a transport failure as a CommunicationException or
        ''' TimeoutException, not as an empty response.
        ''' </summary>
        <ServiceKnownType(GetType(consultaSimplesResponse)),  _
         ServiceKnownType(GetType(consultaSimples)),  _
         ServiceKnownType(GetType(altera)),  _
         ServiceKnownType(GetType(lista2)),  _
         ServiceKnownType(GetType(lista)),  _
         ServiceKnownType(GetType(desativa)),  _
         ServiceKnownType(GetType(desativaResponse)),  _
         ServiceKnownType(GetType(listaInfracoesAssociadas)),  _
         ServiceKnownType(GetType(associaInfracaoTipoPenalidade)),  _
         ServiceKnownType(GetType(associaInfracaoTipoPenalidadeResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         OperationContract(Action:="", ReplyAction:="*"),  _
         ServiceKnownType(GetType(inclui)),  _
         ServiceKnownType(GetType(alteraResponse)),  _
         ServiceKnownType(GetType(incluiResponse)),  _
         ServiceKnownType(GetType(listaAtivos))>  _
        Function inclui(ByVal request As inclui1) As <MessageParameter(Name:="return")> incluiResponse1

        ''' <summary>
        ''' listaAtivos, like lista, lista2 and listaInfracoesAssociadas, returns a type without the
        ''' 1 suffix, and that type is tagged return on the wire.
        ''' </summary>
        <ServiceKnownType(GetType(inclui)),  _
         ServiceKnownType(GetType(alteraResponse)),  _
         ServiceKnownType(GetType(incluiResponse)),  _
         ServiceKnownType(GetType(listaAtivos)),  _
         ServiceKnownType(GetType(desativa)),  _
         ServiceKnownType(GetType(desativaResponse)),  _
         ServiceKnownType(GetType(listaInfracoesAssociadas)),  _
         ServiceKnownType(GetType(associaInfracaoTipoPenalidade)),  _
         ServiceKnownType(GetType(associaInfracaoTipoPenalidadeResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         ServiceKnownType(GetType(consultaSimples)),  _
         OperationContract(Action:="", ReplyAction:="*"),  _
         ServiceKnownType(GetType(lista)),  _
         ServiceKnownType(GetType(consultaSimplesResponse)),  _
         ServiceKnownType(GetType(lista2)),  _
         ServiceKnownType(GetType(altera))>  _
        Function listaAtivos(ByVal request As listaAtivos1) As <MessageParameter(Name:="return")> listaAtivosResponse

        ''' <summary>
        ''' Unlike desativa in GpnTipoProcessoPenalidadeEventoWS, this one puts MessageParameter
        ''' return on its result, so the two same-named operations name their replies differently.
        ''' </summary>
        <ServiceKnownType(GetType(consultaSimples)),  _
         ServiceKnownType(GetType(consultaSimplesResponse)),  _
         ServiceKnownType(GetType(lista2)),  _
         ServiceKnownType(GetType(listaInfracoesAssociadas)),  _
         ServiceKnownType(GetType(altera)),  _
         ServiceKnownType(GetType(alteraResponse)),  _
         ServiceKnownType(GetType(associaInfracaoTipoPenalidade)),  _
         ServiceKnownType(GetType(lista)),  _
         ServiceKnownType(GetType(inclui)),  _
         ServiceKnownType(GetType(incluiResponse)),  _
         OperationContract(Action:="", ReplyAction:="*"),  _
         ServiceKnownType(GetType(associaInfracaoTipoPenalidadeResponse)),  _
         ServiceKnownType(GetType(listaAtivos)),  _
         ServiceKnownType(GetType(desativa)),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         ServiceKnownType(GetType(desativaResponse))>  _
        Function desativa(ByVal request As desativa1) As <MessageParameter(Name:="return")> desativaResponse1

        ''' <summary>
        ''' listaInfracoesAssociadas shares the empty Action with the other eight operations, so
        ''' nothing in the SOAP action header separates it from them; only the request body element
        ''' differs.
        ''' </summary>
        <ServiceKnownType(GetType(alteraResponse)),  _
         ServiceKnownType(GetType(associaInfracaoTipoPenalidadeResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         ServiceKnownType(GetType(lista2)),  _
         ServiceKnownType(GetType(incluiResponse)),  _
         ServiceKnownType(GetType(listaAtivos)),  _
         OperationContract(Action:="", ReplyAction:="*"),  _
         ServiceKnownType(GetType(altera)),  _
         ServiceKnownType(GetType(desativa)),  _
         ServiceKnownType(GetType(desativaResponse)),  _
         ServiceKnownType(GetType(listaInfracoesAssociadas)),  _
         ServiceKnownType(GetType(inclui)),  _
         ServiceKnownType(GetType(consultaSimples)),  _
         ServiceKnownType(GetType(consultaSimplesResponse)),  _
         ServiceKnownType(GetType(associaInfracaoTipoPenalidade)),  _
         ServiceKnownType(GetType(lista))>  _
        Function listaInfracoesAssociadas(ByVal request As listaInfracoesAssociadas1) As <MessageParameter(Name:="return")> listaInfracoesAssociadasResponse

        ''' <summary>
        ''' associaInfracaoTipoPenalidade is the only operation in this interface without
        ''' MessageParameter on its return, so its result keeps default naming. Its unsuffixed
        ''' request and response types are in the known-type list, but its 1-suffixed wrappers are
        ''' not.
        ''' </summary>
        <System.ServiceModel.XmlSerializerFormatAttribute,  _
         ServiceKnownType(GetType(lista)),  _
         ServiceKnownType(GetType(consultaSimples)),  _
         ServiceKnownType(GetType(listaAtivos)),  _
         ServiceKnownType(GetType(desativa)),  _
         ServiceKnownType(GetType(desativaResponse)),  _
         ServiceKnownType(GetType(listaInfracoesAssociadas)),  _
         ServiceKnownType(GetType(associaInfracaoTipoPenalidade)),  _
         ServiceKnownType(GetType(alteraResponse)),  _
         ServiceKnownType(GetType(inclui)),  _
         OperationContract(Action:="", ReplyAction:="*"),  _
         ServiceKnownType(GetType(incluiResponse)),  _
         ServiceKnownType(GetType(associaInfracaoTipoPenalidadeResponse)),  _
         ServiceKnownType(GetType(consultaSimplesResponse)),  _
         ServiceKnownType(GetType(lista2)),  _
         ServiceKnownType(GetType(altera))>  _
        Function associaInfracaoTipoPenalidade(ByVal request As associaInfracaoTipoPenalidade1) As associaInfracaoTipoPenalidadeResponse1

    End Interface

    ''' <summary>
    ''' Members are serialized by name under this service's XML namespace, which differs from the
    ''' namespace on the same-named enum in GpnTipoProcessoPenalidadeEventoWS. The two are therefore
    ''' not interchangeable, even though both list the same 34 members in the same order. Adding a
    ''' member here leaves the other enum unchanged. Inserting a member before the end shifts the
    ''' integers of every later member, which matters to code that stores or compares numeric values
    ''' but not to the XML text.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     Global.System.SerializableAttribute(),  _
     Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipoprocessopenalidade.gpn.det.teltalix.com/")>  _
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
