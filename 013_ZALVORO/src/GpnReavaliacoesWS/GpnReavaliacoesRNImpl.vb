' Declares the WCF client contract for the reavaliacoes service: four operations called through a
' channel typed by GpnReavaliacoesRNImpl. init has no parameters or result, while the other three
' each exchange one request object for one response object and share a single known-type list. All
' four serialize with XmlSerializer, and the interface keeps no state between calls.
Namespace GpnReavaliacoesWS
    
    ''' <summary>
    ''' ConfigurationName must equal the contract named by the client endpoint in configuration;
    ''' otherwise, creating a channel for this contract finds no endpoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://reavaliacoes.gpn.det.teltalix.example/", ConfigurationName:="GpnReavaliacoesWS.GpnReavaliacoesRNImpl")>  _
    Public Interface GpnReavaliacoesRNImpl
        
        ''' <summary>
        ''' Unlike the other three operations, init declares no known types; with no parameters and
        ''' no result, it has no message body type that could need one. It is still two-way, so the
        ''' call blocks until the reply arrives or a timeout occurs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Sub init()
        
        ''' <summary>
        ''' The same eight known types are listed on each of the three operations that have them, so
        ''' a new type used in these messages has to be added to every list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ajustaDatasBloqueiosCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ajustaDatasBloqueiosCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(atualizaTabelaReavalia443Online)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(atualizaTabelaReavalia443OnlineResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(init)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(initResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(liberaBloqueiosCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(liberaBloqueiosCondutorResponse))>  _
        Function ajustaDatasBloqueiosCondutor(ByVal request As ZALVORO.GpnReavaliacoesWS.ajustaDatasBloqueiosCondutor1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnReavaliacoesWS.ajustaDatasBloqueiosCondutorResponse1
        
        ''' <summary>
        ''' Unlike ajustaDatasBloqueiosCondutor and liberaBloqueiosCondutor, this result carries no
        ''' MessageParameterAttribute, so no explicit return part name is set for it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ajustaDatasBloqueiosCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ajustaDatasBloqueiosCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(atualizaTabelaReavalia443Online)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(atualizaTabelaReavalia443OnlineResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(init)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(initResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(liberaBloqueiosCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(liberaBloqueiosCondutorResponse))>  _
        Function atualizaTabelaReavalia443Online(ByVal request As ZALVORO.GpnReavaliacoesWS.atualizaTabelaReavalia443Online1) As ZALVORO.GpnReavaliacoesWS.atualizaTabelaReavalia443OnlineResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ajustaDatasBloqueiosCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ajustaDatasBloqueiosCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(atualizaTabelaReavalia443Online)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(atualizaTabelaReavalia443OnlineResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(init)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(initResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(liberaBloqueiosCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(liberaBloqueiosCondutorResponse))>  _
        Function liberaBloqueiosCondutor(ByVal request As ZALVORO.GpnReavaliacoesWS.liberaBloqueiosCondutor1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnReavaliacoesWS.liberaBloqueiosCondutorResponse1
        
    End Interface
    
End Namespace
