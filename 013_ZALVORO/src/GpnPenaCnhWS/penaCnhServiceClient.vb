' Defines the request and response message contracts that a WCF client exchanges with the penacnh
' SOAP service. Each request class carries the operation's arguments in arg0, plus arg1 for one
' operation, and each response class carries the reply in a field named return. On sending, WCF
' writes a wrapper element named by WrapperName in the service namespace and places the body
' members inside it in ascending Order. On receipt, it reads that shape back into a new instance.
' The classes share no state, and DebuggerStepThrough makes the debugger step over their
' constructors.
Imports System.Security.Permissions
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace GpnPenaCnhWS
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaCadastradaOuIncluiResponse", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaCadastradaOuIncluiResponse1
        
        ''' <summary>
        ''' The consultaCadastradaOuInclui reply is one unqualified return element inside the
        ''' consultaCadastradaOuIncluiResponse wrapper. If the service omits that element, the field
        ''' keeps its default of Nothing, so check it before use.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As penaCnhED
        
        ''' <summary>
        ''' The empty constructor lets the message layer create a blank instance and then fill the
        ''' field from the incoming body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This overload builds a complete message in one call. It is the usual way to set the
        ''' reply when constructing a response by hand, for example in tests.
        ''' </summary>
        Public Sub New(ByVal [return] As penaCnhED)
            MyBase.New
            ' Return is a Visual Basic keyword, so the field and the parameter need brackets. Me.
            ' picks the field over the parameter of the same name, and without it the assignment
            ' would do nothing.
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class inclui1
        
        ''' <summary>
        ''' The inclui request sends its single penaCnhED as the unqualified arg0 element under the
        ''' inclui wrapper. Order 0 makes it the first and only body part.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As penaCnhED
        
        ''' <summary>
        ''' This constructor is needed so the message layer can instantiate the contract without
        ''' arguments. Callers using it must assign arg0 before sending, or an empty argument goes
        ''' out.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Passing the argument here is the same as assigning arg0 after the empty constructor.
        ''' </summary>
        Public Sub New(ByVal arg0 As penaCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class incluiResponse1
        
        ''' <summary>
        ''' The attributes are listed in the opposite order from the previous class. The order of
        ''' attributes in source has no effect on the XML written or read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As penaCnhED
        
        ''' <summary>
        ''' Required for deserialization of the incoming incluiResponse body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The reply type matches the request type, so a penaCnhED sent through inclui comes back
        ''' as a penaCnhED here.
        ''' </summary>
        Public Sub New(ByVal [return] As penaCnhED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaSimples1
        
        ''' <summary>
        ''' consultaSimples has the same body shape as inclui, one penaCnhED in arg0. Only the
        ''' wrapper element name tells the two operations apart on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As penaCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the argument to be serialized into the consultaSimples wrapper.
        ''' </summary>
        Public Sub New(ByVal arg0 As penaCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaSimplesResponse1
        
        ''' <summary>
        ''' The consultaSimples reply is again a single penaCnhED. A missing return element leaves
        ''' this field as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As penaCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the reply field directly, bypassing deserialization.
        ''' </summary>
        Public Sub New(ByVal [return] As penaCnhED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaQuantidadeAulas", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaQuantidadeAulas1
        
        ''' <summary>
        ''' consultaQuantidadeAulas takes an examePenaCnhED instead of a penaCnhED. Giving arg0 the
        ''' wrong type would not compile, because the field is strongly typed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As examePenaCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the examePenaCnhED that becomes arg0 in the outgoing message.
        ''' </summary>
        Public Sub New(ByVal arg0 As examePenaCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaQuantidadeAulasResponse", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaQuantidadeAulasResponse1
        
        ''' <summary>
        ''' The response returns the same examePenaCnhED type that the request sent, read from the
        ''' return element of consultaQuantidadeAulasResponse.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As examePenaCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the examePenaCnhED reply.
        ''' </summary>
        Public Sub New(ByVal [return] As examePenaCnhED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPenaDefaultPorTipoProcessoPenalidade", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaPenaDefaultPorTipoProcessoPenalidade1
        
        ''' <summary>
        ''' Only this request has two body members. The serializer writes them by ascending Order,
        ''' so arg0 (Order 0) always comes before arg1 (Order 1). Renumbering them changes the
        ''' element sequence on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoProcessoPenalidadeED
        
        ''' <summary>
        ''' arg1 is an enumeration and therefore a value type, so it is never Nothing. A request
        ''' built with the empty constructor still sends arg1, holding the enum's zero default,
        ''' unless the caller sets it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As categoriaEnum
        
        ''' <summary>
        ''' After this constructor, arg0 is Nothing and arg1 is zero until both are assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both values are set together, in the same order as their Order numbers. Either argument
        ''' can still be changed afterwards, because the fields are public.
        ''' </summary>
        Public Sub New(ByVal arg0 As tipoProcessoPenalidadeED, ByVal arg1 As categoriaEnum)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPenaDefaultPorTipoProcessoPenalidadeResponse", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaPenaDefaultPorTipoProcessoPenalidadeResponse1
        
        ''' <summary>
        ''' The default-penalty lookup for a penalty process type and category replies with one
        ''' penaCnhED in the return element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As penaCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reply to consultaPenaDefaultPorTipoProcessoPenalidade.
        ''' </summary>
        Public Sub New(ByVal [return] As penaCnhED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaQuantidadeAulasHAB", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaQuantidadeAulasHAB1
        
        ''' <summary>
        ''' consultaQuantidadeAulasHAB has the same body as consultaQuantidadeAulas, one
        ''' examePenaCnhED in arg0. Only the wrapper name differs.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As examePenaCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the examePenaCnhED to be sent under the consultaQuantidadeAulasHAB wrapper.
        ''' </summary>
        Public Sub New(ByVal arg0 As examePenaCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaQuantidadeAulasHABResponse", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaQuantidadeAulasHABResponse1
        
        ''' <summary>
        ''' The HAB reply returns an examePenaCnhED, mirroring the non-HAB response.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As examePenaCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the examePenaCnhED returned by consultaQuantidadeAulasHAB.
        ''' </summary>
        Public Sub New(ByVal [return] As examePenaCnhED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisa", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class pesquisa1
        
        ''' <summary>
        ''' pesquisa sends one penaCnhED as arg0, like the other penaCnhED requests, but its
        ''' response is the only one here that returns an array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As penaCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single penaCnhED whose values are sent to pesquisa.
        ''' </summary>
        Public Sub New(ByVal arg0 As penaCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaResponse", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class pesquisaResponse
        
        ''' <summary>
        ''' Naming the element return in XmlElement makes each array item a repeated return element
        ''' directly inside pesquisaResponse, with no enclosing array element. For example, three
        ''' sibling return elements are read into an array of length 3. Until the array is filled,
        ''' the field is Nothing rather than an empty array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return]() As penaCnhED
        
        ''' <summary>
        ''' Creates a response whose array field is Nothing. Reading its Length before assignment
        ''' throws a NullReferenceException.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the array passed in as the reply. No items are added, removed or copied by this
        ''' constructor.
        ''' </summary>
        Public Sub New(ByVal [return]() As penaCnhED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPenaCadastrada", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaPenaCadastrada1
        
        ''' <summary>
        ''' consultaPenaCadastrada sends one penaCnhED in arg0, with the same unqualified element
        ''' form as the other requests.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As penaCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the penaCnhED to be serialized into the consultaPenaCadastrada wrapper.
        ''' </summary>
        Public Sub New(ByVal arg0 As penaCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPenaCadastradaResponse", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaPenaCadastradaResponse1
        
        ''' <summary>
        ''' A single penaCnhED comes back in the return element, not an array as in
        ''' pesquisaResponse.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As penaCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the consultaPenaCadastrada reply.
        ''' </summary>
        Public Sub New(ByVal [return] As penaCnhED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="obtemPenaGenerico", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class obtemPenaGenerico1
        
        ''' <summary>
        ''' obtemPenaGenerico is the first of four requests that send a processoPenalidadeED rather
        ''' than a penaCnhED. All four still reply with a penaCnhED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the processoPenalidadeED carried as arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="obtemPenaGenericoResponse", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class obtemPenaGenericoResponse1
        
        ''' <summary>
        ''' The reply to obtemPenaGenerico is one penaCnhED, read from the return element of
        ''' obtemPenaGenericoResponse.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As penaCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the penaCnhED reply.
        ''' </summary>
        Public Sub New(ByVal [return] As penaCnhED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPenaImposicao", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaPenaImposicao1
        
        ''' <summary>
        ''' consultaPenaImposicao has the same body shape as obtemPenaGenerico. The wrapper name
        ''' alone separates the two on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the processoPenalidadeED for consultaPenaImposicao.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPenaImposicaoResponse", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaPenaImposicaoResponse1
        
        ''' <summary>
        ''' Returns one penaCnhED. If the return element is missing, this field stays Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As penaCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the consultaPenaImposicao reply.
        ''' </summary>
        Public Sub New(ByVal [return] As penaCnhED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPenaDefaultCassacao", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaPenaDefaultCassacao1
        
        ''' <summary>
        ''' consultaPenaDefaultCassacao takes a processoPenalidadeED in arg0. The attribute order
        ''' here differs from the preceding requests, which does not change the serialized form.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the processoPenalidadeED sent to consultaPenaDefaultCassacao.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPenaDefaultCassacaoResponse", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaPenaDefaultCassacaoResponse1
        
        ''' <summary>
        ''' The reply is one penaCnhED inside the consultaPenaDefaultCassacaoResponse wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As penaCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the consultaPenaDefaultCassacao reply.
        ''' </summary>
        Public Sub New(ByVal [return] As penaCnhED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPenaDefaultParaProcesso", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaPenaDefaultParaProcesso1
        
        ''' <summary>
        ''' consultaPenaDefaultParaProcesso shares its request shape with the other
        ''' processoPenalidadeED operations, one unqualified arg0 at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the processoPenalidadeED for consultaPenaDefaultParaProcesso.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPenaDefaultParaProcessoResponse", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaPenaDefaultParaProcessoResponse1
        
        ''' <summary>
        ''' The last response again wraps a single penaCnhED as its return element. Like every reply
        ''' here except pesquisa's, it holds at most one value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As penaCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the penaCnhED returned by consultaPenaDefaultParaProcesso.
        ''' </summary>
        Public Sub New(ByVal [return] As penaCnhED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
End Namespace
