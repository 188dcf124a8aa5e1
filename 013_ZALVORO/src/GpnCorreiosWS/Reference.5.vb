' Declares the client-side contract for a SOAP service with six operations, each taking one
' request object and returning one response object, plus an enumeration used in that service's XML
' messages. A WCF channel or client built for GpnCorreiosRNImpl serializes each call with
' XmlSerializer into a request in the contract namespace. It then maps the reply back to the
' declared response type. The contract keeps no state between calls and imposes no order on them.
' The enumeration travels by member name, so its names, not its numeric values, are what the
' service sees.
Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace GpnCorreiosWS
    
    ''' <summary>
    ''' ConfigurationName is the key a client endpoint in the application configuration must give as
    ''' its contract so a channel factory or client can find it; renaming it here without changing
    ''' the configuration leaves the endpoint unmatched. Namespace becomes the XML namespace of the
    ''' operation messages, so it has to equal the one the service expects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://correios.gpn.det.teltalix.com/", ConfigurationName:="GpnCorreiosWS.GpnCorreiosRNImpl")>  _
    Public Interface GpnCorreiosRNImpl
        
        ''' <summary>
        ''' Action is empty, so requests carry an empty SOAP action and the service has to dispatch
        ''' on the message body; ReplyAction of * lets the client accept a reply whatever action it
        ''' carries. XmlSerializerFormat makes the XML serialization attributes on the message types
        ''' decide the wire shape instead of data contracts. The eleven ServiceKnownType entries
        ''' name the message types without the 1 suffix, while the parameter and result are the
        ''' suffixed recebeArquivoEnviadoPelosCorreios1 and
        ''' recebeArquivoEnviadoPelosCorreiosResponse1.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.recebeArquivoEnviadoPelosCorreiosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.geraArquivoDeEnvioParaOsCorreios)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.recebeArquivoEnviadoPelosCorreios)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.reprocessamentoArquivoEnviadoPelosCorreios)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.reprocessamentoArquivoEnviadoPelosCorreiosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.processaRetornoGID)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.processaRetornoGIDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.verificaDiretorioGPN)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.geraArquivoDeEnvioParaOsCorreiosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.geraRegistroTotalPostagemPorArquivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.geraRegistroTotalPostagemPorArquivoResponse))>  _
        Function recebeArquivoEnviadoPelosCorreios(ByVal request As ZALVORO.GpnCorreiosWS.recebeArquivoEnviadoPelosCorreios1) As ZALVORO.GpnCorreiosWS.recebeArquivoEnviadoPelosCorreiosResponse1
        
        ''' <summary>
        ''' Lists the same eleven known types as every other operation here, only in a different
        ''' order, which does not affect serialization. Unlike the other five, its result type
        ''' verificaDiretorioGPNResponse has no 1 suffix and is not among the known types;
        ''' MessageParameter names the returned value return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.recebeArquivoEnviadoPelosCorreiosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.verificaDiretorioGPN)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.reprocessamentoArquivoEnviadoPelosCorreios)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.recebeArquivoEnviadoPelosCorreios)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.geraArquivoDeEnvioParaOsCorreios)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.reprocessamentoArquivoEnviadoPelosCorreiosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.processaRetornoGID)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.processaRetornoGIDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.geraRegistroTotalPostagemPorArquivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.geraArquivoDeEnvioParaOsCorreiosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.geraRegistroTotalPostagemPorArquivoResponse))>  _
        Function verificaDiretorioGPN(ByVal request As ZALVORO.GpnCorreiosWS.verificaDiretorioGPN1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnCorreiosWS.verificaDiretorioGPNResponse
        
        ''' <summary>
        ''' Sends reprocessamentoArquivoEnviadoPelosCorreios1 and receives the matching Response1;
        ''' as with every operation in the contract, a SOAP fault or transport failure reaches the
        ''' caller as an exception thrown from this call, not as a value inside the response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.geraRegistroTotalPostagemPorArquivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.geraRegistroTotalPostagemPorArquivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.reprocessamentoArquivoEnviadoPelosCorreiosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.recebeArquivoEnviadoPelosCorreiosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.verificaDiretorioGPN)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.reprocessamentoArquivoEnviadoPelosCorreios)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.recebeArquivoEnviadoPelosCorreios)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.processaRetornoGID)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.processaRetornoGIDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.geraArquivoDeEnvioParaOsCorreios)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.geraArquivoDeEnvioParaOsCorreiosResponse))>  _
        Function reprocessamentoArquivoEnviadoPelosCorreios(ByVal request As ZALVORO.GpnCorreiosWS.reprocessamentoArquivoEnviadoPelosCorreios1) As ZALVORO.GpnCorreiosWS.reprocessamentoArquivoEnviadoPelosCorreiosResponse1
        
        ''' <summary>
        ''' Same shape as the others: one request object in, one response object out, nothing shared
        ''' with other calls, so it can be invoked on its own at any point.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.geraArquivoDeEnvioParaOsCorreios)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.recebeArquivoEnviadoPelosCorreiosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.verificaDiretorioGPN)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.reprocessamentoArquivoEnviadoPelosCorreios)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.reprocessamentoArquivoEnviadoPelosCorreiosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.processaRetornoGID)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.processaRetornoGIDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.geraArquivoDeEnvioParaOsCorreiosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.geraRegistroTotalPostagemPorArquivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.geraRegistroTotalPostagemPorArquivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.recebeArquivoEnviadoPelosCorreios))>  _
        Function processaRetornoGID(ByVal request As ZALVORO.GpnCorreiosWS.processaRetornoGID1) As ZALVORO.GpnCorreiosWS.processaRetornoGIDResponse1
        
        ''' <summary>
        ''' Exchanges geraArquivoDeEnvioParaOsCorreios1 for
        ''' geraArquivoDeEnvioParaOsCorreiosResponse1; the known types appear in yet another order,
        ''' so compare these lists as sets rather than line by line when checking them against the
        ''' other operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.processaRetornoGID)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.recebeArquivoEnviadoPelosCorreios)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.recebeArquivoEnviadoPelosCorreiosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.verificaDiretorioGPN)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.reprocessamentoArquivoEnviadoPelosCorreios)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.reprocessamentoArquivoEnviadoPelosCorreiosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.geraArquivoDeEnvioParaOsCorreiosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.processaRetornoGIDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.geraArquivoDeEnvioParaOsCorreios)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.geraRegistroTotalPostagemPorArquivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.geraRegistroTotalPostagemPorArquivo))>  _
        Function geraArquivoDeEnvioParaOsCorreios(ByVal request As ZALVORO.GpnCorreiosWS.geraArquivoDeEnvioParaOsCorreios1) As ZALVORO.GpnCorreiosWS.geraArquivoDeEnvioParaOsCorreiosResponse1
        
        ''' <summary>
        ''' Besides verificaDiretorioGPN, the only operation here whose result carries
        ''' MessageParameter return, yet its result type keeps the 1 suffix like the remaining four.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.geraArquivoDeEnvioParaOsCorreiosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.geraRegistroTotalPostagemPorArquivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.geraRegistroTotalPostagemPorArquivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.recebeArquivoEnviadoPelosCorreios)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.processaRetornoGIDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.verificaDiretorioGPN)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.reprocessamentoArquivoEnviadoPelosCorreios)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.reprocessamentoArquivoEnviadoPelosCorreiosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.geraArquivoDeEnvioParaOsCorreios)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.processaRetornoGID)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCorreiosWS.recebeArquivoEnviadoPelosCorreiosResponse))>  _
        Function geraRegistroTotalPostagemPorArquivo(ByVal request As ZALVORO.GpnCorreiosWS.geraRegistroTotalPostagemPorArquivo1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnCorreiosWS.geraRegistroTotalPostagemPorArquivoResponse1
        
    End Interface
    
    ''' <summary>
    ''' XmlType puts the enum in the service namespace, and XmlSerializer writes a member as its
    ''' name, so DINFRA goes on the wire as the text DINFRA. Renaming a member changes what is sent,
    ''' and a reply whose text matches no member makes deserialization of that message throw.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://correios.gpn.det.teltalix.com/")>  _
    Public Enum empresaArquivoCorreiosEnum
        
        ''' <summary>
        ''' Value 0, so a field of this type that was never assigned holds DINFRA.
        ''' </summary>
        DINFRA
        
        ''' <summary>
        ''' Value 1; swapping the two members would change their numeric values but not the text
        ''' XmlSerializer writes.
        ''' </summary>
        DIVHAB
    End Enum
    
End Namespace
