' Defines a WCF request-reply contract with nine operations, each taking one request wrapper and
' returning one response wrapper over SOAP, with each call its own round trip. Every operation
' uses XmlSerializer and registers the same thirteen known types, although the attribute order
' differs from operation to operation. Every request type ends in 1, which keeps it distinct from
' the unsuffixed known type with the same stem. A return type gets that suffix only where the
' plain Response name is already one of the known types.
Imports System.ServiceModel

Namespace HabRecCnhWS
    
    ''' <summary>
    ''' Namespace is the XML namespace that qualifies this contract's message elements and its WSDL
    ''' names. ConfigurationName is the exact string a configured endpoint must give as its contract
    ''' to bind here, so renaming either one without matching the service and the configuration
    ''' breaks the binding.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", ConfigurationName:="HabRecCnhWS.HabRecCnhRNImpl")>  _
    Public Interface HabRecCnhRNImpl
        
        ''' <summary>
        ''' Every operation repeats the same attribute block. Action has the same value on all nine
        ''' operations, and ReplyAction is the wildcard. XmlSerializerFormat replaces the default
        ''' DataContractSerializer with XmlSerializer. ServiceKnownType adds each listed type to
        ''' that operation's serializer mappings. The lists are attached per operation, not to the
        ''' interface, so a type added to only one list is known only to that operation. listaCnh
        ''' returns the unsuffixed listaCnhResponse because no known type has that name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCondutorFormAntigo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFormAntigoProtocolo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDadosCNHResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDadosCNH)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNHResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNH)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaMotivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaMotivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(isUltimoFormularioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(isUltimoFormulario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFormularios))>  _
        Function listaCnh(ByVal request As ZALVORO.HabRecCnhWS.listaCnh1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.HabRecCnhWS.listaCnhResponse
        
        ''' <summary>
        ''' Unlike the other eight declarations, this one puts no MessageParameter name on its
        ''' return value. The request is verificaMotivo1 and the result is verificaMotivoResponse1,
        ''' whose suffix separates it from verificaMotivoResponse in the known-type list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCondutorFormAntigo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFormAntigoProtocolo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDadosCNHResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDadosCNH)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNHResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNH)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaMotivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaMotivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(isUltimoFormularioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(isUltimoFormulario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFormularios))>  _
        Function verificaMotivo(ByVal request As ZALVORO.HabRecCnhWS.verificaMotivo1) As ZALVORO.HabRecCnhWS.verificaMotivoResponse1
        
        ''' <summary>
        ''' The request is consultaCNH1 and the result is consultaCNHResponse1. The unsuffixed
        ''' consultaCNH and consultaCNHResponse both appear in the known-type list, so these are
        ''' four distinct types that XmlSerializer maps separately.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCondutorFormAntigo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFormAntigoProtocolo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDadosCNHResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDadosCNH)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNHResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNH)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaMotivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaMotivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(isUltimoFormularioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(isUltimoFormulario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFormularios))>  _
        Function consultaCNH(ByVal request As ZALVORO.HabRecCnhWS.consultaCNH1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.HabRecCnhWS.consultaCNHResponse1
        
        ''' <summary>
        ''' The return type pesquisaFormAntigoProtocoloResponse has no suffix, since no known type
        ''' has that name. A synchronous call like this one blocks the calling thread until the
        ''' reply arrives, the channel faults, or the send times out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCondutorFormAntigo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFormAntigoProtocolo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDadosCNHResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDadosCNH)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNHResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNH)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaMotivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaMotivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(isUltimoFormularioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(isUltimoFormulario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFormularios))>  _
        Function pesquisaFormAntigoProtocolo(ByVal request As ZALVORO.HabRecCnhWS.pesquisaFormAntigoProtocolo1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.HabRecCnhWS.pesquisaFormAntigoProtocoloResponse
        
        ''' <summary>
        ''' No FaultContract is declared on this or any other operation here, so a SOAP fault from
        ''' the service reaches the caller as an untyped FaultException, not as a response object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCondutorFormAntigo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFormAntigoProtocolo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDadosCNHResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDadosCNH)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNHResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNH)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaMotivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaMotivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(isUltimoFormularioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(isUltimoFormulario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFormularios))>  _
        Function pesquisaCondutor(ByVal request As ZALVORO.HabRecCnhWS.pesquisaCondutor1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.HabRecCnhWS.pesquisaCondutorResponse
        
        ''' <summary>
        ''' Starting here the known-type list is written in a different order, but it is still the
        ''' same thirteen types. XmlSerializer builds its mappings from the set of types, not their
        ''' order. The result is isUltimoFormularioResponse1, suffixed because
        ''' isUltimoFormularioResponse is in the list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFormAntigoProtocolo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFormularios)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(isUltimoFormularioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDadosCNHResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaMotivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNHResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaMotivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDadosCNH)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCondutorFormAntigo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(isUltimoFormulario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNH))>  _
        Function isUltimoFormulario(ByVal request As ZALVORO.HabRecCnhWS.isUltimoFormulario1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.HabRecCnhWS.isUltimoFormularioResponse1
        
        ''' <summary>
        ''' Every operation shares one Action value, so the SOAP action header never tells these
        ''' nine calls apart, and anything that routes them cannot rely on that header. The result
        ''' type consultaDadosCNHResponse1 is suffixed because consultaDadosCNHResponse is one of
        ''' the known types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFormAntigoProtocolo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFormularios)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(isUltimoFormularioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDadosCNHResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaMotivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNHResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaMotivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDadosCNH)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCondutorFormAntigo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(isUltimoFormulario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNH))>  _
        Function consultaDadosCNH(ByVal request As ZALVORO.HabRecCnhWS.consultaDadosCNH1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.HabRecCnhWS.consultaDadosCNHResponse1
        
        ''' <summary>
        ''' This is a third ordering of the same thirteen known types. The return type
        ''' pesquisaCondutorFormAntigoResponse is unsuffixed because no known type uses that name,
        ''' and its request is pesquisaCondutorFormAntigo1.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFormularios)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(isUltimoFormularioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDadosCNHResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaMotivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNHResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaMotivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDadosCNH)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCondutorFormAntigo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(isUltimoFormulario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFormAntigoProtocolo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNH))>  _
        Function pesquisaCondutorFormAntigo(ByVal request As ZALVORO.HabRecCnhWS.pesquisaCondutorFormAntigo1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.HabRecCnhWS.pesquisaCondutorFormAntigoResponse
        
        ''' <summary>
        ''' The return type listaFormulariosResponse is unsuffixed for the same reason. All nine
        ''' members are abstract interface functions, so any class implementing this contract must
        ''' supply every one of them with these exact request and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaFormularios)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCnh)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(isUltimoFormularioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDadosCNHResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaMotivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNHResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaMotivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaDadosCNH)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCondutorFormAntigo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(isUltimoFormulario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaFormAntigoProtocolo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCNH))>  _
        Function listaFormularios(ByVal request As ZALVORO.HabRecCnhWS.listaFormularios1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.HabRecCnhWS.listaFormulariosResponse
    End Interface
    
End Namespace
