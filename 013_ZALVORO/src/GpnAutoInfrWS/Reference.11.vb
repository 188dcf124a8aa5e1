' Defines the request and reply types and the client proxy for a SOAP service that offers two
' operations, pesquisaProcesso and consultaNotificacaoSITRest. The caller builds a data object
' such as autoInfrED or consultaExtratoInfracaoED and passes it to a GpnAutoInfrRNImplClient
' convenience method. That method wraps the object in a message-contract class, sends it through
' the WCF channel, and unwraps the reply's return member. The data classes are read and written by
' XmlSerializer, and each raises PropertyChanged when a property is set, so they can be bound to a
' UI.
Namespace GpnAutoInfrWS
    
    ''' <summary>
    ''' Reply body of consultaNotificacaoSITRest, which carries one pdfED. The reply is received
    ''' through consultaNotificacaoSITRestResponse1, whose return member is a pdfED directly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfr.gpn.det.teltalix.com/")>  _
    Public Class consultaNotificacaoSITRestResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the pdfED. If it is Nothing, XmlSerializer leaves the return element out when
        ''' writing, and the element is missing when the reply carried none.
        ''' </summary>
        Private returnField As pdfED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As pdfED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The event fires on every set, even when the new value equals the old one, so
                ' handlers must tolerate repeated notifications.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter in the class. When no handler is attached, VB's RaiseEvent does
        ''' nothing, so objects that nobody observes pay only for building the event arguments.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Input to consultaNotificacaoSITRest. The Order values fix the element sequence codOat,
    ''' dadosSessao, extrato, nsuAinfr, tipoCliente, tipoExtrato, and XmlSerializer writes and
    ''' expects exactly that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfr.gpn.det.teltalix.com/")>  _
    Public Class consultaExtratoInfracaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codOatField As Integer
        
        ''' <summary>
        ''' XmlSerializer writes the codOat element only while this flag is True. On reading, it
        ''' sets the flag to True when the element is present. Setting codOat = 5 alone therefore
        ''' sends nothing; codOatSpecified must also be set to True.
        ''' </summary>
        Private codOatFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        Private extratoField As String
        
        Private nsuAinfrField As String
        
        Private tipoClienteField As SByte
        
        Private tipoClienteFieldSpecified As Boolean
        
        Private tipoExtratoField As SByte
        
        Private tipoExtratoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Unqualified form writes the child element without the type's XML namespace prefix. Keep
        ''' this setting so the element matches what the service schema expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codOat() As Integer
            Get
                Return Me.codOatField
            End Get
            Set
                Me.codOatField = value
                Me.RaisePropertyChanged("codOat")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore stops the flag itself from being serialized, so it only controls whether
        ''' codOat appears.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codOatSpecified() As Boolean
            Get
                Return Me.codOatFieldSpecified
            End Get
            Set
                Me.codOatFieldSpecified = value
                Me.RaisePropertyChanged("codOatSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' A Nothing session object is left out of the message rather than sent as an empty
                ' element.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property extrato() As String
            Get
                Return Me.extratoField
            End Get
            Set
                Me.extratoField = value
                Me.RaisePropertyChanged("extrato")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nsuAinfr() As String
            Get
                Return Me.nsuAinfrField
            End Get
            Set
                Me.nsuAinfrField = value
                Me.RaisePropertyChanged("nsuAinfr")
            End Set
        End Property
        
        ''' <summary>
        ''' SByte limits this value to the range -128 to 127. A larger code cannot be assigned
        ''' without an overflow error.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property tipoCliente() As SByte
            Get
                Return Me.tipoClienteField
            End Get
            Set
                Me.tipoClienteField = value
                Me.RaisePropertyChanged("tipoCliente")
            End Set
        End Property
        
        ''' <summary>
        ''' Works with tipoCliente in the same way codOatSpecified works with codOat. If the flag
        ''' stays False, the server receives no tipoCliente at all, not a zero.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoClienteSpecified() As Boolean
            Get
                Return Me.tipoClienteFieldSpecified
            End Get
            Set
                Me.tipoClienteFieldSpecified = value
                Me.RaisePropertyChanged("tipoClienteSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property tipoExtrato() As SByte
            Get
                Return Me.tipoExtratoField
            End Get
            Set
                Me.tipoExtratoField = value
                Me.RaisePropertyChanged("tipoExtrato")
            End Set
        End Property
        
        ''' <summary>
        ''' If the flag is left False, the tipoExtrato element is omitted, even when a nonzero value
        ''' has been assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoExtratoSpecified() As Boolean
            Get
                Return Me.tipoExtratoFieldSpecified
            End Get
            Set
                Me.tipoExtratoFieldSpecified = value
                Me.RaisePropertyChanged("tipoExtratoSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' XML body shape of the consultaNotificacaoSITRest request, with the input placed under the
    ''' arg0 element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfr.gpn.det.teltalix.com/")>  _
    Public Class consultaNotificacaoSITRest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As consultaExtratoInfracaoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As consultaExtratoInfracaoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' XML body shape of the pesquisaProcesso reply. The operation returns the same autoInfrED type
    ''' that it accepts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfr.gpn.det.teltalix.com/")>  _
    Public Class pesquisaProcessoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As autoInfrED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As autoInfrED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' XML body shape of the pesquisaProcesso request. The search input travels in arg0 as an
    ''' autoInfrED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfr.gpn.det.teltalix.com/")>  _
    Public Class pesquisaProcesso
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As autoInfrED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As autoInfrED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' WCF message contract for the pesquisaProcesso request. IsWrapped places arg0 inside a
    ''' pesquisaProcesso wrapper element in the service namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaProcesso", WrapperNamespace:="http://autoinfr.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaProcesso1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autoinfr.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As autoInfrED
        
        ''' <summary>
        ''' WCF needs this parameterless constructor to create the message when it deserializes.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As autoInfrED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract for the pesquisaProcesso reply. The autoInfrED result is read from inside
    ''' the pesquisaProcessoResponse wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaProcessoResponse", WrapperNamespace:="http://autoinfr.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaProcessoResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autoinfr.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As autoInfrED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As autoInfrED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract for the consultaNotificacaoSITRest reply. The pdfED result is read from
    ''' inside the wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaNotificacaoSITRestResponse", WrapperNamespace:="http://autoinfr.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaNotificacaoSITRestResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autoinfr.gpn.det.teltalix.com/", Order:=0),  _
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
    ''' Proxy for the GpnAutoInfrRNImpl contract. It offers each operation twice: once as the
    ''' explicit interface member that takes message objects, and once as a plain method that takes
    ''' and returns data objects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GpnAutoInfrRNImplClient
        Inherits System.ServiceModel.ClientBase(Of GpnAutoInfrRNImpl)
        Implements GpnAutoInfrRNImpl
        
        ''' <summary>
        ''' Reads the endpoint for this contract from the application configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and behaviour from the named configuration entry, but sends calls to
        ''' remoteAddress instead of the configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client from code alone, so no configuration entry is needed.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the contract method. It is hidden from normal IntelliSense so
        ''' that callers use the simpler overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnAutoInfrWS_GpnAutoInfrRNImpl_pesquisaProcesso(ByVal request As pesquisaProcesso1) As pesquisaProcessoResponse1 Implements GpnAutoInfrRNImpl.pesquisaProcesso
            ' The channel is the proxy for the contract. Communication and service faults surface
            ' here as exceptions.
            Return MyBase.Channel.pesquisaProcesso(request)
        End Function
        
        ''' <summary>
        ''' Caller-facing form of pesquisaProcesso: it wraps arg0 in a pesquisaProcesso1, makes the
        ''' call, and unwraps the result.
        ''' </summary>
        Public Function pesquisaProcesso(ByVal arg0 As autoInfrED) As autoInfrED
            Dim inValue As pesquisaProcesso1 = New pesquisaProcesso1()
            inValue.arg0 = arg0
            ' The cast through the interface dispatches to the explicit implementation, because
            ' that member's public name differs from the contract method name.
            Dim retVal As pesquisaProcessoResponse1 = CType(Me,GpnAutoInfrRNImpl).pesquisaProcesso(inValue)
            ' Yields Nothing when the reply contained no return element.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Explicit implementation for consultaNotificacaoSITRest, hidden in the same way as the
        ''' pesquisaProcesso member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnAutoInfrWS_GpnAutoInfrRNImpl_consultaNotificacaoSITRest(ByVal request As consultaNotificacaoSITRest1) As consultaNotificacaoSITRestResponse1 Implements GpnAutoInfrRNImpl.consultaNotificacaoSITRest
            Return MyBase.Channel.consultaNotificacaoSITRest(request)
        End Function
        
        ''' <summary>
        ''' Caller-facing form of consultaNotificacaoSITRest: it wraps the consultaExtratoInfracaoED
        ''' in the request message and returns only the pdfED from the reply.
        ''' </summary>
        Public Function consultaNotificacaoSITRest(ByVal arg0 As consultaExtratoInfracaoED) As pdfED
            Dim inValue As consultaNotificacaoSITRest1 = New consultaNotificacaoSITRest1()
            inValue.arg0 = arg0
            ' The call goes through the interface cast so that it reaches the explicit member,
            ' which forwards to the channel.
            Dim retVal As consultaNotificacaoSITRestResponse1 = CType(Me,GpnAutoInfrRNImpl).consultaNotificacaoSITRest(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
