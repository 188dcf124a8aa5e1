Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace GpnCorreiosWS
    
    ''' <summary>
    ''' Request for geraArquivoDeEnvioParaOsCorreios. The eventoED comes first and the
    ''' informacaoPostalED second, as the Order values fix.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="geraArquivoDeEnvioParaOsCorreios", WrapperNamespace:="http://correios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class geraArquivoDeEnvioParaOsCorreiosRequest
        
        ''' <summary>
        ''' Serialized first inside the geraArquivoDeEnvioParaOsCorreios wrapper element. The
        ''' XmlElement attribute gives no element name, so the field name arg0 becomes the element
        ''' name. Unqualified form writes it without the service namespace that the wrapper carries.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://correios.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As ZALVORO.GpnCorreiosWS.eventoED
        
        ''' <summary>
        ''' Order 1 puts the informacaoPostalED after the eventoED in the message. The two
        ''' attributes are only bracketed together here, and their order inside the brackets has no
        ''' effect.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://correios.gpn.det.teltalix.com/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public arg1 As ZALVORO.GpnCorreiosWS.informacaoPostalED
        
        ''' <summary>
        ''' Message contract types keep a public parameterless constructor so the serialization
        ''' layer can create them; both fields stay Nothing until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each argument into the field of the same name. The Me qualifier is what reaches
        ''' the field, because the parameters shadow the fields; a bare arg0 = arg0 would assign the
        ''' parameter to itself and leave the field Nothing.
        ''' </summary>
        Public Sub New(ByVal arg0 As ZALVORO.GpnCorreiosWS.eventoED, ByVal arg1 As ZALVORO.GpnCorreiosWS.informacaoPostalED)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Request whose first member is an array followed by a single sessionED.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="geraRegistroTotalPostagemPorArquivo", WrapperNamespace:="http://correios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class geraRegistroTotalPostagemPorArquivoRequest
        
        ''' <summary>
        ''' The element name is given explicitly, so the XmlElement rules write the array as a flat
        ''' run of arg0 elements with no enclosing array element. An empty array adds no arg0
        ''' element at all. Renaming this field would therefore not change the name on the wire,
        ''' unlike every other member shown.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://correios.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As ZALVORO.GpnCorreiosWS.informacaoPostalED
        
        ''' <summary>
        ''' Order 1 places the sessionED after the last of the repeated arg0 elements, so the
        ''' session element comes last in the wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://correios.gpn.det.teltalix.com/", Order:=1)>  _
        Public arg1 As ZALVORO.GpnCorreiosWS.sessionED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing, not as an empty array, until one is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array itself, not a copy, so later edits to it before sending are
        ''' included.
        ''' </summary>
        Public Sub New(ByVal arg0() As ZALVORO.GpnCorreiosWS.informacaoPostalED, ByVal arg1 As ZALVORO.GpnCorreiosWS.sessionED)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for recebeArquivoEnviadoPelosCorreios. Its only member is the eventoED.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="recebeArquivoEnviadoPelosCorreios", WrapperNamespace:="http://correios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class recebeArquivoEnviadoPelosCorreiosRequest
        
        ''' <summary>
        ''' Only body member of the recebeArquivoEnviadoPelosCorreios wrapper, so its Order 0 has no
        ''' sibling to be ranked against.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://correios.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As ZALVORO.GpnCorreiosWS.eventoED
        
        ''' <summary>
        ''' Kept for serialization; arg0 stays Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience form that sets the single body member in one call.
        ''' </summary>
        Public Sub New(ByVal arg0 As ZALVORO.GpnCorreiosWS.eventoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' The reprocessing request takes a correiosED, not the eventoED used by the other file
    ''' operations.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="reprocessamentoArquivoEnviadoPelosCorreios", WrapperNamespace:="http://correios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class reprocessamentoArquivoEnviadoPelosCorreiosRequest
        
        ''' <summary>
        ''' Still named arg0 on the wire, like the eventoED members of the other requests, so the
        ''' element name alone does not show which type it holds. The declared correiosED type
        ''' decides the content.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://correios.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As ZALVORO.GpnCorreiosWS.correiosED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only body member, the correiosED.
        ''' </summary>
        Public Sub New(ByVal arg0 As ZALVORO.GpnCorreiosWS.correiosED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for verificaDiretorioGPN. The eventoED is followed by a plain string.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="verificaDiretorioGPN", WrapperNamespace:="http://correios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class verificaDiretorioGPNRequest
        
        ''' <summary>
        ''' The eventoED again comes first, this time under the verificaDiretorioGPN wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://correios.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As ZALVORO.GpnCorreiosWS.eventoED
        
        ''' <summary>
        ''' A plain string element named arg1, unqualified like the other members, and placed after
        ''' the eventoED by Order 1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://correios.gpn.det.teltalix.com/", Order:=1)>  _
        Public arg1 As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns both members through Me, since the parameters share the field names.
        ''' </summary>
        Public Sub New(ByVal arg0 As ZALVORO.GpnCorreiosWS.eventoED, ByVal arg1 As String)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for processaRetornoGID. The eventoED comes first, then the batchED at Order 1.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="processaRetornoGID", WrapperNamespace:="http://correios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class processaRetornoGIDRequest
        
        ''' <summary>
        ''' Order 0 keeps the eventoED ahead of the batchED inside the processaRetornoGID wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://correios.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As ZALVORO.GpnCorreiosWS.eventoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://correios.gpn.det.teltalix.com/", Order:=1)>  _
        Public arg1 As ZALVORO.GpnCorreiosWS.batchED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the eventoED and batchED in one call. Nothing is checked, so Nothing passes
        ''' straight through to the fields.
        ''' </summary>
        Public Sub New(ByVal arg0 As ZALVORO.GpnCorreiosWS.eventoED, ByVal arg1 As ZALVORO.GpnCorreiosWS.batchED)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
End Namespace
