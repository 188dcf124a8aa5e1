' Holds the request message for the consultaArquivamentoHAB operation of the habcnhrecolhida
' service. Its one cnhRecolhidaArq3ED field is written as an unqualified child inside a wrapper
' element of that name. Callers build it with either constructor and pass it to the WCF client;
' the parameterless one leaves arg0 Nothing.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.ServiceModel


Namespace HabCnhRecolhidaWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaArquivamentoHAB", WrapperNamespace:="http://habcnhrecolhida.hab.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaArquivamentoHABRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://habcnhrecolhida.hab.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As cnhRecolhidaArq3ED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As cnhRecolhidaArq3ED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
