Namespace GpnTipoOrgaoOficialWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://tipoorgaooficial.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoorgaooficial.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As tipoOrgaoOficialED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As tipoOrgaoOficialED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://tipoorgaooficial.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimples1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoorgaooficial.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoOrgaoOficialED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoOrgaoOficialED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://tipoorgaooficial.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoorgaooficial.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As tipoOrgaoOficialED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As tipoOrgaoOficialED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://tipoorgaooficial.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class lista1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoorgaooficial.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoOrgaoOficialED
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoorgaooficial.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://tipoorgaooficial.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoorgaooficial.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As tipoOrgaoOficialED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As tipoOrgaoOficialED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="exclui", WrapperNamespace:="http://tipoorgaooficial.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class exclui1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoorgaooficial.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoOrgaoOficialED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoOrgaoOficialED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiResponse", WrapperNamespace:="http://tipoorgaooficial.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://tipoorgaooficial.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class inclui1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoorgaooficial.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoOrgaoOficialED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoOrgaoOficialED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://tipoorgaooficial.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tipoorgaooficial.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As tipoOrgaoOficialED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As tipoOrgaoOficialED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class GpnTipoOrgaoOficialRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnTipoOrgaoOficialWS.GpnTipoOrgaoOficialRNImpl)
        Implements ZALVORO.GpnTipoOrgaoOficialWS.GpnTipoOrgaoOficialRNImpl
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnTipoOrgaoOficialWS_GpnTipoOrgaoOficialRNImpl_altera(ByVal request As altera1) As alteraResponse1 Implements GpnTipoOrgaoOficialRNImpl.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        Public Function altera(ByVal arg0 As tipoOrgaoOficialED) As tipoOrgaoOficialED
            Dim inValue As altera1 = New altera1()
            inValue.arg0 = arg0
            Dim retVal As alteraResponse1 = CType(Me,GpnTipoOrgaoOficialRNImpl).altera(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnTipoOrgaoOficialWS_GpnTipoOrgaoOficialRNImpl_consultaSimples(ByVal request As consultaSimples1) As consultaSimplesResponse1 Implements GpnTipoOrgaoOficialRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        Public Function consultaSimples(ByVal arg0 As tipoOrgaoOficialED) As tipoOrgaoOficialED
            Dim inValue As consultaSimples1 = New consultaSimples1()
            inValue.arg0 = arg0
            Dim retVal As consultaSimplesResponse1 = CType(Me,GpnTipoOrgaoOficialRNImpl).consultaSimples(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As lista1) As listaResponse Implements GpnTipoOrgaoOficialRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        Public Function lista(ByVal arg0 As tipoOrgaoOficialED, ByVal arg1 As propriedadesLista) As tipoOrgaoOficialED()
            Dim inValue As lista1 = New lista1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As listaResponse = CType(Me,GpnTipoOrgaoOficialRNImpl).lista(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnTipoOrgaoOficialWS_GpnTipoOrgaoOficialRNImpl_exclui(ByVal request As exclui1) As excluiResponse1 Implements GpnTipoOrgaoOficialRNImpl.exclui
            Return MyBase.Channel.exclui(request)
        End Function
        
        Public Sub exclui(ByVal arg0 As tipoOrgaoOficialED)
            Dim inValue As exclui1 = New exclui1()
            inValue.arg0 = arg0
            Dim retVal As excluiResponse1 = CType(Me,GpnTipoOrgaoOficialRNImpl).exclui(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnTipoOrgaoOficialWS_GpnTipoOrgaoOficialRNImpl_inclui(ByVal request As inclui1) As incluiResponse1 Implements GpnTipoOrgaoOficialRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        Public Function inclui(ByVal arg0 As tipoOrgaoOficialED) As tipoOrgaoOficialED
            Dim inValue As inclui1 = New inclui1()
            inValue.arg0 = arg0
            Dim retVal As incluiResponse1 = CType(Me,GpnTipoOrgaoOficialRNImpl).inclui(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
