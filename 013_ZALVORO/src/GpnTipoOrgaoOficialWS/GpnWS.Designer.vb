Imports System.Xml.Serialization
Imports System.ServiceModel


Namespace GpnTipoOrgaoOficialWS
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://tipoorgaooficial.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoorgaooficial.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As tipoOrgaoOficialED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoOrgaoOficialED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://tipoorgaooficial.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoorgaooficial.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As tipoOrgaoOficialED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoOrgaoOficialED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="exclui", WrapperNamespace:="http://tipoorgaooficial.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoorgaooficial.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As tipoOrgaoOficialED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoOrgaoOficialED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://tipoorgaooficial.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoorgaooficial.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As tipoOrgaoOficialED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoOrgaoOficialED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://tipoorgaooficial.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoorgaooficial.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As tipoOrgaoOficialED
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoorgaooficial.gpn.det.teltalix.com/", Order:=1), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoOrgaoOficialED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
End Namespace

Namespace GpnTipoDocumentoWS
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://tipodocumento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipodocumento.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As tipoDocumentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoDocumentoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://tipodocumento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipodocumento.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As tipoDocumentoED
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipodocumento.gpn.det.teltalix.com/", Order:=1), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoDocumentoED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaTipoDocumentoEdital", WrapperNamespace:="http://tipodocumento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaTipoDocumentoEditalRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipodocumento.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As tipoDocumentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoDocumentoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="associarTexto", WrapperNamespace:="http://tipodocumento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class associarTextoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipodocumento.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As textoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As textoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace

Namespace GpnTipoProcessoPenalidadeWS
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As tipoProcessoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoProcessoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As tipoProcessoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoProcessoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As tipoProcessoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoProcessoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desativa", WrapperNamespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class desativaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As tipoProcessoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoProcessoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As tipoProcessoPenalidadeED
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=1), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoProcessoPenalidadeED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista2", WrapperNamespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class lista2Request
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As tipoProcessoPenalidadeED
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=1), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoProcessoPenalidadeED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaAtivos", WrapperNamespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaAtivosRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As tipoProcessoPenalidadeED
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=1), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoProcessoPenalidadeED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaInfracoesAssociadas", WrapperNamespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaInfracoesAssociadasRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As infracaoTipoPenalidadeED
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=1), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As infracaoTipoPenalidadeED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="associaInfracaoTipoPenalidade", WrapperNamespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class associaInfracaoTipoPenalidadeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As tipoProcessoPenalidadeED
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=1), XmlElementAttribute("arg1", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg1() As infracaoTipoPenalidadeED
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidade.gpn.det.teltalix.com/", Order:=2), XmlElementAttribute("arg2", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg2() As infracaoTipoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoProcessoPenalidadeED, ByVal arg1() As infracaoTipoPenalidadeED, ByVal arg2() As infracaoTipoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
            Me.arg2 = arg2
        End Sub
    End Class
End Namespace

Namespace GpnTipoProcessoPenalidadeEventoWS
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="associa", WrapperNamespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class associaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As tipoProcessoPenalidadeEventoAssociaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoProcessoPenalidadeEventoAssociaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desativa", WrapperNamespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class desativaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As tipoProcessoPenalidadeEventoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoProcessoPenalidadeEventoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As tipoProcessoPenalidadeEventoED
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", Order:=1), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoProcessoPenalidadeEventoED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEventosAssociados", WrapperNamespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaEventosAssociadosRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As tipoProcessoPenalidadeEventoED
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", Order:=1), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoProcessoPenalidadeEventoED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaFluxoTipoProcessoPenalidade", WrapperNamespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaFluxoTipoProcessoPenalidadeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As tipoProcessoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoProcessoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace

Namespace GpnVaraWS
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://vara.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As varaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As varaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://vara.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As varaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As varaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://vara.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As varaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As varaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://vara.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As varaED
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://vara.gpn.det.teltalix.com/", Order:=1), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As varaED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desativa", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class desativaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://vara.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As varaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As varaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaAutoridadesOrgao", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaAutoridadesOrgaoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://vara.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As varaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As varaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaAutoridadeOrgao", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaAutoridadeOrgaoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://vara.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As autoridadeOrgaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As autoridadeOrgaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiAutoridadeOrgao", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiAutoridadeOrgaoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://vara.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As autoridadeOrgaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As autoridadeOrgaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraAutoridadeOrgao", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraAutoridadeOrgaoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://vara.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As autoridadeOrgaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As autoridadeOrgaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiAutoridadeOrgao", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiAutoridadeOrgaoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://vara.gpn.det.teltalix.com/", Order:=0), XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As autoridadeOrgaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As autoridadeOrgaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
