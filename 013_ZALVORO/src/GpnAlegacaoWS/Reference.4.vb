' Defines the wrapped SOAP request bodies for five alegacao service operations: desativa, inclui,
' lista, listaAlegacoesDoTipoProcessoPenalidade and associaAlegacaoTipoPenalidade. Each class is a
' WCF message contract. Its public fields become child elements of a single wrapper element named
' after the operation, placed in the order given by each member's Order value. A caller usually
' fills an instance through the argument constructor, and the WCF channel then serializes the
' fields. On the receiving side, the parameterless constructor lets the runtime create an empty
' instance and assign the fields afterwards.
Imports System
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace GpnAlegacaoWS
    
    ''' <summary>
    ''' IsWrapped:=True makes the message body one desativa element in the alegacao namespace that
    ''' holds the members. Renaming the class leaves the wire name unchanged. Changing WrapperName
    ''' or WrapperNamespace changes the element that is actually sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desativa", WrapperNamespace:="http://alegacao.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class desativaRequest
        
        ''' <summary>
        ''' Order:=0 puts arg0 first inside the wrapper. Form Unqualified writes the arg0 element
        ''' with no namespace when the message is formatted through XmlSerializer, so only the
        ''' wrapper carries the alegacao namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://alegacao.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As alegacaoED
        
        ''' <summary>
        ''' Serializers create the object through this constructor first and set arg0 afterwards, so
        ''' it has to stay even though callers normally use the other one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the argument as is with no null check, so passing Nothing is accepted and simply
        ''' leaves arg0 unset.
        ''' </summary>
        Public Sub New(ByVal arg0 As alegacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://alegacao.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://alegacao.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As alegacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As alegacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://alegacao.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://alegacao.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As alegacaoED
        
        ''' <summary>
        ''' arg1 follows arg0 because of Order 1, so a lista message carries the alegacaoED element
        ''' first and the propriedadesLista element second. Swapping the Order values reverses the
        ''' two elements on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://alegacao.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As alegacaoED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same single-argument shape as desativaRequest, but arg0 is an
    ''' alegacaoTipoPenalidadeED and the wrapper element is listaAlegacoesDoTipoProcessoPenalidade.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaAlegacoesDoTipoProcessoPenalidade", WrapperNamespace:="http://alegacao.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaAlegacoesDoTipoProcessoPenalidadeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://alegacao.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As alegacaoTipoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As alegacaoTipoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="associaAlegacaoTipoPenalidade", WrapperNamespace:="http://alegacao.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class associaAlegacaoTipoPenalidadeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://alegacao.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoProcessoPenalidadeED
        
        ''' <summary>
        ''' An array member with an explicit element name is written as repeated arg1 elements
        ''' directly under the wrapper, one per item, with no enclosing list element. An empty array
        ''' and a Nothing array both produce no arg1 elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://alegacao.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute("arg1", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1() As alegacaoED
        
        ''' <summary>
        ''' arg2 items come after all arg1 items because of Order 2. Both arrays are bare repeated
        ''' elements, so only their element names separate the two lists in the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://alegacao.gpn.det.teltalix.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute("arg2", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg2() As alegacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The constructor keeps the array references the caller passes in. Changing an array after
        ''' construction but before the call is sent therefore changes what gets serialized.
        ''' </summary>
        Public Sub New(ByVal arg0 As tipoProcessoPenalidadeED, ByVal arg1() As alegacaoED, ByVal arg2() As alegacaoED)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
            Me.arg2 = arg2
        End Sub
    End Class
End Namespace
