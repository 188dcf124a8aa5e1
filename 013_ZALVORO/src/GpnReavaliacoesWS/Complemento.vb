Option Strict Off
Option Explicit On

' Generated types this service's client needs and the other pieces of the folder lack, written
' from the operations' signatures (client methods, known types and callers), in the style of the
' sibling files.
Namespace GpnReavaliacoesWS
    
    ''' <summary>
    ''' Request message for atualizaTabelaReavalia443Online. The values travel as arg0 inside a
    ''' atualizaTabelaReavalia443Online wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="atualizaTabelaReavalia443Online", WrapperNamespace:="http://reavaliacoes.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class atualizaTabelaReavalia443Online1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://reavaliacoes.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As reavalia443ED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As reavalia443ED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
End Namespace
