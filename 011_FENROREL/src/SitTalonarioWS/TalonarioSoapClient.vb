' Gives the program typed, blocking calls to a remote SOAP service through WCF.
' TalonarioSoapClient derives from ClientBase for the TalonarioSoap contract and also implements
' that contract itself. Each operation is a pair of methods: a hidden explicit implementation that
' hands the wrapped request message to the channel, and a public method that takes one data
' object, wraps it in that operation's request type and calls back through the interface. Data
' travels from the argument into a request wrapper, through the channel, and into a response
' wrapper. Functions then return that response's return member, while Subs return nothing. The
' only state is the channel and endpoint held by the base class, so one instance serves every
' operation, and the code imposes no order between calls.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SitTalonarioWS
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members instead of into them, so to
    ''' inspect a call, break in the caller. The class adds no fields of its own, so the constructor
    ''' that is used fixes the binding and address for every later operation on the instance.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class TalonarioSoapClient
        Inherits System.ServiceModel.ClientBase(Of FENROREL.SitTalonarioWS.TalonarioSoap)
        Implements FENROREL.SitTalonarioWS.TalonarioSoap
        
        ''' <summary>
        ''' Reads the binding and address for the TalonarioSoap contract from the application
        ''' configuration. The base class throws if the configuration does not give it a usable
        ''' endpoint for that contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration, which is needed when the
        ''' configuration lists more than one endpoint for this contract. The name must match that
        ''' element's name attribute.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named endpoint's binding and behaviours from configuration but replaces its
        ''' address with this string. The string must parse as an absolute URI, or construction
        ''' fails.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the previous overload, except that the address is already an EndpointAddress,
        ''' which can also carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Uses no endpoint configuration at all: both the binding and the address come from the
        ''' caller's code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the contract operation. EditorBrowsable Advanced hides it
        ''' from IntelliSense, which leaves the public wrapper below as the visible entry point. It
        ''' passes the whole request message to Channel, which the base class creates and opens on
        ''' first use. Service faults and transport errors come out of this call as exceptions, and
        ''' nothing in this class catches them.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTalonarioWS_TalonarioSoap_incluiAutoAnulado(ByVal request As FENROREL.SitTalonarioWS.incluiAutoAnulado1) As FENROREL.SitTalonarioWS.incluiAutoAnuladoResponse1 Implements FENROREL.SitTalonarioWS.TalonarioSoap.incluiAutoAnulado
            Return MyBase.Channel.incluiAutoAnulado(request)
        End Function
        
        ''' <summary>
        ''' Wraps the caller's object in a new incluiAutoAnulado1 request and sends it. No value is
        ''' handed back, but the contract has a response type, so the call still waits for the
        ''' reply. Success shows only as the absence of an exception.
        ''' </summary>
        Public Sub incluiAutoAnulado(ByVal autoPesqED As FENROREL.SitTalonarioWS.autoPesqED)
            Dim inValue As FENROREL.SitTalonarioWS.incluiAutoAnulado1 = New FENROREL.SitTalonarioWS.incluiAutoAnulado1()
            inValue.autoPesqED = autoPesqED
            ' Calling through the contract interface, rather than by method name, reaches the
            ' explicit implementation above, because that method is declared under a different
            ' name. Every public wrapper in this class dispatches this way.
            Dim retVal As FENROREL.SitTalonarioWS.incluiAutoAnuladoResponse1 = CType(Me,FENROREL.SitTalonarioWS.TalonarioSoap).incluiAutoAnulado(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTalonarioWS_TalonarioSoap_listaLoteAuto(ByVal request As FENROREL.SitTalonarioWS.listaLoteAuto1) As FENROREL.SitTalonarioWS.listaLoteAutoResponse1 Implements FENROREL.SitTalonarioWS.TalonarioSoap.listaLoteAuto
            ' Forwards the request in the same way as the other explicit members. Only the request
            ' and response wrapper types change from one operation to the next.
            Return MyBase.Channel.listaLoteAuto(request)
        End Function
        
        ''' <summary>
        ''' The same loteAutoPesqED type goes out as the query and comes back as the result. The
        ''' returned instance is the one deserialized from the reply, not the argument, so anything
        ''' the service fills in must be read from the return value.
        ''' </summary>
        Public Function listaLoteAuto(ByVal loteAutoPesqED As FENROREL.SitTalonarioWS.loteAutoPesqED) As FENROREL.SitTalonarioWS.loteAutoPesqED
            Dim inValue As FENROREL.SitTalonarioWS.listaLoteAuto1 = New FENROREL.SitTalonarioWS.listaLoteAuto1()
            inValue.loteAutoPesqED = loteAutoPesqED
            Dim retVal As FENROREL.SitTalonarioWS.listaLoteAutoResponse1 = CType(Me,FENROREL.SitTalonarioWS.TalonarioSoap).listaLoteAuto(inValue)
            ' return is bracketed because Return is a VB keyword. Only this member of the response
            ' wrapper reaches the caller.
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTalonarioWS_TalonarioSoap_abreLoteAuto(ByVal request As FENROREL.SitTalonarioWS.abreLoteAuto1) As FENROREL.SitTalonarioWS.abreLoteAutoResponse1 Implements FENROREL.SitTalonarioWS.TalonarioSoap.abreLoteAuto
            Return MyBase.Channel.abreLoteAuto(request)
        End Function
        
        ''' <summary>
        ''' Takes a loteAutoED rather than a search object. The argument is not checked here, so a
        ''' Nothing argument is placed in the request wrapper unchanged, and any objection to it
        ''' comes from the service.
        ''' </summary>
        Public Sub abreLoteAuto(ByVal loteAutoED As FENROREL.SitTalonarioWS.loteAutoED)
            Dim inValue As FENROREL.SitTalonarioWS.abreLoteAuto1 = New FENROREL.SitTalonarioWS.abreLoteAuto1()
            inValue.loteAutoED = loteAutoED
            Dim retVal As FENROREL.SitTalonarioWS.abreLoteAutoResponse1 = CType(Me,FENROREL.SitTalonarioWS.TalonarioSoap).abreLoteAuto(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTalonarioWS_TalonarioSoap_fechaLoteAuto(ByVal request As FENROREL.SitTalonarioWS.fechaLoteAuto1) As FENROREL.SitTalonarioWS.fechaLoteAutoResponse1 Implements FENROREL.SitTalonarioWS.TalonarioSoap.fechaLoteAuto
            Return MyBase.Channel.fechaLoteAuto(request)
        End Function
        
        ''' <summary>
        ''' Takes the same loteAutoED parameter as abreLoteAuto, finalizaLoteAuto, reavaliaLoteAuto,
        ''' bloqueia, desbloqueia and editaLoteAuto. Only the request wrapper type decides which
        ''' contract operation receives the data, so calling the wrong method sends identical data
        ''' to a different operation.
        ''' </summary>
        Public Sub fechaLoteAuto(ByVal loteAutoED As FENROREL.SitTalonarioWS.loteAutoED)
            Dim inValue As FENROREL.SitTalonarioWS.fechaLoteAuto1 = New FENROREL.SitTalonarioWS.fechaLoteAuto1()
            inValue.loteAutoED = loteAutoED
            Dim retVal As FENROREL.SitTalonarioWS.fechaLoteAutoResponse1 = CType(Me,FENROREL.SitTalonarioWS.TalonarioSoap).fechaLoteAuto(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTalonarioWS_TalonarioSoap_consultaSimplesAutoPorAit(ByVal request As FENROREL.SitTalonarioWS.consultaSimplesAutoPorAit1) As FENROREL.SitTalonarioWS.consultaSimplesAutoPorAitResponse1 Implements FENROREL.SitTalonarioWS.TalonarioSoap.consultaSimplesAutoPorAit
            Return MyBase.Channel.consultaSimplesAutoPorAit(request)
        End Function
        
        ''' <summary>
        ''' Takes and returns autoED, like consultaSimplesAuto below. The two methods differ only in
        ''' the contract operation they reach, so the service, not this code, decides which fields
        ''' of the argument it reads.
        ''' </summary>
        Public Function consultaSimplesAutoPorAit(ByVal autoED As FENROREL.SitTalonarioWS.autoED) As FENROREL.SitTalonarioWS.autoED
            Dim inValue As FENROREL.SitTalonarioWS.consultaSimplesAutoPorAit1 = New FENROREL.SitTalonarioWS.consultaSimplesAutoPorAit1()
            inValue.autoED = autoED
            Dim retVal As FENROREL.SitTalonarioWS.consultaSimplesAutoPorAitResponse1 = CType(Me,FENROREL.SitTalonarioWS.TalonarioSoap).consultaSimplesAutoPorAit(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTalonarioWS_TalonarioSoap_excluiAuto(ByVal request As FENROREL.SitTalonarioWS.excluiAuto1) As FENROREL.SitTalonarioWS.excluiAutoResponse1 Implements FENROREL.SitTalonarioWS.TalonarioSoap.excluiAuto
            Return MyBase.Channel.excluiAuto(request)
        End Function
        
        ''' <summary>
        ''' Takes the autoPesqED type, as do incluiAutoAnulado, reavaliaAuto, incluiAuto and
        ''' listaAuto. Of these, only incluiAuto and listaAuto return a result.
        ''' </summary>
        Public Sub excluiAuto(ByVal autoPesqED As FENROREL.SitTalonarioWS.autoPesqED)
            Dim inValue As FENROREL.SitTalonarioWS.excluiAuto1 = New FENROREL.SitTalonarioWS.excluiAuto1()
            inValue.autoPesqED = autoPesqED
            Dim retVal As FENROREL.SitTalonarioWS.excluiAutoResponse1 = CType(Me,FENROREL.SitTalonarioWS.TalonarioSoap).excluiAuto(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTalonarioWS_TalonarioSoap_consultaSimplesAuto(ByVal request As FENROREL.SitTalonarioWS.consultaSimplesAuto1) As FENROREL.SitTalonarioWS.consultaSimplesAutoResponse1 Implements FENROREL.SitTalonarioWS.TalonarioSoap.consultaSimplesAuto
            Return MyBase.Channel.consultaSimplesAuto(request)
        End Function
        
        Public Function consultaSimplesAuto(ByVal autoED As FENROREL.SitTalonarioWS.autoED) As FENROREL.SitTalonarioWS.autoED
            Dim inValue As FENROREL.SitTalonarioWS.consultaSimplesAuto1 = New FENROREL.SitTalonarioWS.consultaSimplesAuto1()
            inValue.autoED = autoED
            Dim retVal As FENROREL.SitTalonarioWS.consultaSimplesAutoResponse1 = CType(Me,FENROREL.SitTalonarioWS.TalonarioSoap).consultaSimplesAuto(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTalonarioWS_TalonarioSoap_reavaliaAuto(ByVal request As FENROREL.SitTalonarioWS.reavaliaAuto1) As FENROREL.SitTalonarioWS.reavaliaAutoResponse1 Implements FENROREL.SitTalonarioWS.TalonarioSoap.reavaliaAuto
            Return MyBase.Channel.reavaliaAuto(request)
        End Function
        
        ''' <summary>
        ''' Sends the object and discards the reply, so a caller that needs the resulting state must
        ''' fetch it with another operation.
        ''' </summary>
        Public Sub reavaliaAuto(ByVal autoPesqED As FENROREL.SitTalonarioWS.autoPesqED)
            Dim inValue As FENROREL.SitTalonarioWS.reavaliaAuto1 = New FENROREL.SitTalonarioWS.reavaliaAuto1()
            inValue.autoPesqED = autoPesqED
            Dim retVal As FENROREL.SitTalonarioWS.reavaliaAutoResponse1 = CType(Me,FENROREL.SitTalonarioWS.TalonarioSoap).reavaliaAuto(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTalonarioWS_TalonarioSoap_listaTalao(ByVal request As FENROREL.SitTalonarioWS.listaTalao1) As FENROREL.SitTalonarioWS.listaTalaoResponse1 Implements FENROREL.SitTalonarioWS.TalonarioSoap.listaTalao
            Return MyBase.Channel.listaTalao(request)
        End Function
        
        ''' <summary>
        ''' Returns whatever the reply's return member holds, Nothing included; no check is made
        ''' here before it reaches the caller.
        ''' </summary>
        Public Function listaTalao(ByVal talaoPesqED As FENROREL.SitTalonarioWS.talaoPesqED) As FENROREL.SitTalonarioWS.talaoPesqED
            Dim inValue As FENROREL.SitTalonarioWS.listaTalao1 = New FENROREL.SitTalonarioWS.listaTalao1()
            inValue.talaoPesqED = talaoPesqED
            Dim retVal As FENROREL.SitTalonarioWS.listaTalaoResponse1 = CType(Me,FENROREL.SitTalonarioWS.TalonarioSoap).listaTalao(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTalonarioWS_TalonarioSoap_consultaSimplesLoteAuto(ByVal request As FENROREL.SitTalonarioWS.consultaSimplesLoteAuto1) As FENROREL.SitTalonarioWS.consultaSimplesLoteAutoResponse1 Implements FENROREL.SitTalonarioWS.TalonarioSoap.consultaSimplesLoteAuto
            Return MyBase.Channel.consultaSimplesLoteAuto(request)
        End Function
        
        ''' <summary>
        ''' Returns the loteAutoED from the reply. consultaLoteAuto below has the same signature and
        ''' reaches a different contract operation.
        ''' </summary>
        Public Function consultaSimplesLoteAuto(ByVal loteAutoED As FENROREL.SitTalonarioWS.loteAutoED) As FENROREL.SitTalonarioWS.loteAutoED
            Dim inValue As FENROREL.SitTalonarioWS.consultaSimplesLoteAuto1 = New FENROREL.SitTalonarioWS.consultaSimplesLoteAuto1()
            inValue.loteAutoED = loteAutoED
            Dim retVal As FENROREL.SitTalonarioWS.consultaSimplesLoteAutoResponse1 = CType(Me,FENROREL.SitTalonarioWS.TalonarioSoap).consultaSimplesLoteAuto(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTalonarioWS_TalonarioSoap_consultaRelatorioRSIT011(ByVal request As FENROREL.SitTalonarioWS.consultaRelatorioRSIT0111) As FENROREL.SitTalonarioWS.consultaRelatorioRSIT011Response1 Implements FENROREL.SitTalonarioWS.TalonarioSoap.consultaRelatorioRSIT011
            Return MyBase.Channel.consultaRelatorioRSIT011(request)
        End Function
        
        ''' <summary>
        ''' VB identifiers are case-insensitive, so the differing capitalisation of rSIT011PesqED
        ''' and rsit011PesqED has no effect on how names bind. The query and the result share this
        ''' type.
        ''' </summary>
        Public Function consultaRelatorioRSIT011(ByVal rSIT011PesqED As FENROREL.SitTalonarioWS.rsit011PesqED) As FENROREL.SitTalonarioWS.rsit011PesqED
            Dim inValue As FENROREL.SitTalonarioWS.consultaRelatorioRSIT0111 = New FENROREL.SitTalonarioWS.consultaRelatorioRSIT0111()
            inValue.rSIT011PesqED = rSIT011PesqED
            Dim retVal As FENROREL.SitTalonarioWS.consultaRelatorioRSIT011Response1 = CType(Me,FENROREL.SitTalonarioWS.TalonarioSoap).consultaRelatorioRSIT011(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTalonarioWS_TalonarioSoap_finalizaLoteAuto(ByVal request As FENROREL.SitTalonarioWS.finalizaLoteAuto1) As FENROREL.SitTalonarioWS.finalizaLoteAutoResponse1 Implements FENROREL.SitTalonarioWS.TalonarioSoap.finalizaLoteAuto
            Return MyBase.Channel.finalizaLoteAuto(request)
        End Function
        
        ''' <summary>
        ''' Same shape as fechaLoteAuto: wraps the loteAutoED, waits for the reply and returns
        ''' nothing.
        ''' </summary>
        Public Sub finalizaLoteAuto(ByVal loteAutoED As FENROREL.SitTalonarioWS.loteAutoED)
            Dim inValue As FENROREL.SitTalonarioWS.finalizaLoteAuto1 = New FENROREL.SitTalonarioWS.finalizaLoteAuto1()
            inValue.loteAutoED = loteAutoED
            Dim retVal As FENROREL.SitTalonarioWS.finalizaLoteAutoResponse1 = CType(Me,FENROREL.SitTalonarioWS.TalonarioSoap).finalizaLoteAuto(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTalonarioWS_TalonarioSoap_reavaliaLoteAuto(ByVal request As FENROREL.SitTalonarioWS.reavaliaLoteAuto1) As FENROREL.SitTalonarioWS.reavaliaLoteAutoResponse1 Implements FENROREL.SitTalonarioWS.TalonarioSoap.reavaliaLoteAuto
            Return MyBase.Channel.reavaliaLoteAuto(request)
        End Function
        
        Public Sub reavaliaLoteAuto(ByVal loteAutoED As FENROREL.SitTalonarioWS.loteAutoED)
            Dim inValue As FENROREL.SitTalonarioWS.reavaliaLoteAuto1 = New FENROREL.SitTalonarioWS.reavaliaLoteAuto1()
            inValue.loteAutoED = loteAutoED
            Dim retVal As FENROREL.SitTalonarioWS.reavaliaLoteAutoResponse1 = CType(Me,FENROREL.SitTalonarioWS.TalonarioSoap).reavaliaLoteAuto(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTalonarioWS_TalonarioSoap_bloqueia(ByVal request As FENROREL.SitTalonarioWS.bloqueia1) As FENROREL.SitTalonarioWS.bloqueiaResponse1 Implements FENROREL.SitTalonarioWS.TalonarioSoap.bloqueia
            Return MyBase.Channel.bloqueia(request)
        End Function
        
        ''' <summary>
        ''' bloqueia and desbloqueia below both take a loteAutoED and return nothing, so the caller
        ''' learns of a failure only through an exception.
        ''' </summary>
        Public Sub bloqueia(ByVal loteAutoED As FENROREL.SitTalonarioWS.loteAutoED)
            Dim inValue As FENROREL.SitTalonarioWS.bloqueia1 = New FENROREL.SitTalonarioWS.bloqueia1()
            inValue.loteAutoED = loteAutoED
            Dim retVal As FENROREL.SitTalonarioWS.bloqueiaResponse1 = CType(Me,FENROREL.SitTalonarioWS.TalonarioSoap).bloqueia(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTalonarioWS_TalonarioSoap_consultaTalao(ByVal request As FENROREL.SitTalonarioWS.consultaTalao1) As FENROREL.SitTalonarioWS.consultaTalaoResponse1 Implements FENROREL.SitTalonarioWS.TalonarioSoap.consultaTalao
            Return MyBase.Channel.consultaTalao(request)
        End Function
        
        ''' <summary>
        ''' Sends a talaoED and returns the talaoED built from the reply. listaTalao above uses the
        ''' talaoPesqED type instead.
        ''' </summary>
        Public Function consultaTalao(ByVal talaoED As FENROREL.SitTalonarioWS.talaoED) As FENROREL.SitTalonarioWS.talaoED
            Dim inValue As FENROREL.SitTalonarioWS.consultaTalao1 = New FENROREL.SitTalonarioWS.consultaTalao1()
            inValue.talaoED = talaoED
            Dim retVal As FENROREL.SitTalonarioWS.consultaTalaoResponse1 = CType(Me,FENROREL.SitTalonarioWS.TalonarioSoap).consultaTalao(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTalonarioWS_TalonarioSoap_listaLocal(ByVal request As FENROREL.SitTalonarioWS.listaLocal1) As FENROREL.SitTalonarioWS.listaLocalResponse Implements FENROREL.SitTalonarioWS.TalonarioSoap.listaLocal
            Return MyBase.Channel.listaLocal(request)
        End Function
        
        ''' <summary>
        ''' This is the only operation here that returns an array. The reply's return member is
        ''' handed to the caller as is, so it can be Nothing or empty and should be checked before
        ''' indexing.
        ''' </summary>
        Public Function listaLocal(ByVal localED As FENROREL.SitTalonarioWS.temLocalED) As FENROREL.SitTalonarioWS.temLocalED()
            Dim inValue As FENROREL.SitTalonarioWS.listaLocal1 = New FENROREL.SitTalonarioWS.listaLocal1()
            inValue.localED = localED
            Dim retVal As FENROREL.SitTalonarioWS.listaLocalResponse = CType(Me,FENROREL.SitTalonarioWS.TalonarioSoap).listaLocal(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTalonarioWS_TalonarioSoap_consultaLoteAuto(ByVal request As FENROREL.SitTalonarioWS.consultaLoteAuto1) As FENROREL.SitTalonarioWS.consultaLoteAutoResponse1 Implements FENROREL.SitTalonarioWS.TalonarioSoap.consultaLoteAuto
            Return MyBase.Channel.consultaLoteAuto(request)
        End Function
        
        ''' <summary>
        ''' Returns a new loteAutoED taken from the reply, and leaves the argument as it was sent.
        ''' </summary>
        Public Function consultaLoteAuto(ByVal loteAutoED As FENROREL.SitTalonarioWS.loteAutoED) As FENROREL.SitTalonarioWS.loteAutoED
            Dim inValue As FENROREL.SitTalonarioWS.consultaLoteAuto1 = New FENROREL.SitTalonarioWS.consultaLoteAuto1()
            inValue.loteAutoED = loteAutoED
            Dim retVal As FENROREL.SitTalonarioWS.consultaLoteAutoResponse1 = CType(Me,FENROREL.SitTalonarioWS.TalonarioSoap).consultaLoteAuto(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTalonarioWS_TalonarioSoap_incluiAuto(ByVal request As FENROREL.SitTalonarioWS.incluiAuto1) As FENROREL.SitTalonarioWS.incluiAutoResponse1 Implements FENROREL.SitTalonarioWS.TalonarioSoap.incluiAuto
            Return MyBase.Channel.incluiAuto(request)
        End Function
        
        ''' <summary>
        ''' incluiAutoAnulado takes the same autoPesqED but returns nothing. This method hands back
        ''' the autoPesqED from the reply, so any value the service sets appears only on the
        ''' returned object.
        ''' </summary>
        Public Function incluiAuto(ByVal autoPesqED As FENROREL.SitTalonarioWS.autoPesqED) As FENROREL.SitTalonarioWS.autoPesqED
            Dim inValue As FENROREL.SitTalonarioWS.incluiAuto1 = New FENROREL.SitTalonarioWS.incluiAuto1()
            inValue.autoPesqED = autoPesqED
            Dim retVal As FENROREL.SitTalonarioWS.incluiAutoResponse1 = CType(Me,FENROREL.SitTalonarioWS.TalonarioSoap).incluiAuto(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTalonarioWS_TalonarioSoap_listaAuto(ByVal request As FENROREL.SitTalonarioWS.listaAuto1) As FENROREL.SitTalonarioWS.listaAutoResponse1 Implements FENROREL.SitTalonarioWS.TalonarioSoap.listaAuto
            Return MyBase.Channel.listaAuto(request)
        End Function
        
        ''' <summary>
        ''' The query and the result share the autoPesqED type, but the result is a separate
        ''' instance built from the reply.
        ''' </summary>
        Public Function listaAuto(ByVal autoPesqED As FENROREL.SitTalonarioWS.autoPesqED) As FENROREL.SitTalonarioWS.autoPesqED
            Dim inValue As FENROREL.SitTalonarioWS.listaAuto1 = New FENROREL.SitTalonarioWS.listaAuto1()
            inValue.autoPesqED = autoPesqED
            Dim retVal As FENROREL.SitTalonarioWS.listaAutoResponse1 = CType(Me,FENROREL.SitTalonarioWS.TalonarioSoap).listaAuto(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTalonarioWS_TalonarioSoap_desbloqueia(ByVal request As FENROREL.SitTalonarioWS.desbloqueia1) As FENROREL.SitTalonarioWS.desbloqueiaResponse1 Implements FENROREL.SitTalonarioWS.TalonarioSoap.desbloqueia
            Return MyBase.Channel.desbloqueia(request)
        End Function
        
        Public Sub desbloqueia(ByVal loteAutoED As FENROREL.SitTalonarioWS.loteAutoED)
            Dim inValue As FENROREL.SitTalonarioWS.desbloqueia1 = New FENROREL.SitTalonarioWS.desbloqueia1()
            inValue.loteAutoED = loteAutoED
            Dim retVal As FENROREL.SitTalonarioWS.desbloqueiaResponse1 = CType(Me,FENROREL.SitTalonarioWS.TalonarioSoap).desbloqueia(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTalonarioWS_TalonarioSoap_editaLoteAuto(ByVal request As FENROREL.SitTalonarioWS.editaLoteAuto1) As FENROREL.SitTalonarioWS.editaLoteAutoResponse1 Implements FENROREL.SitTalonarioWS.TalonarioSoap.editaLoteAuto
            Return MyBase.Channel.editaLoteAuto(request)
        End Function
        
        ''' <summary>
        ''' Sends the loteAutoED and returns nothing. A caller that needs the stored result must
        ''' read it back with one of the consulta methods.
        ''' </summary>
        Public Sub editaLoteAuto(ByVal loteAutoED As FENROREL.SitTalonarioWS.loteAutoED)
            Dim inValue As FENROREL.SitTalonarioWS.editaLoteAuto1 = New FENROREL.SitTalonarioWS.editaLoteAuto1()
            inValue.loteAutoED = loteAutoED
            Dim retVal As FENROREL.SitTalonarioWS.editaLoteAutoResponse1 = CType(Me,FENROREL.SitTalonarioWS.TalonarioSoap).editaLoteAuto(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SitTalonarioWS_TalonarioSoap_consultaImagem(ByVal request As FENROREL.SitTalonarioWS.consultaImagem1) As FENROREL.SitTalonarioWS.consultaImagemResponse1 Implements FENROREL.SitTalonarioWS.TalonarioSoap.consultaImagem
            Return MyBase.Channel.consultaImagem(request)
        End Function
        
        ''' <summary>
        ''' The parameter is named imagemED but is of type sitTemImagemED, and it is stored in the
        ''' wrapper member of the same name. The result comes back as a new sitTemImagemED built
        ''' from the reply.
        ''' </summary>
        Public Function consultaImagem(ByVal imagemED As FENROREL.SitTalonarioWS.sitTemImagemED) As FENROREL.SitTalonarioWS.sitTemImagemED
            Dim inValue As FENROREL.SitTalonarioWS.consultaImagem1 = New FENROREL.SitTalonarioWS.consultaImagem1()
            inValue.imagemED = imagemED
            Dim retVal As FENROREL.SitTalonarioWS.consultaImagemResponse1 = CType(Me,FENROREL.SitTalonarioWS.TalonarioSoap).consultaImagem(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
