' Declares four SOAP service contracts, one per namespace, that a WCF client channel or proxy
' implements to call remote operations. The interfaces hold no state and require no call order
' between operations. Each call serializes one request object with XmlSerializer under the
' contract's XML namespace and sends it with an empty SOAP action. It then reads the reply into
' one response object. SitTemHistoricoAutoWS has one operation, SitTemTipoHistoricoWS has four,
' and each SitTipoTalao namespace has five, adding exclui. Option Strict Off allows implicit
' narrowing and late binding here, while Option Explicit On still requires declared variables.
Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel

Namespace SitTemHistoricoAutoWS
    
    ''' <summary>
    ''' The Namespace value must equal the XML namespace of the remote service's messages, or
    ''' request and reply elements will not match. ConfigurationName is the contract name that a
    ''' client endpoint in the application configuration refers to, so renaming it breaks the lookup
    ''' of that endpoint.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute(Namespace:="http://remote.sit.teltalix.com/", ConfigurationName:="SitTemHistoricoAutoWS.TemHistoricoAutoSoap"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Interface TemHistoricoAutoSoap
        
        ''' <summary>
        ''' Action "" sends the request with an empty SOAP action, so the message body is what
        ''' identifies the operation. ReplyAction "*" lets the client accept a reply whatever its
        ''' action. XmlSerializerFormat makes WCF use XmlSerializer instead of
        ''' DataContractSerializer for every type listed below. The two ServiceKnownType entries
        ''' register the unsuffixed body types, while the method itself takes listaHistoricoAuto1
        ''' and returns listaHistoricoAutoResponse1, whose return part is named "return" in the
        ''' message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemHistoricoAutoWS.listaHistoricoAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemHistoricoAutoWS.listaHistoricoAutoResponse))>  _
        Function listaHistoricoAuto(ByVal request As FENROREL.SitTemHistoricoAutoWS.listaHistoricoAuto1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> FENROREL.SitTemHistoricoAutoWS.listaHistoricoAutoResponse1
    End Interface
    
End Namespace

Namespace SitTemTipoHistoricoWS
    
    ''' <summary>
    ''' Shares the XML namespace of the other contracts but has its own ConfigurationName, so a
    ''' client needs a separate endpoint entry for it even when all services sit on the same host.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute(Namespace:="http://remote.sit.teltalix.com/", ConfigurationName:="SitTemTipoHistoricoWS.TemTipoHistoricoSoap"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Interface TemTipoHistoricoSoap
        
        ''' <summary>
        ''' All four operations of this contract register the same eight body types: request and
        ''' response for lista, altera, consultaSimples and inclui. Only their order differs, and
        ''' order has no effect on registration. The call is synchronous: it blocks until the reply
        ''' arrives, and a SOAP fault, timeout or transport failure surfaces as an exception instead
        ''' of a return value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.listaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.lista))>  _
        Function lista(ByVal request As FENROREL.SitTemTipoHistoricoWS.lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> FENROREL.SitTemTipoHistoricoWS.listaResponse1
        
        ''' <summary>
        ''' altera takes altera1 and returns alteraResponse1. Unlike lista, consultaSimples and
        ''' inclui, its return value carries no MessageParameter name, so WCF's default naming for
        ''' the return part applies here. Any code that reads the result should take that difference
        ''' into account before assuming a "return" element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.listaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.consultaSimplesResponse))>  _
        Function altera(ByVal request As FENROREL.SitTemTipoHistoricoWS.altera1) As FENROREL.SitTemTipoHistoricoWS.alteraResponse1
        
        ''' <summary>
        ''' consultaSimples sends consultaSimples1 and reads consultaSimplesResponse1, with its
        ''' return part named "return". The known-type list repeats the same eight types as the
        ''' other operations, so the serializer is prepared for every body type of the contract
        ''' whichever operation it builds first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.listaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.incluiResponse))>  _
        Function consultaSimples(ByVal request As FENROREL.SitTemTipoHistoricoWS.consultaSimples1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> FENROREL.SitTemTipoHistoricoWS.consultaSimplesResponse1
        
        ''' <summary>
        ''' inclui sends inclui1 and returns incluiResponse1 with the return part named "return".
        ''' Its eight known types appear in yet another order, which has no effect on serialization.
        ''' Like the other operations, it has an empty Action, so only the body element
        ''' distinguishes it from lista, altera and consultaSimples on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.listaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTemTipoHistoricoWS.consultaSimples))>  _
        Function inclui(ByVal request As FENROREL.SitTemTipoHistoricoWS.inclui1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> FENROREL.SitTemTipoHistoricoWS.incluiResponse1
    End Interface
    
End Namespace

Namespace SitTipoTalaoEquipWS
    
    ''' <summary>
    ''' The attribute order here is reversed compared with the other contracts, which changes
    ''' nothing. ConfigurationName ties this interface to the client endpoint whose contract is
    ''' TipoTalaoEquipSoap, and Namespace must match the remote service's XML namespace exactly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://remote.sit.teltalix.com/", ConfigurationName:="SitTipoTalaoEquipWS.TipoTalaoEquipSoap")>  _
    Public Interface TipoTalaoEquipSoap
        
        ''' <summary>
        ''' This contract adds exclui, so each of its five operations registers ten body types
        ''' instead of eight. lista sends lista1 and returns listaResponse1 named "return". A failed
        ''' call raises an exception through the channel, so callers receive no partial response
        ''' object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.listaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.alteraResponse))>  _
        Function lista(ByVal request As FENROREL.SitTipoTalaoEquipWS.lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> FENROREL.SitTipoTalaoEquipWS.listaResponse1
        
        ''' <summary>
        ''' altera sends altera1 and returns alteraResponse1 with no MessageParameter on the return,
        ''' matching altera in SitTemTipoHistoricoWS. The ten known types are the same set as in the
        ''' other four operations of this interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.listaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.altera))>  _
        Function altera(ByVal request As FENROREL.SitTipoTalaoEquipWS.altera1) As FENROREL.SitTipoTalaoEquipWS.alteraResponse1
        
        ''' <summary>
        ''' exclui sends exclui1 and returns excluiResponse1. Like altera, it leaves the return part
        ''' without a "return" name, so default naming applies. The same ten types are registered
        ''' here as on every other operation of this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.listaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.incluiResponse))>  _
        Function exclui(ByVal request As FENROREL.SitTipoTalaoEquipWS.exclui1) As FENROREL.SitTipoTalaoEquipWS.excluiResponse1
        
        ''' <summary>
        ''' consultaSimples sends consultaSimples1 and returns consultaSimplesResponse1 named
        ''' "return". Because Action is empty for every operation in this contract, the request body
        ''' is what tells the five calls apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.listaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.inclui))>  _
        Function consultaSimples(ByVal request As FENROREL.SitTipoTalaoEquipWS.consultaSimples1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> FENROREL.SitTipoTalaoEquipWS.consultaSimplesResponse1
        
        ''' <summary>
        ''' inclui sends inclui1 and returns incluiResponse1 named "return". It registers the same
        ''' ten known types as the rest of the contract. This completes the five operations the
        ''' SitTipoTalaoEquipWS client can call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.listaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoEquipWS.alteraResponse))>  _
        Function inclui(ByVal request As FENROREL.SitTipoTalaoEquipWS.inclui1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> FENROREL.SitTipoTalaoEquipWS.incluiResponse1
    End Interface
    
End Namespace

Namespace SitTipoTalaoWS
    
    ''' <summary>
    ''' Has the same five operations and the same naming pattern as TipoTalaoEquipSoap, but its
    ''' types live in SitTipoTalaoWS. The two contracts therefore cannot share request or response
    ''' objects, even where the type names are identical.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute(Namespace:="http://remote.sit.teltalix.com/", ConfigurationName:="SitTipoTalaoWS.TipoTalaoSoap"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Interface TipoTalaoSoap
        
        ''' <summary>
        ''' lista sends lista1 and returns listaResponse1 named "return". The ten registered types
        ''' belong to SitTipoTalaoWS only; a type from SitTipoTalaoEquipWS with the same name is a
        ''' different class and would not be recognized here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.listaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.alteraResponse))>  _
        Function lista(ByVal request As FENROREL.SitTipoTalaoWS.lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> FENROREL.SitTipoTalaoWS.listaResponse1
        
        ''' <summary>
        ''' altera sends altera1 and returns alteraResponse1 without a MessageParameter name on the
        ''' return, the same as altera in the other contracts. It registers all ten body types of
        ''' this namespace.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.listaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.incluiResponse))>  _
        Function altera(ByVal request As FENROREL.SitTipoTalaoWS.altera1) As FENROREL.SitTipoTalaoWS.alteraResponse1
        
        ''' <summary>
        ''' exclui sends exclui1 and returns excluiResponse1, again without a "return" name on the
        ''' result. Like every call in this file, it blocks until a reply or an exception arrives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.listaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.exclui))>  _
        Function exclui(ByVal request As FENROREL.SitTipoTalaoWS.exclui1) As FENROREL.SitTipoTalaoWS.excluiResponse1
        
        ''' <summary>
        ''' consultaSimples sends consultaSimples1 and returns consultaSimplesResponse1 named
        ''' "return". Its ten known types are the same set as the other operations of TipoTalaoSoap,
        ''' listed in a different order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.listaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.lista))>  _
        Function consultaSimples(ByVal request As FENROREL.SitTipoTalaoWS.consultaSimples1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> FENROREL.SitTipoTalaoWS.consultaSimplesResponse1
        
        ''' <summary>
        ''' inclui sends inclui1 and returns incluiResponse1 named "return". It closes the contract
        ''' with the same empty Action, wildcard ReplyAction and XmlSerializer format as every other
        ''' operation declared in these four interfaces.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.listaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FENROREL.SitTipoTalaoWS.consultaSimples))>  _
        Function inclui(ByVal request As FENROREL.SitTipoTalaoWS.inclui1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> FENROREL.SitTipoTalaoWS.incluiResponse1
    End Interface
    
End Namespace
