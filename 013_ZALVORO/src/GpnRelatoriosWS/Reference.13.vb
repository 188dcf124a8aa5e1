' Defines the client side of a SOAP report service: XML-serializable payload classes, one request
' and one response wrapper class per operation, and a client class that sends the wrappers over a
' channel. A caller normally uses one of the simple overloads on the client. That overload copies
' its arguments into a new request wrapper and routes it through the interface implementation to
' the channel. It then returns the single return member of the response wrapper. The wrappers fix
' the element names and the member order on the wire, so renaming a class or member here changes
' the messages exchanged with the server.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnRelatoriosWS
    
    ''' <summary>
    ''' XML-serializable payload that holds a pdfED under the element name return. Each assignment
    ''' raises PropertyChanged so that bound views can refresh.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/")>  _
    Public Class relatorioProcessosEncaminhadosParaLocalResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for the return property; it stays Nothing until it is assigned or filled
        ''' by deserialization.
        ''' </summary>
        Private returnField As pdfED
        
        ''' <summary>
        ''' Order 0 places this element first inside the type. The element name comes from the
        ''' property name, which is bracketed because Return is a keyword.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As pdfED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Raised on every assignment, even when the new value equals the old one, so
                ' listeners cannot treat the event as proof of a real change.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by the setter; the string passed must match the property name exactly, because
        ''' listeners compare it to find which property changed. RaiseEvent with no handlers
        ''' attached does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Counterpart payload that carries a localEncamED as element arg0, with the same shape and
    ''' change notification as the class above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/")>  _
    Public Class relatorioProcessosEncaminhadosParaLocal
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As localEncamED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As localEncamED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Fires on each set and is keyed by the literal name arg0, so renaming the
                ' property also needs this string changed.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for the report-to-local operation. With IsWrapped set, the SOAP body becomes
    ''' one element named after the operation that contains arg0. The trailing 1 is needed because
    ''' the plain name is already used by the payload class above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="relatorioProcessosEncaminhadosParaLocal", WrapperNamespace:="http://relatorios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class relatorioProcessosEncaminhadosParaLocal1
        
        ''' <summary>
        ''' A public field rather than a property, so no change notification is raised. Unqualified
        ''' writes the element without a namespace prefix.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As localEncamED
        
        ''' <summary>
        ''' The parameterless constructor lets the message serializer create the object before it
        ''' fills arg0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As localEncamED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper: the body element relatorioProcessosEncaminhadosParaLocalResponse holds one
    ''' pdfED under return, which the client overload unwraps.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="relatorioProcessosEncaminhadosParaLocalResponse", WrapperNamespace:="http://relatorios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class relatorioProcessosEncaminhadosParaLocalResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pdfED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As pdfED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper with two members. Order 0 and Order 1 send arg0 before arg1 inside the
    ''' wrapper, and swapping those values changes the element sequence that is sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaProcessosEncaminhadosParaLocal", WrapperNamespace:="http://relatorios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaProcessosEncaminhadosParaLocal1
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As localEncamED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/", Order:=1)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As localEncamED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper whose return member is an array. Naming the XmlElement return on an array
    ''' makes each item a separate return element directly inside the wrapper, with no enclosing
    ''' list element. For example, three rows arrive as three sibling return elements and
    ''' deserialize into a three-item array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaProcessosEncaminhadosParaLocalResponse", WrapperNamespace:="http://relatorios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaProcessosEncaminhadosParaLocalResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As relProcessoEncamLocalED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As relProcessoEncamLocalED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for relCondutoresSuspensosCassados, carrying one relCondutoresSuspensosED as
    ''' arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="relCondutoresSuspensosCassados", WrapperNamespace:="http://relatorios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class relCondutoresSuspensosCassados1
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As relCondutoresSuspensosED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As relCondutoresSuspensosED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper whose return has the same type as the request argument, so the call sends a
    ''' relCondutoresSuspensosED and receives one back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="relCondutoresSuspensosCassadosResponse", WrapperNamespace:="http://relatorios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class relCondutoresSuspensosCassadosResponse1
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As relCondutoresSuspensosED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As relCondutoresSuspensosED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper that pairs a processoArquivamentoED with a propriedadesLista, written in
    ''' that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaProcessoArquivamento", WrapperNamespace:="http://relatorios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaProcessoArquivamento1
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As processoArquivamentoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/", Order:=1)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As processoArquivamentoED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' The processoArquivamentoED array is flattened into repeated return elements, in the same way
    ''' as the other list responses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaProcessoArquivamentoResponse", WrapperNamespace:="http://relatorios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaProcessoArquivamentoResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As processoArquivamentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As processoArquivamentoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper carrying one relObjAguardaCorreiosED as arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaObjetosAguardandoRetornoCorreios", WrapperNamespace:="http://relatorios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaObjetosAguardandoRetornoCorreios1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As relObjAguardaCorreiosED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As relObjAguardaCorreiosED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Response whose repeated return elements have the same type as the request argument and are
    ''' deserialized into an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaObjetosAguardandoRetornoCorreiosResponse", WrapperNamespace:="http://relatorios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaObjetosAguardandoRetornoCorreiosResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As relObjAguardaCorreiosED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As relObjAguardaCorreiosED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Client proxy. ClientBase supplies the channel and its lifetime. The class implements the
    ''' service interface, so each operation exists both in wrapper form and as a simpler overload
    ''' that takes the bare arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GpnRelatoriosRNImplClient
        Inherits System.ServiceModel.ClientBase(Of GpnRelatoriosRNImpl)
        Implements GpnRelatoriosRNImpl
        
        ''' <summary>
        ''' Uses the endpoint configured for the GpnRelatoriosRNImpl contract in the application
        ''' configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint from configuration, for when more than one endpoint is defined
        ''' for the contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the configured binding and behaviors but sends to the given address instead of the
        ''' configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code, with no configuration lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Interface implementation in wrapper form. EditorBrowsable Advanced hides it from default
        ''' IntelliSense lists, so callers see the simpler overload first. It passes the wrapper
        ''' unchanged to the channel, which serializes it and waits for the reply; a failure
        ''' surfaces as an exception from this call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnRelatoriosWS_GpnRelatoriosRNImpl_relatorioProcessosEncaminhadosParaLocal(ByVal request As relatorioProcessosEncaminhadosParaLocal1) As relatorioProcessosEncaminhadosParaLocalResponse1 Implements GpnRelatoriosRNImpl.relatorioProcessosEncaminhadosParaLocal
            Return Me.Channel.relatorioProcessosEncaminhadosParaLocal(request)
        End Function
        
        ''' <summary>
        ''' Convenience overload: it wraps arg0 in a new request, calls the operation, and returns
        ''' only the pdfED from the response.
        ''' </summary>
        Public Function relatorioProcessosEncaminhadosParaLocal(ByVal arg0 As localEncamED) As pdfED
            Dim inValue As relatorioProcessosEncaminhadosParaLocal1 = New relatorioProcessosEncaminhadosParaLocal1()
            inValue.arg0 = arg0
            ' The cast calls through the interface, so the request reaches the implementing method
            ' above whatever name that method has on the class.
            Dim retVal As relatorioProcessosEncaminhadosParaLocalResponse1 = CType(Me,GpnRelatoriosRNImpl).relatorioProcessosEncaminhadosParaLocal(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Unlike the prefixed implementations, this one keeps the operation's own name. It becomes
        ''' an overload of the convenience method below and is told apart by its single wrapper
        ''' parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaProcessosEncaminhadosParaLocal(ByVal request As listaProcessosEncaminhadosParaLocal1) As listaProcessosEncaminhadosParaLocalResponse Implements GpnRelatoriosRNImpl.listaProcessosEncaminhadosParaLocal
            Return Me.Channel.listaProcessosEncaminhadosParaLocal(request)
        End Function
        
        ''' <summary>
        ''' Builds the two-member request from arg0 and arg1 and returns the relProcessoEncamLocalED
        ''' array carried in the response.
        ''' </summary>
        Public Function listaProcessosEncaminhadosParaLocal(ByVal arg0 As localEncamED, ByVal arg1 As propriedadesLista) As relProcessoEncamLocalED()
            Dim inValue As listaProcessosEncaminhadosParaLocal1 = New listaProcessosEncaminhadosParaLocal1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' Through the interface, this resolves to the wrapper-taking overload above rather
            ' than back to this method.
            Dim retVal As listaProcessosEncaminhadosParaLocalResponse = CType(Me,GpnRelatoriosRNImpl).listaProcessosEncaminhadosParaLocal(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Wrapper-form implementation for relCondutoresSuspensosCassados, which forwards the
        ''' request unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnRelatoriosWS_GpnRelatoriosRNImpl_relCondutoresSuspensosCassados(ByVal request As relCondutoresSuspensosCassados1) As relCondutoresSuspensosCassadosResponse1 Implements GpnRelatoriosRNImpl.relCondutoresSuspensosCassados
            Return Me.Channel.relCondutoresSuspensosCassados(request)
        End Function
        
        ''' <summary>
        ''' Sends arg0 and returns the relCondutoresSuspensosED rebuilt from the response, which is
        ''' a new object rather than arg0 itself.
        ''' </summary>
        Public Function relCondutoresSuspensosCassados(ByVal arg0 As relCondutoresSuspensosED) As relCondutoresSuspensosED
            Dim inValue As relCondutoresSuspensosCassados1 = New relCondutoresSuspensosCassados1()
            inValue.arg0 = arg0
            Dim retVal As relCondutoresSuspensosCassadosResponse1 = CType(Me,GpnRelatoriosRNImpl).relCondutoresSuspensosCassados(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Shares its name with the overload below, in the same way as
        ''' listaProcessosEncaminhadosParaLocal.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaProcessoArquivamento(ByVal request As listaProcessoArquivamento1) As listaProcessoArquivamentoResponse Implements GpnRelatoriosRNImpl.listaProcessoArquivamento
            Return Me.Channel.listaProcessoArquivamento(request)
        End Function
        
        ''' <summary>
        ''' Wraps the filter object and the list properties, then returns the processoArquivamentoED
        ''' array from the response.
        ''' </summary>
        Public Function listaProcessoArquivamento(ByVal arg0 As processoArquivamentoED, ByVal arg1 As propriedadesLista) As processoArquivamentoED()
            Dim inValue As listaProcessoArquivamento1 = New listaProcessoArquivamento1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As listaProcessoArquivamentoResponse = CType(Me,GpnRelatoriosRNImpl).listaProcessoArquivamento(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Wrapper-form implementation for listaObjetosAguardandoRetornoCorreios, hidden from
        ''' default IntelliSense.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnRelatoriosWS_GpnRelatoriosRNImpl_listaObjetosAguardandoRetornoCorreios(ByVal request As listaObjetosAguardandoRetornoCorreios1) As listaObjetosAguardandoRetornoCorreiosResponse Implements GpnRelatoriosRNImpl.listaObjetosAguardandoRetornoCorreios
            Return Me.Channel.listaObjetosAguardandoRetornoCorreios(request)
        End Function
        
        ''' <summary>
        ''' Sends a single relObjAguardaCorreiosED and returns the array of the same type that the
        ''' response carries.
        ''' </summary>
        Public Function listaObjetosAguardandoRetornoCorreios(ByVal arg0 As relObjAguardaCorreiosED) As relObjAguardaCorreiosED()
            Dim inValue As listaObjetosAguardandoRetornoCorreios1 = New listaObjetosAguardandoRetornoCorreios1()
            inValue.arg0 = arg0
            Dim retVal As listaObjetosAguardandoRetornoCorreiosResponse = CType(Me,GpnRelatoriosRNImpl).listaObjetosAguardandoRetornoCorreios(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
