Option Strict Off
Option Explicit On

' Generated types this service's client needs and the other pieces of the folder lack, written
' from the operations' signatures (client methods, known types and callers), in the style of the
' sibling files.
Namespace HabRecRecolhimentoCnhWS
    
    ''' <summary>
    ''' Reply of alertaRecolhimento. It has no body members: a successful call yields nothing to read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alertaRecolhimentoResponse", WrapperNamespace:="http://recolhimentocnh.hab.servico.example/", IsWrapped:=true)>  _
    Public Class alertaRecolhimentoResponse1
        
        ''' <summary>
        ''' The wrapper namespace on this reply matches the service contract's namespace, not the
        ''' one every other message here uses. The deserializer only recognises an
        ''' alertaRecolhimentoResponse wrapper under that namespace, so both attributes must be kept
        ''' in step when either is changed.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for altera. The values travel as arg0 inside a altera wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class altera1
        
        ''' <summary>
        ''' Sole body member. Order 0 puts it first inside the wrapper. The Unqualified form writes
        ''' the arg0 element with no namespace, even though the body member attribute names one. The
        ''' other side matches the element by that unqualified name, so renaming the field or
        ''' changing the form changes the wire format.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        ''' <summary>
        ''' The message formatter needs this parameterless constructor when it reads a message. It
        ''' builds the object through it and then fills arg0 from the body. Removing it breaks
        ''' deserialization even if no caller uses it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given record as arg0 without checking it. A Nothing argument is allowed here
        ''' and simply yields a message whose arg0 has no content.
        ''' </summary>
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of altera. It has no body members: a successful call yields nothing to read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraResponse1
        
        ''' <summary>
        ''' Because the reply carries no body, a caller can only tell that altera failed through a
        ''' fault raised from the client call, never from a returned value.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for atribuiDataFragmentacao. The values travel as arg0 inside a
    ''' atribuiDataFragmentacao wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="atribuiDataFragmentacao", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class atribuiDataFragmentacao1
        
        ''' <summary>
        ''' Holds the record sent to atribuiDataFragmentacao. It uses the same element name, form
        ''' and order as the other single-record requests, so a recRecolhimentoCnhED built for one
        ''' operation can be passed unchanged to another.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        ''' <summary>
        ''' Needed by the formatter to create the request before filling arg0 when the message is
        ''' materialised from XML.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor used when the caller already has the record. It assigns arg0
        ''' directly and does nothing else.
        ''' </summary>
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of atribuiDataFragmentacao. It has no body members: a successful call yields nothing to
    ''' read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="atribuiDataFragmentacaoResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class atribuiDataFragmentacaoResponse1
        
        ''' <summary>
        ''' Empty reply. The client method returns as soon as the wrapper is read, so completion
        ''' without a fault is the only success signal.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for atualizaHomologacao. The values travel as arg0 inside a atualizaHomologacao
    ''' wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="atualizaHomologacao", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class atualizaHomologacao1
        
        ''' <summary>
        ''' Record passed to atualizaHomologacao, written as one unqualified arg0 element inside the
        ''' atualizaHomologacao wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        ''' <summary>
        ''' Parameterless form for the formatter. It leaves arg0 as Nothing until the body is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps the caller's record for sending. It performs no validation and leaves any field
        ''' rules to the service.
        ''' </summary>
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of atualizaHomologacao. It has no body members: a successful call yields nothing to read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="atualizaHomologacaoResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class atualizaHomologacaoResponse1
        
        ''' <summary>
        ''' The empty body means there is nothing to map back. Callers treat a return without a
        ''' fault as success.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for atualizaUltimoEncam. The values travel as arg0 inside a atualizaUltimoEncam
    ''' wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="atualizaUltimoEncam", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class atualizaUltimoEncam1
        
        ''' <summary>
        ''' Record passed to atualizaUltimoEncam. Order 0 is its position inside the wrapper. With a
        ''' single member it matters only if more members are added, because each would need a
        ''' distinct order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        ''' <summary>
        ''' Required for reading messages of this type. The formatter constructs first and assigns
        ''' arg0 afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the request from an existing record, storing it unchanged in arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of atualizaUltimoEncam. It has no body members: a successful call yields nothing to read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="atualizaUltimoEncamResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class atualizaUltimoEncamResponse1
        
        ''' <summary>
        ''' Reply with no body members. Any failure of atualizaUltimoEncam reaches the caller as a
        ''' fault, not as a value.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for buscaDuplicadosDoDia. The values travel as arg0 inside a
    ''' buscaDuplicadosDoDia wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="buscaDuplicadosDoDia", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class buscaDuplicadosDoDia1
        
        ''' <summary>
        ''' Search input for buscaDuplicadosDoDia. Its reply, buscaDuplicadosDoDiaResponse, is the
        ''' partial class at the end of this namespace and returns an array of records rather than
        ''' one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        ''' <summary>
        ''' Parameterless constructor kept for the formatter, which needs it to create the request
        ''' object when reading.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the search record as arg0. The same record type is used for both the filter sent
        ''' and the items returned.
        ''' </summary>
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of cancelaHomologacao. It has no body members: a successful call yields nothing to read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaHomologacaoResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class cancelaHomologacaoResponse1
        
        ''' <summary>
        ''' Pairs with the cancelaHomologacao1 request that the contract's cancelaHomologacao method
        ''' takes. The reply has no body, so only a fault signals failure.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for consultaArquivamento. The values travel as arg0 inside a
    ''' consultaArquivamento wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaArquivamento", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaArquivamento1
        
        ''' <summary>
        ''' Record sent to consultaArquivamento. The reply type differs: the result comes back as a
        ''' recExecucaoED, not a recRecolhimentoCnhED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        ''' <summary>
        ''' Lets the formatter create the request before assigning arg0 from the message body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps the caller's record, assigning it directly to arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of consultaArquivamento. The result arrives in a return element inside
    ''' consultaArquivamentoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaArquivamentoResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaArquivamentoResponse1
        
        ''' <summary>
        ''' Single result of consultaArquivamento. The bracketed name escapes the VB keyword Return,
        ''' and the element on the wire is named return. If the service omits the element, the field
        ''' stays Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As recExecucaoED
        
        ''' <summary>
        ''' The formatter creates the reply through this constructor and then assigns the return
        ''' field from the body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a reply holding the given result. It is mainly useful when constructing replies
        ''' outside a real call, since the formatter uses the parameterless form.
        ''' </summary>
        Public Sub New(ByVal [return] As recExecucaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for consultaCnhCofre. The values travel as arg0 inside a consultaCnhCofre
    ''' wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaCnhCofre", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaCnhCofre1
        
        ''' <summary>
        ''' Only request here that takes a recCnhCofreED. Its reply returns an array of the same
        ''' type, so one record acts as the filter for a list of matches.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recCnhCofreED
        
        ''' <summary>
        ''' Needed by the formatter to create the request when it is read from a message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the filter record to arg0 unchanged.
        ''' </summary>
        Public Sub New(ByVal arg0 As recCnhCofreED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of consultaCnhCofre. The result arrives in a return element inside
    ''' consultaCnhCofreResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaCnhCofreResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaCnhCofreResponse
        
        ''' <summary>
        ''' An array with an explicit element name is written as repeated return elements directly
        ''' inside consultaCnhCofreResponse, with no enclosing list element. For example, three
        ''' matches give three sibling return elements. A null or empty array writes none, so code
        ''' reading this field should handle Nothing as well as an empty array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As recCnhCofreED
        
        ''' <summary>
        ''' The formatter builds the reply here and then collects every return element found in the
        ''' body into the array.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference itself, not a copy. Later changes to the caller's array are
        ''' visible through this reply.
        ''' </summary>
        Public Sub New(ByVal [return]() As recCnhCofreED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for consultaSimples. The values travel as arg0 inside a consultaSimples wrapper
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimples1
        
        ''' <summary>
        ''' Record sent to consultaSimples. The reply returns a single record of the same type, not
        ''' a list.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        ''' <summary>
        ''' Parameterless constructor required when the formatter reads the request from XML.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the caller's record to arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of consultaSimples. The result arrives in a return element inside consultaSimplesResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesResponse1
        
        ''' <summary>
        ''' Single record returned by consultaSimples. It is Nothing if the reply contains no return
        ''' element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As recRecolhimentoCnhED
        
        ''' <summary>
        ''' Used by the formatter to create the reply before assigning return.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given record as the result.
        ''' </summary>
        Public Sub New(ByVal [return] As recRecolhimentoCnhED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for conta. The values travel as arg0 inside a conta wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="conta", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class conta1
        
        ''' <summary>
        ''' Record sent to conta. Its reply carries a Long, not a record.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        ''' <summary>
        ''' Needed by the formatter to create the request when reading.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps the caller's record in the conta request.
        ''' </summary>
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of conta. The result arrives in a return element inside contaResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaResponse1
        
        ''' <summary>
        ''' Long is a value type, so if the reply lacks a return element this field keeps its
        ''' default of 0. A reply of 0 and a missing element therefore look the same to the caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Long
        
        ''' <summary>
        ''' The formatter constructs the reply here; return stays 0 until the body is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the Long result directly.
        ''' </summary>
        Public Sub New(ByVal [return] As Long)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for desarquivaCNH. The values travel as arg0 inside a desarquivaCNH wrapper
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desarquivaCNH", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class desarquivaCNH1
        
        ''' <summary>
        ''' Record sent to desarquivaCNH. The contract pairs it with desarquivaCNHResponse1 as the
        ''' reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        ''' <summary>
        ''' Parameterless constructor for the formatter.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the record to send as arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for devolveCNH. The values travel as arg0 inside a devolveCNH wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="devolveCNH", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class devolveCNH1
        
        ''' <summary>
        ''' Record sent to devolveCNH. The matching reply, devolveCNHResponse1, carries nothing
        ''' back.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        ''' <summary>
        ''' Required for the formatter to build the request when reading.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the record unchanged to arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of devolveCNH. It has no body members: a successful call yields nothing to read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="devolveCNHResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class devolveCNHResponse1
        
        ''' <summary>
        ''' With no body, only a fault distinguishes a failed devolveCNH from a successful one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for inclui. The values travel as arg0 inside a inclui wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class inclui1
        
        ''' <summary>
        ''' Record sent to inclui. The reply returns a record of the same type, so any values filled
        ''' in by the service come back in a new object rather than in this one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        ''' <summary>
        ''' Parameterless constructor used by the formatter.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps the record for inclui without changing it.
        ''' </summary>
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of inclui. The result arrives in a return element inside incluiResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiResponse1
        
        ''' <summary>
        ''' Record returned by inclui. It is a separate object from the request's arg0 once
        ''' deserialized, so callers must read results from here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As recRecolhimentoCnhED
        
        ''' <summary>
        ''' Lets the formatter create the reply before filling return.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given record as the result.
        ''' </summary>
        Public Sub New(ByVal [return] As recRecolhimentoCnhED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for lista2. The values travel as arg0 inside a lista2 wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista2", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class lista21
        
        ''' <summary>
        ''' Only request here whose argument is a recRecolhimentoCnhPesqED. It is a search input
        ''' whose results come back as recRecolhimentoCnhED items in lista2Response.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhPesqED
        
        ''' <summary>
        ''' Needed by the formatter to create the request on read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the search record to arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As recRecolhimentoCnhPesqED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of lista2. The result arrives in a return element inside lista2Response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista2Response", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class lista2Response
        
        ''' <summary>
        ''' Repeated return elements, one per record found by lista2, sit directly under the
        ''' wrapper. An empty result writes no elements, so code reading this field should handle
        ''' Nothing as well as an empty array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As recRecolhimentoCnhED
        
        ''' <summary>
        ''' The formatter creates the reply here and then gathers the return elements into the
        ''' array.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference as is; it is not copied.
        ''' </summary>
        Public Sub New(ByVal [return]() As recRecolhimentoCnhED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for listaDocumentosArquivados. The values travel as arg0 inside a
    ''' listaDocumentosArquivados wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaDocumentosArquivados", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaDocumentosArquivados1
        
        ''' <summary>
        ''' Record sent to listaDocumentosArquivados. The reply returns an array of the same record
        ''' type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        ''' <summary>
        ''' Parameterless constructor required when the formatter reads this request.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the record to send as arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of listaDocumentosArquivados. The result arrives in a return element inside
    ''' listaDocumentosArquivadosResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaDocumentosArquivadosResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaDocumentosArquivadosResponse
        
        ''' <summary>
        ''' Each archived item found arrives as its own return element. Two items give two sibling
        ''' return elements, with no wrapping list element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As recRecolhimentoCnhED
        
        ''' <summary>
        ''' Used by the formatter before collecting the return elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference itself; later changes to the caller's array show through.
        ''' </summary>
        Public Sub New(ByVal [return]() As recRecolhimentoCnhED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for listaRequerimentoImportacao. The values travel as arg0 inside a
    ''' listaRequerimentoImportacao wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaRequerimentoImportacao", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaRequerimentoImportacao
        
        ''' <summary>
        ''' Unlike the other requests, arg0 is an array. With the explicit element name, each record
        ''' is written as its own arg0 element directly inside the wrapper. Three records give three
        ''' arg0 siblings, and an empty or null array sends a wrapper with no arg0 at all.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As recRecolhimentoCnhED
        
        ''' <summary>
        ''' The formatter creates the request here and then gathers repeated arg0 elements into the
        ''' array.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference, so the array should not be changed while the call is
        ''' being sent.
        ''' </summary>
        Public Sub New(ByVal arg0() As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of listaRequerimentoImportacao. The result arrives in a return element inside
    ''' listaRequerimentoImportacaoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaRequerimentoImportacaoResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaRequerimentoImportacaoResponse
        
        ''' <summary>
        ''' Records returned for listaRequerimentoImportacao, one return element each. The same
        ''' record type is used on both sides, but the reply array need not match the request in
        ''' length or order, since nothing here links them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As recRecolhimentoCnhED
        
        ''' <summary>
        ''' Parameterless constructor used by the formatter when it reads the reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given array reference unchanged.
        ''' </summary>
        Public Sub New(ByVal [return]() As recRecolhimentoCnhED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for obtemChaveInternaEncaminhamentoAutomatico. The values travel as arg0 inside
    ''' a obtemChaveInternaEncaminhamentoAutomatico wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="obtemChaveInternaEncaminhamentoAutomatico", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class obtemChaveInternaEncaminhamentoAutomatico1
        
        ''' <summary>
        ''' Takes a recParamEncamED, as do both verificaSituacao requests, rather than a
        ''' recolhimento record.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recParamEncamED
        
        ''' <summary>
        ''' Needed by the formatter to create the request on read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the parameter record to arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As recParamEncamED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of obtemChaveInternaEncaminhamentoAutomatico. The result arrives in a return element
    ''' inside obtemChaveInternaEncaminhamentoAutomaticoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="obtemChaveInternaEncaminhamentoAutomaticoResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class obtemChaveInternaEncaminhamentoAutomaticoResponse1
        
        ''' <summary>
        ''' The result comes back as the same recParamEncamED type that was sent, in a separate
        ''' deserialized object. Values the service fills in must be read from here, not from the
        ''' request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As recParamEncamED
        
        ''' <summary>
        ''' The formatter builds the reply here before filling return.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given parameter record as the result.
        ''' </summary>
        Public Sub New(ByVal [return] As recParamEncamED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for obtemSiglaCalmetec. The wrapper element carries no values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="obtemSiglaCalmetec", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class obtemSiglaCalmetec1
        
        ''' <summary>
        ''' With no body members, the request is just an empty obtemSiglaCalmetec wrapper element,
        ''' and the constructor is the only way to build one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of obtemSiglaCalmetec. The result arrives in a return element inside
    ''' obtemSiglaCalmetecResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="obtemSiglaCalmetecResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class obtemSiglaCalmetecResponse1
        
        ''' <summary>
        ''' String result. It is Nothing when no return element arrives, which callers should handle
        ''' separately from an empty string element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As String
        
        ''' <summary>
        ''' Parameterless constructor used by the formatter.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the String result directly.
        ''' </summary>
        Public Sub New(ByVal [return] As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of recolheAutomatico. It has no body members: a successful call yields nothing to read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="recolheAutomaticoResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class recolheAutomaticoResponse1
        
        ''' <summary>
        ''' Matches recolheAutomatico in the contract. Its empty body means only a fault reports
        ''' failure.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for recolheCnhExame. The values travel as arg0 inside a recolheCnhExame wrapper
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="recolheCnhExame", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class recolheCnhExame1
        
        ''' <summary>
        ''' Only request taking a recRecolhimentoCnhCobolED. The reply converts to the common
        ''' recRecolhimentoCnhED type, so callers get a different record shape back than they sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhCobolED
        
        ''' <summary>
        ''' Required by the formatter to create the request.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the record to send, unchanged.
        ''' </summary>
        Public Sub New(ByVal arg0 As recRecolhimentoCnhCobolED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of recolheCnhExame. The result arrives in a return element inside recolheCnhExameResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="recolheCnhExameResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class recolheCnhExameResponse1
        
        ''' <summary>
        ''' Result of recolheCnhExame as a recRecolhimentoCnhED. It is Nothing when the reply lacks
        ''' a return element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As recRecolhimentoCnhED
        
        ''' <summary>
        ''' Used by the formatter before assigning return.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given record as the result.
        ''' </summary>
        Public Sub New(ByVal [return] As recRecolhimentoCnhED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for testaDesarquiva. The values travel as arg0 inside a testaDesarquiva wrapper
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="testaDesarquiva", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class testaDesarquiva1
        
        ''' <summary>
        ''' Record sent to testaDesarquiva. Since the reply is empty, the outcome of the test
        ''' reaches the caller only as normal completion or a fault.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        ''' <summary>
        ''' Parameterless constructor for the formatter.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the record to arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of testaDesarquiva. It has no body members: a successful call yields nothing to read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="testaDesarquivaResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class testaDesarquivaResponse1
        
        ''' <summary>
        ''' With nothing to read, a caller treats a fault raised by testaDesarquiva as the negative
        ''' outcome.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for verificaSituacaoRequerimentoParaCancelmantoDeRecolhimento. The values travel
    ''' as arg0 inside a verificaSituacaoRequerimentoParaCancelmantoDeRecolhimento wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="verificaSituacaoRequerimentoParaCancelmantoDeRecolhimento", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class verificaSituacaoRequerimentoParaCancelmantoDeRecolhimento1
        
        ''' <summary>
        ''' Parameter record for the cancellation-side check. It is the same recParamEncamED type
        ''' used by obtemChaveInternaEncaminhamentoAutomatico.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recParamEncamED
        
        ''' <summary>
        ''' Needed by the formatter to create the request on read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the parameter record as arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As recParamEncamED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of verificaSituacaoRequerimentoParaCancelmantoDeRecolhimento. It has no body members: a
    ''' successful call yields nothing to read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="verificaSituacaoRequerimentoParaCancelmantoDeRecolhimentoResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class verificaSituacaoRequerimentoParaCancelmantoDeRecolhimentoResponse1
        
        ''' <summary>
        ''' The check returns no body, so an unfavourable result can only come back to the caller as
        ''' a fault.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for verificaSituacaoRequerimentoParaRecolhimento. The values travel as arg0
    ''' inside a verificaSituacaoRequerimentoParaRecolhimento wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="verificaSituacaoRequerimentoParaRecolhimento", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class verificaSituacaoRequerimentoParaRecolhimento1
        
        ''' <summary>
        ''' Parameter record for verificaSituacaoRequerimentoParaRecolhimento. It shares its shape
        ''' with the cancellation-side request above; the two differ only in wrapper name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recParamEncamED
        
        ''' <summary>
        ''' Parameterless constructor used by the formatter.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the parameter record to arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As recParamEncamED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of verificaSituacaoRequerimentoParaRecolhimento. It has no body members: a successful call
    ''' yields nothing to read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="verificaSituacaoRequerimentoParaRecolhimentoResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class verificaSituacaoRequerimentoParaRecolhimentoResponse1
        
        ''' <summary>
        ''' Like the cancellation-side reply, this one carries no body, so only a fault signals a
        ''' failed check.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Contract of the service, one operation per method the client implements. Every operation is SOAP
    ''' 1.1 document/literal wrapped with an empty SOAPAction.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://recolhimentocnh.hab.servico.example/", ConfigurationName:="HabRecRecolhimentoCnhWS.HabRecRecolhimentoCnhRNImpl")>  _
    Public Interface HabRecRecolhimentoCnhRNImpl
        
        ''' <summary>
        ''' ReplyAction "*" accepts a reply with any action. Because every operation sends the same
        ''' empty action, the request wrapper element name is what tells them apart on the wire.
        ''' XmlSerializerFormat makes the Xml attributes on the message classes govern
        ''' serialization. The ConfigurationName is the string a client endpoint's contract setting
        ''' must name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function lista(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.HabRecRecolhimentoCnhWS.listaResponse
        
        ''' <summary>
        ''' The reply type is the one whose wrapper namespace matches this contract's namespace
        ''' rather than the one the other messages use.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function alertaRecolhimento(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.alertaRecolhimento) As ZALVORO.HabRecRecolhimentoCnhWS.alertaRecolhimentoResponse1
        
        ''' <summary>
        ''' Sends altera1 and returns the empty alteraResponse1. The returned object is only useful
        ''' as proof the call completed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function altera(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.altera1) As ZALVORO.HabRecRecolhimentoCnhWS.alteraResponse1
        
        ''' <summary>
        ''' Returns a reply whose return field is an array, so a single filter record can yield any
        ''' number of recCnhCofreED items, including none.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaCnhCofre(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.consultaCnhCofre1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.HabRecRecolhimentoCnhWS.consultaCnhCofreResponse
        
        ''' <summary>
        ''' Takes and returns message contract types directly, so callers wrap the recParamEncamED
        ''' in the request class themselves.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function verificaSituacaoRequerimentoParaCancelmantoDeRecolhimento(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.verificaSituacaoRequerimentoParaCancelmantoDeRecolhimento1) As ZALVORO.HabRecRecolhimentoCnhWS.verificaSituacaoRequerimentoParaCancelmantoDeRecolhimentoResponse1
        
        ''' <summary>
        ''' Empty reply; a fault thrown by the call is the only failure signal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function atribuiDataFragmentacao(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.atribuiDataFragmentacao1) As ZALVORO.HabRecRecolhimentoCnhWS.atribuiDataFragmentacaoResponse1
        
        ''' <summary>
        ''' Same request shape as the cancellation-side check; only the operation name and wrapper
        ''' element differ.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function verificaSituacaoRequerimentoParaRecolhimento(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.verificaSituacaoRequerimentoParaRecolhimento1) As ZALVORO.HabRecRecolhimentoCnhWS.verificaSituacaoRequerimentoParaRecolhimentoResponse1
        
        ''' <summary>
        ''' Returns buscaDuplicadosDoDiaResponse, whose array member is declared in the partial
        ''' class at the end of this namespace.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function buscaDuplicadosDoDia(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.buscaDuplicadosDoDia1) As ZALVORO.HabRecRecolhimentoCnhWS.buscaDuplicadosDoDiaResponse
        
        ''' <summary>
        ''' The empty reply means this call reports its result only by completing or faulting.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function testaDesarquiva(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.testaDesarquiva1) As ZALVORO.HabRecRecolhimentoCnhWS.testaDesarquivaResponse1
        
        ''' <summary>
        ''' The only operation here whose request carries an array; each element goes out as a
        ''' separate arg0.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaRequerimentoImportacao(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.listaRequerimentoImportacao) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.HabRecRecolhimentoCnhWS.listaRequerimentoImportacaoResponse
        
        ''' <summary>
        ''' Sends and receives recParamEncamED records. The result is a new object in the reply, not
        ''' the request's arg0 updated in place.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function obtemChaveInternaEncaminhamentoAutomatico(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.obtemChaveInternaEncaminhamentoAutomatico1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.HabRecRecolhimentoCnhWS.obtemChaveInternaEncaminhamentoAutomaticoResponse1
        
        ''' <summary>
        ''' Returns a single recRecolhimentoCnhED in the reply's return field, which is Nothing if
        ''' the service sent none.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaSimples(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.consultaSimples1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.HabRecRecolhimentoCnhWS.consultaSimplesResponse1
        
        ''' <summary>
        ''' Empty reply; failure surfaces as a fault from this call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function devolveCNH(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.devolveCNH1) As ZALVORO.HabRecRecolhimentoCnhWS.devolveCNHResponse1
        
        ''' <summary>
        ''' Returns an array reply; an absent result list reaches the caller as no return elements.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaDocumentosArquivados(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.listaDocumentosArquivados1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.HabRecRecolhimentoCnhWS.listaDocumentosArquivadosResponse
        
        ''' <summary>
        ''' Sends an empty wrapper and reads back one String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function obtemSiglaCalmetec(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.obtemSiglaCalmetec1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.HabRecRecolhimentoCnhWS.obtemSiglaCalmetecResponse1
        
        ''' <summary>
        ''' Sends a recRecolhimentoCnhCobolED and gets a recRecolhimentoCnhED back, so the request
        ''' and reply records differ in type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function recolheCnhExame(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.recolheCnhExame1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.HabRecRecolhimentoCnhWS.recolheCnhExameResponse1
        
        ''' <summary>
        ''' Empty reply; only a fault reports failure.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function atualizaUltimoEncam(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.atualizaUltimoEncam1) As ZALVORO.HabRecRecolhimentoCnhWS.atualizaUltimoEncamResponse1
        
        ''' <summary>
        ''' Empty reply, like the other update operations here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function atualizaHomologacao(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.atualizaHomologacao1) As ZALVORO.HabRecRecolhimentoCnhWS.atualizaHomologacaoResponse1
        
        ''' <summary>
        ''' Search by a recRecolhimentoCnhPesqED, returning an array of recRecolhimentoCnhED.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function lista2(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.lista21) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.HabRecRecolhimentoCnhWS.lista2Response
        
        ''' <summary>
        ''' Returns the record the service sends back after inclui, as a separate object from the
        ''' one sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function inclui(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.inclui1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.HabRecRecolhimentoCnhWS.incluiResponse1
        
        ''' <summary>
        ''' The Long result reads as 0 both when the service returns zero and when the element is
        ''' missing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function conta(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.conta1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.HabRecRecolhimentoCnhWS.contaResponse1
        
        ''' <summary>
        ''' Returns a recExecucaoED rather than a recolhimento record.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaArquivamento(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.consultaArquivamento1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.HabRecRecolhimentoCnhWS.consultaArquivamentoResponse1
        
        ''' <summary>
        ''' The reply is marked with the return message parameter name, so its result is read from a
        ''' return element like the other value-returning operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function obtemArquivamentosCnhGpdDoCondutor(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.obtemArquivamentosCnhGpdDoCondutor1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.HabRecRecolhimentoCnhWS.obtemArquivamentosCnhGpdDoCondutorResponse
        
        ''' <summary>
        ''' The reply class ends in 1, so it returns no value to read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function exclui(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.exclui1) As ZALVORO.HabRecRecolhimentoCnhWS.excluiResponse1
        
        ''' <summary>
        ''' The request class name has no numeric suffix, unlike most requests here, while the reply
        ''' keeps the usual suffix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function excluiLista(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.excluiLista) As ZALVORO.HabRecRecolhimentoCnhWS.excluiListaResponse1
        
        ''' <summary>
        ''' Returns recolheAutomaticoResponse1, which has no body members, so a completed call with
        ''' no fault is the only success signal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function recolheAutomatico(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.recolheAutomatico1) As ZALVORO.HabRecRecolhimentoCnhWS.recolheAutomaticoResponse1
        
        ''' <summary>
        ''' The reply uses the return message parameter name, so its result arrives in a return
        ''' element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaPorRequerimento(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.consultaPorRequerimento1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.HabRecRecolhimentoCnhWS.consultaPorRequerimentoResponse1
        
        ''' <summary>
        ''' Pairs desarquivaCNH1 with desarquivaCNHResponse1; the request carries a single
        ''' recRecolhimentoCnhED as arg0.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function desarquivaCNH(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.desarquivaCNH1) As ZALVORO.HabRecRecolhimentoCnhWS.desarquivaCNHResponse1
        
        ''' <summary>
        ''' The reply uses the return message parameter name, so its result arrives in a return
        ''' element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaRecolhimento(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.consultaRecolhimento1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.HabRecRecolhimentoCnhWS.consultaRecolhimentoResponse1
        
        ''' <summary>
        ''' The reply has no body members; failure reaches the caller only as a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function cancelaHomologacao(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.cancelaHomologacao1) As ZALVORO.HabRecRecolhimentoCnhWS.cancelaHomologacaoResponse1
        
        ''' <summary>
        ''' The reply uses the return message parameter name, so its result arrives in a return
        ''' element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consulta(ByVal request As ZALVORO.HabRecRecolhimentoCnhWS.consulta1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.HabRecRecolhimentoCnhWS.consultaResponse1
        
    End Interface

    ''' <summary>
    ''' Reply of buscaDuplicadosDoDia: the records found arrive as return elements inside
    ''' buscaDuplicadosDoDiaResponse. The other part of the class is in Reference.6.vb.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="buscaDuplicadosDoDiaResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class buscaDuplicadosDoDiaResponse
        
        ''' <summary>
        ''' Records found by buscaDuplicadosDoDia arrive as repeated unqualified return elements
        ''' with no list element around them. An empty result sends none, so code reading this field
        ''' should handle Nothing as well as an empty array. MessageContractAttribute may be applied
        ''' only once, so it is declared on this part of the partial class and no other part may
        ''' repeat it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As recRecolhimentoCnhED
    End Class

End Namespace
