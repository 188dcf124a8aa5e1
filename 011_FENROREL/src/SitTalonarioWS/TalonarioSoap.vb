' Declares the WCF client contract for the remote SOAP service: twenty-two synchronous
' request/reply functions, each taking one request object and returning one response object, with
' no shared state and no call order enforced by the interface. A proxy or ChannelFactory built on
' the interface turns each call into a SOAP message. It serializes the request with XmlSerializer,
' sends it, waits for the reply and deserializes the reply into the declared return type. Every
' operation has the same settings: XmlSerializer formatting, an empty SOAP action, a wildcard
' reply action and its own block of 44 known-type entries. Option Strict Off permits late binding
' and implicit narrowing in this file, though these declarations use neither.
Option Strict Off
Option Explicit On

Imports System

Namespace SitTalonarioWS
    
    ''' <summary>
    ''' Contract for every call to the ticket-book service. The Namespace value becomes the XML
    ''' namespace of every message body, and the service only recognises requests that carry the
    ''' namespace it expects. ConfigurationName, not the CLR name
    ''' FENROREL.SitTalonarioWS.TalonarioSoap, is what a client endpoint's contract setting must
    ''' name; if the two drift apart, creating the channel fails because no matching endpoint is
    ''' found. All operations are synchronous and two-way. Each call holds the calling thread until
    ''' a reply, a fault or a timeout arrives, and on the Windows Forms UI thread that leaves the
    ''' window unresponsive for the whole round trip. No operation declares a fault contract, so a
    ''' SOAP fault reaches the caller as an untyped FaultException. Transport and timeout problems
    ''' arrive as communication or timeout exceptions instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://remote.sit.teltalix.com/", ConfigurationName:="SitTalonarioWS.TalonarioSoap")>  _
    Public Interface TalonarioSoap
        
        ''' <summary>
        ''' Every operation carries this same set of attributes, in a different order each time;
        ''' order inside an attribute block has no effect. XmlSerializerFormat makes WCF use
        ''' XmlSerializer with its default document/literal style, so the request and response types
        ''' follow XmlSerializer rules rather than DataContract rules. Action:="" sends an empty
        ''' SOAPAction, the same value every other operation here sends, so that header cannot tell
        ''' the operations apart and the body content must. ReplyAction:="*" accepts the reply
        ''' whatever action it carries. The return type is declared without a part-name marker.
        ''' </summary>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnulado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnuladoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAit)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAitResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagemResponse))>  _
        Function incluiAutoAnulado(ByVal request As incluiAutoAnulado1) As incluiAutoAnuladoResponse1
        
        ''' <summary>
        ''' The return value is marked with MessageParameter Name "return". For a wrapped return
        ''' value this replaces WCF's default name, listaLoteAutoResult, with the literal return.
        ''' Twelve of the twenty-two operations carry this marker. The ten without it are
        ''' incluiAutoAnulado, abreLoteAuto, fechaLoteAuto, excluiAuto, reavaliaAuto,
        ''' finalizaLoteAuto, reavaliaLoteAuto, bloqueia, desbloqueia and editaLoteAuto.
        ''' XmlSerializerFormat and OperationContract sit in the middle of the known-type list here,
        ''' which changes nothing.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagemResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAit)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAutoResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAitResponse)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnulado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnuladoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAuto))>  _
        Function listaLoteAuto(ByVal request As listaLoteAuto1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaLoteAutoResponse1
        
        ''' <summary>
        ''' ServiceKnownType entries placed on an operation apply only to that operation's
        ''' serializer, so each function needs its own block. This block has 44 entries, mostly a
        ''' name paired with its Response type, plus listaLocal and appED, which appear alone. The
        ''' function's own types, abreLoteAuto1 and abreLoteAutoResponse1, need no entry, because
        ''' WCF always knows an operation's declared parameter and return types. Removing an entry
        ''' here changes only what this one call can recognise.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagemResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAit)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAitResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAuto)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnulado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnuladoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAuto))>  _
        Function abreLoteAuto(ByVal request As abreLoteAuto1) As abreLoteAutoResponse1
        
        ''' <summary>
        ''' If the call fails in transport or times out, the channel behind the client object enters
        ''' the Faulted state. After that, every further call through that same object fails,
        ''' including calls to other operations in this interface, until a new client or channel is
        ''' created. A reply that arrives but cannot be read as fechaLoteAutoResponse1 makes the
        ''' call throw; it does not return a partly filled object.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnulado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnuladoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAit)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAitResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueiaResponse)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagemResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function fechaLoteAuto(ByVal request As fechaLoteAuto1) As fechaLoteAutoResponse1
        
        ''' <summary>
        ''' The known-type entries use the unsuffixed names, such as consultaSimplesAutoPorAit,
        ''' while the function's own parameter and result use the suffixed
        ''' consultaSimplesAutoPorAit1 and consultaSimplesAutoPorAitResponse1. These are different
        ''' types, so the two sets are not interchangeable. Any class implementing this interface, a
        ''' client proxy included, must declare a function with exactly this signature. Changing the
        ''' parameter or return type therefore breaks every implementer at compile time. The return
        ''' value carries the part name return.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnulado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnuladoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAit)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAitResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagemResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function consultaSimplesAutoPorAit(ByVal request As consultaSimplesAutoPorAit1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaSimplesAutoPorAitResponse1
        
        ''' <summary>
        ''' IsOneWay keeps its default of False, so the caller waits for excluiAutoResponse1 even
        ''' when it has no use for the result. Making the operation one-way would need a Sub with no
        ''' return value, and the service would then have to send no reply. The return type carries
        ''' no part-name marker, unlike the query-style functions that use the name return.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnulado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnuladoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAit)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAitResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueia)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagemResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function excluiAuto(ByVal request As excluiAuto1) As excluiAutoResponse1
        
        ''' <summary>
        ''' Because ReplyAction is "*", the client does not compare the reply's action with any
        ''' expected value. A reply meant for a different operation is caught only if its body fails
        ''' to deserialize as consultaSimplesAutoResponse1. The return value carries the part name
        ''' return.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAuto)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnulado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnuladoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAit)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAitResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAuto)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagemResponse))>  _
        Function consultaSimplesAuto(ByVal request As consultaSimplesAuto1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaSimplesAutoResponse1
        
        ''' <summary>
        ''' XmlSerializerFormat comes first in this block and OperationContract sixth, which is
        ''' purely cosmetic. Without XmlSerializerFormat, WCF would use DataContractSerializer for
        ''' this one operation. reavaliaAuto1 and reavaliaAutoResponse1 would then be written with a
        ''' different XML shape, ordering and namespaces, while the other operations stayed
        ''' unchanged. The return type has no part-name marker.
        ''' </summary>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagemResponse)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnulado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnuladoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAit)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAitResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueiaResponse))>  _
        Function reavaliaAuto(ByVal request As reavaliaAuto1) As reavaliaAutoResponse1
        
        ''' <summary>
        ''' No Begin/End pair or Task-returning variant is declared for this or any other operation.
        ''' A caller that must keep the window responsive has to run listaTalao on another thread
        ''' itself and bring the listaTalaoResponse1 back to the UI thread before touching controls.
        ''' The return value carries the part name return.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagemResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnulado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnuladoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAit)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAitResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueia))>  _
        Function listaTalao(ByVal request As listaTalao1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaTalaoResponse1
        
        ''' <summary>
        ''' Each call builds a new consultaSimplesLoteAutoResponse1 from that call's reply. Nothing
        ''' is cached between calls, so asking twice costs two full round trips. The request object
        ''' is serialized when the call is made, so changes made to it afterwards do not affect the
        ''' message already sent. The return value carries the part name return.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagemResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagem)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnulado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnuladoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAit)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAitResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function consultaSimplesLoteAuto(ByVal request As consultaSimplesLoteAuto1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaSimplesLoteAutoResponse1
        
        ''' <summary>
        ''' The parameter type is consultaRelatorioRSIT0111, the operation name followed by the same
        ''' trailing 1 as the other request types. It is separate from the known type
        ''' consultaRelatorioRSIT011 listed in this block and is easy to misread. The reply is read
        ''' into consultaRelatorioRSIT011Response1, marked with the part name return.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnulado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnuladoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagemResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAit)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAitResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAutoResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoResponse))>  _
        Function consultaRelatorioRSIT011(ByVal request As consultaRelatorioRSIT0111) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaRelatorioRSIT011Response1
        
        ''' <summary>
        ''' Nothing in this interface enforces an order between finalizaLoteAuto and abreLoteAuto,
        ''' fechaLoteAuto, editaLoteAuto or reavaliaLoteAuto. Any sequence the service needs is
        ''' checked only when the call runs, not at compile time. The return type
        ''' finalizaLoteAutoResponse1 carries no part-name marker.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnuladoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagemResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnulado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAit)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAitResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalao))>  _
        Function finalizaLoteAuto(ByVal request As finalizaLoteAuto1) As finalizaLoteAutoResponse1
        
        ''' <summary>
        ''' reavaliaLoteAuto appears both as this function's name and as a known type. Inside
        ''' GetType the operand must be a type, so the entry resolves to the type reavaliaLoteAuto
        ''' and not to this function. The function itself takes reavaliaLoteAuto1 and returns
        ''' reavaliaLoteAutoResponse1, unmarked.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagemResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnulado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnuladoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAit)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAitResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalao))>  _
        Function reavaliaLoteAuto(ByVal request As reavaliaLoteAuto1) As reavaliaLoteAutoResponse1
        
        ''' <summary>
        ''' The known-type entries bloqueia and bloqueiaResponse in this block are different types
        ''' from the function's own bloqueia1 and bloqueiaResponse1. Removing those two entries
        ''' would not stop this call from working, since the declared types are always known. The
        ''' contract does not tie this call to desbloqueia; any pairing between them is up to the
        ''' caller. The return type carries no part-name marker.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagemResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnulado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnuladoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAit)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAitResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalaoResponse))>  _
        Function bloqueia(ByVal request As bloqueia1) As bloqueiaResponse1
        
        ''' <summary>
        ''' Before the first message can go out, WCF builds an XmlSerializer for the types this
        ''' operation uses, including its known types. The first call through a new channel factory
        ''' can therefore take noticeably longer than later calls to the same operation. The return
        ''' value carries the part name return.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnulado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnuladoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueia)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAutoResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAit)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAitResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagemResponse))>  _
        Function consultaTalao(ByVal request As consultaTalao1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaTalaoResponse1
        
        ''' <summary>
        ''' Unlike every other function here, the return type has no trailing 1: it is
        ''' listaLocalResponse, while the parameter is listaLocal1. listaLocalResponse has no entry
        ''' in this block, and needs none, because a declared return type is always known to the
        ''' serializer. listaLocal has an entry, without a Response partner, in each block. The
        ''' return value carries the part name return.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagemResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnulado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnuladoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAit)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAitResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAutoResponse))>  _
        Function listaLocal(ByVal request As listaLocal1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaLocalResponse
        
        ''' <summary>
        ''' If no reply arrives within the binding's send timeout, the call throws TimeoutException.
        ''' A reply that turns up after that point is discarded and never becomes a
        ''' consultaLoteAutoResponse1. The return value carries the part name return.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnulado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAit)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAitResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagemResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAutoResponse)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnuladoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLocal))>  _
        Function consultaLoteAuto(ByVal request As consultaLoteAuto1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaLoteAutoResponse1
        
        ''' <summary>
        ''' A TimeoutException or transport failure does not say whether the service already applied
        ''' the request. Calling incluiAuto again with the same incluiAuto1 after such an error can
        ''' therefore submit it twice, because nothing in this contract makes the call idempotent.
        ''' The return value carries the part name return.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnulado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnuladoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAit)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAitResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueiaResponse)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagemResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function incluiAuto(ByVal request As incluiAuto1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> incluiAutoResponse1
        
        ''' <summary>
        ''' Every operation shares the same empty Action, so the XML element written for listaAuto1
        ''' is what selects this operation on the service. Changing that type's element name or
        ''' namespace would send the request to a different or unknown operation instead. The return
        ''' value carries the part name return.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAit)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAitResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagemResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnuladoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnulado))>  _
        Function listaAuto(ByVal request As listaAuto1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaAutoResponse1
        
        ''' <summary>
        ''' A SOAP fault returned by this call arrives as FaultException and leaves the channel
        ''' usable for further calls. A transport or timeout failure instead faults the channel. The
        ''' return type desbloqueiaResponse1 carries no part-name marker.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagemResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAit)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAitResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnulado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnuladoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAuto))>  _
        Function desbloqueia(ByVal request As desbloqueia1) As desbloqueiaResponse1
        
        ''' <summary>
        ''' A function's position in the interface has no effect on the messages. Operations are
        ''' matched by name and message shape, so moving or reordering declarations does not change
        ''' what is sent. The known-type block here begins with bloqueia and ends with incluiAuto
        ''' but holds 44 entries, like the others. The return type editaLoteAutoResponse1 is
        ''' unmarked.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAitResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagemResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnulado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnuladoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAit)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAuto))>  _
        Function editaLoteAuto(ByVal request As editaLoteAuto1) As editaLoteAutoResponse1
        
        ''' <summary>
        ''' The reply is read into consultaImagemResponse1 under the part name return. A reply
        ''' larger than the binding's MaxReceivedMessageSize makes the call fail with a
        ''' communication exception before any response object is built. That failure faults the
        ''' channel like other transport errors. The size limit is set on the binding, not in this
        ''' interface.
        ''' </summary>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnulado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desbloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(editaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaImagemResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(abreLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueia)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(bloqueiaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaRelatorioRSIT011Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(fechaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAit)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoPorAitResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(finalizaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoAnuladoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaLoteAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTalaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaLoteAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesAutoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAuto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(reavaliaAutoResponse))>  _
        Function consultaImagem(ByVal request As consultaImagem1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaImagemResponse1
        
    End Interface
    
End Namespace
