' Provides the data classes and the client proxy for a single SOAP batch operation. A BatchED
' request, carrying four strings and an array of CampoBatchED name/value pairs, is passed to
' BatchWSPortClient.processa. processa forwards it over a WCF channel and returns a RetornoBatchED
' holding a nullable error flag and an array of ErroBatchED message/stack-trace pairs. The data
' classes use SOAP-encoding serialization attributes, and each setter raises its own class's
' PropertyChanged after storing the value. The client adds no logic of its own; the endpoint,
' binding and address come from whichever constructor is used.
Option Strict On
Option Explicit On


Namespace batchGPNWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="java:com.teltalix.det.util.batch.ed")>  _
    Partial Public Class BatchED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every BatchED member is a reference type marked IsNullable, so a Nothing value is sent
        ''' as an explicit nil element instead of being dropped.
        ''' </summary>
        Private jndiNameField As String
        
        ''' <summary>
        ''' Name/value entries are sent in array order. The array itself may be Nothing, which is
        ''' sent as nil, or empty.
        ''' </summary>
        Private listaCamposField() As CampoBatchED
        
        Private metodoField As String
        
        Private pwdField As String
        
        Private sistemaField As String
        
        ''' <summary>
        ''' SoapElementAttribute takes effect only when the type is mapped with SOAP encoding. Under
        ''' a literal XmlSerializer mapping these attributes are ignored, and default element naming
        ''' applies.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property jndiName() As String
            Get
                Return Me.jndiNameField
            End Get
            Set
                Me.jndiNameField = value
                Me.RaisePropertyChanged("jndiName")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property listaCampos() As CampoBatchED()
            Get
                Return Me.listaCamposField
            End Get
            Set
                Me.listaCamposField = value
                Me.RaisePropertyChanged("listaCampos")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property metodo() As String
            Get
                Return Me.metodoField
            End Get
            Set
                Me.metodoField = value
                Me.RaisePropertyChanged("metodo")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property pwd() As String
            Get
                Return Me.pwdField
            End Get
            Set
                Me.pwdField = value
                Me.RaisePropertyChanged("pwd")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property sistema() As String
            Get
                Return Me.sistemaField
            End Get
            Set
                Me.sistemaField = value
                Me.RaisePropertyChanged("sistema")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="java:com.teltalix.det.util.batch.ed")>  _
    Partial Public Class CampoBatchED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Both parts of a field are plain strings, so any typed value must be converted to text by
        ''' the caller and parsed back by the receiver.
        ''' </summary>
        Private nomeField As String
        
        Private valorField As String
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property valor() As String
            Get
                Return Me.valorField
            End Get
            Set
                Me.valorField = value
                Me.RaisePropertyChanged("valor")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="java:com.teltalix.det.util.batch.ed")>  _
    Partial Public Class ErroBatchED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each error entry carries two independent strings, and either one may come back as
        ''' Nothing when the response marks it nil.
        ''' </summary>
        Private mensagemField As String
        
        Private stackTraceField As String
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property mensagem() As String
            Get
                Return Me.mensagemField
            End Get
            Set
                Me.mensagemField = value
                Me.RaisePropertyChanged("mensagem")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property stackTrace() As String
            Get
                Return Me.stackTraceField
            End Get
            Set
                Me.stackTraceField = value
                Me.RaisePropertyChanged("stackTrace")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="java:com.teltalix.det.util.batch.ed")>  _
    Partial Public Class RetornoBatchED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Three-state result: True, False, or Nothing when the response leaves it nil. Code
        ''' testing erro must handle Nothing. For example, r.erro.GetValueOrDefault() treats a
        ''' missing flag as False.
        ''' </summary>
        Private erroField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Error details for the call. This may be Nothing or empty even when erro is True, since
        ''' nothing in this class ties the two members together.
        ''' </summary>
        Private listaErrosField() As ErroBatchED
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property erro() As System.Nullable(Of Boolean)
            Get
                Return Me.erroField
            End Get
            Set
                Me.erroField = value
                Me.RaisePropertyChanged("erro")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property listaErros() As ErroBatchED()
            Get
                Return Me.listaErrosField
            End Get
            Set
                Me.listaErrosField = value
                Me.RaisePropertyChanged("listaErros")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class BatchWSPortClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.batchGPNWS.BatchWSPort)
        Implements ZALVORO.batchGPNWS.BatchWSPort
        
        ''' <summary>
        ''' Uses the single endpoint configured for the BatchWSPort contract in the application
        ''' configuration. ClientBase throws if it finds none, or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration and takes both its binding and its
        ''' address from there.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviours of the named configuration entry, but replaces its
        ''' address with the given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Bypasses configuration entirely, so the caller supplies both the binding and the
        ''' address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Synchronous call through the channel that ClientBase creates and opens on first use. The
        ''' result is whatever the service response deserializes to. Transport failures and SOAP
        ''' faults surface as exceptions, not as entries in listaErros.
        ''' </summary>
        Public Function processa(ByVal batchED As ZALVORO.batchGPNWS.BatchED) As ZALVORO.batchGPNWS.RetornoBatchED Implements ZALVORO.batchGPNWS.BatchWSPort.processa
            Return MyBase.Channel.processa(batchED)
        End Function
    End Class
End Namespace
