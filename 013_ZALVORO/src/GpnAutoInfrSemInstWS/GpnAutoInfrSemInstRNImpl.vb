' Declares the client-side contract for a SOAP service with five operations: desativar, inclui,
' consulta, listaAutoInfrSemInst and altera. Each operation takes one request object and returns
' one response object, and the XmlSerializer shapes both on the wire under the contract's XML
' namespace. Callers reach the service through a channel or client built on this interface. The
' endpoint in the application configuration is matched by the contract's configuration name, not
' by the interface name. The contract carries no state shared between operations and sets no order
' in which they must be called.
Namespace GpnAutoInfrSemInstWS
    
    ''' <summary>
    ''' The Namespace argument sets the XML namespace of every message in this contract, and
    ''' ConfigurationName is the key that an endpoint's contract setting in the configuration must
    ''' match. Changing either one without the matching change on the service or in the
    ''' configuration breaks the binding.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://autoinfrseminst.gpn.det.teltalix.com/", ConfigurationName:="GpnAutoInfrSemInstWS.GpnAutoInfrSemInstRNImpl")>  _
    Public Interface GpnAutoInfrSemInstRNImpl
        
        ''' <summary>
        ''' An empty Action means requests carry no operation-specific SOAP action, so the server
        ''' has to pick the operation from the message body. A ReplyAction of * leaves the reply
        ''' action unspecified. The known-type list lets the XmlSerializer recognise these seven
        ''' message types wherever a more general type is declared.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrSemInstWS.listaAutoInfrSemInst)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrSemInstWS.consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrSemInstWS.consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrSemInstWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrSemInstWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrSemInstWS.desativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrSemInstWS.desativarResponse))>  _
        Function desativar(ByVal request As ZALVORO.GpnAutoInfrSemInstWS.desativar1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnAutoInfrSemInstWS.desativarResponse1
        
        ''' <summary>
        ''' Carries the same seven known types as desativar, in the same order. MessageParameter
        ''' fixes the XML name of the result as return, so that name does not follow the response
        ''' type's name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrSemInstWS.listaAutoInfrSemInst)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrSemInstWS.consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrSemInstWS.consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrSemInstWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrSemInstWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrSemInstWS.desativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrSemInstWS.desativarResponse))>  _
        Function inclui(ByVal request As ZALVORO.GpnAutoInfrSemInstWS.inclui1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnAutoInfrSemInstWS.incluiResponse1
        
        ''' <summary>
        ''' The request and response are single wrapper objects. Any additional query inputs
        ''' therefore travel as members of the request object rather than as further parameters, and
        ''' adding one means changing that type rather than this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrSemInstWS.listaAutoInfrSemInst)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrSemInstWS.consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrSemInstWS.consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrSemInstWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrSemInstWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrSemInstWS.desativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrSemInstWS.desativarResponse))>  _
        Function consulta(ByVal request As ZALVORO.GpnAutoInfrSemInstWS.consulta1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnAutoInfrSemInstWS.consultaResponse1
        
        ''' <summary>
        ''' Registers the same seven known types as the three operations above, in a different
        ''' order. This has no effect, because the known types form a set. Unlike them, its response
        ''' type has no numeric suffix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrSemInstWS.listaAutoInfrSemInst)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrSemInstWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrSemInstWS.consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrSemInstWS.consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrSemInstWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrSemInstWS.desativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAutoInfrSemInstWS.desativarResponse))>  _
        Function listaAutoInfrSemInst(ByVal request As ZALVORO.GpnAutoInfrSemInstWS.listaAutoInfrSemInst1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnAutoInfrSemInstWS.listaAutoInfrSemInstResponse
        
        ''' <summary>
        ''' Carries only the serializer format attribute and no known-type list. For this operation,
        ''' the serializer therefore works from just the declared request and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function altera(ByVal request As ZALVORO.GpnAutoInfrSemInstWS.altera1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnAutoInfrSemInstWS.alteraResponse1
    End Interface
    
End Namespace
