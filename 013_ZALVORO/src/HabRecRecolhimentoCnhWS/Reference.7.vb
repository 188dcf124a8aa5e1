' Defines the SOAP message shapes used to call a recolhimento CNH web service over WCF, one
' request class and, where shown, one reply class per operation. Each request is wrapped in an
' element named after the operation and carries a single arg0 body member. Each reply is wrapped
' in an element named after the operation plus "Response" and carries either one return member or
' nothing. All wrappers use the same service namespace. Option Strict Off allows late binding and
' implicit narrowing conversions anywhere in this file, while Option Explicit On still requires
' every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace HabRecRecolhimentoCnhWS
    
    ''' <summary>
    ''' Request message for obtemArquivamentosCnhGpdDoCondutor. Because IsWrapped is true, WCF puts
    ''' the body members inside an obtemArquivamentosCnhGpdDoCondutor element in the service
    ''' namespace. The DebuggerStepThrough attribute makes the debugger step over these constructors
    ''' instead of entering them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="obtemArquivamentosCnhGpdDoCondutor", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class obtemArquivamentosCnhGpdDoCondutor1
        
        ''' <summary>
        ''' Order 0 places this member first inside the wrapper. The element name comes from the
        ''' field, so it is written as arg0. Unqualified form means arg0 carries no namespace, even
        ''' though the wrapper around it does.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        ''' <summary>
        ''' The parameterless constructor leaves arg0 as Nothing, so the message can be created
        ''' empty and filled in later.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's object by reference, so changes made to it before the call is sent
        ''' still appear in the outgoing message.
        ''' </summary>
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to obtemArquivamentosCnhGpdDoCondutor, read from an
    ''' obtemArquivamentosCnhGpdDoCondutorResponse wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="obtemArquivamentosCnhGpdDoCondutorResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class obtemArquivamentosCnhGpdDoCondutorResponse
        
        ''' <summary>
        ''' XmlElement on an array flattens it into repeated sibling elements with no enclosing list
        ''' element. For example, a reply holding three records appears as three return elements
        ''' directly inside the response wrapper, and Order 0 keeps them first in the body. The
        ''' brackets are needed because Return is a Visual Basic keyword.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As recRecolhimentoCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Me.return needs no brackets because member access after Me. is unambiguous. Only the
        ''' array reference is stored, not a copy of its elements.
        ''' </summary>
        Public Sub New(ByVal [return]() As recRecolhimentoCnhED)
            MyBase.New
            Me.return = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for exclui, carrying a single recRecolhimentoCnhED in the same unqualified
    ''' arg0 layout as the other single-record requests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="exclui", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class exclui1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing until it is set directly or through the other constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to exclui, which has no body members. The reply is only an empty excluiResponse
    ''' element, so the caller receives no data back, only completion of the call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for excluiLista, the only request here whose argument is an array of
    ''' records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiLista", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiLista
        
        ''' <summary>
        ''' The explicit element name "arg0" together with the array type flattens the list. Two
        ''' records are sent as two consecutive arg0 elements inside the excluiLista wrapper, and an
        ''' empty array sends no arg0 elements at all.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As recRecolhimentoCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps a reference to the caller's array, so replacing its elements before the call is
        ''' sent changes what goes out.
        ''' </summary>
        Public Sub New(ByVal arg0() As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply wrapper for excluiLista, carrying no data back to the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiListaResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiListaResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for recolheAutomatico, wrapping one recRecolhimentoCnhED as arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="recolheAutomatico", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class recolheAutomatico1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for consultaPorRequerimento, sending one recRecolhimentoCnhED as the query
    ''' argument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPorRequerimento", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaPorRequerimento1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to consultaPorRequerimento. Unlike the obtemArquivamentos reply, it returns a single
    ''' record rather than an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPorRequerimentoResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaPorRequerimentoResponse1
        
        ''' <summary>
        ''' A single unqualified return element at Order 0 inside the
        ''' consultaPorRequerimentoResponse wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As recRecolhimentoCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As recRecolhimentoCnhED)
            MyBase.New
            Me.return = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for desarquivaCNH, which has no body members, so nothing is returned beyond
    ''' completion of the call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desarquivaCNHResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class desarquivaCNHResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for consultaRecolhimento. It is the only request here typed with
    ''' recExecucaoED instead of recRecolhimentoCnhED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaRecolhimento", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaRecolhimento1
        
        ''' <summary>
        ''' Sent as an unqualified arg0 element at Order 0 inside the consultaRecolhimento wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recExecucaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As recExecucaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to consultaRecolhimento. It returns the same recExecucaoED type that the request sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaRecolhimentoResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaRecolhimentoResponse1
        
        ''' <summary>
        ''' A single return element, read without a namespace from inside the
        ''' consultaRecolhimentoResponse wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As recExecucaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As recExecucaoED)
            MyBase.New
            Me.return = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for cancelaHomologacao, wrapping one recRecolhimentoCnhED as arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaHomologacao", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class cancelaHomologacao1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for consulta, with the same single-record arg0 layout as
    ''' consultaPorRequerimento but under a consulta wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consulta1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As recRecolhimentoCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As recRecolhimentoCnhED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to consulta, read from a consultaResponse wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://recolhimentocnh.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaResponse1
        
        ''' <summary>
        ''' One unqualified return element holding the record sent back by consulta.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://recolhimentocnh.hab.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As recRecolhimentoCnhED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As recRecolhimentoCnhED)
            MyBase.New
            Me.return = [return]
        End Sub
    End Class
    
End Namespace
