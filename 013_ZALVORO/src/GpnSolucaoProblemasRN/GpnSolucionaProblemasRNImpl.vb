' Declares the client-side WCF contract for the single liberaBloqueioErroB404 operation of the
' solucionaproblemas SOAP service.
Option Strict On
Option Explicit On


Namespace GpnSolucaoProblemasRN
    
    ''' <summary>
    ''' ConfigurationName must match the contract named in the client endpoint configuration.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute(Namespace:="http://solucionaproblemas.gpn.teltalix.com/", ConfigurationName:="GpnSolucaoProblemasRN.GpnSolucionaProblemasRNImpl"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Interface GpnSolucionaProblemasRNImpl
        
        ''' <summary>
        ''' Uses XmlSerializer, an empty SOAPAction and any reply action, and registers only this
        ''' operation's own body types.
        ''' </summary>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(liberaBloqueioErroB404Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(liberaBloqueioErroB404)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function liberaBloqueioErroB404(ByVal request As GpnSolucaoProblemasRN.liberaBloqueioErroB4041) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> GpnSolucaoProblemasRN.liberaBloqueioErroB404Response1
        
    End Interface
    
End Namespace
