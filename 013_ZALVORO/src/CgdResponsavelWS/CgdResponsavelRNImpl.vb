' Declares a WCF service contract with eight operations, each taking one request message type and
' returning one response message type. A channel or proxy built on this interface serializes
' messages with XmlSerializer. It sends every request with an empty SOAP action, so the action
' header does not tell the operations apart. Every operation registers the same sixteen known
' types: the request and response wrapper types named after the eight operations. Each operation
' returns the name of its registered response wrapper with a "1" suffix, such as incluiResponse1
' next to incluiResponse, so the signature type and the registered type stay distinct.
Option Strict On
Option Explicit On

Imports System


Namespace CgdResponsavelWS
    
    ''' <summary>
    ''' ConfigurationName must equal the contract name used by endpoint configuration. If it changes
    ''' and the configuration does not, creating a channel from configuration no longer finds the
    ''' endpoint. Namespace is the XML namespace the contract is published under, so it has to keep
    ''' matching the remote service's contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://responsavel.cgd.det.teltalix.com/", ConfigurationName:="CgdResponsavelWS.CgdResponsavelRNImpl")>  _
    Public Interface CgdResponsavelRNImpl
        
        ''' <summary>
        ''' Takes buscaResponsavelVigenteRequest and returns buscaResponsavelVigenteResponse1, and
        ''' MessageParameterAttribute names that return value "return". Action "" sends the request
        ''' with an empty SOAP action, and ReplyAction "*" accepts the reply whatever action header
        ''' it carries. XmlSerializerFormatAttribute makes this operation use XmlSerializer instead
        ''' of the default DataContractSerializer. Its message types must therefore suit
        ''' XmlSerializer: public, with a parameterless constructor and public read/write members.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaResponsavelVigente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaResponsavelVigenteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPeriodoVigente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPeriodoVigenteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function buscaResponsavelVigente(ByVal request As buscaResponsavelVigenteRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> buscaResponsavelVigenteResponse1
        
        ''' <summary>
        ''' Takes incluiRequest and returns incluiResponse1. Like exclui and altera, it sets no
        ''' MessageParameter name on its return, while the other five operations name it "return".
        ''' The sixteen known types here are the same set as on the other operations, only in a
        ''' different order. Attribute order on a member has no effect, so a type the service adds
        ''' belongs in all eight lists alike.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaResponsavelVigenteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPeriodoVigenteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPeriodoVigente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaResponsavelVigente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse))>  _
        Function inclui(ByVal request As incluiRequest) As incluiResponse1
        
        ''' <summary>
        ''' Takes excluiRequest and returns excluiResponse1, with no name set on the return. The
        ''' registered type excluiResponse is the suffix-free form of that return type, the same
        ''' pairing every operation here follows. XmlSerializerFormatAttribute comes first in this
        ''' list and later in others, which changes nothing.
        ''' </summary>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPeriodoVigenteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaResponsavelVigente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaResponsavelVigenteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPeriodoVigente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaResponse))>  _
        Function exclui(ByVal request As excluiRequest) As excluiResponse1
        
        ''' <summary>
        ''' Takes consultaSimplesRequest and returns consultaSimplesResponse1, named "return".
        ''' ServiceKnownTypeAttribute adds each listed type to the set the serializer for this
        ''' operation is built with. A value of one of these types can then be read or written where
        ''' the declared type is a base type. A value of a derived type left off the list fails
        ''' there instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaResponsavelVigente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaResponsavelVigenteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPeriodoVigente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPeriodoVigenteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui))>  _
        Function consultaSimples(ByVal request As consultaSimplesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaSimplesResponse1
        
        ''' <summary>
        ''' Takes consultaRequest and returns consultaResponse1, named "return". The types in the
        ''' signature, consultaRequest and consultaResponse1, are not in the known-type list, as
        ''' with every operation in this interface. Only the suffix-free consulta and
        ''' consultaResponse are registered, alongside the wrappers of the other seven operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPeriodoVigente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaResponsavelVigente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPeriodoVigenteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaResponsavelVigenteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse))>  _
        Function consulta(ByVal request As consultaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaResponse1
        
        ''' <summary>
        ''' Takes alteraRequest and returns alteraResponse1, with no return name, like inclui and
        ''' exclui. The interface declares no asynchronous form of any operation, so a call blocks
        ''' its thread until the reply arrives or the channel throws. The channel throws, for
        ''' example, a FaultException when the service answers with a SOAP error, or a
        ''' TimeoutException when the send timeout passes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaResponsavelVigente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaResponsavelVigenteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPeriodoVigente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPeriodoVigenteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui))>  _
        Function altera(ByVal request As alteraRequest) As alteraResponse1
        
        ''' <summary>
        ''' Takes listaRequest and returns listaResponse1, named "return". The registered types
        ''' lista and listaResponse share the operation's own name. The types in the signature
        ''' differ from them only by the Request and "1" suffixes, so renaming one side means
        ''' checking the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaResponsavelVigente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaResponsavelVigenteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPeriodoVigente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPeriodoVigenteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse))>  _
        Function lista(ByVal request As listaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse1
        
        ''' <summary>
        ''' Takes listaPeriodoVigenteRequest and returns listaPeriodoVigenteResponse1, named
        ''' "return". Its wrappers listaPeriodoVigente and listaPeriodoVigenteResponse complete the
        ''' sixteen registered types. A new operation would add two more wrapper types, and those go
        ''' into every one of the eight lists, this one included.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaResponsavelVigente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaResponsavelVigenteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPeriodoVigente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPeriodoVigenteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        Function listaPeriodoVigente(ByVal request As listaPeriodoVigenteRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaPeriodoVigenteResponse1
        
    End Interface
    
End Namespace
