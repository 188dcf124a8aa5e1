Namespace GpnVaraWS
    
    ''' <summary>
    ''' Contract through which calls to the service are made. The ConfigurationName string, not the
    ''' VB type name, is what WCF matches against the contract attribute of a client endpoint in
    ''' configuration. Renaming the interface leaves configuration working, but changing this string
    ''' without updating the endpoint makes the endpoint lookup fail. The Namespace value qualifies
    ''' every request and response element, so it has to equal the service's target namespace. With
    ''' any difference, the service does not recognise the body element and the reply cannot be
    ''' matched to the expected elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/", ConfigurationName:="GpnVaraWS.GpnVaraRNImpl")>  _
    Public Interface GpnVaraRNImpl
        
        ''' <summary>
        ''' Sends inclui1 and returns incluiResponse1, with the result named "return" by the
        ''' MessageParameterAttribute. Action "" sends an empty SOAP action, so the service has to
        ''' tell the operations apart by the body element. ReplyAction "*" lets the client accept a
        ''' reply whatever action it carries. XmlSerializerFormatAttribute makes XmlSerializer, not
        ''' the data contract serializer, read and write the messages, so the XML attributes on the
        ''' message types decide the wire shape. The order of these attributes has no effect, so the
        ''' differing order across operations carries no meaning.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoridadesOrgao)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrgaosAtivos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoOrgaoOficialDescSetor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorResp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgao)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorRespResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgaoResponse))>  _
        Function inclui(ByVal request As inclui1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> incluiResponse1
        
        ''' <summary>
        ''' Sends consultaAutoridadeOrgao1 and returns consultaAutoridadeOrgaoResponse1. Both of
        ''' these suffixed types are absent from the ServiceKnownType entries, which name only
        ''' consultaAutoridadeOrgao and consultaAutoridadeOrgaoResponse. The result is named
        ''' "return". The call is read-only, so it can be repeated after a timeout without side
        ''' effects on the records.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoOrgaoOficialDescSetor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoridadesOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorResp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorRespResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrgaosAtivos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgaoResponse))>  _
        Function consultaAutoridadeOrgao(ByVal request As consultaAutoridadeOrgao1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaAutoridadeOrgaoResponse1
        
        ''' <summary>
        ''' Sends excluiSetorRespOrgao1 and returns excluiSetorRespOrgaoResponse1. Unlike most
        ''' operations in this contract, the result carries no MessageParameterAttribute. That means
        ''' no "return" name override applies here, and adding one changes the name WCF uses for the
        ''' result. Keep it as it stands unless the service's reply changes to match. As with the
        ''' other changing operations, a call that times out may still have been carried out on the
        ''' service.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorResp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorRespResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrgaosAtivos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoridadesOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoOrgaoOficialDescSetor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa))>  _
        Function excluiSetorRespOrgao(ByVal request As excluiSetorRespOrgao1) As excluiSetorRespOrgaoResponse1
        
        ''' <summary>
        ''' Sends listaOrgaosAtivos1 and returns listaOrgaosAtivosResponse, which, unlike the
        ''' results of the non-list operations, has no numeric suffix. listaOrgaosAtivosResponse is
        ''' also absent from the ServiceKnownType entries, where only listaOrgaosAtivos appears. The
        ''' result is named "return". The call is synchronous and blocks until the reply, a fault or
        ''' the binding timeout.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrgaosAtivos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoridadesOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoOrgaoOficialDescSetor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorResp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorRespResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui))>  _
        Function listaOrgaosAtivos(ByVal request As listaOrgaosAtivos1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaOrgaosAtivosResponse
        
        ''' <summary>
        ''' Sends incluiAutoridadeOrgao1 and returns incluiAutoridadeOrgaoResponse1. The result is
        ''' named "return". Because a client timeout does not show whether the service already
        ''' stored the entry, retrying without first checking can record it twice.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgaoResponse)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrgaosAtivos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoridadesOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoOrgaoOficialDescSetor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorResp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorRespResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function incluiAutoridadeOrgao(ByVal request As incluiAutoridadeOrgao1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> incluiAutoridadeOrgaoResponse1
        
        ''' <summary>
        ''' Sends listaAutoridadesOrgao1 and returns listaAutoridadesOrgaoResponse, again with no
        ''' numeric suffix and not named in the ServiceKnownType entries. The result is named
        ''' "return". The call is read-only, so repeating it after a timeout adds no records.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrgaosAtivos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoridadesOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoOrgaoOficialDescSetor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorResp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorRespResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaAutoridadesOrgao(ByVal request As listaAutoridadesOrgao1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaAutoridadesOrgaoResponse
        
        ''' <summary>
        ''' Sends lista1 and returns listaResponse. Like the other list operations except
        ''' listaSetorResp, its result has no numeric suffix and is not among the ServiceKnownType
        ''' entries. The result is named "return", and a fault arrives as a FaultException rather
        ''' than as an empty result.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrgaosAtivos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoridadesOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoOrgaoOficialDescSetor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorResp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorRespResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function lista(ByVal request As lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse
        
        ''' <summary>
        ''' Sends altera1 and returns alteraResponse1. The result is named "return". A fault arrives
        ''' as a FaultException, so a failed change is not reported through the response object.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoridadesOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoOrgaoOficialDescSetor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorResp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorRespResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrgaosAtivos))>  _
        Function altera(ByVal request As altera1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> alteraResponse1
        
        ''' <summary>
        ''' Sends incluiSetorRespOrgao1 and returns incluiSetorRespOrgaoResponse1. The result is
        ''' named "return". As with the other inclusion operations, a timeout leaves unknown whether
        ''' the entry exists, so a repeat call can duplicate it.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoridadesOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoOrgaoOficialDescSetor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorResp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorRespResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrgaosAtivos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgaoResponse))>  _
        Function incluiSetorRespOrgao(ByVal request As incluiSetorRespOrgao1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> incluiSetorRespOrgaoResponse1
        
        ''' <summary>
        ''' Sends desativa1 and returns desativaResponse1. The result is named "return". If the call
        ''' times out, the service may still have applied it, so the record's state has to be read
        ''' again before acting on the failure.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrgaosAtivos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoridadesOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoOrgaoOficialDescSetor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorResp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorRespResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgaoResponse))>  _
        Function desativa(ByVal request As desativa1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> desativaResponse1
        
        ''' <summary>
        ''' Sends listaPorTipoOrgaoOficialDescSetor1 and returns
        ''' listaPorTipoOrgaoOficialDescSetorResponse. That response type has no numeric suffix and
        ''' is not in the ServiceKnownType entries. The result is named "return", and the call
        ''' blocks until the reply, a fault or the binding timeout.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgao)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrgaosAtivos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoridadesOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoOrgaoOficialDescSetor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorResp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorRespResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        Function listaPorTipoOrgaoOficialDescSetor(ByVal request As listaPorTipoOrgaoOficialDescSetor1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaPorTipoOrgaoOficialDescSetorResponse
        
        ''' <summary>
        ''' Sends alteraAutoridadeOrgao1 and returns alteraAutoridadeOrgaoResponse1. The result is
        ''' named "return". A timeout does not show whether the change reached the service.
        ''' </summary>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrgaosAtivos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoridadesOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoOrgaoOficialDescSetor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorResp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorRespResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui))>  _
        Function alteraAutoridadeOrgao(ByVal request As alteraAutoridadeOrgao1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> alteraAutoridadeOrgaoResponse1
        
        ''' <summary>
        ''' Sends excluiAutoridadeOrgao1 and returns excluiAutoridadeOrgaoResponse1. Like
        ''' excluiSetorRespOrgao, and unlike the rest, the result has no MessageParameterAttribute
        ''' naming it "return". The two exclui operations are the only ones read without that
        ''' override, so any change in how the result is named must be made per operation. A timeout
        ''' leaves unknown whether the removal was applied.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrgaosAtivos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoridadesOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoOrgaoOficialDescSetor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorResp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorRespResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function excluiAutoridadeOrgao(ByVal request As excluiAutoridadeOrgao1) As excluiAutoridadeOrgaoResponse1
        
        ''' <summary>
        ''' Sends listaSetorResp1 and returns listaSetorRespResponse1. This is the only list
        ''' operation whose result carries the numeric suffix, and the only one whose unsuffixed
        ''' response type appears among the ServiceKnownType entries. The result is named "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrgaosAtivos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoridadesOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoOrgaoOficialDescSetor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorResp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorRespResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        Function listaSetorResp(ByVal request As listaSetorResp1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaSetorRespResponse1
        
        ''' <summary>
        ''' Sends alteraSetorRespOrgao1 and returns alteraSetorRespOrgaoResponse1. The result is
        ''' named "return". Like the other changing operations, it is synchronous and blocks until
        ''' the reply, a fault or the binding timeout.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrgaosAtivos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoridadesOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoOrgaoOficialDescSetor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorResp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorRespResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgao)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function alteraSetorRespOrgao(ByVal request As alteraSetorRespOrgao1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> alteraSetorRespOrgaoResponse1
        
        ''' <summary>
        ''' Sends consultaSimples1 and returns consultaSimplesResponse1. The ServiceKnownType
        ''' entries here name consultaSimples and consultaSimplesResponse, not the suffixed types.
        ''' The result is named "return", and the call is read-only.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorResp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaSetorRespResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrgaosAtivos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoridadeOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoridadesOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiSetorRespOrgaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiSetorRespOrgaoResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorTipoOrgaoOficialDescSetor))>  _
        Function consultaSimples(ByVal request As consultaSimples1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaSimplesResponse1
        
    End Interface
    
End Namespace
