' Declares the client-side WCF contract for the leilao-devedor SOAP service, with four
' request/reply operations serialized through XmlSerializer. Each operation takes its own request
' type and returns its own reply type, and each registers the same six known types, only listed in
' a different order. All four send an empty Action and accept a reply with any action, so the SOAP
' action header is not what tells the operations apart. The interface holds no state and needs no
' call order.
Imports System.Xml.Serialization

Namespace GfiLeilaoDevedorWS
    
    ''' <summary>
    ''' Endpoints in configuration must name GfiLeilaoDevedorWS.GfiLeilaoDevedorRNImpl as their
    ''' contract to bind to this interface.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://leilaodevedor.gfi.det.teltalix.com/", ConfigurationName:="GfiLeilaoDevedorWS.GfiLeilaoDevedorRNImpl")>  _
    Public Interface GfiLeilaoDevedorRNImpl
        
        ''' <summary>
        ''' The reply type is consultaSimplesResponse1, while consultaSimplesResponse is only
        ''' registered as a known type, so the two are distinct types despite the similar names.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaDividaLeilao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function consultaSimples(ByVal request As consultaSimplesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaSimplesResponse1
        
        ''' <summary>
        ''' Same six known types as consultaSimples; the reply type is consultaResponse1, separate
        ''' from the registered consultaResponse.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaDividaLeilao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function consulta(ByVal request As consultaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaResponse1
        
        ''' <summary>
        ''' Returns listaResponse directly, which is not among the six known types registered here.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaDividaLeilao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function lista(ByVal request As listaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse
        
        ''' <summary>
        ''' Any new operation added beside this one should register the same known types, so that
        ''' each operation's serializer can handle them.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaDividaLeilao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function listaDividaLeilao(ByVal request As listaDividaLeilaoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaDividaLeilaoResponse
        
    End Interface
    
End Namespace
