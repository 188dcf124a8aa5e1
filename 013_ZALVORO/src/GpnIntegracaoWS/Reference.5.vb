' Declares the wrapped SOAP message types that WCF uses for the GpnIntegracaoWS operations, with
' one class per request or reply body. A caller builds a request object, usually through its
' one-argument constructor. The channel then serialises it as a single element named by
' WrapperName in the service namespace, with the class fields as child elements. Every request
' class holds exactly one body part, arg0, which is a kgpn001DProcessoPenalidadeED, a
' kgpn002DCumprimentoPenaCondutorED, an array of the former, or a Long. Reply classes either have
' no members or a single part named return. Instances share no state, and the only ordering needed
' is that arg0 is set before the send.
Imports System.Xml.Serialization

Namespace GpnIntegracaoWS
    
    ''' <summary>
    ''' Reply type with no body members, so the wrapper element arrives empty and a normal return
    ''' only tells the caller that the operation finished. Because IsWrapped is true, WCF matches
    ''' the reply by the WrapperName element in the service namespace, and the class name never
    ''' appears in the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraConfirmaNotifImposicaoResponse", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class alteraConfirmaNotifImposicaoResponse1
        
        ''' <summary>
        ''' A public parameterless constructor lets the message formatter create the instance before
        ''' reading the body into it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for alteraSituacaoEStatusProcessoIntegracao. Renaming the class leaves the XML
    ''' unchanged, while editing WrapperName changes the element the service receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraSituacaoEStatusProcessoIntegracao", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class alteraSituacaoEStatusProcessoIntegracao1
        
        ''' <summary>
        ''' This is the only body part, and Order 0 places it first in the wrapper; a member added
        ''' later needs a distinct, higher Order to be written after it. Unqualified form writes
        ''' arg0 without a namespace even though the wrapper element is namespaced.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://service.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As kgpn001DProcessoPenalidadeED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing, which the XmlSerializer writes by omitting the element, so a
        ''' request sent this way reaches the service with an empty wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the argument to arg0 without any check, so passing Nothing is accepted and gives
        ''' the same empty wrapper as the parameterless constructor.
        ''' </summary>
        Public Sub New(ByVal arg0 As kgpn001DProcessoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for alteraSituacaoEStatusProcessoIntegracao; it has no field, so nothing beyond
    ''' completion can be reported through this object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraSituacaoEStatusProcessoIntegracaoResponse", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class alteraSituacaoEStatusProcessoIntegracaoResponse1
        
        ''' <summary>
        ''' There is nothing to initialise, since the type carries no fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for incluiProcessoIntegracao, with the same one-part layout as the other
    ''' kgpn001DProcessoPenalidadeED requests; only WrapperName tells them apart on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiProcessoIntegracao", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class incluiProcessoIntegracao1
        
        ''' <summary>
        ''' Written as one unqualified arg0 element at Order 0, or left out entirely when Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://service.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As kgpn001DProcessoPenalidadeED
        
        ''' <summary>
        ''' Used when reading; arg0 remains Nothing until the body is deserialised.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The field stays public, so callers may still replace arg0 after construction, and
        ''' whatever value is present at send time is what gets written.
        ''' </summary>
        Public Sub New(ByVal arg0 As kgpn001DProcessoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for incluiProcessoIntegracao; a successful call returns no identifier and no
    ''' echo of the included object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiProcessoIntegracaoResponse", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class incluiProcessoIntegracaoResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for consultaEtapasRenach, the only request here whose body part is a number rather
    ''' than an object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaEtapasRenach", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class consultaEtapasRenach1
        
        ''' <summary>
        ''' Long is a value type, so arg0 always has a value and is always written. Because it
        ''' defaults to 0, an unset request sends arg0 with value 0, and the service cannot tell it
        ''' apart from an explicit zero.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://service.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As Long
        
        ''' <summary>
        ''' Leaves arg0 at 0, not Nothing, because a Long cannot be empty.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Example: New consultaEtapasRenach1(42) puts a single arg0 element holding 42 inside the
        ''' consultaEtapasRenach wrapper.
        ''' </summary>
        Public Sub New(ByVal arg0 As Long)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply carrying the list result of consultaEtapasRenach as repeated elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaEtapasRenachResponse", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class consultaEtapasRenachResponse
        
        ''' <summary>
        ''' A named XmlElement on an array writes each item as its own sibling return element
        ''' directly in the wrapper, with no enclosing list element, and reading gathers them in
        ''' document order. Example: three return elements give an array of length 3. Both Nothing
        ''' and an empty array are written as no return elements at all.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://service.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As kgpn003DEtapaRenachED
        
        ''' <summary>
        ''' Used when reading the reply; [return] is Nothing until the body is deserialised.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Brackets are needed because return is a Visual Basic keyword. The array is stored by
        ''' reference, so later edits to its elements show in this object.
        ''' </summary>
        Public Sub New(ByVal [return]() As kgpn003DEtapaRenachED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for alteraGravandoNulos; its body matches incluiProcessoIntegracao1 exactly, so any
    ''' difference in behaviour comes from the operation that the wrapper name selects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraGravandoNulos", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class alteraGravandoNulos1
        
        ''' <summary>
        ''' A Nothing arg0 is omitted rather than sent as a nil element, since IsNullable is not set
        ''' on XmlElementAttribute.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://service.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As kgpn001DProcessoPenalidadeED
        
        ''' <summary>
        ''' Creates an empty request, either for the formatter or for callers that fill arg0 later.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As kgpn001DProcessoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for alteraStatusProcessoIntegracao; it differs from
    ''' alteraSituacaoEStatusProcessoIntegracao1 only in WrapperName.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraStatusProcessoIntegracao", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class alteraStatusProcessoIntegracao1
        
        ''' <summary>
        ''' The field name arg0 is also the XML element name, since XmlElementAttribute gives no
        ''' explicit name here; renaming the field would rename the element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://service.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As kgpn001DProcessoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As kgpn001DProcessoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for alteraStatusProcessoIntegracao, read only to confirm that the call returned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraStatusProcessoIntegracaoResponse", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class alteraStatusProcessoIntegracaoResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for incluiCumprimentoCondutor, whose body part is a
    ''' kgpn002DCumprimentoPenaCondutorED instead of the kgpn001DProcessoPenalidadeED used by most
    ''' requests here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiCumprimentoCondutor", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class incluiCumprimentoCondutor1
        
        ''' <summary>
        ''' The same serialisation rules apply as for the other arg0 fields; only the content type
        ''' of the element changes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://service.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As kgpn002DCumprimentoPenaCondutorED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the argument directly; passing Nothing sends an empty wrapper.
        ''' </summary>
        Public Sub New(ByVal arg0 As kgpn002DCumprimentoPenaCondutorED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for incluiCumprimentoCondutor with no body, so the included record is not returned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiCumprimentoCondutorResponse", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class incluiCumprimentoCondutorResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Batch form of incluiProcessoIntegracao: the body is an array, so several
    ''' kgpn001DProcessoPenalidadeED items travel in one message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiProcessoIntegracaoLista", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class incluiProcessoIntegracaoLista
        
        ''' <summary>
        ''' The explicit "arg0" name on an array field makes each item a separate sibling arg0
        ''' element inside the wrapper, with no container element. Example: an array of two items is
        ''' written as two arg0 elements, while Nothing and an empty array both write none.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://service.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As kgpn001DProcessoPenalidadeED
        
        ''' <summary>
        ''' arg0 is Nothing after this constructor, so a request sent as is holds no items.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference, not a copy, so items changed after construction but
        ''' before sending are the ones written.
        ''' </summary>
        Public Sub New(ByVal arg0() As kgpn001DProcessoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for alteraCumprimentoCondutor with a single kgpn002DCumprimentoPenaCondutorED part.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraCumprimentoCondutor", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class alteraCumprimentoCondutor1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://service.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As kgpn002DCumprimentoPenaCondutorED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As kgpn002DCumprimentoPenaCondutorED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for alteraCumprimentoCondutor; the updated record is not sent back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraCumprimentoCondutorResponse", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class alteraCumprimentoCondutorResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for listaProcessoIntegracao. A single object is sent, while
    ''' listaProcessoIntegracaoResponse holds an array, so one object in can come back as zero or
    ''' more objects out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaProcessoIntegracao", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class listaProcessoIntegracao1
        
        ''' <summary>
        ''' Unlike incluiProcessoIntegracaoLista, this arg0 is a single object, so exactly one arg0
        ''' element is written when it is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://service.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As kgpn001DProcessoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As kgpn001DProcessoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for listaProcessoIntegracao, holding its results as repeated return elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaProcessoIntegracaoResponse", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class listaProcessoIntegracaoResponse
        
        ''' <summary>
        ''' The elements are read into an array in document order: a reply with five return elements
        ''' yields five items, and the order of the XML is the order of the array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://service.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As kgpn001DProcessoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' [return] is bracketed because return is a keyword, and the array reference is kept as
        ''' given.
        ''' </summary>
        Public Sub New(ByVal [return]() As kgpn001DProcessoPenalidadeED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for alteraCumprimentoCondutorNamedQuery; its body is identical to
    ''' alteraCumprimentoCondutor1, so only WrapperName selects the operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraCumprimentoCondutorNamedQuery", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class alteraCumprimentoCondutorNamedQuery1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://service.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As kgpn002DCumprimentoPenaCondutorED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As kgpn002DCumprimentoPenaCondutorED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for alteraCumprimentoCondutorNamedQuery.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraCumprimentoCondutorNamedQueryResponse", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class alteraCumprimentoCondutorNamedQueryResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for solicitaAtualizacaoBCA with no body members, so the caller learns only that the
    ''' call returned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="solicitaAtualizacaoBCAResponse", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class solicitaAtualizacaoBCAResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for altera. The short wrapper name must match exactly, since WCF compares it as the
    ''' element's local name within the service namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class altera1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://service.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As kgpn001DProcessoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As kgpn001DProcessoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for altera.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class alteraResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for alteraProcessoNamedQuery, with the same one-part body as altera1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraProcessoNamedQuery", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class alteraProcessoNamedQuery1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://service.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As kgpn001DProcessoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As kgpn001DProcessoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for alteraProcessoNamedQuery.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraProcessoNamedQueryResponse", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class alteraProcessoNamedQueryResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for consultaCumprimentoCondutor, carrying one object rather than a list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaCumprimentoCondutorResponse", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class consultaCumprimentoCondutorResponse1
        
        ''' <summary>
        ''' Unlike the list replies, return here is a single object with no explicit element name,
        ''' so the element takes the field's name. At most one element is read, and a reply without
        ''' it leaves the field Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://service.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As kgpn002DCumprimentoPenaCondutorED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Brackets let the keyword return serve as both the field name and the parameter name.
        ''' </summary>
        Public Sub New(ByVal [return] As kgpn002DCumprimentoPenaCondutorED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for consultaProcessoIntegracao, sending one kgpn001DProcessoPenalidadeED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaProcessoIntegracao", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class consultaProcessoIntegracao1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://service.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As kgpn001DProcessoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As kgpn001DProcessoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for listaProcessosRecolhimentoCondutor; one object goes in, and
    ''' listaProcessosRecolhimentoCondutorResponse brings back an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaProcessosRecolhimentoCondutor", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class listaProcessosRecolhimentoCondutor1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://service.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As kgpn001DProcessoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As kgpn001DProcessoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for listaProcessosRecolhimentoCondutor, with the same repeated return layout as
    ''' listaProcessoIntegracaoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaProcessosRecolhimentoCondutorResponse", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class listaProcessosRecolhimentoCondutorResponse
        
        ''' <summary>
        ''' Each return element becomes one array item, in document order; Nothing and an empty
        ''' array look the same on the wire, as both write no elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://service.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As kgpn001DProcessoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As kgpn001DProcessoPenalidadeED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for alteraCumprimentoCondutorGravandoNulos; it has the same
    ''' kgpn002DCumprimentoPenaCondutorED body as alteraCumprimentoCondutor1 and is told apart only
    ''' by WrapperName.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraCumprimentoCondutorGravandoNulos", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class alteraCumprimentoCondutorGravandoNulos1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://service.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As kgpn002DCumprimentoPenaCondutorED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As kgpn002DCumprimentoPenaCondutorED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for alteraSituacaoProcessoIntegracao, whose reply is the empty
    ''' alteraSituacaoProcessoIntegracaoResponse1 that follows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraSituacaoProcessoIntegracao", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class alteraSituacaoProcessoIntegracao1
        
        ''' <summary>
        ''' Written as an unqualified arg0 element at Order 0, and omitted when Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://service.example/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As kgpn001DProcessoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As kgpn001DProcessoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for alteraSituacaoProcessoIntegracao; as with the other empty replies, only the
    ''' arrival of the reply carries information.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraSituacaoProcessoIntegracaoResponse", WrapperNamespace:="http://service.example/", IsWrapped:=true)>  _
    Public Class alteraSituacaoProcessoIntegracaoResponse1
        
        ''' <summary>
        ''' There are no fields to set, so construction is all the formatter needs before reading
        ''' the empty wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
End Namespace
