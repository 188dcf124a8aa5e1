Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace GpnControleInfracaoWS
    
    ''' <summary>
    ''' Request for consultaPorCodProcessoPenalidade. Its only body member is a controleInfracaoED.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPorCodProcessoPenalidade", WrapperNamespace:="http://controleinfracao.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaPorCodProcessoPenalidadeRequest
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://controleinfracao.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As ZALVORO.GpnControleInfracaoWS.controleInfracaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnControleInfracaoWS.controleInfracaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for consultaPorCodProcessoPenalidadeComPontuacao. It has the same shape as the
    ''' previous request and differs only in its wrapper name.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPorCodProcessoPenalidadeComPontuacao", WrapperNamespace:="http://controleinfracao.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaPorCodProcessoPenalidadeComPontuacaoRequest
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://controleinfracao.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As ZALVORO.GpnControleInfracaoWS.controleInfracaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As ZALVORO.GpnControleInfracaoWS.controleInfracaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for consultaInfracao162IICondutor. It pairs an efeitoSuspensivoED with a
    ''' tipoOperacaoAITEnum value.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaInfracao162IICondutor", WrapperNamespace:="http://controleinfracao.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaInfracao162IICondutorRequest
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://controleinfracao.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As ZALVORO.GpnControleInfracaoWS.efeitoSuspensivoED
        
        ''' <summary>
        ''' Order 1 writes the operation enum after the efeitoSuspensivoED. The parameterless
        ''' constructor leaves this field at the enum's zero value, which is still sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://controleinfracao.gpn.det.teltalix.com/", Order:=1)>  _
        Public arg1 As ZALVORO.GpnControleInfracaoWS.tipoOperacaoAITEnum
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills both fields in one step. The Me qualifier is required because the parameter names
        ''' match the field names.
        ''' </summary>
        Public Sub New(ByVal arg0 As ZALVORO.GpnControleInfracaoWS.efeitoSuspensivoED, ByVal arg1 As ZALVORO.GpnControleInfracaoWS.tipoOperacaoAITEnum)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
End Namespace
