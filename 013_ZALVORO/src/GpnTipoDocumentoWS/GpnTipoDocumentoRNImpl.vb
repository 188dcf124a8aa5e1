' Declares the WCF service contract for the GpnTipoDocumentoWS SOAP service: nine request-reply
' methods, each mapping one request wrapper type to one response type. A channel or proxy built
' from this interface sends each call as one SOAP exchange with an empty action and XmlSerializer
' formatting, so only the request body tells the operations apart. The interface keeps no state
' and sets no order among calls. Every operation repeats the same list of fourteen known types;
' the list's order differs from the other two contracts, and that order has no effect on
' registration. Option Strict and Option Explicit apply throughout.
Option Strict On
Option Explicit On


Namespace GpnTipoDocumentoWS
    
    ''' <summary>
    ''' Namespace gives this contract its XML namespace, distinct from the other two contracts.
    ''' ConfigurationName is the key that an endpoint's contract setting in configuration must
    ''' match. If it is changed without the configuration, endpoint lookup by contract fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://tipodocumento.gpn.servicos.example/", ConfigurationName:="GpnTipoDocumentoWS.GpnTipoDocumentoRNImpl")>  _
    Public Interface GpnTipoDocumentoRNImpl
        
        ''' <summary>
        ''' listaTipoDocumentoEdital takes listaTipoDocumentoEdital1 and returns
        ''' listaTipoDocumentoEditalResponse. That result type has no numeric suffix, as is also
        ''' true of listaTodosTipoDocumentoEdital, listaTipoDocumentoEditalDetJud and lista. The
        ''' unsuffixed listaTipoDocumentoEdital is a known type, while its response type is not.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoDocumentoEdital))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodosTipoDocumentoEdital))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoDocumentoEditalDetJud))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(associarTexto))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(associarTextoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista))>  _
        Function listaTipoDocumentoEdital(ByVal request As listaTipoDocumentoEdital1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaTipoDocumentoEditalResponse
        
        ''' <summary>
        ''' listaTodosTipoDocumentoEdital takes listaTodosTipoDocumentoEdital1 and returns
        ''' listaTodosTipoDocumentoEditalResponse. Its attribute stack is identical to
        ''' listaTipoDocumentoEdital's, so the two operations differ only in their request and
        ''' response types. Whatever separates their results is carried in those wrappers' members,
        ''' not in the contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoDocumentoEdital))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodosTipoDocumentoEdital))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoDocumentoEditalDetJud))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(associarTexto))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(associarTextoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista))>  _
        Function listaTodosTipoDocumentoEdital(ByVal request As listaTodosTipoDocumentoEdital1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaTodosTipoDocumentoEditalResponse
        
        ''' <summary>
        ''' desativa takes desativa1 and returns desativaResponse1. Unlike the other eight
        ''' operations here, its return has no MessageParameter attribute, so the returned part
        ''' keeps the default name WCF derives rather than return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoDocumentoEdital))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodosTipoDocumentoEdital))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoDocumentoEditalDetJud))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(associarTexto))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(associarTextoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista))>  _
        Function desativa(ByVal request As desativa1) As desativaResponse1
        
        ''' <summary>
        ''' listaTipoDocumentoEditalDetJud takes listaTipoDocumentoEditalDetJud1 and returns
        ''' listaTipoDocumentoEditalDetJudResponse. Only listaTipoDocumentoEditalDetJud is in the
        ''' known-type list. The call blocks until the reply arrives. A fault, a broken connection
        ''' or a timeout reaches the caller as an exception, not as an empty list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoDocumentoEdital))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodosTipoDocumentoEdital))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoDocumentoEditalDetJud))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(associarTexto))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(associarTextoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista))>  _
        Function listaTipoDocumentoEditalDetJud(ByVal request As listaTipoDocumentoEditalDetJud1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaTipoDocumentoEditalDetJudResponse
        
        ''' <summary>
        ''' inclui takes inclui1 and returns incluiResponse1, with the part named return.
        ''' ServiceKnownType on a method covers that operation alone, so a type added for one
        ''' operation must also be added to the list of each other operation that may carry it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoDocumentoEdital))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodosTipoDocumentoEdital))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoDocumentoEditalDetJud))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(associarTexto))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(associarTextoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista))>  _
        Function inclui(ByVal request As inclui1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> incluiResponse1
        
        ''' <summary>
        ''' altera takes altera1 and returns alteraResponse1, with the part named return. altera and
        ''' alteraResponse are both in the known-type list, though far apart in its order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoDocumentoEdital))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodosTipoDocumentoEdital))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoDocumentoEditalDetJud))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(associarTexto))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(associarTextoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista))>  _
        Function altera(ByVal request As altera1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> alteraResponse1
        
        ''' <summary>
        ''' consultaSimples looks up one document type. This consultaSimples type belongs to
        ''' ZALVORO.GpnTipoDocumentoWS and cannot be interchanged with the type of the same name in
        ''' the text service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoDocumentoEdital))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodosTipoDocumentoEdital))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoDocumentoEditalDetJud))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(associarTexto))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(associarTextoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista))>  _
        Function consultaSimples(ByVal request As consultaSimples1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaSimplesResponse1
        
        ''' <summary>
        ''' associarTexto takes associarTexto1 and returns associarTextoResponse1; associarTexto and
        ''' associarTextoResponse are both known types. No operation of that name appears in the
        ''' GpnTextoWS or GpnTipoDocumentoExternoWS contracts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoDocumentoEdital))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodosTipoDocumentoEdital))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoDocumentoEditalDetJud))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(associarTexto))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(associarTextoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista))>  _
        Function associarTexto(ByVal request As associarTexto1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> associarTextoResponse1
        
        ''' <summary>
        ''' lista takes lista1 and returns listaResponse, with the part named return. lista1 and
        ''' listaResponse here are separate types from the same-named types in
        ''' GpnTipoDocumentoExternoWS. The two lista operations also go through different endpoints,
        ''' selected by each contract's configuration name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoDocumentoEdital))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodosTipoDocumentoEdital))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTipoDocumentoEditalDetJud))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(associarTexto))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(associarTextoResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista))>  _
        Function lista(ByVal request As lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse
    End Interface
    
End Namespace
