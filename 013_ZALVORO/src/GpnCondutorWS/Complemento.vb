Option Strict Off
Option Explicit On

' Generated types this service's client needs and the other pieces of the folder lack, written
' from the operations' signatures (client methods, known types and callers), in the style of the
' sibling files.
Namespace GpnCondutorWS
    
    ''' <summary>
    ''' Reply of consultaCNHRecolhidaGPN. The result arrives in a return element inside
    ''' consultaCNHRecolhidaGPNResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaCNHRecolhidaGPNResponse", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaCNHRecolhidaGPNResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As recolhimentoCNHGpnED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As recolhimentoCNHGpnED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of consultaFormRenachAtivoPorCodIndiv. The result arrives in a return element inside
    ''' consultaFormRenachAtivoPorCodIndivResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaFormRenachAtivoPorCodIndivResponse", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaFormRenachAtivoPorCodIndivResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for listaCondutorNroFormCNH. The values travel as arg0 inside a
    ''' listaCondutorNroFormCNH wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaCondutorNroFormCNH", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaCondutorNroFormCNH1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As condutorGpnED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As condutorGpnED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for listaCondutoresSuspensos. The values travel as arg0, arg1 inside a
    ''' listaCondutoresSuspensos wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaCondutoresSuspensos", WrapperNamespace:="http://condutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaCondutoresSuspensos1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As condutorSuspensoED
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As condutorSuspensoED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
End Namespace
