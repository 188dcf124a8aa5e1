' Defines the wrapped request bodies for three arquivosistema operations: lista,
' buscaArquivoMaisRecenteTP1 and chamaFuncaoGeraArquivo. Each class is a WCF message contract. Its
' public fields are serialized as unqualified child elements of a wrapper element named by
' WrapperName in the arquivosistema namespace, ordered by Order. Callers fill the fields through
' the argument constructor, while serializers use the parameterless one before assigning the
' fields.
Imports System
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace GpnArquivoSistemaWS
    
    ''' <summary>
    ''' The wrapper name lista is also used by the alegacao listaRequest. The two differ in
    ''' namespace and argument type, so the XML namespace is what keeps them apart on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://arquivosistema.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arquivosistema.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As arquivoSistemaED
        
        ''' <summary>
        ''' Order:=1 writes arg1 after arg0 inside the lista wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arquivosistema.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        ''' <summary>
        ''' Serializers need this constructor to create an empty instance before they set the
        ''' fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As arquivoSistemaED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="buscaArquivoMaisRecenteTP1", WrapperNamespace:="http://arquivosistema.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class buscaArquivoMaisRecenteTP1Request
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arquivosistema.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As arquivoSistemaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As arquivoSistemaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the other two requests here, arg0 is a condutorSuspensoED rather than an
    ''' arquivoSistemaED, even though the message uses the same namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="chamaFuncaoGeraArquivo", WrapperNamespace:="http://arquivosistema.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class chamaFuncaoGeraArquivoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arquivosistema.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As condutorSuspensoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As condutorSuspensoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
