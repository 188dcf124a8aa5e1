Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.ServiceModel


Namespace HabRecRecolhimentoCnhWS
    
    ''' <summary>
    ''' WrapperName and WrapperNamespace together select the service operation, so both must stay as
    ''' the service defines them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraRequest
        
        ''' <summary>
        ''' The field name arg0 is the element name on the wire, written without namespace
        ''' qualification.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing. Set it before sending, since a Nothing member is omitted from
        ''' the body.
        ''' </summary>
        Public Sub New()
            ' Only Object's constructor runs, so arg0 stays Nothing.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter has the same name as the field, so the field has to be addressed through
        ''' Me.
        ''' </summary>
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED)
            MyBase.New
            ' Without the Me qualifier this line would assign the parameter to itself, leave the
            ' field Nothing, and send an empty altera wrapper.
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' This request has the same single-member layout as alteraRequest. On the wire the only
    ''' difference is the wrapper element name, consultaSimples, which is how the service picks the
    ''' operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesRequest
        
        ''' <summary>
        ''' Neither attribute gives an explicit element name, so the element is named after this
        ''' field. Renaming the field would make the element no longer match what the service
        ''' expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The record is stored without any check for Nothing.
        ''' </summary>
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' consulta, consultaSimples, consultaPorRequerimento and consultaArquivamento all send the
    ''' same recRecolhimentoCnhED. The wrapper name alone chooses the lookup.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaRequest
        
        ''' <summary>
        ''' Only Order 0 is in use, so the position of arg0 inside the consulta wrapper cannot
        ''' change unless a second member is added.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This builds the request the same way as consultaSimplesRequest; only the wrapper name on
        ''' the class differs.
        ''' </summary>
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Bulk counterpart of excluiRequest: it takes an array of records rather than a single one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiLista", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiListaRequest
        
        ''' <summary>
        ''' XmlElementAttribute on an array makes each record its own arg0 element directly inside
        ''' the wrapper, with no enclosing array element. For example, three records become three
        ''' sibling arg0 elements, and a Nothing or empty array sends none.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As recRecolhimentoCnhED
        
        ''' <summary>
        ''' The array is left as Nothing. It serialises the same way as an empty array: an
        ''' excluiLista wrapper with no arg0 children.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference. Changing its elements before the call changes what
        ''' is sent.
        ''' </summary>
        Public Sub New(ByVal arg0() As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the single-record form of excluiLista. Here arg0 is one element rather than a
    ''' repeated sequence, and its element name comes from the field name instead of an explicit
    ''' attribute argument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="exclui", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiRequest
        
        ''' <summary>
        ''' Unlike the array member of excluiListaRequest, this field has no explicit element name.
        ''' Renaming it therefore renames the element on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The record is stored as given, with no check for Nothing.
        ''' </summary>
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' inclui, altera and exclui all send one recRecolhimentoCnhED under the same namespace. Only
    ''' their wrapper names, inclui, altera and exclui, separate the three operations.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This constructor works like the other single-record constructors in this file.
        ''' </summary>
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' The only request in this file with a second body member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaRequest
        
        ''' <summary>
        ''' Order 0 makes the record the first child of the lista wrapper, ahead of the list
        ''' properties.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        ''' <summary>
        ''' Order 1 puts the list properties after the record. The Order values, not field
        ''' declaration order, fix the element sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=1), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        ''' <summary>
        ''' Both members start as Nothing. If only arg1 is then set, the lista wrapper holds just
        ''' the list properties, with no arg0 element before them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both arguments are stored as given. Either may be Nothing and is then left out of the
        ''' body.
        ''' </summary>
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED, ByVal arg1 As propriedadesLista)
            ' Worked case: with a record r and properties p, the body is the lista wrapper
            ' containing arg0 from r followed by arg1 from p. That order comes from the Order
            ' values 0 and 1, not from the order of these assignments.
            MyBase.New
            Me.arg0 = arg0
            ' Swapping these two assignments would not change the message, because element order
            ' depends only on the Order values.
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Takes the search type recRecolhimentoCnhPesqED instead of the record type used by lista.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista2", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class lista2Request
        
        ''' <summary>
        ''' The element is still named arg0 as in the other requests; only the member's type differs
        ''' from lista's.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The search record is stored as given, with no check for Nothing.
        ''' </summary>
        Public Sub New(ByVal arg0 As recRecolhimentoCnhPesqED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Same record type as lista, but with no list-properties member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="conta", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaRequest
        
        ''' <summary>
        ''' Unlike lista, the conta body has a single child element, so no Order 1 member follows
        ''' the record.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Passing Nothing here sends a conta wrapper with no child elements.
        ''' </summary>
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPorRequerimento", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaPorRequerimentoRequest
        
        ''' <summary>
        ''' This request has the same single recRecolhimentoCnhED layout as consulta. The wrapper
        ''' name consultaPorRequerimento is the only thing that tells the two apart on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This builds the request the same way as the other single-record constructors in this
        ''' file.
        ''' </summary>
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaArquivamento", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaArquivamentoRequest
        
        ''' <summary>
        ''' consultaArquivamento keeps the shared layout: one recRecolhimentoCnhED element named
        ''' arg0 at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The record is stored as given, with no check for Nothing.
        ''' </summary>
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Takes recExecucaoED, not the recRecolhimentoCnhED shared by most requests here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaRecolhimento", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaRecolhimentoRequest
        
        ''' <summary>
        ''' The element is still named arg0 even though the type differs. The operation is
        ''' identified by the consultaRecolhimento wrapper, not by the element name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recExecucaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Only the argument type differs from the other constructors in this file; the value is
        ''' stored without any check.
        ''' </summary>
        Public Sub New(ByVal arg0 As recExecucaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' atualizaHomologacao and cancelaHomologacao carry the same argument type, and only
    ''' WrapperName decides which one is invoked. Copying one class to make the other means changing
    ''' that name as well.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="atualizaHomologacao", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class atualizaHomologacaoRequest
        
        ''' <summary>
        ''' Renaming this field would rename the element inside the atualizaHomologacao wrapper,
        ''' because no explicit element name is given.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The record is stored as given. A Nothing argument leaves the wrapper empty.
        ''' </summary>
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Uses the same record type as consultaArquivamento in this namespace, not the
    ''' cnhRecolhidaArq3ED sent under the habcnhrecolhida namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desarquivaCNH", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class desarquivaCNHRequest
        
        ''' <summary>
        ''' This request has one recRecolhimentoCnhED member at Order 0, the same layout as
        ''' consultaArquivamento.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This builds the request the same way as the other single-record constructors in this
        ''' file.
        ''' </summary>
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="atualizaUltimoEncam", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class atualizaUltimoEncamRequest
        
        ''' <summary>
        ''' The atualizaUltimoEncam wrapper carries one recRecolhimentoCnhED element named arg0,
        ''' like most requests in this file.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The record is stored as given, with no check for Nothing.
        ''' </summary>
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaHomologacao", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class cancelaHomologacaoRequest
        
        ''' <summary>
        ''' The body layout is identical to atualizaHomologacaoRequest. The wrapper name
        ''' cancelaHomologacao is the only thing that routes this request to a different operation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Only Object's constructor runs before the field is set, so no other state exists to
        ''' initialise.
        ''' </summary>
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' This request and the two after it take recParamEncamED, not the recRecolhimentoCnhED shared
    ''' by most requests here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="obtemChaveInternaEncaminhamentoAutomatico", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class obtemChaveInternaEncaminhamentoAutomaticoRequest
        
        ''' <summary>
        ''' The element name is still arg0 even though the type is recParamEncamED. Changing the
        ''' type here would change what the service receives under that same element name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recParamEncamED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter value is stored as given, with no check for Nothing.
        ''' </summary>
        Public Sub New(ByVal arg0 As recParamEncamED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="verificaSituacaoRequerimentoParaRecolhimento", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class verificaSituacaoRequerimentoParaRecolhimentoRequest
        
        ''' <summary>
        ''' This request has the same recParamEncamED layout as
        ''' obtemChaveInternaEncaminhamentoAutomatico. Only the wrapper name sets them apart.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recParamEncamED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This works like the constructor of obtemChaveInternaEncaminhamentoAutomaticoRequest;
        ''' only the class-level wrapper name differs.
        ''' </summary>
        Public Sub New(ByVal arg0 As recParamEncamED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' WrapperName must stay spelled exactly as it is here, and the class name follows it. Any
    ''' change makes the operation name differ from the one the service expects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="verificaSituacaoRequerimentoParaCancelmantoDeRecolhimento", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class verificaSituacaoRequerimentoParaCancelmantoDeRecolhimentoRequest
        
        ''' <summary>
        ''' This is the third of the recParamEncamED requests, with the same single member at Order
        ''' 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recParamEncamED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter shadows the field, which is why the assignment below goes through Me.
        ''' </summary>
        Public Sub New(ByVal arg0 As recParamEncamED)
            MyBase.New
            ' Without the Me qualifier the field would stay Nothing, and the wrapper would be sent
            ' with no arg0 element.
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
