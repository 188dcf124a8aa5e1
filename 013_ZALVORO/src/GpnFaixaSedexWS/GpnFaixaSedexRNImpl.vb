Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace GpnFaixaSedexWS
    
    ''' <summary>
    ''' A configured endpoint binds here only when its contract attribute equals
    ''' "GpnFaixaSedexWS.GpnFaixaSedexRNImpl". Every method is synchronous and blocks until the
    ''' reply arrives or the binding times out. A SOAP fault returns to the caller as a
    ''' FaultException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://faixasedex.gpn.det.teltalix.com/", ConfigurationName:="GpnFaixaSedexWS.GpnFaixaSedexRNImpl")>  _
    Public Interface GpnFaixaSedexRNImpl
        
        ''' <summary>
        ''' XmlSerializerFormat makes XmlSerializer, not DataContractSerializer, shape the messages,
        ''' so the XML attributes on the request and reply types decide element names and
        ''' namespaces. Action "" leaves the SOAP action empty, so the service tells operations
        ''' apart only by the body element. ReplyAction "*" accepts any reply action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.geraProximoNumeroSedex)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.geraProximoNumeroSedexResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.cancela)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.cancelaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.alteraResponse))>  _
        Function geraProximoNumeroSedex(ByVal request As ZALVORO.GpnFaixaSedexWS.geraProximoNumeroSedex1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnFaixaSedexWS.geraProximoNumeroSedexResponse1
        
        ''' <summary>
        ''' All six operations in this contract carry the same eleven known types. A new body type
        ''' has to be added to every list at once. The numbered request and reply types exist
        ''' because the plain names, such as inclui and incluiResponse, are already taken by known
        ''' body types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.geraProximoNumeroSedex)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.geraProximoNumeroSedexResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.cancela)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.cancelaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.alteraResponse))>  _
        Function inclui(ByVal request As ZALVORO.GpnFaixaSedexWS.inclui1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnFaixaSedexWS.incluiResponse1
        
        ''' <summary>
        ''' The request goes out as cancela1 and the reply comes back as cancelaResponse1. The plain
        ''' cancela and cancelaResponse appear only as known types, so code that makes this call
        ''' builds and reads the numbered types. This known-type list matches the lists on
        ''' geraProximoNumeroSedex and inclui entry for entry and in the same order, so a change to
        ''' the body types needs the same edit here. The returned part is named "return" through
        ''' MessageParameter, as it is for the other five operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.geraProximoNumeroSedex)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.geraProximoNumeroSedexResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.cancela)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.cancelaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.alteraResponse))>  _
        Function cancela(ByVal request As ZALVORO.GpnFaixaSedexWS.cancela1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnFaixaSedexWS.cancelaResponse1
        
        ''' <summary>
        ''' consulta1 goes in and consultaResponse1 comes out, and consulta and consultaResponse are
        ''' only declared as known types. Because the call is synchronous, a slow lookup holds the
        ''' calling thread until the reply arrives or the binding gives up. A caller that must not
        ''' block has to move the call off its own thread. With an empty Action, nothing in the SOAP
        ''' action header singles out this operation, so routing or inspection code has to look at
        ''' the body element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.geraProximoNumeroSedex)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.geraProximoNumeroSedexResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.cancela)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.cancelaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.alteraResponse))>  _
        Function consulta(ByVal request As ZALVORO.GpnFaixaSedexWS.consulta1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnFaixaSedexWS.consultaResponse1
        
        ''' <summary>
        ''' Unlike the other five operations, this reply type carries no number. lista is among the
        ''' known types, but listaResponse is not.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.geraProximoNumeroSedex)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.geraProximoNumeroSedexResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.cancela)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.cancelaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.alteraResponse))>  _
        Function lista(ByVal request As ZALVORO.GpnFaixaSedexWS.lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnFaixaSedexWS.listaResponse
        
        ''' <summary>
        ''' altera1 goes in and alteraResponse1 comes out. altera and alteraResponse are the last
        ''' two entries in every known-type list. Each list therefore reads as five request and
        ''' response pairs plus lista on its own, with inclui and incluiResponse split apart, which
        ''' makes a missing entry easier to spot when editing. No operation in this contract is
        ''' marked IsOneWay, so even this call waits for a reply message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.geraProximoNumeroSedex)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.geraProximoNumeroSedexResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.cancela)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.cancelaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnFaixaSedexWS.alteraResponse))>  _
        Function altera(ByVal request As ZALVORO.GpnFaixaSedexWS.altera1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnFaixaSedexWS.alteraResponse1
    End Interface
    
End Namespace
