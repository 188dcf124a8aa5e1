' Declares the client-side WCF contract for a SOAP service exposing two operations, consulta and
' listaPropriedades. Each operation takes a request message wrapper and returns a response
' wrapper, both serialized with XmlSerializer.
Option Strict Off
Option Explicit On

Imports System.ServiceModel

Namespace GpnPropriedadesWS
    
    ''' <summary>
    ''' The contract's Namespace must match the service's XML namespace. WCF matches
    ''' ConfigurationName against the contract name in endpoint configuration, so renaming either
    ''' breaks binding.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://propriedades.gpn.det.teltalix.com/", ConfigurationName:="GpnPropriedadesWS.GpnPropriedadesRNImpl")>  _
    Public Interface GpnPropriedadesRNImpl
        
        ''' <summary>
        ''' Action is empty, so requests carry no SOAP action value. XmlSerializerFormat replaces
        ''' DataContractSerializer, and the known types let it handle the wrapped element classes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnPropriedadesWS.consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnPropriedadesWS.listaPropriedades)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnPropriedadesWS.consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnPropriedadesWS.listaPropriedadesResponse))>  _
        Function consulta(ByVal request As consulta1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaResponse1
        
        ''' <summary>
        ''' Uses the same attribute set as consulta. The response body element is named "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnPropriedadesWS.consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnPropriedadesWS.listaPropriedades)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnPropriedadesWS.consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnPropriedadesWS.listaPropriedadesResponse))>  _
        Function listaPropriedades(ByVal request As listaPropriedades1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaPropriedadesResponse1
        
    End Interface
End Namespace
