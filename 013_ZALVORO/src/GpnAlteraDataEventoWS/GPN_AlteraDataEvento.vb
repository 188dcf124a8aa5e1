' Declares the client contract for a SOAP service with two request-reply operations, both
' serialized with XmlSerializer in the service's own XML namespace. One sends a date-change
' request wrapper and returns a wrapper reply; the other is a parameterless init call. Two enums,
' for stage codes and penalty-process codes, carry that namespace so they can travel in its
' messages. The penalty-process enum repeats the members of
' GpnAlegacaoWS.codigoTipoProcessoPenalidadeEnum but is a separate type, so under Option Strict
' its values must be converted explicitly, for example by name.
Option Strict On
Option Explicit On

Namespace GpnAlteraDataEventoWS
    ''' <summary>
    ''' As in the other contract, Namespace must match the server's XML namespace, and
    ''' ConfigurationName is the key matched against the endpoint's contract in configuration.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://alteradataevento.gpn.det.teltalix.com/", ConfigurationName:="GpnAlteraDataEventoWS.GpnAlteraDataEventoRNImpl"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Interface GpnAlteraDataEventoRNImpl

        ''' <summary>
        ''' With an empty Action and wildcard ReplyAction, the operation is told apart only by its
        ''' body content. Both operations list the same five known types, including teltalixED. The
        ''' result element is named "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlteraDataEventoWS.init)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlteraDataEventoWS.alteraDataEventoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlteraDataEventoWS.teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlteraDataEventoWS.initResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlteraDataEventoWS.alteraDataEvento))>  _
        Function alteraDataEvento(ByVal request As ZALVORO.GpnAlteraDataEventoWS.alteraDataEvento1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnAlteraDataEventoWS.alteraDataEventoResponse1

        ''' <summary>
        ''' init takes and returns nothing, but without IsOneWay it is still request-reply. The call
        ''' therefore blocks until the service answers or returns a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlteraDataEventoWS.alteraDataEventoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlteraDataEventoWS.initResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlteraDataEventoWS.teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlteraDataEventoWS.alteraDataEvento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlteraDataEventoWS.init))>  _
        Sub init()

    End Interface

    ''' <summary>
    ''' Stage codes, with 19 members valued 0 through 18 in declaration order. The XML carries the
    ''' member name, so the spelling must match the server's.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://alteradataevento.gpn.det.teltalix.com/")>  _
    Public Enum codigoEtapaKGID602Enum

        ''' <summary>
        ''' This member has value 0, which is also the default of an unset field of this enum type.
        ''' </summary>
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

        PROVA_PRATICA_4_RODAS
    End Enum

    ''' <summary>
    ''' This enum has the same 34 names in the same order as its GpnAlegacaoWS counterpart, and so
    ''' the same integer values, but it is a different CLR type with a different XML namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://alteradataevento.gpn.det.teltalix.com/")>  _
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
        ''' This is the last member, with value 33. The two copies of this enum are independent, so
        ''' a member added to one is absent from the other until it is added there too.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_191
    End Enum
End Namespace
