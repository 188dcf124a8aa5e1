' Declares the WCF client contract for the recolhimento service: two two-way operations called
' through a channel typed by GpnRecolhimentoRNImpl. Each exchanges one request object for one
' response object and serializes with XmlSerializer.
Namespace GpnRecolhimentoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://recolhimento.gpn.det.teltalix.example/", ConfigurationName:="GpnRecolhimentoWS.GpnRecolhimentoRNImpl")>  _
    Public Interface GpnRecolhimentoRNImpl
        
        ''' <summary>
        ''' Both operations carry the same three known types, so a type that either of them needs
        ''' must be added to both lists.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaRecolhimentoHab)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaRecolhimentoHabResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaRecolhimentosPendentes))>  _
        Function listaRecolhimentosPendentes(ByVal request As ZALVORO.GpnRecolhimentoWS.listaRecolhimentosPendentes1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnRecolhimentoWS.listaRecolhimentosPendentesResponse
        
        ''' <summary>
        ''' Unlike listaRecolhimentosPendentes, its result has no MessageParameterAttribute, so no
        ''' explicit return part name is set.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaRecolhimentoHab)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaRecolhimentoHabResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaRecolhimentosPendentes))>  _
        Function executaRecolhimentoHab(ByVal request As ZALVORO.GpnRecolhimentoWS.executaRecolhimentoHab1) As ZALVORO.GpnRecolhimentoWS.executaRecolhimentoHabResponse1
        
    End Interface
    
End Namespace
