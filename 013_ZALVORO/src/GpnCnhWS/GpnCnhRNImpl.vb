Option Strict Off
Option Explicit On

Namespace GpnCnhWS
    
    ''' <summary>
    ''' Namespace has to match the target namespace the service uses, or messages built from this
    ''' contract will not line up with what the service expects. ConfigurationName is the value the
    ''' client endpoint configuration names in its contract setting to attach an address and binding
    ''' to this interface. The interface can be renamed without breaking that link, but changing
    ''' ConfigurationName breaks it until the configuration is updated too. GeneratedCodeAttribute
    ''' marks the file as tool output, and regenerating the reference rewrites the whole file, so
    ''' hand edits here do not survive.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://cnh.gpn.det.teltalix.com/", ConfigurationName:="GpnCnhWS.GpnCnhRNImpl")>  _
    Public Interface GpnCnhRNImpl
        
        ''' <summary>
        ''' Replace operation that takes substituiRecolhimento1 and returns
        ''' substituiRecolhimentoResponse1. substituiRecolhimentoCnh and
        ''' substituiRecolhimentoInterno are separate operations with their own message types.
        ''' Action is empty and ReplyAction is the wildcard, so the client sends no specific SOAP
        ''' action and accepts a reply under any action. XmlSerializerFormat makes WCF serialize
        ''' these messages with XmlSerializer instead of the data contract serializer. The same
        ''' known-type list is repeated on each operation in this interface, so a new message type
        ''' the service can send has to be added to the list on every operation that may carry it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCNHAutomatico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCNHAutomaticoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolhe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificarDevolucoesPendentes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificarDevolucoesPendentesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.devolveCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.devolveCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.teltalixED))>  _
        Function substituiRecolhimento(ByVal request As ZALVORO.GpnCnhWS.substituiRecolhimento1) As ZALVORO.GpnCnhWS.substituiRecolhimentoResponse1
        
        ''' <summary>
        ''' The operation name comes from the method name, so the spelling stays as it is. That
        ''' includes verifica here against verificar in verificarDevolucoesPendentes. Request
        ''' verificaRecolhimentosDivergentes1, reply verificaRecolhimentosDivergentesResponse1. Its
        ''' unsuffixed pair heads the shared known-type list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCNHAutomatico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCNHAutomaticoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolhe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificarDevolucoesPendentes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificarDevolucoesPendentesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.devolveCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.devolveCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.teltalixED))>  _
        Function verificaRecolhimentosDivergentes(ByVal request As ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentes1) As ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentesResponse1
        
        ''' <summary>
        ''' Only operation here named with devolve. Request devolveCnh1, reply devolveCnhResponse1.
        ''' Its unsuffixed pair sits in the middle of the shared known-type list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCNHAutomatico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCNHAutomaticoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolhe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificarDevolucoesPendentes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificarDevolucoesPendentesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.devolveCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.devolveCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.teltalixED))>  _
        Function devolveCnh(ByVal request As ZALVORO.GpnCnhWS.devolveCnh1) As ZALVORO.GpnCnhWS.devolveCnhResponse1
        
        ''' <summary>
        ''' One of four cancel operations, with cancelaRecolhimento, cancelaRecolhimentoCnh and
        ''' cancelaRecolhimentoCnhHAB. In this contract they differ only in name and message types,
        ''' so the caller picks the variant by which request type it builds. Request
        ''' cancelaRecolhimentoInterno1, reply cancelaRecolhimentoInternoResponse1.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCNHAutomatico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCNHAutomaticoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolhe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificarDevolucoesPendentes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificarDevolucoesPendentesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.devolveCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.devolveCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.teltalixED))>  _
        Function cancelaRecolhimentoInterno(ByVal request As ZALVORO.GpnCnhWS.cancelaRecolhimentoInterno1) As ZALVORO.GpnCnhWS.cancelaRecolhimentoInternoResponse1
        
        ''' <summary>
        ''' One of three replace operations, with substituiRecolhimento and
        ''' substituiRecolhimentoInterno. Each has its own message types and none is an overload of
        ''' another. Request substituiRecolhimentoCnh1, reply substituiRecolhimentoCnhResponse1.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCNHAutomatico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCNHAutomaticoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolhe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificarDevolucoesPendentes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificarDevolucoesPendentesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.devolveCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.devolveCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.teltalixED))>  _
        Function substituiRecolhimentoCnh(ByVal request As ZALVORO.GpnCnhWS.substituiRecolhimentoCnh1) As ZALVORO.GpnCnhWS.substituiRecolhimentoCnhResponse1
        
        ''' <summary>
        ''' Cancel variant with the HAB suffix, kept as it stands. It has its own request and reply
        ''' types, so a cancelaRecolhimentoCnh1 request cannot be passed here. Request
        ''' cancelaRecolhimentoCnhHAB1, reply cancelaRecolhimentoCnhHABResponse1.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCNHAutomatico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCNHAutomaticoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolhe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificarDevolucoesPendentes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificarDevolucoesPendentesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.devolveCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.devolveCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.teltalixED))>  _
        Function cancelaRecolhimentoCnhHAB(ByVal request As ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHAB1) As ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHABResponse1
        
        ''' <summary>
        ''' OperationContract sets no Name, so WCF takes the operation name from the method name.
        ''' Keep the uppercase CNH here even though the sibling operations spell it Cnh. VB
        ''' identifiers ignore case, so a second member or type spelled recolheCnhAutomatico cannot
        ''' sit beside this one in the same scope. Request recolheCNHAutomatico1, reply
        ''' recolheCNHAutomaticoResponse1.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCNHAutomatico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCNHAutomaticoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolhe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificarDevolucoesPendentes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificarDevolucoesPendentesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.devolveCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.devolveCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.teltalixED))>  _
        Function recolheCNHAutomatico(ByVal request As ZALVORO.GpnCnhWS.recolheCNHAutomatico1) As ZALVORO.GpnCnhWS.recolheCNHAutomaticoResponse1
        
        ''' <summary>
        ''' Shortest of the three recolhe operations, separate from recolheCnh and
        ''' recolheCNHAutomatico. Request recolhe1, reply recolheResponse1.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCNHAutomatico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCNHAutomaticoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolhe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificarDevolucoesPendentes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificarDevolucoesPendentesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.devolveCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.devolveCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.teltalixED))>  _
        Function recolhe(ByVal request As ZALVORO.GpnCnhWS.recolhe1) As ZALVORO.GpnCnhWS.recolheResponse1
        
        ''' <summary>
        ''' Separate operation from recolhe and recolheCNHAutomatico, with its own message types.
        ''' Request recolheCnh1, reply recolheCnhResponse1.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCNHAutomatico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCNHAutomaticoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolhe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificarDevolucoesPendentes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificarDevolucoesPendentesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.devolveCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.devolveCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.teltalixED))>  _
        Function recolheCnh(ByVal request As ZALVORO.GpnCnhWS.recolheCnh1) As ZALVORO.GpnCnhWS.recolheCnhResponse1
        
        ''' <summary>
        ''' Request corrigeAlteracaoRecolheCnh1, reply corrigeAlteracaoRecolheCnhResponse1. Like
        ''' every operation here, any result the service reports comes back inside the reply type or
        ''' as an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCNHAutomatico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCNHAutomaticoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolhe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificarDevolucoesPendentes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificarDevolucoesPendentesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.devolveCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.devolveCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.teltalixED))>  _
        Function corrigeAlteracaoRecolheCnh(ByVal request As ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnh1) As ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnhResponse1
        
        ''' <summary>
        ''' Spelled verificar, unlike verificaRecolhimentosDivergentes. Both spellings are operation
        ''' names taken from the method names and must stay as written. Request
        ''' verificarDevolucoesPendentes1, reply verificarDevolucoesPendentesResponse1.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCNHAutomatico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCNHAutomaticoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolhe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificarDevolucoesPendentes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificarDevolucoesPendentesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.devolveCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.devolveCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.teltalixED))>  _
        Function verificarDevolucoesPendentes(ByVal request As ZALVORO.GpnCnhWS.verificarDevolucoesPendentes1) As ZALVORO.GpnCnhWS.verificarDevolucoesPendentesResponse1
        
        ''' <summary>
        ''' Cancel variant with the shortest name. It is a separate operation from the Cnh, CnhHAB
        ''' and Interno variants, with its own message types, not an overload. Request
        ''' cancelaRecolhimento1, reply cancelaRecolhimentoResponse1.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCNHAutomatico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCNHAutomaticoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolhe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificarDevolucoesPendentes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificarDevolucoesPendentesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.devolveCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.devolveCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.teltalixED))>  _
        Function cancelaRecolhimento(ByVal request As ZALVORO.GpnCnhWS.cancelaRecolhimento1) As ZALVORO.GpnCnhWS.cancelaRecolhimentoResponse1
        
        ''' <summary>
        ''' Replace variant with the Interno suffix. Its unsuffixed types appear in the shared
        ''' known-type list next to those of substituiRecolhimentoCnh. Request
        ''' substituiRecolhimentoInterno1, reply substituiRecolhimentoInternoResponse1.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCNHAutomatico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCNHAutomaticoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolhe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificarDevolucoesPendentes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificarDevolucoesPendentesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.devolveCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.devolveCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.teltalixED))>  _
        Function substituiRecolhimentoInterno(ByVal request As ZALVORO.GpnCnhWS.substituiRecolhimentoInterno1) As ZALVORO.GpnCnhWS.substituiRecolhimentoInternoResponse1
        
        ''' <summary>
        ''' Cancel variant for the Cnh message types. The name differs from
        ''' cancelaRecolhimentoCnhHAB only by the suffix, so check which one a caller needs before
        ''' switching between them. Request cancelaRecolhimentoCnh1, reply
        ''' cancelaRecolhimentoCnhResponse1.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificaRecolhimentosDivergentes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCNHAutomatico)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCNHAutomaticoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolhe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.recolheCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.corrigeAlteracaoRecolheCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificarDevolucoesPendentes)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.verificarDevolucoesPendentesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.devolveCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.devolveCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.substituiRecolhimentoCnhResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoInterno)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.cancelaRecolhimentoInternoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCnhWS.teltalixED))>  _
        Function cancelaRecolhimentoCnh(ByVal request As ZALVORO.GpnCnhWS.cancelaRecolhimentoCnh1) As ZALVORO.GpnCnhWS.cancelaRecolhimentoCnhResponse1
    End Interface
End Namespace
