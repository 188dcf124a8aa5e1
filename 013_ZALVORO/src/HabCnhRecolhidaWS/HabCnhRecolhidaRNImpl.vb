' Defines a WCF request-reply contract with two operations; a channel built on this interface
' sends each request object as a SOAP message and waits for the matching reply object. Both
' operations use XmlSerializer and register the same four known types.
Imports System.ServiceModel

Namespace HabCnhRecolhidaWS
    
    ''' <summary>
    ''' Namespace sets the XML namespace of this contract's messages. ConfigurationName is the
    ''' string that a configured endpoint's contract setting must equal in order to bind to this
    ''' interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://habcnhrecolhida.hab.det.teltalix.com/", ConfigurationName:="HabCnhRecolhidaWS.HabCnhRecolhidaRNImpl")>  _
    Public Interface HabCnhRecolhidaRNImpl
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRecolhimentoHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRecolhimentoHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaArquivamentoHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaArquivamentoHABResponse))>  _
        Function consultaArquivamentoHAB(ByVal request As ZALVORO.HabCnhRecolhidaWS.consultaArquivamentoHAB1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.HabCnhRecolhidaWS.consultaArquivamentoHABResponse1
        
        ''' <summary>
        ''' The reply's return value is named "return". ReplyAction is the wildcard rather than a
        ''' specific action name, the same as in the first operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRecolhimentoHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRecolhimentoHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaArquivamentoHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaArquivamentoHABResponse))>  _
        Function consultaRecolhimentoHAB(ByVal request As ZALVORO.HabCnhRecolhidaWS.consultaRecolhimentoHAB1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.HabCnhRecolhidaWS.consultaRecolhimentoHABResponse1
    End Interface
    
End Namespace
