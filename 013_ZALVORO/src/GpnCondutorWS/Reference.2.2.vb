' Defines the message contracts used to call a SOAP service whose wrapper elements sit in the
' condutor.gpn namespace. Each request class is written as one body element named by its
' WrapperName, and each response class is read back from its own wrapper. The ServiceModel
' attributes fix the wrapper and the order of the child elements. The XmlSerializer attributes
' make those children unqualified, so they carry no namespace. A caller fills a request through
' its full constructor, the public fields go out in Order, and the reply's return element is read
' into the matching response class through its parameterless constructor.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace GpnCondutorWS
    
    ''' <summary>
    ''' Puts the four arguments of pesquisaIndividuo inside a single pesquisaIndividuo element.
    ''' Because IsWrapped is true, the fields become child elements of that wrapper rather than
    ''' separate parts of the message body.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaIndividuo", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class pesquisaIndividuoRequest
        
        ''' <summary>
        ''' Order values set the sequence of the child elements inside the wrapper, so renumbering
        ''' any of them changes the XML that is sent. This condutorGpnED comes first.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As ZALVORO.GpnCondutorWS.condutorGpnED
        
        ''' <summary>
        ''' The enum goes out as its serialized member name. If the request was built with the
        ''' parameterless constructor, this field holds the zero value of the enum type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As ZALVORO.GpnCondutorWS.tipoPesquisaIndividuoEnum
        
        ''' <summary>
        ''' A Boolean field has no matching Specified field, so the serializer always writes this
        ''' element. A request built with the parameterless constructor sends False here instead of
        ''' leaving the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/", Order:=2)>  _
        Public arg2 As Boolean
        
        ''' <summary>
        ''' Carries the same two attributes as arg2, written as one attribute block, and places this
        ''' flag last at Order 3.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/", Order:=3), _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public arg3 As Boolean
        
        ''' <summary>
        ''' The serializer uses this constructor when it creates an instance. All fields start at
        ''' Nothing, at the enum's zero value or at False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each argument into the field of the same name. The Me qualifier is required
        ''' because the parameters shadow the fields.
        ''' </summary>
        Public Sub New(ByVal arg0 As ZALVORO.GpnCondutorWS.condutorGpnED, ByVal arg1 As ZALVORO.GpnCondutorWS.tipoPesquisaIndividuoEnum, ByVal arg2 As Boolean, ByVal arg3 As Boolean)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
            Me.arg2 = arg2
            Me.arg3 = arg3
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to pesquisaIndividuo. The single return child inside the pesquisaIndividuoResponse
    ''' wrapper is read into a condutorGpnED.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaIndividuoResponse", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class pesquisaIndividuoResponse1
        
        ''' <summary>
        ''' The field is bracketed because Return is a Visual Basic keyword. The serialized element
        ''' name is still return, which is the child the reply contains.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As ZALVORO.GpnCondutorWS.condutorGpnED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets a caller build a response directly by storing the given condutorGpnED as the return
        ''' value. The bracketed parameter name follows the same keyword rule as the field.
        ''' </summary>
        Public Sub New(ByVal [return] As ZALVORO.GpnCondutorWS.condutorGpnED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for pesquisaIndividuoHABRest. Unlike pesquisaIndividuoRequest, it sends only the
    ''' condutorGpnED, with no search type and no flags.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaIndividuoHABRest", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class pesquisaIndividuoHABRestRequest
        
        ''' <summary>
        ''' The only child of the pesquisaIndividuoHABRest wrapper. If it is Nothing, the serializer
        ''' has no condutor data to write for this call.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As ZALVORO.GpnCondutorWS.condutorGpnED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnCondutorWS.condutorGpnED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for listaFoneticaV2, which sends one condutorGpnED. Its reply,
    ''' listaFoneticaV2Response, returns an array of the same type instead of a single instance.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="listaFoneticaV2", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class listaFoneticaV2Request
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As ZALVORO.GpnCondutorWS.condutorGpnED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnCondutorWS.condutorGpnED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for listaFoneticaV2. It holds several condutorGpnED results rather than the single
    ''' result that the other responses here carry.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="listaFoneticaV2Response", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class listaFoneticaV2Response
        
        ''' <summary>
        ''' Giving the element name return on an array field makes each item a separate return
        ''' element directly under the wrapper, with no enclosing array element. Reading a reply
        ''' therefore collects every repeated return child into this array, in document order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/", Order:=0)>
        Public [return]() As ZALVORO.GpnCondutorWS.condutorGpnED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference as given. The parameter uses the same bracketed name and
        ''' array shape as the field.
        ''' </summary>
        Public Sub New(ByVal [return]() As ZALVORO.GpnCondutorWS.condutorGpnED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for consultaCondutorPorFormRenach. Its only body member is the condutorGpnED at
    ''' Order 0.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaCondutorPorFormRenach", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaCondutorPorFormRenachRequest
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As ZALVORO.GpnCondutorWS.condutorGpnED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnCondutorWS.condutorGpnED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for consultaCondutorPorCodAutorizEstrangeiro. It wraps one condutorGpnED and pairs
    ''' with consultaCondutorPorCodAutorizEstrangeiroResponse1 below.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaCondutorPorCodAutorizEstrangeiro", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaCondutorPorCodAutorizEstrangeiroRequest
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As ZALVORO.GpnCondutorWS.condutorGpnED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnCondutorWS.condutorGpnED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for consultaCondutorPorCodAutorizEstrangeiro. The return child of its wrapper is
    ''' deserialized into a single condutorGpnED.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaCondutorPorCodAutorizEstrangeiroResponse", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaCondutorPorCodAutorizEstrangeiroResponse1
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As ZALVORO.GpnCondutorWS.condutorGpnED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As ZALVORO.GpnCondutorWS.condutorGpnED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for consultaCNHRecolhidaGPN. It carries one condutorGpnED inside the
    ''' consultaCNHRecolhidaGPN wrapper.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaCNHRecolhidaGPN", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaCNHRecolhidaGPNRequest
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As ZALVORO.GpnCondutorWS.condutorGpnED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnCondutorWS.condutorGpnED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for consultaRenach. It is the only request here whose argument is a
    ''' processoPenalidadeED rather than a condutor type.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaRenach", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaRenachRequest
        
        ''' <summary>
        ''' This field is typed processoPenalidadeED, so any code building this request must supply
        ''' penalty-process data, not a condutorGpnED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As ZALVORO.GpnCondutorWS.processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnCondutorWS.processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for consultaCondutorPorNroProtocolo. It wraps one condutorGpnED at Order 0.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaCondutorPorNroProtocolo", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaCondutorPorNroProtocoloRequest
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As ZALVORO.GpnCondutorWS.condutorGpnED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnCondutorWS.condutorGpnED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for consultaCondutorPorNroProtocolo. Its return child is read into one condutorGpnED
    ''' through the same pattern as the other single-result responses.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaCondutorPorNroProtocoloResponse", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaCondutorPorNroProtocoloResponse1
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As ZALVORO.GpnCondutorWS.condutorGpnED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As ZALVORO.GpnCondutorWS.condutorGpnED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for listaCondutoresSuspensos. It pairs a condutorSuspensoED with a
    ''' propriedadesLista, in that order.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="listaCondutoresSuspensos", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class listaCondutoresSuspensosRequest
        
        ''' <summary>
        ''' This filter argument is a condutorSuspensoED, not the condutorGpnED that most requests
        ''' in this namespace use.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As ZALVORO.GpnCondutorWS.condutorSuspensoED
        
        ''' <summary>
        ''' Order 1 places the propriedadesLista after the condutorSuspensoED inside the wrapper.
        ''' Swapping the two Order values would reverse the elements on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/", Order:=1)>  _
        Public arg1 As ZALVORO.GpnCondutorWS.propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both arguments are required to fill the request in one step. The parameterless
        ''' constructor leaves both fields Nothing.
        ''' </summary>
        Public Sub New(ByVal arg0 As ZALVORO.GpnCondutorWS.condutorSuspensoED, ByVal arg1 As ZALVORO.GpnCondutorWS.propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for geraPdfConsultaCondutor. It sends a condutorGpnED followed by one Boolean flag.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="geraPdfConsultaCondutor", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class geraPdfConsultaCondutorRequest
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As ZALVORO.GpnCondutorWS.condutorGpnED
        
        ''' <summary>
        ''' Because the flag is a Boolean with no Specified counterpart, it is always serialized,
        ''' and it defaults to False when the parameterless constructor is used.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/", Order:=1)>  _
        Public arg1 As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnCondutorWS.condutorGpnED, ByVal arg1 As Boolean)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for consultaFormRenachAtivoPorCodIndiv. It has a single condutorGpnED body member.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaFormRenachAtivoPorCodIndiv", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaFormRenachAtivoPorCodIndivRequest
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As ZALVORO.GpnCondutorWS.condutorGpnED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnCondutorWS.condutorGpnED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for buscaCombinacaoCategorias. It wraps one condutorGpnED inside the
    ''' buscaCombinacaoCategorias element.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="buscaCombinacaoCategorias", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class buscaCombinacaoCategoriasRequest
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As ZALVORO.GpnCondutorWS.condutorGpnED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnCondutorWS.condutorGpnED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for consultaProcessosSiteCalmetec. It has a single condutorGpnED member at Order 0.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaProcessosSiteCalmetec", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaProcessosSiteCalmetecRequest
        
        ''' <summary>
        ''' Unqualified form means this child element is written without the service namespace, even
        ''' though the wrapper element carries it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As ZALVORO.GpnCondutorWS.condutorGpnED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnCondutorWS.condutorGpnED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for listaCondutorNroFormCNH. It has one condutorGpnED at Order 0.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="listaCondutorNroFormCNH", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class listaCondutorNroFormCNHRequest
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As ZALVORO.GpnCondutorWS.condutorGpnED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnCondutorWS.condutorGpnED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for consulta. Its wrapper element name is the bare word consulta, and its only
    ''' argument is a condutorGpnED.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaRequest
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As ZALVORO.GpnCondutorWS.condutorGpnED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnCondutorWS.condutorGpnED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for consulta. The return child of the consultaResponse wrapper is deserialized into a
    ''' single condutorGpnED.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaResponse1
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As ZALVORO.GpnCondutorWS.condutorGpnED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given condutorGpnED as the return value, mirroring how the serializer fills
        ''' the field when it reads a reply.
        ''' </summary>
        Public Sub New(ByVal [return] As ZALVORO.GpnCondutorWS.condutorGpnED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
End Namespace
