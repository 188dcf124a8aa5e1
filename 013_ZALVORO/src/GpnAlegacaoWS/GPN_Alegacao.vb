' Declares the client-side contract for a SOAP service with five request-reply operations. Each
' operation takes one wrapper request object and returns one wrapper reply, and all of them are
' serialized with XmlSerializer rather than DataContractSerializer. A WCF channel or client built
' on this interface sends each request as XML in the service's namespace. The enum declared beside
' the interface carries the same XML namespace, so it can appear in those messages. The contract
' shares no state between calls and imposes no call order. Option Strict forbids implicit
' narrowing conversions and late binding in all of the code below.
Option Strict On
Option Explicit On

Namespace GpnAlegacaoWS

    ''' <summary>
    ''' The Namespace argument fixes the XML namespace of every message element, so it must match
    ''' the server's exactly. ConfigurationName is the string WCF looks up in the endpoint's
    ''' contract attribute in the client configuration, so renaming the interface leaves
    ''' configuration working but changing this string does not.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://alegacao.gpn.det.teltalix.com/", ConfigurationName:="GpnAlegacaoWS.GpnAlegacaoRNImpl"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Interface GpnAlegacaoRNImpl

        ''' <summary>
        ''' Action "" sends the request with an empty SOAP action, so only the body element tells
        ''' this operation apart from the others, and ReplyAction "*" accepts a reply whatever its
        ''' action. The ten ServiceKnownType entries are the same set on all five operations, only
        ''' in a different order, so a new wrapper type has to be added to every list. Unlike
        ''' inclui, lista and listaAlegacoesDoTipoProcessoPenalidade, the reply here is not renamed
        ''' to "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.associaAlegacaoTipoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.listaAlegacoesDoTipoProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.associaAlegacaoTipoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.lista))>  _
        Function desativa(ByVal request As ZALVORO.GpnAlegacaoWS.desativa1) As ZALVORO.GpnAlegacaoWS.desativaResponse1

        ''' <summary>
        ''' MessageParameter with Name "return" sets the XML element name the client expects for the
        ''' result in the reply. Removing it changes that expected name, and the reply no longer
        ''' matches what the service sends.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.associaAlegacaoTipoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.associaAlegacaoTipoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.listaAlegacoesDoTipoProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.inclui))>  _
        Function inclui(ByVal request As ZALVORO.GpnAlegacaoWS.inclui1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnAlegacaoWS.incluiResponse1

        ''' <summary>
        ''' The request and reply types carry a "1" suffix and are distinct from the unsuffixed
        ''' associaAlegacaoTipoPenalidade and associaAlegacaoTipoPenalidadeResponse that appear only
        ''' as known types. The result has no "return" name override.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.associaAlegacaoTipoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.listaAlegacoesDoTipoProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.associaAlegacaoTipoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.incluiResponse))>  _
        Function associaAlegacaoTipoPenalidade(ByVal request As ZALVORO.GpnAlegacaoWS.associaAlegacaoTipoPenalidade1) As ZALVORO.GpnAlegacaoWS.associaAlegacaoTipoPenalidadeResponse1

        ''' <summary>
        ''' altera follows the same pattern as desativa: empty Action, wildcard ReplyAction, the
        ''' shared ten known types and no "return" override on the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.associaAlegacaoTipoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.associaAlegacaoTipoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.listaAlegacoesDoTipoProcessoPenalidade))>  _
        Function altera(ByVal request As ZALVORO.GpnAlegacaoWS.altera1) As ZALVORO.GpnAlegacaoWS.alteraResponse1

        ''' <summary>
        ''' lista is one of two operations whose reply type, here listaResponse, has no "1" suffix.
        ''' Neither listaResponse nor listaAlegacoesDoTipoProcessoPenalidadeResponse appears in any
        ''' of the known-type lists.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.associaAlegacaoTipoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.listaAlegacoesDoTipoProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.associaAlegacaoTipoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.alteraResponse))>  _
        Function lista(ByVal request As ZALVORO.GpnAlegacaoWS.lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnAlegacaoWS.listaResponse

        ''' <summary>
        ''' Like lista, this operation's reply type lacks the "1" suffix and its result is read from
        ''' an element named "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.associaAlegacaoTipoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.listaAlegacoesDoTipoProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.associaAlegacaoTipoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAlegacaoWS.lista))>  _
        Function listaAlegacoesDoTipoProcessoPenalidade(ByVal request As ZALVORO.GpnAlegacaoWS.listaAlegacoesDoTipoProcessoPenalidade1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnAlegacaoWS.listaAlegacoesDoTipoProcessoPenalidadeResponse

    End Interface

    ''' <summary>
    ''' Penalty-process type codes for this service's XML namespace. XmlSerializer writes and reads
    ''' each member by its name, not its number, so renaming a member changes the text on the wire
    ''' and breaks matching with the server. Reordering members only changes the integer values used
    ''' inside the program. The 34 members take values 0 through 33 in declaration order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://alegacao.gpn.det.teltalix.com/")>  _
    Public Enum codigoTipoProcessoPenalidadeEnum

        ''' <summary>
        ''' As the first member its integer value is 0, which is also what an unassigned field or
        ''' variable of this enum type holds. Code cannot tell "not set" apart from this member
        ''' without a separate flag.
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
        ''' Longer names like this one are separate values, not combinations of shorter ones. The
        ''' enum has no Flags attribute, so its values must not be combined with Or.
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
        ''' Suffixes such as _165_A and _244_I are part of the member name and therefore part of the
        ''' XML text, so they must stay exactly as spelled.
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
        ''' This is the last member, with value 33. A reply containing a name not listed in this
        ''' enum makes XmlSerializer throw while reading it.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_191
    End Enum
End Namespace
