Option Strict Off
Option Explicit On

Namespace GpnEfeitoSuspensivoWS
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="listaPorProcessoPenalidade", WrapperNamespace:="http://efeitosuspensivo.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class listaPorProcessoPenalidadeRequest
        
        ''' <summary>
        ''' This request is wrapped in "listaPorProcessoPenalidade". Unlike the lista requests, it
        ''' carries no list properties argument.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://efeitosuspensivo.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As efeitoSuspensivoED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing, and because the field is public a caller can build the request
        ''' empty and assign the efeitoSuspensivoED before the call.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the argument straight to the public field with no check, so a Nothing argument
        ''' is stored as Nothing.
        ''' </summary>
        Public Sub New(ByVal arg0 As efeitoSuspensivoED)
            MyBase.New
            ' This single field is the whole body of the listaPorProcessoPenalidade wrapper, since
            ' Order 0 is its only body member.
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(WrapperName:="interrompeCumprCondutor", WrapperNamespace:="http://efeitosuspensivo.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class interrompeCumprCondutorRequest
        
        ''' <summary>
        ''' The argument type is cumprimentoProcessoED, not efeitoSuspensivoED, while the wrapper
        ''' stays in the suspensive-effect namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://efeitosuspensivo.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As cumprimentoProcessoED
        
        ''' <summary>
        ''' This is the same empty construction path as the request above: arg0 stays Nothing until
        ''' a caller sets the cumprimentoProcessoED.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Apart from setting the public field directly, this is the only way to supply the body,
        ''' and the argument is stored without a check.
        ''' </summary>
        Public Sub New(ByVal arg0 As cumprimentoProcessoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
