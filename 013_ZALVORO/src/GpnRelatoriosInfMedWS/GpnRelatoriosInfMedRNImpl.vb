' Declares the WCF client contract GpnRelatoriosInfMedRNImpl: two operations, each exchanging one
' request object for one response object and serialized with XmlSerializer. Its XML namespace is
' the same one used by the GpnRelatoriosWS contract, and only ConfigurationName tells the two
' apart in configuration.
Namespace GpnRelatoriosInfMedWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.example/", ConfigurationName:="GpnRelatoriosInfMedWS.GpnRelatoriosInfMedRNImpl")>  _
    Public Interface GpnRelatoriosInfMedRNImpl
        
        ''' <summary>
        ''' The result part is named _return, with a leading underscore, while listaRelatorioInfMed
        ''' below and the operations of the other contracts use return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCidsPorSeq)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCidsPorSeqResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaRelatorioInfMed)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaRelatorioInfMedResponse))>  _
        Function listaCidsPorSeq(ByVal request As ZALVORO.GpnRelatoriosInfMedWS.listaCidsPorSeq1) As <System.ServiceModel.MessageParameterAttribute(Name:="_return")> ZALVORO.GpnRelatoriosInfMedWS.listaCidsPorSeqResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCidsPorSeq)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCidsPorSeqResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaRelatorioInfMed)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaRelatorioInfMedResponse))>  _
        Function listaRelatorioInfMed(ByVal request As ZALVORO.GpnRelatoriosInfMedWS.listaRelatorioInfMed1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnRelatoriosInfMedWS.listaRelatorioInfMedResponse1
        
    End Interface
    
End Namespace
