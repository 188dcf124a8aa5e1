' Declares two enumerations and a service contract interface that together describe the messages
' exchanged with a remote SOAP service. The enumerations are marked for XML serialization so that
' fields typed with them can travel inside request and response bodies. The interface is the
' contract a WCF client channel implements: a caller builds the request wrapper named in a
' signature, calls the matching function, and receives the response wrapper that WCF builds from
' the reply. No operation depends on another being called first. The contract and the enumerations
' share one XML namespace, so all of them map onto the same remote schema.
Namespace GpnCondutorWS

    ''' <summary>
    ''' XmlSerializer writes an enum value as its member name, not its number, and this enum has no
    ''' XmlEnum overrides, so each member name here is the exact text on the wire. Renaming a member
    ''' changes what is sent and which incoming text is accepted. The XmlType namespace must match
    ''' the remote schema, or elements of this type will not bind. If the reply holds text that
    ''' matches no member, deserialization throws an InvalidOperationException rather than returning
    ''' a default.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://driver.service.example/")> _
    Public Enum categoriaEnum

        ''' <summary>
        ''' Takes the underlying value 0 by position. The value only matters to code that stores or
        ''' compares the enum as an integer, because the XML carries the name.
        ''' </summary>
        DUAS_RODAS

        ''' <summary>
        ''' Underlying value 1. Reordering these members would change the integers but not the XML
        ''' text.
        ''' </summary>
        QUATRO_RODAS

        ''' <summary>
        ''' Underlying value 2. It serializes as the literal text AMBAS and is the last member, so
        ''' any integer cast above 2 gives a value that no member names.
        ''' </summary>
        AMBAS
    End Enum

    ''' <summary>
    ''' The same name-on-the-wire rule applies here. The members have no explicit values, so they
    ''' are numbered from 0 in declaration order: EXAME_MEDICO is 0 and PROVA_PRATICA_4_RODAS, the
    ''' nineteenth, is 18. A member inserted in the middle would shift every later integer while
    ''' leaving the XML text of the existing members unchanged.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://driver.service.example/"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149")> _
    Public Enum codigoEtapaKGID602Enum

        ''' <summary>
        ''' Value 0, which is also what an unassigned field of this enum type holds. A request built
        ''' without setting the field therefore carries this member.
        ''' </summary>
        EXAME_MEDICO

        ''' <summary>
        ''' Value 1. It differs from the previous member only by its suffix, so the server tells the
        ''' two apart purely by the full name text.
        ''' </summary>
        EXAME_MEDICO_CALMETEC

        ''' <summary>
        ''' Value 2. The same suffix pattern is used again for the psychological-evaluation members
        ''' that follow.
        ''' </summary>
        EXAME_MEDICO_CETRAN

        ''' <summary>
        ''' Value 3. It begins the second group of three members that share a prefix and differ only
        ''' by suffix.
        ''' </summary>
        AVALIACAO_PSICOLOGICA

        ''' <summary>
        ''' Value 4.
        ''' </summary>
        AVALIACAO_PSICOLOGICA_CALMETEC

        ''' <summary>
        ''' Value 5. It closes the second suffixed group.
        ''' </summary>
        AVALIACAO_PSICOLOGICA_CETRAN

        ''' <summary>
        ''' Value 6.
        ''' </summary>
        CURSO_TEORICO_FORMACAO

        ''' <summary>
        ''' Value 7.
        ''' </summary>
        PROVA_TEORICA_FORMACAO

        ''' <summary>
        ''' Value 8.
        ''' </summary>
        CURSO_ATUALIZACAO

        ''' <summary>
        ''' Value 9. Its name differs from the previous member by an extra word, so the two are
        ''' distinct values on the wire.
        ''' </summary>
        CURSO_TEORICO_ATUALIZACAO

        ''' <summary>
        ''' Value 10.
        ''' </summary>
        PROVA_TEORICA_ATUALIZACAO

        ''' <summary>
        ''' Value 11. It is the only member here without an underscore-separated prefix.
        ''' </summary>
        APROVEITAMENTO

        ''' <summary>
        ''' Value 12.
        ''' </summary>
        CURSO_RECICLAGEM

        ''' <summary>
        ''' Value 13.
        ''' </summary>
        CURSO_TEORICO_RECICLAGEM

        ''' <summary>
        ''' Value 14.
        ''' </summary>
        PROVA_TEORICA_RECICLAGEM

        ''' <summary>
        ''' Value 15. The digit in the name is part of the serialized text, so the wire value
        ''' contains "2_RODAS" exactly as written.
        ''' </summary>
        CURSO_PRATICO_2_RODAS

        ''' <summary>
        ''' Value 16.
        ''' </summary>
        PROVA_PRATICA_2_RODAS

        ''' <summary>
        ''' Value 17.
        ''' </summary>
        CURSO_PRATICO_4_RODAS

        ''' <summary>
        ''' Value 18, the highest value in this enum. Casting 19 or more to this type yields an
        ''' unnamed value, which XmlSerializer cannot write as a member name.
        ''' </summary>
        PROVA_PRATICA_4_RODAS
    End Enum

    ''' <summary>
    ''' ConfigurationName is the string that a client endpoint's contract setting in the application
    ''' configuration must match. Without that match, a ChannelFactory or ClientBase built for this
    ''' interface cannot find its endpoint. The Namespace gives the XML namespace of the operation
    ''' messages, so changing it breaks binding to the remote service.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://driver.service.example/", ConfigurationName:="GpnCondutorWS.GpnCondutorRNImpl")> _
    Public Interface GpnCondutorRNImpl

        ''' <summary>
        ''' XmlSerializerFormat makes WCF use XmlSerializer instead of DataContractSerializer, which
        ''' is why the enums above rely on XmlSerializer attributes. Action "" sends an empty SOAP
        ''' action, and ReplyAction "*" accepts a reply whatever its action. The ServiceKnownType
        ''' list registers the pool of request and response body types with the serializer. The
        ''' parameter type ends in 1 and is a separate type from the body type of the same name in
        ''' that list. Transport or SOAP fault failures surface as WCF exceptions, not as a null
        ''' return.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCondutorPorFormRenach)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoHABRest)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaRenachResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.buscaCombinacaoCategoriasResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaFormRenachAtivoPorCodIndiv)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.listaCondutorNroFormCNH)), _
         System.ServiceModel.XmlSerializerFormatAttribute(), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.teltalixED)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaFormRenachAtivoPorCodIndivResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCondutorPorFormRenachResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoHABRestResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoInfoPessoaisHABRest)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaProcessosSiteCalmetec)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaRenach)), _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCNHRecolhidaGPN)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCNHRecolhidaGPNResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.listaCondutoresSuspensos)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.buscaCombinacaoCategorias)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.geraPdfConsultaCondutor)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.geraPdfConsultaCondutorResponse))> _
        Function consultaCondutorPorFormRenach(ByVal request As ZALVORO.GpnCondutorWS.consultaCondutorPorFormRenach1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnCondutorWS.consultaCondutorPorFormRenachResponse1

        ''' <summary>
        ''' Uses the same serializer, action and known-type arrangement as the operation above; the
        ''' attribute order differs but the registered set is the same. The request and response
        ''' wrapper types carry the 1 suffix, like the first operation. When adding a body type to
        ''' the contract, it has to be added to this list as well as to the other operations,
        ''' because each list only affects its own operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCNHRecolhidaGPN)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCNHRecolhidaGPNResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.buscaCombinacaoCategorias)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaRenach)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaRenachResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoInfoPessoaisHABRest)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaProcessosSiteCalmetec)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.geraPdfConsultaCondutor)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.geraPdfConsultaCondutorResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.teltalixED)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoHABRest)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoHABRestResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.listaCondutorNroFormCNH)), _
         System.ServiceModel.XmlSerializerFormatAttribute(), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCondutorPorFormRenach)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.buscaCombinacaoCategoriasResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaFormRenachAtivoPorCodIndiv)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCondutorPorFormRenachResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaFormRenachAtivoPorCodIndivResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.listaCondutoresSuspensos))> _
        Function consultaCNHRecolhidaGPN(ByVal request As ZALVORO.GpnCondutorWS.consultaCNHRecolhidaGPN1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnCondutorWS.consultaCNHRecolhidaGPNResponse1

        ''' <summary>
        ''' Here the return type has no 1 suffix, unlike the request type. A change that renames the
        ''' response types has to keep that asymmetry or the signature will no longer compile
        ''' against the wrapper classes. The known-type list is the same pool used by the other
        ''' operations, and the returned element is named "return" by the MessageParameter
        ''' attribute.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.listaCondutorNroFormCNH)), _
         System.ServiceModel.XmlSerializerFormatAttribute(), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaProcessosSiteCalmetec)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoHABRestResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.geraPdfConsultaCondutor)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaFormRenachAtivoPorCodIndivResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaRenach)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCondutorPorFormRenach)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCondutorPorFormRenachResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaRenachResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaFormRenachAtivoPorCodIndiv)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCNHRecolhidaGPN)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCNHRecolhidaGPNResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.listaCondutoresSuspensos)), _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoInfoPessoaisHABRest)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.buscaCombinacaoCategorias)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.geraPdfConsultaCondutorResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.teltalixED)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoHABRest)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.buscaCombinacaoCategoriasResponse))> _
        Function listaCondutoresSuspensos(ByVal request As ZALVORO.GpnCondutorWS.listaCondutoresSuspensos1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnCondutorWS.listaCondutoresSuspensosResponse

        ''' <summary>
        ''' Follows the same pattern as the operations above: an XmlSerializer format, an empty
        ''' request action, a wildcard reply action, and the shared known-type pool. Both the
        ''' request and the response wrappers use the 1 suffix. The body type of the same name, and
        ''' its Response counterpart, appear in the known-type list.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaRenach)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoHABRestResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoHABRest)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCondutorPorFormRenach)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaFormRenachAtivoPorCodIndivResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCondutorPorFormRenachResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCNHRecolhidaGPN)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.buscaCombinacaoCategoriasResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaFormRenachAtivoPorCodIndiv)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCNHRecolhidaGPNResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaRenachResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.listaCondutorNroFormCNH)), _
         System.ServiceModel.XmlSerializerFormatAttribute(), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.teltalixED)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaProcessosSiteCalmetec)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.geraPdfConsultaCondutor)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.geraPdfConsultaCondutorResponse)), _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoInfoPessoaisHABRest)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.listaCondutoresSuspensos)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.buscaCombinacaoCategorias))> _
        Function buscaCombinacaoCategorias(ByVal request As ZALVORO.GpnCondutorWS.buscaCombinacaoCategorias1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnCondutorWS.buscaCombinacaoCategoriasResponse1

        ''' <summary>
        ''' Both wrappers in this signature carry the 1 suffix. The known-type list contains the
        ''' plain request body type and its Response type, which are different from these wrappers.
        ''' With XmlSerializerFormat, a type that is missing from the serializer's reach cannot be
        ''' written or read, so keep these lists in step when adding types.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.listaCondutoresSuspensos)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.buscaCombinacaoCategorias)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.geraPdfConsultaCondutorResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoHABRest)), _
         System.ServiceModel.XmlSerializerFormatAttribute(), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCondutorPorFormRenach)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCondutorPorFormRenachResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCNHRecolhidaGPN)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCNHRecolhidaGPNResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.buscaCombinacaoCategoriasResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaFormRenachAtivoPorCodIndiv)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaFormRenachAtivoPorCodIndivResponse)), _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.geraPdfConsultaCondutor)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaRenach)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaRenachResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.teltalixED)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.listaCondutorNroFormCNH)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoHABRestResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoInfoPessoaisHABRest)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaProcessosSiteCalmetec))> _
        Function consultaFormRenachAtivoPorCodIndiv(ByVal request As ZALVORO.GpnCondutorWS.consultaFormRenachAtivoPorCodIndiv1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnCondutorWS.consultaFormRenachAtivoPorCodIndivResponse1

        ''' <summary>
        ''' Request and response wrappers use the 1 suffix, and the call shape matches the other
        ''' operations. Because Action is empty on every operation shown, the server cannot tell
        ''' these requests apart by SOAP action. It must rely on the body element, so the wrapper's
        ''' element names and namespace are what select this operation.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaRenach)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaRenachResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.teltalixED)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoHABRest)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCondutorPorFormRenachResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCNHRecolhidaGPN)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoHABRestResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.listaCondutorNroFormCNH)), _
         System.ServiceModel.XmlSerializerFormatAttribute(), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaFormRenachAtivoPorCodIndivResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.listaCondutoresSuspensos)), _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.buscaCombinacaoCategorias)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoInfoPessoaisHABRest)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCondutorPorFormRenach)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCNHRecolhidaGPNResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaProcessosSiteCalmetec)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.geraPdfConsultaCondutor)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.geraPdfConsultaCondutorResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.buscaCombinacaoCategoriasResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaFormRenachAtivoPorCodIndiv))> _
        Function consultaRenach(ByVal request As ZALVORO.GpnCondutorWS.consultaRenach1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnCondutorWS.consultaRenachResponse1

        ''' <summary>
        ''' Here the return type has no 1 suffix, unlike the request. The known-type list has the
        ''' plain request body type but no Response type of the same name. That response type is
        ''' reached through the signature itself, not through ServiceKnownType.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.buscaCombinacaoCategoriasResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaFormRenachAtivoPorCodIndivResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.geraPdfConsultaCondutorResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.listaCondutoresSuspensos)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.listaCondutorNroFormCNH)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaRenachResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCNHRecolhidaGPNResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.buscaCombinacaoCategorias)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoInfoPessoaisHABRest)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaProcessosSiteCalmetec)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCondutorPorFormRenach)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCondutorPorFormRenachResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCNHRecolhidaGPN)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.geraPdfConsultaCondutor)), _
         System.ServiceModel.XmlSerializerFormatAttribute(), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaFormRenachAtivoPorCodIndiv)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaRenach)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoHABRestResponse)), _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.teltalixED)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoHABRest))> _
        Function pesquisaIndividuoInfoPessoaisHABRest(ByVal request As ZALVORO.GpnCondutorWS.pesquisaIndividuoInfoPessoaisHABRest1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnCondutorWS.pesquisaIndividuoInfoPessoaisHABRestResponse

        ''' <summary>
        ''' The return type has no 1 suffix and has no same-named entry in the known-type list, as
        ''' in the previous operation. Otherwise this operation uses the shared pool, the
        ''' XmlSerializer format, an empty action and a wildcard reply action. The result element is
        ''' named "return".
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.listaCondutorNroFormCNH)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.listaCondutoresSuspensos)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.buscaCombinacaoCategorias)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.buscaCombinacaoCategoriasResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaFormRenachAtivoPorCodIndivResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaRenach)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaRenachResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoInfoPessoaisHABRest)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaProcessosSiteCalmetec)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.teltalixED)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaFormRenachAtivoPorCodIndiv)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.geraPdfConsultaCondutorResponse)), _
         System.ServiceModel.XmlSerializerFormatAttribute(), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCondutorPorFormRenach)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoHABRestResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.geraPdfConsultaCondutor)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCNHRecolhidaGPN)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoHABRest)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCondutorPorFormRenachResponse)), _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCNHRecolhidaGPNResponse))> _
        Function consultaProcessosSiteCalmetec(ByVal request As ZALVORO.GpnCondutorWS.consultaProcessosSiteCalmetec1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnCondutorWS.consultaProcessosSiteCalmetecResponse

        ''' <summary>
        ''' Both wrappers use the 1 suffix, and the plain body type and its Response type both
        ''' appear among the known types. The call is a single request-reply exchange. Any document
        ''' content in the result arrives inside the response body, with nothing streamed
        ''' separately.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaRenachResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.listaCondutoresSuspensos)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.buscaCombinacaoCategorias)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoHABRest)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoHABRestResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.listaCondutorNroFormCNH)), _
         System.ServiceModel.XmlSerializerFormatAttribute(), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCNHRecolhidaGPNResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCondutorPorFormRenach)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCondutorPorFormRenachResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.buscaCombinacaoCategoriasResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaFormRenachAtivoPorCodIndiv)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaFormRenachAtivoPorCodIndivResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaRenach)), _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoInfoPessoaisHABRest)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaProcessosSiteCalmetec)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.geraPdfConsultaCondutor)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.geraPdfConsultaCondutorResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.teltalixED)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCNHRecolhidaGPN))> _
        Function geraPdfConsultaCondutor(ByVal request As ZALVORO.GpnCondutorWS.geraPdfConsultaCondutor1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnCondutorWS.geraPdfConsultaCondutorResponse1

        ''' <summary>
        ''' Both wrappers use the 1 suffix, and the plain body and Response types of the same name
        ''' are in the known-type list. The list matches the pool of the other operations, so a body
        ''' type registered here is also available when any other operation serializes.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoHABRestResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.listaCondutorNroFormCNH)), _
         System.ServiceModel.XmlSerializerFormatAttribute(), _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaFormRenachAtivoPorCodIndiv)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCondutorPorFormRenach)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCondutorPorFormRenachResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCNHRecolhidaGPN)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCNHRecolhidaGPNResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.listaCondutoresSuspensos)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.buscaCombinacaoCategorias)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.buscaCombinacaoCategoriasResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoInfoPessoaisHABRest)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaFormRenachAtivoPorCodIndivResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaRenach)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaRenachResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.geraPdfConsultaCondutor)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaProcessosSiteCalmetec)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.geraPdfConsultaCondutorResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.teltalixED)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoHABRest))> _
        Function pesquisaIndividuoHABRest(ByVal request As ZALVORO.GpnCondutorWS.pesquisaIndividuoHABRest1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnCondutorWS.pesquisaIndividuoHABRestResponse1

        ''' <summary>
        ''' This is the last operation in the contract, and its return type again lacks the 1
        ''' suffix. The OperationContract attribute comes at the end of this attribute list, but
        ''' attribute order has no effect, so this operation behaves like the others: XmlSerializer
        ''' format, empty action, wildcard reply action and the shared known-type pool.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaProcessosSiteCalmetec)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCNHRecolhidaGPN)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.listaCondutoresSuspensos)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.buscaCombinacaoCategorias)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.buscaCombinacaoCategoriasResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaFormRenachAtivoPorCodIndiv)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaFormRenachAtivoPorCodIndivResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaRenach)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaRenachResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoInfoPessoaisHABRest)), _
         System.ServiceModel.XmlSerializerFormatAttribute(), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCondutorPorFormRenachResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.geraPdfConsultaCondutorResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.teltalixED)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoHABRest)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.pesquisaIndividuoHABRestResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.listaCondutorNroFormCNH)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.geraPdfConsultaCondutor)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCondutorPorFormRenach)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCondutorWS.consultaCNHRecolhidaGPNResponse)), _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")> _
        Function listaCondutorNroFormCNH(ByVal request As ZALVORO.GpnCondutorWS.listaCondutorNroFormCNH1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnCondutorWS.listaCondutorNroFormCNHResponse
    End Interface
End Namespace
