' Declares the WCF service contract for the GpnTipoDocumentoExternoWS SOAP service, with four
' request-reply methods that each take one request wrapper and return one response type. The
' methods share no state, and the contract sets no order among calls. Each method carries the same
' empty SOAP action, XmlSerializer formatting and list of seven known types. Option Strict and
' Option Explicit apply throughout.
Option Strict On
Option Explicit On


Namespace GpnTipoDocumentoExternoWS
    
    ''' <summary>
    ''' ConfigurationName is the name an endpoint's contract setting in configuration must carry for
    ''' this interface. Each of the three contracts has its own such name, so each needs its own
    ''' endpoint entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://tipodocumentoexterno.gpn.servicos.example/", ConfigurationName:="GpnTipoDocumentoExternoWS.GpnTipoDocumentoExternoRNImpl")>  _
    Public Interface GpnTipoDocumentoExternoRNImpl
        
        ''' <summary>
        ''' altera takes altera1 and returns alteraResponse1. altera1 here is the type declared in
        ''' GpnTipoDocumentoExternoWS, not the same-named type in GpnTextoWS or GpnTipoDocumentoWS.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista))>  _
        Function altera(ByVal request As altera1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> alteraResponse1
        
        ''' <summary>
        ''' desativa returns desativaResponse1, with its part named return. The seven-type known
        ''' list is repeated on each of the four methods because ServiceKnownType on a method covers
        ''' that operation only.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista))>  _
        Function desativa(ByVal request As desativa1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> desativaResponse1
        
        ''' <summary>
        ''' inclui takes inclui1 and returns incluiResponse1. The unsuffixed inclui and
        ''' incluiResponse in the known-type list are distinct from both wrappers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista))>  _
        Function inclui(ByVal request As inclui1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> incluiResponse1
        
        ''' <summary>
        ''' lista returns listaResponse, the only result type in this contract without the numeric
        ''' suffix. lista is a known type, but listaResponse is not.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        <System.ServiceModel.XmlSerializerFormatAttribute()>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista))>  _
        Function lista(ByVal request As lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse
    End Interface
    
End Namespace
