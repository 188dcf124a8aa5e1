Option Strict Off
Option Explicit On

' Generated types this service's client needs and the other pieces of the folder lack, written
' from the operations' signatures (client methods, known types and callers), in the style of the
' sibling files.
Namespace GpnValidaInfracaoWS
    
    ''' <summary>
    ''' Request message for listaValidaInfracao. The values travel as arg0 inside a listaValidaInfracao
    ''' wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaValidaInfracao", WrapperNamespace:="http://validainfracao.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaValidaInfracao1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://validainfracao.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As validaInfracaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As validaInfracaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
End Namespace
