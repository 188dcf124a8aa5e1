' Defines the request and reply message shapes for a set of remote service operations, with one
' wrapped request class and one wrapped reply class per operation. Each request holds at most one
' body part, a payload object that travels inside a wrapper element named after the operation.
' Each reply either holds a single return part or holds nothing at all. A caller fills a request
' through its one-argument constructor, sends it, and reads the return field of the matching
' reply. The classes share no state and need no particular call order.
Imports System.Xml.Serialization


Namespace SitTalonarioWS
    
    ''' <summary>
    ''' Request message for the excluiAuto operation. Because IsWrapped is true, the body is written
    ''' as one excluiAuto element in the service namespace, and the payload element sits inside it.
    ''' DebuggerStepThrough makes the debugger step over these trivial members instead of stopping
    ''' in them.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="excluiAuto", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class excluiAuto1
        
        ''' <summary>
        ''' Order 0 makes this the first and only body part. Unqualified form writes the child
        ''' element as plain autoPesqED with no namespace, even though its wrapper is
        ''' namespace-qualified, so a payload set to Nothing leaves only the empty wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0)>  _
        Public autoPesqED As autoPesqED
        
        ''' <summary>
        ''' Leaves autoPesqED as Nothing, so the message can be built empty and have its field
        ''' filled in afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter has the same name as the field, so Me. is needed to reach the field;
        ''' without it the assignment would only copy the parameter onto itself.
        ''' </summary>
        Public Sub New(ByVal autoPesqED As autoPesqED)
            MyBase.New
            Me.autoPesqED = autoPesqED
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for excluiAuto. It declares no body member, so the wrapper element arrives empty and a
    ''' normal return carries no data back to the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiAutoResponse", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiAutoResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for consultaSimplesAuto. Unlike the other auto requests, which carry autoPesqED,
    ''' this one carries an autoED payload.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesAuto", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaSimplesAuto1
        
        ''' <summary>
        ''' The element name on the wire is taken from the field name, autoED. Renaming the field
        ''' changes the element the service sees.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public autoED As autoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's autoED reference directly, as given.
        ''' </summary>
        Public Sub New(ByVal autoED As autoED)
            MyBase.New
            Me.autoED = autoED
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for consultaSimplesAuto, which carries back a single autoED in its return part.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesAutoResponse", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class consultaSimplesAutoResponse1
        
        ''' <summary>
        ''' The square brackets escape the Visual Basic keyword Return, so the field can be named
        ''' return and match the element that the reply contains.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0)>  _
        Public [return] As autoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Escaping is needed on the parameter as well as on the field. Me.[return] selects the
        ''' field, and the bare [return] is the argument.
        ''' </summary>
        Public Sub New(ByVal [return] As autoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for reavaliaAuto. It has the same autoPesqED payload as excluiAuto, incluiAuto and
    ''' listaAuto, so only the wrapper name tells the service which operation is meant.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="reavaliaAuto", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class reavaliaAuto1
        
        ''' <summary>
        ''' Unqualified autoPesqED element in body position 0, the same element layout as the other
        ''' autoPesqED requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public autoPesqED As autoPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single payload. No check is made, so passing Nothing produces a request with an
        ''' empty wrapper.
        ''' </summary>
        Public Sub New(ByVal autoPesqED As autoPesqED)
            MyBase.New
            Me.autoPesqED = autoPesqED
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for reavaliaAuto with no body members. Only the wrapper name reavaliaAutoResponse
    ''' identifies the reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="reavaliaAutoResponse", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class reavaliaAutoResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for listaTalao. Its payload, talaoPesqED, is also the type the reply returns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaTalao", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class listaTalao1
        
        ''' <summary>
        ''' The talaoPesqED field becomes an unqualified element of the same name, placed directly
        ''' under the listaTalao wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0)>  _
        Public talaoPesqED As talaoPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the request in one step. This has the same effect as using the parameterless
        ''' constructor and then setting the field.
        ''' </summary>
        Public Sub New(ByVal talaoPesqED As talaoPesqED)
            MyBase.New
            Me.talaoPesqED = talaoPesqED
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for listaTalao. The result comes back as one talaoPesqED object, not as an array.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="listaTalaoResponse", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class listaTalaoResponse1
        
        ''' <summary>
        ''' Holds the returned talaoPesqED. It stays Nothing when the reply has no return element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As talaoPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a reply that already holds its result. The [return] brackets are needed here for
        ''' the same keyword reason as on the field.
        ''' </summary>
        Public Sub New(ByVal [return] As talaoPesqED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for consultaSimplesLoteAuto. This is one of seven requests here whose only payload
    ''' is a loteAutoED.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesLoteAuto", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class consultaSimplesLoteAuto1
        
        ''' <summary>
        ''' The loteAutoED element is written without a namespace, at order 0, inside the
        ''' consultaSimplesLoteAuto wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public loteAutoED As loteAutoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the lot payload. The same loteAutoED instance can be passed to several of the lot
        ''' requests, because each one only keeps a reference to it.
        ''' </summary>
        Public Sub New(ByVal loteAutoED As loteAutoED)
            MyBase.New
            Me.loteAutoED = loteAutoED
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for consultaSimplesLoteAuto, which returns one loteAutoED.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesLoteAutoResponse", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaSimplesLoteAutoResponse1
        
        ''' <summary>
        ''' Receives the loteAutoED read from the return element of the reply body.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0)>  _
        Public [return] As loteAutoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Creates the reply already filled with the given loteAutoED.
        ''' </summary>
        Public Sub New(ByVal [return] As loteAutoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for consultaRelatorioRSIT011. The class name ends in an extra 1, but the name on the
    ''' wire is fixed by WrapperName and does not depend on the class name.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaRelatorioRSIT011", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaRelatorioRSIT0111
        
        ''' <summary>
        ''' The field is spelled rSIT011PesqED while its type is spelled rsit011PesqED. Visual Basic
        ''' ignores that difference in case, but XML does not, so the element is written with the
        ''' field's exact capitalization.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0)>  _
        Public rSIT011PesqED As rsit011PesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter spelling matches the field, so Me. is needed here, as in the other
        ''' one-argument constructors.
        ''' </summary>
        Public Sub New(ByVal rSIT011PesqED As rsit011PesqED)
            MyBase.New
            Me.rSIT011PesqED = rSIT011PesqED
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for consultaRelatorioRSIT011. It returns the same rsit011PesqED type that the request
    ''' sends.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaRelatorioRSIT011Response", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class consultaRelatorioRSIT011Response1
        
        ''' <summary>
        ''' The returned rsit011PesqED is read from an unqualified return element, which is the
        ''' first and only body part of the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As rsit011PesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the reply with its result in place.
        ''' </summary>
        Public Sub New(ByVal [return] As rsit011PesqED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for finalizaLoteAuto, which also carries a loteAutoED payload.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="finalizaLoteAuto", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class finalizaLoteAuto1
        
        ''' <summary>
        ''' A single unqualified loteAutoED element at order 0. Adding another body member would
        ''' need its own Order value to fix where it appears in the message.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0)>  _
        Public loteAutoED As loteAutoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the lot to send. The field can also be assigned directly, since it is public.
        ''' </summary>
        Public Sub New(ByVal loteAutoED As loteAutoED)
            MyBase.New
            Me.loteAutoED = loteAutoED
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for finalizaLoteAuto. It is empty, so the call returns no lot data.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="finalizaLoteAutoResponse", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class finalizaLoteAutoResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for reavaliaLoteAuto, with the same loteAutoED payload as the other lot requests.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="reavaliaLoteAuto", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class reavaliaLoteAuto1
        
        ''' <summary>
        ''' The loteAutoED payload element, unqualified, inside the reavaliaLoteAuto wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0)>  _
        Public loteAutoED As loteAutoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps the given loteAutoED for sending.
        ''' </summary>
        Public Sub New(ByVal loteAutoED As loteAutoED)
            MyBase.New
            Me.loteAutoED = loteAutoED
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for reavaliaLoteAuto. It holds no fields, so there is nothing to read from it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="reavaliaLoteAutoResponse", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class reavaliaLoteAutoResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for bloqueia. Although its name has no "Lote" in it, it carries a loteAutoED, just
    ''' as desbloqueia does.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="bloqueia", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class bloqueia1
        
        ''' <summary>
        ''' The loteAutoED element is placed directly under the bloqueia wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public loteAutoED As loteAutoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the loteAutoED argument in the field of the same name.
        ''' </summary>
        Public Sub New(ByVal loteAutoED As loteAutoED)
            MyBase.New
            Me.loteAutoED = loteAutoED
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for bloqueia. Its wrapper element bloqueiaResponse has no children.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="bloqueiaResponse", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class bloqueiaResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for consultaTalao. It carries a talaoED, and the reply returns a talaoED as well.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaTalao", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaTalao1
        
        ''' <summary>
        ''' Unqualified talaoED element, the single body part at position 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public talaoED As talaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets talaoED. Qualifying with Me. avoids assigning the parameter to itself.
        ''' </summary>
        Public Sub New(ByVal talaoED As talaoED)
            MyBase.New
            Me.talaoED = talaoED
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for consultaTalao, which returns one talaoED.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaTalaoResponse", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaTalaoResponse1
        
        ''' <summary>
        ''' Holds the talaoED read from the return element. It is Nothing if that element was
        ''' absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0)>  _
        Public [return] As talaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the reply around the given talaoED.
        ''' </summary>
        Public Sub New(ByVal [return] As talaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for listaLocal. Its single payload is a temLocalED; the field is named localED, and
    ''' the element on the wire takes that field name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaLocal", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaLocal1
        
        ''' <summary>
        ''' The element on the wire is localED, not temLocalED, because the field name decides the
        ''' element name and the type name does not.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public localED As temLocalED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the one temLocalED that is sent as the query.
        ''' </summary>
        Public Sub New(ByVal localED As temLocalED)
            MyBase.New
            Me.localED = localED
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for listaLocal. It is the only reply here without the trailing 1 in its class name,
    ''' and the only one whose return is an array.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="listaLocalResponse", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class listaLocalResponse
        
        ''' <summary>
        ''' Naming the element "return" in XmlElementAttribute turns the array into repeated sibling
        ''' elements with no enclosing element. For example, an array of two items is written as two
        ''' return elements directly inside listaLocalResponse. With Nothing, no return element is
        ''' written.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As temLocalED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference rather than a copy of it, so later changes to that
        ''' array are visible through the field.
        ''' </summary>
        Public Sub New(ByVal [return]() As temLocalED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for consultaLoteAuto, another loteAutoED request. It is told apart from the others
    ''' only by the consultaLoteAuto wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaLoteAuto", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaLoteAuto1
        
        ''' <summary>
        ''' Unqualified loteAutoED element at order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public loteAutoED As loteAutoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the lot payload before sending.
        ''' </summary>
        Public Sub New(ByVal loteAutoED As loteAutoED)
            MyBase.New
            Me.loteAutoED = loteAutoED
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for consultaLoteAuto, which returns one loteAutoED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaLoteAutoResponse", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class consultaLoteAutoResponse1
        
        ''' <summary>
        ''' The returned loteAutoED is read from the return element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0)>  _
        Public [return] As loteAutoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the reply holding the given loteAutoED.
        ''' </summary>
        Public Sub New(ByVal [return] As loteAutoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for incluiAuto. It sends an autoPesqED, and the reply returns an autoPesqED as well.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiAuto", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiAuto1
        
        ''' <summary>
        ''' autoPesqED element, unqualified, as the first body part of the request.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0)>  _
        Public autoPesqED As autoPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the autoPesqED to send.
        ''' </summary>
        Public Sub New(ByVal autoPesqED As autoPesqED)
            MyBase.New
            Me.autoPesqED = autoPesqED
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for incluiAuto, which returns an autoPesqED. This differs from excluiAuto and
    ''' reavaliaAuto, whose replies are empty.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiAutoResponse", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class incluiAutoResponse1
        
        ''' <summary>
        ''' Holds the autoPesqED read from the return element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0)>  _
        Public [return] As autoPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the reply around the given autoPesqED.
        ''' </summary>
        Public Sub New(ByVal [return] As autoPesqED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for listaAuto, which sends an autoPesqED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaAuto", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaAuto1
        
        ''' <summary>
        ''' Unqualified autoPesqED element inside the listaAuto wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public autoPesqED As autoPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the autoPesqED payload.
        ''' </summary>
        Public Sub New(ByVal autoPesqED As autoPesqED)
            MyBase.New
            Me.autoPesqED = autoPesqED
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for listaAuto. Despite the operation name, it returns a single autoPesqED and not an
    ''' array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaAutoResponse", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class listaAutoResponse1
        
        ''' <summary>
        ''' The single autoPesqED result, read from the return element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0)>  _
        Public [return] As autoPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the reply around the given autoPesqED.
        ''' </summary>
        Public Sub New(ByVal [return] As autoPesqED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for desbloqueia, which carries a loteAutoED, just as bloqueia does.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="desbloqueia", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class desbloqueia1
        
        ''' <summary>
        ''' loteAutoED element in body position 0 under the desbloqueia wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0)>  _
        Public loteAutoED As loteAutoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the lot to send.
        ''' </summary>
        Public Sub New(ByVal loteAutoED As loteAutoED)
            MyBase.New
            Me.loteAutoED = loteAutoED
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for desbloqueia.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="desbloqueiaResponse", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class desbloqueiaResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for editaLoteAuto, the last of the requests with a loteAutoED payload.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="editaLoteAuto", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class editaLoteAuto1
        
        ''' <summary>
        ''' Unqualified loteAutoED element inside the editaLoteAuto wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0)>  _
        Public loteAutoED As loteAutoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the lot to send.
        ''' </summary>
        Public Sub New(ByVal loteAutoED As loteAutoED)
            MyBase.New
            Me.loteAutoED = loteAutoED
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for editaLoteAuto. The payload sent in the request is not returned.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="editaLoteAutoResponse", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class editaLoteAutoResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for consultaImagem. It sends a sitTemImagemED in a field named imagemED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaImagem", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class consultaImagem1
        
        ''' <summary>
        ''' The field name imagemED, not the type name, becomes the element name on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0)>  _
        Public imagemED As sitTemImagemED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the sitTemImagemED to send.
        ''' </summary>
        Public Sub New(ByVal imagemED As sitTemImagemED)
            MyBase.New
            Me.imagemED = imagemED
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for consultaImagem, which returns one sitTemImagemED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaImagemResponse", WrapperNamespace:="http://remote.sit.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaImagemResponse1
        
        ''' <summary>
        ''' Holds the returned sitTemImagemED. It is Nothing when the reply has no return element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.sit.teltalix.com/", Order:=0)>  _
        Public [return] As sitTemImagemED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the reply around the given sitTemImagemED.
        ''' </summary>
        Public Sub New(ByVal [return] As sitTemImagemED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
End Namespace
