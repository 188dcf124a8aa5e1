' Defines the wrapped request message for a WCF call whose body carries a conciliacaoEtapasED
' followed by a propriedadesLista inside one element named lista.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace GpnConciliacaoEtapasWS
    
    ''' <summary>
    ''' IsWrapped makes WCF write a single lista element around both body members, so the two
    ''' arguments travel as children of that element and not as separate top-level parts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://conciliacaoetapas.gpn.det.teltalix.com/", IsWrapped:=True)>  _
    Public Class listaRequest
        
        ''' <summary>
        ''' Order 0 and Order 1 fix arg0 before arg1 inside the wrapper. Unqualified form writes the
        ''' child element names without a namespace of their own.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://conciliacaoetapas.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As conciliacaoEtapasED
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://conciliacaoetapas.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both arguments exactly as given, with no checks, so either may be Nothing.
        ''' </summary>
        Public Sub New(ByVal arg0 As conciliacaoEtapasED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
End Namespace
