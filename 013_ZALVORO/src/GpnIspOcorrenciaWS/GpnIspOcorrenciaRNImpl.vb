' Declares a WCF service contract for a SOAP service with one operation, imprime, which sends a
' wrapped request message and receives a wrapped response message.
Option Strict Off
Option Explicit On

Namespace GpnIspOcorrenciaWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://ispocorrencia.gpn.det.teltalix.com/", ConfigurationName:="GpnIspOcorrenciaWS.GpnIspOcorrenciaRNImpl")>  _
    Public Interface GpnIspOcorrenciaRNImpl
        
        ''' <summary>
        ''' XmlSerializerFormat serializes these message types with XmlSerializer instead of the
        ''' default DataContractSerializer, and the known-type attributes register imprime and
        ''' imprimeResponse with the serializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(imprime)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(imprimeResponse))>  _
        Function imprime(ByVal request As imprime1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> imprimeResponse1
    End Interface
    
End Namespace
