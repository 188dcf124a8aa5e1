' Describes a remote SOAP service as a WCF service contract, so that a channel or client proxy
' created over this interface can call its 19 operations as ordinary synchronous methods. Each
' method takes one request object and returns one response object. WCF builds the outgoing XML and
' parses the reply from those types using XmlSerializer. The contract holds no state and requires
' no call order, so every call is an independent request/reply exchange. Option Strict Off permits
' implicit narrowing conversions and late binding in this file, while Option Explicit On still
' requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel

Namespace GpnIntegracaoWS
    
    ''' <summary>
    ''' The Namespace argument sets the XML namespace that qualifies the operation and wrapper
    ''' element names on the wire, so it must match the namespace the service expects.
    ''' ConfigurationName is the string an endpoint's contract setting in the application
    ''' configuration must name for WCF to find the address and binding for this interface. Renaming
    ''' the interface leaves that string unchanged. Changing the string instead means existing
    ''' endpoint entries no longer match, and creating a client from configuration fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://integracao.gpn.example/", ConfigurationName:="GpnIntegracaoWS.GpnIntegracaoRNImpl")>  _
    Public Interface GpnIntegracaoRNImpl
        
        ''' <summary>
        ''' Action set to an empty string makes WCF send an empty SOAP action for this call, so the
        ''' service has to tell operations apart by the root element of the request body.
        ''' ReplyAction "*" lets the client accept a reply whatever action header it carries.
        ''' XmlSerializerFormat replaces the data contract serializer with XmlSerializer, so request
        ''' and response types are read and written through their public read/write members and XML
        ''' attributes. The 34 ServiceKnownType entries register types the serializer must recognise
        ''' when one appears where a base type is declared.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapasRenach)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCA)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCAResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessosRecolhimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracaoResponse))>  _
        Function alteraConfirmaNotifImposicao(ByVal request As alteraConfirmaNotifImposicao1) As alteraConfirmaNotifImposicaoResponse1
        
        ''' <summary>
        ''' This operation repeats the first operation's 34 known types in the same order. It is a
        ''' separate operation from alteraStatusProcessoIntegracao and
        ''' alteraSituacaoProcessoIntegracao. All three send an empty action, so only the root
        ''' element of the serialized request tells the service which one was called, and the three
        ''' request types must keep distinct element names. No FaultContract is declared, so a SOAP
        ''' fault returned by the service reaches the caller as an untyped FaultException rather
        ''' than a fault with typed detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapasRenach)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCA)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCAResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessosRecolhimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracaoResponse))>  _
        Function alteraSituacaoEStatusProcessoIntegracao(ByVal request As alteraSituacaoEStatusProcessoIntegracao1) As alteraSituacaoEStatusProcessoIntegracaoResponse1
        
        ''' <summary>
        ''' This operation takes a single request object, while incluiProcessoIntegracaoLista
        ''' further down has its own request and response types. Callers therefore choose between
        ''' the two by the shape of what they send, not by a flag. Like every method here, this is
        ''' request/reply with no IsOneWay setting, so the call does not return until a response
        ''' message, a fault or a transport error arrives. A response object is produced only when a
        ''' reply body is successfully deserialized.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapasRenach)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCA)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCAResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessosRecolhimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracaoResponse))>  _
        Function incluiProcessoIntegracao(ByVal request As incluiProcessoIntegracao1) As incluiProcessoIntegracaoResponse1
        
        ''' <summary>
        ''' The known-type list here holds the same 34 types as the first operation, but it starts
        ''' with listaProcessoIntegracao and places alteraConfirmaNotifImposicao further down. The
        ''' order of ServiceKnownType attributes does not affect serialization, so lists may be
        ''' reordered freely. Any type added or removed should be applied to every operation alike.
        ''' The MessageParameter on the return value names the result element "return" instead of
        ''' the WCF default, which is the operation name followed by "Result". The reply must use
        ''' that element name for the result to be found. The return type has no trailing 1, unlike
        ''' most operations here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapasRenach)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCA)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCAResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessosRecolhimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracaoResponse))>  _
        Function consultaEtapasRenach(ByVal request As consultaEtapasRenach1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaEtapasRenachResponse
        
        ''' <summary>
        ''' This operation stands beside altera and alteraCumprimentoCondutorGravandoNulos as a
        ''' distinct operation with its own request and response types. A caller picks the behaviour
        ''' by calling a different method, and the service recognises the choice from the request's
        ''' root element, because the action is empty. The serializer does not convert one request
        ''' type into another, so an object built for one of these operations cannot be passed to
        ''' another. The 34 known types match the first operation's list exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapasRenach)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCA)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCAResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessosRecolhimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracaoResponse))>  _
        Function alteraGravandoNulos(ByVal request As alteraGravandoNulos1) As alteraGravandoNulosResponse1
        
        ''' <summary>
        ''' This operation differs from alteraSituacaoEStatusProcessoIntegracao and
        ''' alteraSituacaoProcessoIntegracao only by its request and response types. Any new field
        ''' added to alteraStatusProcessoIntegracao1 must be a public read/write member, or marked
        ''' for XmlSerializer, to reach the wire. The type also needs a public parameterless
        ''' constructor, because XmlSerializer requires one for every type it creates while reading
        ''' the reply. The known-type list is identical to the first operation's list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapasRenach)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCA)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCAResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessosRecolhimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracaoResponse))>  _
        Function alteraStatusProcessoIntegracao(ByVal request As alteraStatusProcessoIntegracao1) As alteraStatusProcessoIntegracaoResponse1
        
        ''' <summary>
        ''' Calls block the calling thread until the exchange finishes. If no reply arrives within
        ''' the binding's send timeout, WCF throws TimeoutException. Transport failures surface as
        ''' CommunicationException, after which the channel can be left in the Faulted state and
        ''' must be aborted and recreated before it is used again. A fault returned by the service
        ''' arrives as FaultException, which leaves the channel usable. The 34 known types are
        ''' listed in the same order as in the first operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapasRenach)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCA)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCAResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessosRecolhimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracaoResponse))>  _
        Function incluiCumprimentoCondutor(ByVal request As incluiCumprimentoCondutor1) As incluiCumprimentoCondutorResponse1
        
        ''' <summary>
        ''' This is the only operation whose request type has no trailing 1; its request type
        ''' carries exactly the operation's own name. The response type still ends in 1. The
        ''' known-type list includes incluiProcessoIntegracaoListaResponse but has no entry named
        ''' incluiProcessoIntegracaoLista. The list and its order otherwise match the first
        ''' operation. Because the action is empty, the serialized root element of this request is
        ''' the only thing that separates the call from incluiProcessoIntegracao.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapasRenach)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCA)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCAResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessosRecolhimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracaoResponse))>  _
        Function incluiProcessoIntegracaoLista(ByVal request As incluiProcessoIntegracaoLista) As incluiProcessoIntegracaoListaResponse1
        
        ''' <summary>
        ''' This operation, alteraCumprimentoCondutorNamedQuery and
        ''' alteraCumprimentoCondutorGravandoNulos are three separate operations, each with its own
        ''' pair of request and response types. None of them shares a request type with another.
        ''' Renaming a request type's XML root element would change which operation the service
        ''' matches, since no action header separates the calls. The known-type list has the same 34
        ''' entries in the same order as the first operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapasRenach)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCA)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCAResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessosRecolhimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracaoResponse))>  _
        Function alteraCumprimentoCondutor(ByVal request As alteraCumprimentoCondutor1) As alteraCumprimentoCondutorResponse1
        
        ''' <summary>
        ''' Like consultaEtapasRenach and listaProcessosRecolhimentoCondutor, this operation returns
        ''' a type with no trailing 1. The return value is also named "return" through
        ''' MessageParameter, so the response element must carry that name for the value to be read.
        ''' Five operations in this contract rename their result this way; the others declare no
        ''' MessageParameter on the return. The known-type list matches the first operation's list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapasRenach)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCA)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCAResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessosRecolhimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracaoResponse))>  _
        Function listaProcessoIntegracao(ByVal request As listaProcessoIntegracao1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaProcessoIntegracaoResponse
        
        ''' <summary>
        ''' This operation keeps its own request and response types,
        ''' alteraCumprimentoCondutorNamedQuery1 and alteraCumprimentoCondutorNamedQueryResponse1.
        ''' These are distinct from the types used by alteraCumprimentoCondutor and from the known
        ''' type alteraCumprimentoCondutorNamedQuery listed in the attributes. The known-type list
        ''' here is in the same order as the first operation's list. Every operation carries the
        ''' same 34 known types, so any one of them can be recognised in any reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapasRenach)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCA)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCAResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessosRecolhimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracaoResponse))>  _
        Function alteraCumprimentoCondutorNamedQuery(ByVal request As alteraCumprimentoCondutorNamedQuery1) As alteraCumprimentoCondutorNamedQueryResponse1
        
        ''' <summary>
        ''' The known-type list is ordered like the one on consultaEtapasRenach:
        ''' listaProcessoIntegracao comes first and alteraConfirmaNotifImposicao moves to the
        ''' nineteenth entry, but the set of 34 types is unchanged. The operation returns
        ''' solicitaAtualizacaoBCAResponse1 with no MessageParameter, so its result element keeps
        ''' the WCF default name derived from the operation. Any reply element naming has to stay in
        ''' step with the service's schema.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapasRenach)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCA)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCAResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessosRecolhimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracaoResponse))>  _
        Function solicitaAtualizacaoBCA(ByVal request As solicitaAtualizacaoBCA1) As solicitaAtualizacaoBCAResponse1
        
        ''' <summary>
        ''' This operation has the shortest name in the contract and shares it with the known type
        ''' altera listed in its attributes. The method itself takes altera1 and returns
        ''' alteraResponse1. The unsuffixed altera and alteraResponse appear only as known types.
        ''' Because the action is empty and XmlSerializer writes the request's root element from
        ''' altera1, that element name is what routes the call on the service side. The 34 known
        ''' types follow the first operation's order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapasRenach)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCA)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCAResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessosRecolhimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracaoResponse))>  _
        Function altera(ByVal request As altera1) As alteraResponse1
        
        ''' <summary>
        ''' This operation sits in the same pattern as alteraCumprimentoCondutorNamedQuery: a
        ''' request type ending in 1 and a response type ending in 1, with no renamed return
        ''' element. Its known-type list is in the same order as the first operation's list. Like
        ''' every other method here, it gives no asynchronous variant, so a caller that must not
        ''' block has to run the call on another thread itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapasRenach)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCA)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCAResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessosRecolhimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracaoResponse))>  _
        Function alteraProcessoNamedQuery(ByVal request As alteraProcessoNamedQuery1) As alteraProcessoNamedQueryResponse1
        
        ''' <summary>
        ''' Unlike listaProcessoIntegracao, this operation returns a type ending in 1, yet it still
        ''' renames its result element to "return" through MessageParameter. The two return
        ''' conventions are mixed across the contract, so each operation's response type and element
        ''' name must be kept exactly as the service's reply defines them. The known-type list
        ''' matches the first operation's list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapasRenach)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCA)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCAResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessosRecolhimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracaoResponse))>  _
        Function consultaCumprimentoCondutor(ByVal request As consultaCumprimentoCondutor1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaCumprimentoCondutorResponse1
        
        ''' <summary>
        ''' The known-type list here holds the same 34 types as the other operations, but in a fully
        ''' different order, starting with consultaCumprimentoCondutor and ending with
        ''' consultaProcessoIntegracaoResponse. Order has no effect, so the entries can be compared
        ''' as a set. A type added to the other operations should be added here as well, or
        ''' responses of this call would not recognise it. The result element is renamed to
        ''' "return", as in consultaCumprimentoCondutor.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessosRecolhimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapasRenach)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCA)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCAResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracaoResponse))>  _
        Function consultaProcessoIntegracao(ByVal request As consultaProcessoIntegracao1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaProcessoIntegracaoResponse1
        
        ''' <summary>
        ''' This list also covers all 34 types, reordered so that it begins with
        ''' solicitaAtualizacaoBCA and ends with alteraConfirmaNotifImposicaoResponse and
        ''' alteraSituacaoEStatusProcessoIntegracao. The operation returns
        ''' listaProcessosRecolhimentoCondutorResponse, which has no trailing 1. It renames the
        ''' result element to "return", so the reply must use that element name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCA)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapasRenach)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCAResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessosRecolhimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracao))>  _
        Function listaProcessosRecolhimentoCondutor(ByVal request As listaProcessosRecolhimentoCondutor1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaProcessosRecolhimentoCondutorResponse
        
        ''' <summary>
        ''' This operation sits beside alteraCumprimentoCondutor and alteraGravandoNulos as a
        ''' distinct operation with its own types. Its known-type list holds the same 34 entries,
        ''' beginning with consultaProcessoIntegracao and ending with
        ''' listaProcessosRecolhimentoCondutor. The result element keeps the default WCF name,
        ''' because no MessageParameter is applied to the return value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapasRenach)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCA)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCAResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessosRecolhimentoCondutor))>  _
        Function alteraCumprimentoCondutorGravandoNulos(ByVal request As alteraCumprimentoCondutorGravandoNulos1) As alteraCumprimentoCondutorGravandoNulosResponse1
        
        ''' <summary>
        ''' This is the last operation in the contract. Its known-type list has the same 34 types,
        ''' starting with alteraSituacaoProcessoIntegracaoResponse and ending with
        ''' alteraConfirmaNotifImposicao. Together with alteraStatusProcessoIntegracao and
        ''' alteraSituacaoEStatusProcessoIntegracao, it forms a set of three separately named update
        ''' calls. The service can tell them apart only by the root element of the request body,
        ''' since each sends an empty action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoEStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEtapasRenach)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraStatusProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoIntegracaoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCA)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(solicitaAtualizacaoBCAResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQuery)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraProcessoNamedQueryResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaProcessoIntegracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaProcessosRecolhimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulos)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorGravandoNulosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraSituacaoProcessoIntegracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraConfirmaNotifImposicao))>  _
        Function alteraSituacaoProcessoIntegracao(ByVal request As alteraSituacaoProcessoIntegracao1) As alteraSituacaoProcessoIntegracaoResponse1
    End Interface
End Namespace
