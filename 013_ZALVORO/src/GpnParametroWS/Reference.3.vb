' Declares the client-side contract for a SOAP service, with twelve request/reply operations and a
' fifteen-member enum that share one XML namespace. A caller invokes a method on a channel typed
' by the interface. WCF serializes the request object with XmlSerializer, sends it, and turns the
' reply into the declared return type. The interface keeps no state, and it does not require the
' operations to be called in any order. The same 22-type known-type list is repeated on every
' operation. The enum is serialized by member name, so the names are what cross the wire.
Option Strict Off
Option Explicit On


Namespace GpnParametroWS
    
    ''' <summary>
    ''' The Namespace argument puts the contract's operation and message elements in that XML
    ''' namespace, so it must match the service's namespace exactly. ConfigurationName is the key
    ''' that client endpoint configuration uses to find this contract. Renaming the interface alone
    ''' leaves configuration lookup unchanged, but editing ConfigurationName breaks any endpoint
    ''' entry that still names the old value. The GeneratedCode attribute records the tool that
    ''' produced the declaration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://parametro.gpn.det.teltalix.com/", ConfigurationName:="GpnParametroWS.GpnParametroRNImpl")>  _
    Public Interface GpnParametroRNImpl
        
        ''' <summary>
        ''' Every operation below carries this same attribute set. Action "" sends the request with
        ''' an empty action value, and ReplyAction "*" accepts a reply whatever action it names, so
        ''' the client never checks the reply's action header. XmlSerializerFormat makes WCF use
        ''' XmlSerializer, so request and reply shapes follow XML serialization rules rather than
        ''' data-contract rules. The 22 known types can each be recognised where a member typed as a
        ''' base class or Object appears in this operation's messages. MessageParameter fixes the
        ''' wire name of the result part as "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaParametroTipoProcessoPenalidadeEvento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaParametroTipoProcessoPenalidadeEventoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaValorParametroResponse))>  _
        Function consultaSimples(ByVal request As GpnParametroWS.consultaSimples1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> GpnParametroWS.consultaSimplesResponse1
        
        ''' <summary>
        ''' Has the same attributes as consultaSimples. The request and reply use the 1-suffixed
        ''' types. Those are separate types from the consultaParametroTipoProcessoPenalidadeEvento
        ''' and consultaParametroTipoProcessoPenalidadeEventoResponse entries in the known-type
        ''' list, so changing the members of one does not change the XML shape of the other. The
        ''' result part is again named "return" on the wire, whatever the .NET return type is
        ''' called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaParametroTipoProcessoPenalidadeEvento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaParametroTipoProcessoPenalidadeEventoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaValorParametroResponse))>  _
        Function consultaParametroTipoProcessoPenalidadeEvento(ByVal request As GpnParametroWS.consultaParametroTipoProcessoPenalidadeEvento1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> GpnParametroWS.consultaParametroTipoProcessoPenalidadeEventoResponse1
        
        ''' <summary>
        ''' Unlike most operations here, the return type has no 1 suffix. The known-type list
        ''' includes listaValorParametro but has no listaValorParametroResponse entry, so that reply
        ''' type appears in this contract only as this return value. The result part is named
        ''' "return". As with every operation, the call is a single synchronous request/reply
        ''' exchange with no client-side state carried between calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaParametroTipoProcessoPenalidadeEvento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaParametroTipoProcessoPenalidadeEventoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaValorParametroResponse))>  _
        Function listaValorParametro(ByVal request As GpnParametroWS.listaValorParametro1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> GpnParametroWS.listaValorParametroResponse
        
        ''' <summary>
        ''' Known types declared with ServiceKnownType apply only to the operation they decorate.
        ''' That is why the identical 22-entry list is repeated on each of the twelve operations. To
        ''' keep them aligned, a new known type must be added to every list; otherwise some
        ''' operations would fail to deserialize it while others succeed. The result part is named
        ''' "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaParametroTipoProcessoPenalidadeEvento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaParametroTipoProcessoPenalidadeEventoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaValorParametroResponse))>  _
        Function consultaValorParametro(ByVal request As GpnParametroWS.consultaValorParametro1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> GpnParametroWS.consultaValorParametroResponse1
        
        ''' <summary>
        ''' Declared separately from consultaSimples, and the contract sets no order between the two
        ''' calls. Each builds its own request object and gets its own reply. The 1-suffixed request
        ''' type is distinct from the consulta entry in the known-type list. The result part is
        ''' renamed to "return" on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaParametroTipoProcessoPenalidadeEvento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaParametroTipoProcessoPenalidadeEventoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaValorParametroResponse))>  _
        Function consulta(ByVal request As GpnParametroWS.consulta1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> GpnParametroWS.consultaResponse1
        
        ''' <summary>
        ''' As with listaValorParametro, the return type listaResponse has no 1 suffix. The
        ''' known-type list carries lista but no listaResponse, so the reply type is referenced in
        ''' this contract only here. The result part is named "return", and the same action settings
        ''' apply: an empty action is sent and any reply action is accepted.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaParametroTipoProcessoPenalidadeEvento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaParametroTipoProcessoPenalidadeEventoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaValorParametroResponse))>  _
        Function lista(ByVal request As GpnParametroWS.lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> GpnParametroWS.listaResponse
        
        ''' <summary>
        ''' This is the first of four operations (alteraValorParametro, desativa, altera,
        ''' desativaValorParametro) that has no MessageParameter on its return. The result is not
        ''' renamed to "return"; whatever part name WCF derives by default is used. Adding or
        ''' removing that attribute changes the element name the client expects in the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaParametroTipoProcessoPenalidadeEvento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaParametroTipoProcessoPenalidadeEventoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaValorParametroResponse))>  _
        Function alteraValorParametro(ByVal request As GpnParametroWS.alteraValorParametro1) As GpnParametroWS.alteraValorParametroResponse1
        
        ''' <summary>
        ''' Like alteraValorParametro, desativa leaves the return part at its default name rather
        ''' than "return". It still uses XmlSerializer with the shared known-type list, an empty
        ''' action and a wildcard reply action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaParametroTipoProcessoPenalidadeEvento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaParametroTipoProcessoPenalidadeEventoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaValorParametroResponse))>  _
        Function desativa(ByVal request As GpnParametroWS.desativa1) As GpnParametroWS.desativaResponse1
        
        ''' <summary>
        ''' Shares the attribute set of the other operations but, like desativa and
        ''' alteraValorParametro, has no return-part renaming. The request type altera1 is a
        ''' different type from the altera known-type entry, so fields must be set on the 1-suffixed
        ''' object that is passed in.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaParametroTipoProcessoPenalidadeEvento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaParametroTipoProcessoPenalidadeEventoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaValorParametroResponse))>  _
        Function altera(ByVal request As GpnParametroWS.altera1) As GpnParametroWS.alteraResponse1
        
        ''' <summary>
        ''' The last of the four operations whose reply part keeps its default name. Its request and
        ''' reply use the 1-suffixed types. The desativaValorParametro and
        ''' desativaValorParametroResponse known types stay separate types that can appear
        ''' polymorphically inside messages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaParametroTipoProcessoPenalidadeEvento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaParametroTipoProcessoPenalidadeEventoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaValorParametroResponse))>  _
        Function desativaValorParametro(ByVal request As GpnParametroWS.desativaValorParametro1) As GpnParametroWS.desativaValorParametroResponse1
        
        ''' <summary>
        ''' The result part is named "return", as in the query and list operations. Because this
        ''' contract uses XmlSerializer, how the request's members appear on the wire (element,
        ''' attribute, omitted when null) is governed by the serialization attributes on
        ''' incluiValorParametro1 and its members.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaParametroTipoProcessoPenalidadeEvento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaParametroTipoProcessoPenalidadeEventoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaValorParametroResponse))>  _
        Function incluiValorParametro(ByVal request As GpnParametroWS.incluiValorParametro1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> GpnParametroWS.incluiValorParametroResponse1
        
        ''' <summary>
        ''' The final operation follows the same pattern as incluiValorParametro. It renames the
        ''' result part to "return", sends an empty action, accepts any reply action and registers
        ''' the shared 22 known types. Each call is a separate exchange, so nothing from an earlier
        ''' call carries into this one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaParametroTipoProcessoPenalidadeEvento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaParametroTipoProcessoPenalidadeEventoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraValorParametroResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaValorParametro)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaValorParametroResponse))>  _
        Function inclui(ByVal request As GpnParametroWS.inclui1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> GpnParametroWS.incluiResponse1
        
    End Interface
    
    ''' <summary>
    ''' XmlType places the enum in the same XML namespace as the contract. With no explicit values
    ''' and no XmlEnum attributes, members take 0 to 14 in declaration order, and XmlSerializer
    ''' writes each one as its exact member name. Reordering members changes their numbers but not
    ''' their XML text. Renaming a member changes its XML text. A received name that matches no
    ''' member makes deserialization throw. An integer outside 0 to 14 converted into this enum has
    ''' no name, so XmlSerializer cannot write it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://parametro.gpn.det.teltalix.com/")>  _
    Public Enum nomeParametroEnum
        
        ''' <summary>
        ''' Value 0, so this is the default of the enum: a variable of this type that is never
        ''' assigned holds LOCAL_PUBLICACAO and serializes as that text.
        ''' </summary>
        LOCAL_PUBLICACAO
        
        ''' <summary>
        ''' Value 1, written on the wire as the literal text QTD_MAX_DIAS_EDITAL, underscores
        ''' included, because no XmlEnum attribute renames it.
        ''' </summary>
        QTD_MAX_DIAS_EDITAL
        
        ''' <summary>
        ''' Value 2. Inserting a new member above this line would shift it to 3 and every later
        ''' member up by one, which matters only to code that stores the numbers.
        ''' </summary>
        QTD_MIN_PROC_EDITAL
        
        ''' <summary>
        ''' Value 3. Its name differs from QTD_MIN_PROC_EDITAL (2) by one word, and Enum.Parse
        ''' matches names case-sensitively by default, so only the exact spelling resolves to this
        ''' member.
        ''' </summary>
        QTD_MAX_PROC_EDITAL
        
        ''' <summary>
        ''' Value 4. Member names carry no type, so nothing in this enum describes the kind of value
        ''' stored under this name; that is decided by the request and reply types that use it.
        ''' </summary>
        TEXTO_EDITAL
        
        ''' <summary>
        ''' Value 5. Like the others, it is exchanged by name, so the service sees the text
        ''' RODAPE_EDITAL rather than 5.
        ''' </summary>
        RODAPE_EDITAL
        
        ''' <summary>
        ''' Value 6, the last member before the PRAZO_ block that starts at 7.
        ''' </summary>
        QTD_MIN_PONTOS
        
        ''' <summary>
        ''' Value 7, the first of seven PRAZO_ members that occupy values 7 to 13 in a row.
        ''' </summary>
        PRAZO_LEGAL_DEFESA
        
        ''' <summary>
        ''' Value 8. Comparing members by numeric range (7 to 13 for the PRAZO_ names) depends on
        ''' this declaration order staying as it is.
        ''' </summary>
        PRAZO_CORREIO_DEFESA
        
        ''' <summary>
        ''' Value 9. Serialized as PRAZO_LEGAL_RECURSO_JARI; a reply carrying any other spelling
        ''' fails to map to this member.
        ''' </summary>
        PRAZO_LEGAL_RECURSO_JARI
        
        ''' <summary>
        ''' Value 10. Its counterpart PRAZO_CORREIO_RECURSO_JARI is not adjacent: it follows at 11,
        ''' after this member.
        ''' </summary>
        PRAZO_LEGAL_RECURSO_CETRAN
        
        ''' <summary>
        ''' Value 11. Together with PRAZO_CORREIO_DEFESA at 8, these are the two PRAZO_CORREIO_
        ''' names, and they are not consecutive.
        ''' </summary>
        PRAZO_CORREIO_RECURSO_JARI
        
        ''' <summary>
        ''' Value 12. Its name contains the full text of PRAZO_JULGAMENTO_REVELIA plus one extra
        ''' word, so only an exact name match tells the two apart.
        ''' </summary>
        PRAZO_NOVO_JULGAMENTO_REVELIA
        
        ''' <summary>
        ''' Value 13, the last of the PRAZO_ members.
        ''' </summary>
        PRAZO_JULGAMENTO_REVELIA
        
        ''' <summary>
        ''' Value 14, the highest defined value. Any integer above it converted into this enum has
        ''' no member name and cannot be serialized.
        ''' </summary>
        PERCENTUAL_LIMITE_VELOCIDADE
    End Enum
End Namespace
