' Defines the request and response message contracts for a group of SOAP operations, with one
' class per message and a request class paired with a reply class for each operation. A caller
' fills a request object, usually through its argument constructor. WCF then writes the public
' fields as child elements of a single wrapper element named after the operation, and reads the
' reply into the matching response class, whose return field holds the result. Operations that
' return nothing have response classes with no fields. The classes share no state and need no call
' order, and each pair stands on its own. Option Strict Off allows implicit narrowing conversions
' and late binding anywhere in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace GpnProcessoPenalidadeWS
    
    ''' <summary>
    ''' Request for listaTipoDocumento. Because IsWrapped is true, the body fields are enclosed in
    ''' one element whose name comes from WrapperName and whose namespace comes from
    ''' WrapperNamespace. Renaming either value changes the message the service receives, even
    ''' though the class name is not sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaTipoDocumento", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaTipoDocumento1
        
        ''' <summary>
        ''' Order 0 makes arg0 the first child of the wrapper. When XmlSerializer formats the
        ''' message, Form Unqualified writes the element as plain arg0 with no namespace prefix.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing. XmlSerializer needs a public parameterless constructor so it can
        ''' create the object before filling its fields from incoming XML, so keep this constructor
        ''' even if nothing in the program calls it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the request in one step. The argument is stored exactly as given, with no checks.
        ''' A Nothing arg0 is then left out of the message under the default XmlElement settings,
        ''' because IsNullable is not set.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to listaTipoDocumento. Unlike most classes here, its name has no numeric suffix. What
    ''' links it to the operation in the message is the wrapper name listaTipoDocumentoResponse, not
    ''' the class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaTipoDocumentoResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaTipoDocumentoResponse
        
        ''' <summary>
        ''' Array field marked XmlElement("return"): each item becomes its own sibling return
        ''' element directly inside the wrapper, with no enclosing array element. For example, three
        ''' return elements in the reply produce a three-item array. An empty array and Nothing both
        ''' produce no return elements, so the other side cannot tell them apart.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As tipoDocumentoED
        
        ''' <summary>
        ''' The return array stays Nothing until it is filled from a reply. Code that reads it
        ''' directly should allow for Nothing before indexing or looping.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arrays are reference types, so this stores the caller's array itself. Later changes to
        ''' that array's items are visible through the return field.
        ''' </summary>
        Public Sub New(ByVal [return]() As tipoDocumentoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request with two body members. The wrapper element is named
    ''' encerraProcessoPenalidadePorReavaliacaoBloqueioLiberado, and its two children follow the
    ''' Order values given on the fields below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="encerraProcessoPenalidadePorReavaliacaoBloqueioLiberado", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class encerraProcessoPenalidadePorReavaliacaoBloqueioLiberado1
        
        ''' <summary>
        ''' Order 0 puts arg0 before arg1 in the wrapper. Swapping the Order values would reverse
        ''' the element sequence the service reads.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        ''' <summary>
        ''' Integer is a value type, so arg1 can never be Nothing and is always written. If it is
        ''' never assigned, it goes out as 0 rather than being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Integer
        
        ''' <summary>
        ''' Parameterless form leaves arg0 as Nothing and arg1 at 0. Both are sent in that state
        ''' unless they are set before the call.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both members in the same order they take in the message body: arg0 first, then
        ''' arg1.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED, ByVal arg1 As Integer)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply with no body members. It arrives as an empty wrapper element and carries no data; it
    ''' only marks that the operation replied.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="encerraProcessoPenalidadePorReavaliacaoBloqueioLiberadoResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class encerraProcessoPenalidadePorReavaliacaoBloqueioLiberadoResponse1
        
        ''' <summary>
        ''' The only member is the parameterless constructor, which the serializer uses to create
        ''' the empty reply object.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Single-argument request under the wrapper habilitaBotaoEmissaoPostal. Its field layout
    ''' matches other requests that take one processoPenalidadeED, so only the wrapper name tells
    ''' them apart in the message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="habilitaBotaoEmissaoPostal", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class habilitaBotaoEmissaoPostal1
        
        ''' <summary>
        ''' Sent as the unqualified arg0 child, first and only member of the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the argument without validation. What counts as a valid processoPenalidadeED is
        ''' not checked here.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for habilitaBotaoEmissaoPostal, carrying one acaoBotaoEmissaoPostalED result rather
    ''' than an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="habilitaBotaoEmissaoPostalResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class habilitaBotaoEmissaoPostalResponse1
        
        ''' <summary>
        ''' Single result element. If the reply has no return element, this field stays Nothing. If
        ''' more than one were present, it could hold only one of them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As acaoBotaoEmissaoPostalED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As acaoBotaoEmissaoPostalED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for consultaSimples, wrapping one processoPenalidadeED as arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimples1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for consultaSimples, which returns the same type it receives. The result is built from
    ''' the reply XML, so it is a separate object from the arg0 that was sent, and changing one does
    ''' not affect the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesResponse1
        
        ''' <summary>
        ''' Unlike the list replies, this return is a single element, so at most one
        ''' processoPenalidadeED is read back.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As processoPenalidadeED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for confirmaNotificacao, carrying two differently typed members in a fixed order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="confirmaNotificacao", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class confirmaNotificacao1
        
        ''' <summary>
        ''' First child of the wrapper, fixed by Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        ''' <summary>
        ''' Second child, fixed by Order 1. Being a reference type, arg1 can be Nothing, in which
        ''' case its element is left out while arg0 is still sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As eventoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both members. Passing Nothing for either is accepted here and only affects which
        ''' elements are written.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED, ByVal arg1 As eventoED)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for confirmaNotificacao, with no fields to read. It only shows that the call
    ''' completed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="confirmaNotificacaoResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class confirmaNotificacaoResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for cancelaNotificacaoPostal. Unlike the processoPenalidadeED requests, it sends an
    ''' andamentoProcessoED as arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaNotificacaoPostal", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class cancelaNotificacaoPostal1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As andamentoProcessoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As andamentoProcessoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for cancelaNotificacaoPostal, an empty wrapper element with no children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaNotificacaoPostalResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class cancelaNotificacaoPostalResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for carregaTipoDefesa, the only operation here whose argument is a dadosServicoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="carregaTipoDefesa", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class carregaTipoDefesa1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As dadosServicoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As dadosServicoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for carregaTipoDefesa, holding one tipoDefesaRecursoEnum value as return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="carregaTipoDefesaResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class carregaTipoDefesaResponse1
        
        ''' <summary>
        ''' Single unqualified return element. Its content follows whatever XML form
        ''' tipoDefesaRecursoEnum defines.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As tipoDefesaRecursoEnum
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As tipoDefesaRecursoEnum)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for consultaSePossuiProcessoAtivoNoGpn, wrapping one processoPenalidadeED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSePossuiProcessoAtivoNoGpn", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSePossuiProcessoAtivoNoGpn1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply that can hold several processoPenalidadeED results. Like listaTipoDocumentoResponse,
    ''' its class name has no numeric suffix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSePossuiProcessoAtivoNoGpnResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSePossuiProcessoAtivoNoGpnResponse
        
        ''' <summary>
        ''' Flattened array: each result is a separate return element inside the wrapper. No return
        ''' elements means nothing was found, or the array was empty or Nothing when written.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference as is. The array is not copied, so the caller and
        ''' this object share it.
        ''' </summary>
        Public Sub New(ByVal [return]() As processoPenalidadeED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for excluiAndamentoEventoManual, sending one andamentoProcessoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiAndamentoEventoManual", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiAndamentoEventoManual1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As andamentoProcessoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As andamentoProcessoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for excluiAndamentoEventoManual, returning an andamentoProcessoED. This is the same
    ''' type as the request argument but a different object once read from the reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiAndamentoEventoManualResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiAndamentoEventoManualResponse1
        
        ''' <summary>
        ''' Single return element. It stays Nothing if the reply leaves it out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As andamentoProcessoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As andamentoProcessoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for confirmaTermoCiencia, wrapping one processoPenalidadeED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="confirmaTermoCiencia", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class confirmaTermoCiencia1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for confirmaTermoCiencia, with no result fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="confirmaTermoCienciaResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class confirmaTermoCienciaResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for geraEmailEncerramentoProcesso, wrapping one processoPenalidadeED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraEmailEncerramentoProcesso", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class geraEmailEncerramentoProcesso1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for geraEmailEncerramentoProcesso, whose only result is text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraEmailEncerramentoProcessoResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class geraEmailEncerramentoProcessoResponse1
        
        ''' <summary>
        ''' String result. A missing return element leaves Nothing, while an empty element gives an
        ''' empty string, so a check for Nothing alone does not catch an empty result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for consultaProtocoloGPD, sending a protocoloGpdED as arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaProtocoloGPD", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaProtocoloGPD1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As protocoloGpdED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As protocoloGpdED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for consultaProtocoloGPD, returning a protocoloGpdED. This is the same type as the
    ''' request argument, read back as a new object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaProtocoloGPDResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaProtocoloGPDResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As protocoloGpdED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As protocoloGpdED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for retroagirDatasImpedimentoECumprimento, sending a retroagirDatasED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="retroagirDatasImpedimentoECumprimento", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class retroagirDatasImpedimentoECumprimento1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As retroagirDatasED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As retroagirDatasED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for retroagirDatasImpedimentoECumprimento. Its result has the same type as the request
    ''' argument, so the caller gets back a separately read retroagirDatasED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="retroagirDatasImpedimentoECumprimentoResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class retroagirDatasImpedimentoECumprimentoResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As retroagirDatasED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As retroagirDatasED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for cancelaTermoCiencia. Unlike confirmaTermoCiencia, which takes a
    ''' processoPenalidadeED, this one takes an andamentoProcessoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaTermoCiencia", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class cancelaTermoCiencia1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As andamentoProcessoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As andamentoProcessoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for cancelaTermoCiencia, an empty wrapper element with no children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaTermoCienciaResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class cancelaTermoCienciaResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for executa2ViaRequerimentoAntecipadoJari, wrapping one processoPenalidadeED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executa2ViaRequerimentoAntecipadoJari", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class executa2ViaRequerimentoAntecipadoJari1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for executa2ViaRequerimentoAntecipadoJari, carrying one pdfED in return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executa2ViaRequerimentoAntecipadoJariResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class executa2ViaRequerimentoAntecipadoJariResponse1
        
        ''' <summary>
        ''' Single result element. If the reply leaves it out, the field stays Nothing, so check it
        ''' before reading its contents.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pdfED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As pdfED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for instauraPenalidadeAutomatica. It is the only operation here that takes a
    ''' processoPenalidadePesquisaED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="instauraPenalidadeAutomatica", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class instauraPenalidadeAutomatica1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadePesquisaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As processoPenalidadePesquisaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for instauraPenalidadeAutomatica. The service returns no data, only the wrapper
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="instauraPenalidadeAutomaticaResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class instauraPenalidadeAutomaticaResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for listaHistoricoProcesso, wrapping one processoPenalidadeED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHistoricoProcesso", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHistoricoProcesso1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for listaHistoricoProcesso, holding zero or more historicoProcessoED entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHistoricoProcessoResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHistoricoProcessoResponse
        
        ''' <summary>
        ''' Each entry arrives as its own return element, and the array keeps them in the order they
        ''' appear in the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As historicoProcessoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As historicoProcessoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for executaEmissaoRequerimentoAntecipado, wrapping one processoPenalidadeED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executaEmissaoRequerimentoAntecipado", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class executaEmissaoRequerimentoAntecipado1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for executaEmissaoRequerimentoAntecipado. Like the reply for
    ''' executa2ViaRequerimentoAntecipadoJari, it returns a single pdfED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executaEmissaoRequerimentoAntecipadoResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class executaEmissaoRequerimentoAntecipadoResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pdfED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As pdfED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for consultaAndamentoEventoManual, sending one andamentoProcessoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaAndamentoEventoManual", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaAndamentoEventoManual1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As andamentoProcessoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As andamentoProcessoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for consultaAndamentoEventoManual, returning an andamentoProcessoED read from the
    ''' reply as a new object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaAndamentoEventoManualResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaAndamentoEventoManualResponse1
        
        ''' <summary>
        ''' Single return element. It stays Nothing when the reply has no return child.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As andamentoProcessoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As andamentoProcessoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
End Namespace
