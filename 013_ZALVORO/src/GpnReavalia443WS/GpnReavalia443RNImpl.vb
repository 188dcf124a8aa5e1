' Declares the WCF client contract for the reavalia443 service: three two-way operations called
' through a channel typed by GpnReavalia443RNImpl. Each operation serializes with XmlSerializer
' and carries the same four known types.
Namespace GpnReavalia443WS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://reavalia443.gpn.det.teltalix.example/", ConfigurationName:="GpnReavalia443WS.GpnReavalia443RNImpl")>  _
    Public Interface GpnReavalia443RNImpl
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(init)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(initResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAtivos))>  _
        Function listaAtivos(ByVal request As ZALVORO.GpnReavalia443WS.listaAtivos1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnReavalia443WS.listaAtivosResponse
        
        ''' <summary>
        ''' init takes and returns nothing, yet it is not one-way. The caller still waits for the
        ''' reply, and a fault or timeout is raised as an exception from this call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(init)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(initResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAtivos))>  _
        Sub init()
        
        ''' <summary>
        ''' lista and listaAtivos each take one suffixed request object and return one Response
        ''' object. The interface holds no state between them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(init)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(initResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAtivos))>  _
        Function lista(ByVal request As ZALVORO.GpnReavalia443WS.lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnReavalia443WS.listaResponse
        
    End Interface
    
End Namespace
