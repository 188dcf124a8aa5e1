' Declares the contract of the service behind GpnEtapaWS, plus a codigoTipoProcessoPenalidadeEnum
' that lives in the same XML namespace as that contract. Each of the seven operations is a
' request-reply call that takes a single request object and returns a single response object,
' serialized with XmlSerializer. A WCF channel for this interface sends one message per call and
' waits for the reply, and faults or transport errors surface as exceptions. Every operation
' registers the same thirteen known types, eventoED among them, so a new message class has to be
' added to all seven lists. The enum repeats, name for name and in the same order, the one under
' GpnEncerramentoProcessoPenalidadeWS. It is still a separate type with its own XML namespace, so
' a value moves between the two only through an explicit conversion.
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace GpnEtapaWS

    ''' <summary>
    ''' The ConfigurationName value is the contract name that an endpoint entry in configuration
    ''' must use for this interface. The contract Namespace is the same one the enum below carries,
    ''' so the operations' messages and the enum's text share one XML namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://etapa.gpn.det.teltalix.com/", ConfigurationName:="GpnEtapaWS.GpnEtapaRNImpl")>  _
    Public Interface GpnEtapaRNImpl

        ''' <summary>
        ''' XmlSerializerFormat puts the message through XmlSerializer. The thirteen
        ''' ServiceKnownType entries give that serializer the other message classes, and their order
        ''' does not matter. The call sends an altera1, waits for an alteraResponse1, and names the
        ''' returned part "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaEtapasProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(eventoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapaAtual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapaAtualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera))>  _
        Function altera(ByVal request As altera1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> alteraResponse1

        ''' <summary>
        ''' This operation has the same setup as altera. A consultaSimples1 goes out and a
        ''' consultaSimplesResponse1 comes back. Both unsuffixed classes, consultaSimples and
        ''' consultaSimplesResponse, are only registered as known types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(eventoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapaAtual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapaAtualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaEtapasProcesso))>  _
        Function consultaSimples(ByVal request As consultaSimples1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaSimplesResponse1

        ''' <summary>
        ''' The result type, listaResponse, is not among the known types. XmlSerializer handles it
        ''' through the declared return type, while the request-side lista class is in the list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaEtapasProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(eventoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapaAtual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapaAtualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui))>  _
        Function lista(ByVal request As lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse

        ''' <summary>
        ''' Of the seven operations, this is the only return value without MessageParameter naming
        ''' it "return". The desativaResponse1 reply part therefore keeps the framework's default
        ''' name, and adding or removing the attribute changes the reply shape the channel expects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapaAtual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapaAtualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaEtapasProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(eventoED)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples))>  _
        Function desativa(ByVal request As desativa1) As desativaResponse1

        ''' <summary>
        ''' Sends a consultaEtapaAtual1 and blocks until a consultaEtapaAtualResponse1 arrives.
        ''' OperationContract is not marked one-way, so a missing reply ends in a timeout or
        ''' communication exception rather than a silent return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapaAtual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapaAtualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaEtapasProcesso)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(eventoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        Function consultaEtapaAtual(ByVal request As consultaEtapaAtual1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaEtapaAtualResponse1

        ''' <summary>
        ''' This is set up the same way as altera, with inclui1 in and incluiResponse1 out. The
        ''' known-type set again covers all thirteen classes, including eventoED, which is not
        ''' itself the parameter or result of any operation here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(eventoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapaAtualResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaEtapasProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapaAtual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista))>  _
        Function inclui(ByVal request As inclui1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> incluiResponse1

        ''' <summary>
        ''' The result type, listaEtapasProcessoResponse, has no suffix and is not in the known-type
        ''' list. It is reached through the return type, while the request-side listaEtapasProcesso
        ''' class is registered.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(eventoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapaAtual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaEtapasProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapaAtualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        Function listaEtapasProcesso(ByVal request As listaEtapasProcesso1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaEtapasProcessoResponse
    End Interface

    ''' <summary>
    ''' The members are numbered from 0 in declaration order. Because both declarations of this enum
    ''' share that order, converting a value to Integer gives the same number under either
    ''' namespace. XmlSerializer writes the member name, such as
    ''' SUSPENSAO_DIREITO_DIRIGIR_POR_PONTOS for value 1, in this contract's namespace. It throws
    ''' when it reads a name that is not listed here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://etapa.gpn.det.teltalix.com/")>  _
    Public Enum codigoTipoProcessoPenalidadeEnum

        ''' <summary>
        ''' This member has value 0, so it is what any field of this type holds before something
        ''' assigns it.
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
        ''' This is the last member, with value 33. A new code added here and in the other
        ''' declaration, in the same place, keeps the two enums aligned in both name and number.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_191
    End Enum

End Namespace
