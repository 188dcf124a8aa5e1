' Declares the WCF client contract GpnRelatoriosRNImpl: five operations called through a channel
' typed by that interface. Each exchanges one request object for one response object, serializes
' with XmlSerializer and carries the same eight known types.
' relatorioProcessosEncaminhadosParaLocal and relCondutoresSuspensosCassados return Response1
' types, while the three lista operations return plain Response types. The interface keeps no
' state or order between calls, so each call stands alone.
Namespace GpnRelatoriosWS
    
    ''' <summary>
    ''' The XML namespace here is the same as the one on GpnRelatoriosInfMedRNImpl. The differing
    ''' ConfigurationName is what lets configuration give each contract its own endpoint, so the two
    ''' names must stay distinct.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.example/", ConfigurationName:="GpnRelatoriosWS.GpnRelatoriosRNImpl")>  _
    Public Interface GpnRelatoriosRNImpl
        
        ''' <summary>
        ''' As on every operation in these contracts, Action is empty and ReplyAction is "*", so
        ''' requests go out with an empty SOAP action and the reply is taken whatever its action.
        ''' This operation and listaProcessosEncaminhadosParaLocal below cover the same subject but
        ''' are separate operations with different request and result types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaObjetosAguardandoRetornoCorreios)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessoArquivamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessosEncaminhadosParaLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relCondutoresSuspensosCassados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relCondutoresSuspensosCassadosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioProcessosEncaminhadosParaLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioProcessosEncaminhadosParaLocalResponse))>  _
        Function relatorioProcessosEncaminhadosParaLocal(ByVal request As ZALVORO.GpnRelatoriosWS.relatorioProcessosEncaminhadosParaLocal1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnRelatoriosWS.relatorioProcessosEncaminhadosParaLocalResponse1
        
        ''' <summary>
        ''' Its result is listaProcessosEncaminhadosParaLocalResponse, not a Response1 type. The
        ''' plain listaProcessosEncaminhadosParaLocal type in the known-type list is a different
        ''' type from the listaProcessosEncaminhadosParaLocal1 request passed here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaObjetosAguardandoRetornoCorreios)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessoArquivamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessosEncaminhadosParaLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relCondutoresSuspensosCassados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relCondutoresSuspensosCassadosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioProcessosEncaminhadosParaLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioProcessosEncaminhadosParaLocalResponse))>  _
        Function listaProcessosEncaminhadosParaLocal(ByVal request As ZALVORO.GpnRelatoriosWS.listaProcessosEncaminhadosParaLocal1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnRelatoriosWS.listaProcessosEncaminhadosParaLocalResponse
        
        ''' <summary>
        ''' A fault returned by the service is thrown from this call as a FaultException. Once the
        ''' channel itself has faulted it cannot be reused, and further calls need a new one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaObjetosAguardandoRetornoCorreios)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessoArquivamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessosEncaminhadosParaLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relCondutoresSuspensosCassados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relCondutoresSuspensosCassadosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioProcessosEncaminhadosParaLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioProcessosEncaminhadosParaLocalResponse))>  _
        Function relCondutoresSuspensosCassados(ByVal request As ZALVORO.GpnRelatoriosWS.relCondutoresSuspensosCassados1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnRelatoriosWS.relCondutoresSuspensosCassadosResponse1
        
        ''' <summary>
        ''' The name uses the singular Processo, unlike the neighbouring Processos operations, and
        ''' the interface declares no alias, so callers must use this exact member.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaObjetosAguardandoRetornoCorreios)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessoArquivamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessosEncaminhadosParaLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relCondutoresSuspensosCassados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relCondutoresSuspensosCassadosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioProcessosEncaminhadosParaLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioProcessosEncaminhadosParaLocalResponse))>  _
        Function listaProcessoArquivamento(ByVal request As ZALVORO.GpnRelatoriosWS.listaProcessoArquivamento1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnRelatoriosWS.listaProcessoArquivamentoResponse
        
        ''' <summary>
        ''' XmlSerializer ignores reply elements that listaObjetosAguardandoRetornoCorreiosResponse
        ''' does not declare instead of reporting them. A field the server adds therefore stays
        ''' unread until the type declares it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaObjetosAguardandoRetornoCorreios)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessoArquivamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessosEncaminhadosParaLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relCondutoresSuspensosCassados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relCondutoresSuspensosCassadosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioProcessosEncaminhadosParaLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioProcessosEncaminhadosParaLocalResponse))>  _
        Function listaObjetosAguardandoRetornoCorreios(ByVal request As ZALVORO.GpnRelatoriosWS.listaObjetosAguardandoRetornoCorreios1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnRelatoriosWS.listaObjetosAguardandoRetornoCorreiosResponse
        
    End Interface
    
End Namespace
