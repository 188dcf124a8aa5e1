' Declares the WCF service contract for the GpnTextoWS SOAP service as an interface of nine
' request-reply methods, each taking one request wrapper type and returning one response type. A
' WCF channel or proxy built on this interface turns each call into a single SOAP request and its
' reply. The interface holds no state, and no method depends on another, so the contract itself
' imposes no call order. Every operation carries the same attribute stack: an empty SOAP action,
' XmlSerializer formatting and one fixed list of sixteen known types. Option Strict and Option
' Explicit forbid implicit narrowing conversions, late binding and undeclared variables
' throughout.
Option Strict On
Option Explicit On


Namespace GpnTextoWS
    
    ''' <summary>
    ''' Namespace gives the contract its XML namespace. ConfigurationName is the name that an
    ''' endpoint's contract setting in the application configuration must use for this interface. If
    ''' it is renamed without changing the configuration, a channel factory built from configuration
    ''' cannot find a matching endpoint. GeneratedCode marks the interface as produced by
    ''' System.ServiceModel tooling.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://texto.gpn.servicos.example/", ConfigurationName:="GpnTextoWS.GpnTextoRNImpl")>  _
    Public Interface GpnTextoRNImpl
        
        ''' <summary>
        ''' Action:="" gives the outgoing request an empty SOAP action. Every operation here does
        ''' the same, so the action never tells one operation from another; only the request body
        ''' does. XmlSerializerFormat makes these messages use the XmlSerializer instead of the
        ''' DataContractSerializer, so the wire shape of inclui1 and incluiResponse1 follows their
        ''' XML serialization attributes. The known-type list lets that serializer handle the listed
        ''' types where they appear in place of a declared type. inclui and incluiResponse in that
        ''' list are distinct types from the inclui1 parameter and the incluiResponse1 result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativa))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoTexto))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTextoPorTipoTexto))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTextoPorTipoDocumento))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTextoPorTipoTextoResponse))>  _
        Function inclui(ByVal request As inclui1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> incluiResponse1
        
        ''' <summary>
        ''' desativa takes a desativa1 wrapper and returns desativaResponse1. The MessageParameter
        ''' attribute on the return names the returned part return, as most operations here do.
        ''' desativa and desativaResponse in the known-type list are separate types from these two
        ''' wrappers. The contract places no order between desativa, ativa and inclui; any such rule
        ''' is outside this interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativa))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoTexto))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTextoPorTipoTexto))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTextoPorTipoDocumento))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTextoPorTipoTextoResponse))>  _
        Function desativa(ByVal request As desativa1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> desativaResponse1
        
        ''' <summary>
        ''' listaPorTipoTexto takes listaPorTipoTexto1 and returns listaPorTipoTextoResponse. Like
        ''' listaTextoPorTipoDocumentoResponse, that result type lacks the numeric suffix carried by
        ''' the seven other result types, which all end in 1. Of the pair, only listaPorTipoTexto is
        ''' in the known-type list; listaPorTipoTextoResponse appears only as this declared return
        ''' type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativa))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoTexto))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTextoPorTipoTexto))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTextoPorTipoDocumento))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTextoPorTipoTextoResponse))>  _
        Function listaPorTipoTexto(ByVal request As listaPorTipoTexto1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaPorTipoTextoResponse
        
        ''' <summary>
        ''' ativa takes ativa1 and returns ativaResponse1, with the returned part named return.
        ''' ServiceKnownType placed on a method applies to that operation only, which is why the
        ''' same sixteen-type list is repeated on each method. A new type that an operation may
        ''' carry has to be added to that operation's list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativa))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoTexto))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTextoPorTipoTexto))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTextoPorTipoDocumento))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTextoPorTipoTextoResponse))>  _
        Function ativa(ByVal request As ativa1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ativaResponse1
        
        ''' <summary>
        ''' exclui takes exclui1 and returns excluiResponse1. Unlike the other eight operations, its
        ''' return carries no MessageParameter attribute, so the returned part keeps the default
        ''' name WCF derives rather than return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativa))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoTexto))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTextoPorTipoTexto))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTextoPorTipoDocumento))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTextoPorTipoTextoResponse))>  _
        Function exclui(ByVal request As exclui1) As excluiResponse1
        
        ''' <summary>
        ''' listaTextoPorTipoDocumento takes listaTextoPorTipoDocumento1 and returns
        ''' listaTextoPorTipoDocumentoResponse. As with listaPorTipoTexto, the result type has no
        ''' numeric suffix and is absent from the known-type list, while the unsuffixed
        ''' listaTextoPorTipoDocumento is listed. GpnTipoDocumentoWS declares a separate contract,
        ''' but this operation belongs to this one and goes through an endpoint configured for
        ''' GpnTextoWS.GpnTextoRNImpl.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativa))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoTexto))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTextoPorTipoTexto))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTextoPorTipoDocumento))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTextoPorTipoTextoResponse))>  _
        Function listaTextoPorTipoDocumento(ByVal request As listaTextoPorTipoDocumento1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaTextoPorTipoDocumentoResponse
        
        ''' <summary>
        ''' consultaSimples looks up one text. The operation names and type names here repeat in the
        ''' other two service namespaces, but these types belong to ZALVORO.GpnTextoWS only.
        ''' Importing two of these namespaces into one file makes names such as consultaSimples or
        ''' inclui ambiguous.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativa))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoTexto))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTextoPorTipoTexto))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTextoPorTipoDocumento))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTextoPorTipoTextoResponse))>  _
        Function consultaSimples(ByVal request As consultaSimples1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaSimplesResponse1
        
        ''' <summary>
        ''' consultaTextoPorTipoTexto takes consultaTextoPorTipoTexto1 and returns
        ''' consultaTextoPorTipoTextoResponse1; consultaTextoPorTipoTexto and
        ''' consultaTextoPorTipoTextoResponse are both known types. The method is synchronous
        ''' request-reply, so the caller blocks until the reply arrives. A SOAP fault, a broken
        ''' connection or an expired binding timeout reaches the caller as an exception rather than
        ''' as an empty result, and the same holds for every method here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativa))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoTexto))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTextoPorTipoTexto))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTextoPorTipoDocumento))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTextoPorTipoTextoResponse))>  _
        Function consultaTextoPorTipoTexto(ByVal request As consultaTextoPorTipoTexto1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaTextoPorTipoTextoResponse1
        
        ''' <summary>
        ''' altera takes altera1 and returns alteraResponse1, with the returned part named return;
        ''' altera and alteraResponse head the known-type list. Each method's Action, formatting and
        ''' known-type attributes apply to that method alone. An operation added to this interface
        ''' gets none of them unless its own attribute stack repeats them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativa))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoTexto))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTextoPorTipoTexto))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTextoPorTipoDocumento))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTextoPorTipoTextoResponse))>  _
        Function altera(ByVal request As altera1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> alteraResponse1
    End Interface
    
End Namespace
