' Declares the contract of the service behind GpnEnderecoAlternativoWS. It has seven request-reply
' operations, and each one takes a single request object and returns a single response object. A
' WCF channel built on this interface turns each call into one message, serializes it with
' XmlSerializer and waits for the reply. Service faults and transport failures come back to the
' caller as exceptions. The operations share no state. The contract imposes no order of calls.
' Every operation registers the same twelve known types, so a new message class has to be added to
' all seven lists before each operation can serialize it.
Imports System.ServiceModel

Namespace GpnEnderecoAlternativoWS

    ''' <summary>
    ''' An endpoint entry in the application configuration must use the ConfigurationName value as
    ''' its contract name for this interface to get an address and binding. If the name is changed
    ''' here but not in configuration, no endpoint is found. Namespace sets the XML namespace of the
    ''' operations' messages, and it must match the namespace the service expects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://enderecoalternativo.gpn.det.teltalix.com/", ConfigurationName:="GpnEnderecoAlternativoWS.GpnEnderecoAlternativoRNImpl")>  _
    Public Interface GpnEnderecoAlternativoRNImpl

        ''' <summary>
        ''' XmlSerializerFormat routes this operation's messages through XmlSerializer instead of
        ''' the data-contract serializer. The ServiceKnownType entries make the twelve listed
        ''' classes available to that serializer, and their order has no effect. The call sends a
        ''' consultaEnderecoCodIndiv1 and receives a consultaEnderecoCodIndivResponse1.
        ''' MessageParameter names the returned part "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEnderecoCodIndiv)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEnderecoCodIndivResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaEnderecos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaEnderecoCodIndiv(ByVal request As consultaEnderecoCodIndiv1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaEnderecoCodIndivResponse1

        ''' <summary>
        ''' This operation is set up the same way as consultaEnderecoCodIndiv. The suffixed
        ''' consulta1 and consultaResponse1 are the parameter and the result. The unsuffixed
        ''' consulta and consultaResponse appear here only as known types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaEnderecos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEnderecoCodIndiv)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEnderecoCodIndivResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consulta(ByVal request As consulta1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaResponse1

        ''' <summary>
        ''' OperationContract is not marked one-way, so the caller stays blocked until an
        ''' incluiResponse1 arrives or an exception is raised. An inclui1 is sent, and the
        ''' known-type set is the same twelve classes in a different order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaEnderecos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEnderecoCodIndiv)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEnderecoCodIndivResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function inclui(ByVal request As inclui1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> incluiResponse1

        ''' <summary>
        ''' In this attribute list, XmlSerializerFormat sits among the known types rather than at
        ''' one end. Attribute order has no effect, so desativa1 in and desativaResponse1 out are
        ''' serialized exactly like the other operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaEnderecos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEnderecoCodIndiv)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEnderecoCodIndivResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse))>  _
        Function desativa(ByVal request As desativa1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> desativaResponse1

        ''' <summary>
        ''' Each operation has exactly one parameter and one return value. Adding or removing data
        ''' therefore means changing altera1 or alteraResponse1, not this signature, and the
        ''' known-type lists stay as they are unless a new class appears.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEnderecoCodIndiv)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEnderecoCodIndivResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaEnderecos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta))>  _
        Function altera(ByVal request As altera1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> alteraResponse1

        ''' <summary>
        ''' The result type here, listaEnderecosResponse, has no numeric suffix and is not in the
        ''' known-type list. XmlSerializer reaches it through the declared return type, while the
        ''' request-side listaEnderecos class is registered as a known type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEnderecoCodIndivResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEnderecoCodIndiv)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaEnderecos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaEnderecos(ByVal request As listaEnderecos1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaEnderecosResponse

        ''' <summary>
        ''' The result type, listaResponse, is likewise absent from the known-type list and is
        ''' handled through the declared return type. A lista1 is sent, and the reply's returned
        ''' part is named "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaEnderecos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEnderecoCodIndivResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEnderecoCodIndiv)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        Function lista(ByVal request As lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse
    End Interface

End Namespace
