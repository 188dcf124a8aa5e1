Option Strict Off
Option Explicit On

' Generated types this service's client needs and the other pieces of the folder lack, written
' from the operations' signatures (client methods, known types and callers), in the style of the
' sibling files.
Namespace GpnObservacaoCondutorWS
    
    ''' <summary>
    ''' Contract of the service, one operation per method the client implements. Every operation is SOAP
    ''' 1.1 document/literal wrapped with an empty SOAPAction.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://observacaocondutor.gpn.det.teltalix.com/", ConfigurationName:="GpnObservacaoCondutorWS.GpnObservacaoCondutorRNImpl")>  _
    Public Interface GpnObservacaoCondutorRNImpl
        
        ''' <summary>
        ''' inclui takes and returns message contract classes, so the XML comes from the wrapper and
        ''' body-member attributes on inclui1 and incluiResponse1, not from the parameter name
        ''' request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function inclui(ByVal request As ZALVORO.GpnObservacaoCondutorWS.inclui1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnObservacaoCondutorWS.incluiResponse1
        
        ''' <summary>
        ''' All nine operations here share the same empty Action, so the SOAPAction header cannot
        ''' tell conta apart from the others. Only the request body can.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function conta(ByVal request As ZALVORO.GpnObservacaoCondutorWS.conta1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnObservacaoCondutorWS.contaResponse1
        
        ''' <summary>
        ''' XmlSerializerFormat makes WCF read and write these messages with XmlSerializer rather
        ''' than DataContractSerializer. As a result, the XmlElement settings on the message members
        ''' (Form, Order, element names) decide the XML.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consulta(ByVal request As ZALVORO.GpnObservacaoCondutorWS.consulta1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnObservacaoCondutorWS.consultaResponse1
        
        ''' <summary>
        ''' The operation is request-reply rather than one-way, so the call to exclui waits for the
        ''' reply or a fault before it returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function exclui(ByVal request As ZALVORO.GpnObservacaoCondutorWS.exclui1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnObservacaoCondutorWS.excluiResponse1
        
        ''' <summary>
        ''' The request parameter here is the type excluiLista itself, not a name ending in 1, and
        ''' the return value has no MessageParameter attribute, unlike the other operations in this
        ''' interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function excluiLista(ByVal request As ZALVORO.GpnObservacaoCondutorWS.excluiLista) As ZALVORO.GpnObservacaoCondutorWS.excluiListaResponse1
        
        ''' <summary>
        ''' lista replies with listaResponse, the name without the 1 suffix that most replies here
        ''' use. Callers must use that exact type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function lista(ByVal request As ZALVORO.GpnObservacaoCondutorWS.lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnObservacaoCondutorWS.listaResponse
        
        ''' <summary>
        ''' ReplyAction "*" lets the client accept the consultaSimples reply whatever action header
        ''' the service puts on it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaSimples(ByVal request As ZALVORO.GpnObservacaoCondutorWS.consultaSimples1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnObservacaoCondutorWS.consultaSimplesResponse1
        
        ''' <summary>
        ''' listaAtivosCondutor also replies with a type without the 1 suffix,
        ''' listaAtivosCondutorResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaAtivosCondutor(ByVal request As ZALVORO.GpnObservacaoCondutorWS.listaAtivosCondutor1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnObservacaoCondutorWS.listaAtivosCondutorResponse
        
        ''' <summary>
        ''' ConfigurationName on the interface is the string an endpoint's contract setting must
        ''' match. Renaming the interface keeps configuration working only as long as that string
        ''' stays the same.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function altera(ByVal request As ZALVORO.GpnObservacaoCondutorWS.altera1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnObservacaoCondutorWS.alteraResponse1
        
    End Interface

End Namespace
