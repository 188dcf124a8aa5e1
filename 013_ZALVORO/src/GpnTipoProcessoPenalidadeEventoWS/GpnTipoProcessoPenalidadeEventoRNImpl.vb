' Declares the WCF service contract for another SOAP service with five operations, plus the code
' enum its XML types use. Each operation takes one request wrapper and serializes it with
' XmlSerializer under the interface's XML namespace. It sends the wrapper with an empty SOAP
' action and reads back one response wrapper. The interface keeps no state and needs no call
' order. Type names such as lista and lista1 resolve inside this VB namespace, so they are
' distinct from the same-spelled types of the other services.
Imports ZALVORO.GpnTipoProcessoPenalidadeEventoWS
Imports System.ServiceModel

Namespace GpnTipoProcessoPenalidadeEventoWS

    ''' <summary>
    ''' ConfigurationName must equal the contract named by a configured client endpoint. The
    ''' Namespace must match the one the service publishes, or the elements carry a namespace it
    ''' does not expect.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     ServiceContract([Namespace]:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", ConfigurationName:="GpnTipoProcessoPenalidadeEventoWS.GpnTipoProcessoPenalidadeEventoRNImpl")>  _
    Public Interface GpnTipoProcessoPenalidadeEventoRNImpl

        ''' <summary>
        ''' All five operations register the same seven known types; only the order differs, and
        ''' order has no effect.
        ''' </summary>
        <ServiceKnownType(GetType(lista)),  _
         ServiceKnownType(GetType(associaResponse)),  _
         ServiceKnownType(GetType(desativa)),  _
         ServiceKnownType(GetType(listaFluxoTipoProcessoPenalidade)),  _
         OperationContract(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         ServiceKnownType(GetType(listaEventosAssociados)),  _
         ServiceKnownType(GetType(associa)),  _
         ServiceKnownType(GetType(desativaResponse))>  _
        Function lista(ByVal request As lista1) As <MessageParameter(Name:="return")> listaResponse

        ''' <summary>
        ''' Like lista and listaFluxoTipoProcessoPenalidade, this returns a type without the 1
        ''' suffix, and that type is not in the known-type list.
        ''' </summary>
        <ServiceKnownType(GetType(associaResponse)),  _
         OperationContract(Action:="", ReplyAction:="*"),  _
         ServiceKnownType(GetType(listaEventosAssociados)),  _
         ServiceKnownType(GetType(desativa)),  _
         ServiceKnownType(GetType(lista)),  _
         ServiceKnownType(GetType(associa)),  _
         ServiceKnownType(GetType(desativaResponse)),  _
         ServiceKnownType(GetType(listaFluxoTipoProcessoPenalidade)),  _
         System.ServiceModel.XmlSerializerFormatAttribute>  _
        Function listaEventosAssociados(ByVal request As listaEventosAssociados1) As <MessageParameter(Name:="return")> listaEventosAssociadosResponse

        ''' <summary>
        ''' desativa returns desativaResponse1 with no MessageParameter, so its result is not
        ''' renamed to return; the same-named operation in GpnTipoProcessoPenalidadeWS does rename
        ''' it.
        ''' </summary>
        <ServiceKnownType(GetType(listaFluxoTipoProcessoPenalidade)),  _
         ServiceKnownType(GetType(lista)),  _
         ServiceKnownType(GetType(listaEventosAssociados)),  _
         ServiceKnownType(GetType(desativa)),  _
         ServiceKnownType(GetType(desativaResponse)),  _
         ServiceKnownType(GetType(associa)),  _
         ServiceKnownType(GetType(associaResponse)),  _
         OperationContract(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute>  _
        Function desativa(ByVal request As desativa1) As desativaResponse1

        ''' <summary>
        ''' associa also has no MessageParameter on its return. As a two-way synchronous call, it
        ''' blocks until the reply arrives or the binding timeout expires, and faults surface as
        ''' exceptions.
        ''' </summary>
        <ServiceKnownType(GetType(associa)),  _
         ServiceKnownType(GetType(desativaResponse)),  _
         ServiceKnownType(GetType(lista)),  _
         ServiceKnownType(GetType(listaFluxoTipoProcessoPenalidade)),  _
         ServiceKnownType(GetType(associaResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         ServiceKnownType(GetType(listaEventosAssociados)),  _
         OperationContract(Action:="", ReplyAction:="*"),  _
         ServiceKnownType(GetType(desativa))>  _
        Function associa(ByVal request As associa1) As associaResponse1

        ''' <summary>
        ''' No Name is set on OperationContract, so the wire operation name is the method name, and
        ''' renaming the method breaks the match with the service.
        ''' </summary>
        <ServiceKnownType(GetType(lista)),  _
         ServiceKnownType(GetType(desativaResponse)),  _
         ServiceKnownType(GetType(associaResponse)),  _
         ServiceKnownType(GetType(associa)),  _
         ServiceKnownType(GetType(listaEventosAssociados)),  _
         ServiceKnownType(GetType(listaFluxoTipoProcessoPenalidade)),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         ServiceKnownType(GetType(desativa)),  _
         OperationContract(Action:="", ReplyAction:="*")>  _
        Function listaFluxoTipoProcessoPenalidade(ByVal request As listaFluxoTipoProcessoPenalidade1) As <MessageParameter(Name:="return")> listaFluxoTipoProcessoPenalidadeResponse

    End Interface

    ''' <summary>
    ''' XmlSerializer writes these members by name, because none carries XmlEnum. The underlying
    ''' integers run from 0 to 33 in declaration order; for example,
    ''' SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_191 is 33 in code but travels as its name. Renaming a
    ''' member changes the wire value, and an incoming value that matches no name makes
    ''' deserialization throw. GpnTipoProcessoPenalidadeWS declares a same-named enum under a
    ''' different XML namespace. The two are separate types, so passing a value across needs an
    ''' explicit conversion, such as by name.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     Global.System.SerializableAttribute(),  _
     Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/")>  _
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
