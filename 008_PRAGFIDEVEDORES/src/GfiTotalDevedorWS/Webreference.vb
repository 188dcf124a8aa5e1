' Defines the types the client exchanges with the total-devedor SOAP service, plus the proxy that
' calls it. Property-based classes marked XmlType carry data and raise PropertyChanged on every
' set. MessageContract classes with public fields fix the wrapper element around each request and
' reply. The client exposes each of the three operations twice. One version takes an ED object,
' wraps it in the request envelope, calls through the contract interface and returns the reply's
' return member. The other is hidden, takes the envelope and forwards it to the WCF channel that
' ClientBase owns.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GfiTotalDevedorWS
    
    ''' <summary>
    ''' Data type in the service namespace holding one devedorED under the element return. It is
    ''' registered as a known type on the contract operations. The reply that pesquisaTotalDevedor
    ''' actually returns is the separate pesquisaTotalDevedorResponse1 envelope.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://totaldevedor.gfi.det.teltalix.com/")>  _
    Public Class pesquisaTotalDevedorResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts as Nothing until the caller assigns it, or until XmlSerializer assigns it through
        ''' the property setter while reading a reply.
        ''' </summary>
        Private returnField As devedorED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As devedorED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Raised after the field is stored, so a handler that reads [return] sees the new
                ' value. It fires even when the same value is assigned again, since the setter
                ' makes no comparison.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        ''' <summary>
        ''' Event required by INotifyPropertyChanged. The property setters of this class raise it
        ''' with their own property name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setting properties on an
            ' object with no listeners raises no error.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://totaldevedor.gfi.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class tpDebitoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each value-type member (Double, Date, Short) is paired with a Specified flag because
        ''' these types cannot be Nothing. XmlSerializer writes the element only when the flag is
        ''' True, and sets the flag when it reads the element. For example, with cobravel = 12.5 and
        ''' cobravelSpecified still False, no cobravel element is sent.
        ''' </summary>
        Private cobravelField As Double
        
        ''' <summary>
        ''' Kept out of the XML by XmlIgnore on cobravelSpecified. Setting cobravel does not change
        ''' it, so a caller who wants the value sent must set both.
        ''' </summary>
        Private cobravelFieldSpecified As Boolean
        
        ''' <summary>
        ''' A reference type needs no Specified flag. When dadosSessao is Nothing, XmlSerializer
        ''' leaves the element out.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Holds Date's default value until assigned. That default goes on the wire only if
        ''' dthApuracaoSpecified is True.
        ''' </summary>
        Private dthApuracaoField As Date
        
        Private dthApuracaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Double paired with naoCobravelFieldSpecified. A real zero and an absent value are told
        ''' apart only by that flag.
        ''' </summary>
        Private naoCobravelField As Double
        
        Private naoCobravelFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short, so only codes from -32768 to 32767 fit. Presence is tracked by
        ''' tpDebitoFieldSpecified.
        ''' </summary>
        Private tpDebitoField As Short
        
        Private tpDebitoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Last element of the sequence (Order 5), with its own presence flag valorFieldSpecified.
        ''' </summary>
        Private valorField As Double
        
        Private valorFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cobravel() As Double
            Get
                ' The Order values 0 to 5 fix the element sequence: cobravel, dadosSessao,
                ' dthApuracao, naoCobravel, tpDebito, valor. XmlSerializer requires an Order on
                ' every serialized member once any member has one, so a new element must continue
                ' this numbering.
                Return Me.cobravelField
            End Get
            Set
                Me.cobravelField = value
                ' Only "cobravel" is reported here. The Specified flag gets its own notification
                ' when it is set.
                Me.RaisePropertyChanged("cobravel")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cobravelSpecified() As Boolean
            Get
                Return Me.cobravelFieldSpecified
            End Get
            Set
                Me.cobravelFieldSpecified = value
                ' A caller that sets both the value and its flag causes two PropertyChanged
                ' events, one for each name.
                Me.RaisePropertyChanged("cobravelSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' Reports the property name even when value is Nothing, which removes the element
                ' from the next serialization.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dthApuracao() As Date
            Get
                Return Me.dthApuracaoField
            End Get
            Set
                Me.dthApuracaoField = value
                ' Changing the date alone leaves dthApuracaoSpecified unchanged, so the element's
                ' presence in the XML stays as before.
                Me.RaisePropertyChanged("dthApuracao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthApuracaoSpecified() As Boolean
            Get
                Return Me.dthApuracaoFieldSpecified
            End Get
            Set
                Me.dthApuracaoFieldSpecified = value
                Me.RaisePropertyChanged("dthApuracaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property naoCobravel() As Double
            Get
                Return Me.naoCobravelField
            End Get
            Set
                Me.naoCobravelField = value
                ' Follows the same pattern as cobravel: it stores the value and notifies, but does
                ' not mark the value as present.
                Me.RaisePropertyChanged("naoCobravel")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property naoCobravelSpecified() As Boolean
            Get
                Return Me.naoCobravelFieldSpecified
            End Get
            Set
                Me.naoCobravelFieldSpecified = value
                Me.RaisePropertyChanged("naoCobravelSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property tpDebito() As Short
            Get
                Return Me.tpDebitoField
            End Get
            Set
                Me.tpDebitoField = value
                ' Stores any Short without range checks beyond the type itself, then notifies.
                Me.RaisePropertyChanged("tpDebito")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpDebitoSpecified() As Boolean
            Get
                Return Me.tpDebitoFieldSpecified
            End Get
            Set
                Me.tpDebitoFieldSpecified = value
                Me.RaisePropertyChanged("tpDebitoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property valor() As Double
            Get
                Return Me.valorField
            End Get
            Set
                Me.valorField = value
                ' Notifies under the name "valor", which matches the property name so that
                ' data-binding listeners can find it.
                Me.RaisePropertyChanged("valor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valorSpecified() As Boolean
            Get
                Return Me.valorFieldSpecified
            End Get
            Set
                Me.valorFieldSpecified = value
                ' Controls whether valor is written. Reading a reply that contains valor sets this
                ' flag to True through this setter.
                Me.RaisePropertyChanged("valorSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Shared helper for all twelve setters of this class. It builds new event arguments on
            ' each call.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://totaldevedor.gfi.det.teltalix.com/")>  _
    Public Class pesquisaTotalDevedor
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request-side data type holding one devedorED as arg0. Like pesquisaTotalDevedorResponse,
        ''' it is only registered as a known type; the operation itself sends the
        ''' pesquisaTotalDevedorRequest envelope.
        ''' </summary>
        Private arg0Field As devedorED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As devedorED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Notifies under "arg0" after storing, on every assignment.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent skips the call when no handler is attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaTotalDevedor", WrapperNamespace:="http://totaldevedor.gfi.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaTotalDevedorRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://totaldevedor.gfi.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As devedorED
        
        '''<remarks/>
        Public Sub New()
            ' IsWrapped with WrapperName puts arg0 inside a pesquisaTotalDevedor element in the
            ' service namespace, and Unqualified form writes the arg0 element without a namespace.
            ' This parameterless constructor leaves arg0 as Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As devedorED)
            MyBase.New
            ' Fills the single body member, which is the same thing the client's
            ' pesquisaTotalDevedor does after using the parameterless constructor.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaTotalDevedorResponse", WrapperNamespace:="http://totaldevedor.gfi.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaTotalDevedorResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://totaldevedor.gfi.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As devedorED
        
        '''<remarks/>
        Public Sub New()
            ' Reply envelope wrapped in a pesquisaTotalDevedorResponse element. Its one body
            ' member, return, is all the client's pesquisaTotalDevedor reads.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As devedorED)
            MyBase.New
            ' The [return] brackets let the VB keyword serve as the member name that matches the
            ' return element.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaMaioresDevedores", WrapperNamespace:="http://totaldevedor.gfi.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaMaioresDevedoresRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://totaldevedor.gfi.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As maioresDevedoresED
        
        '''<remarks/>
        Public Sub New()
            ' Wraps one maioresDevedoresED as arg0 inside a listaMaioresDevedores element. Unlike
            ' the other two operations, this one gets an array back.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As maioresDevedoresED)
            MyBase.New
            ' Sets the only body member. A Nothing arg0 is stored as given.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaMaioresDevedoresResponse", WrapperNamespace:="http://totaldevedor.gfi.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaMaioresDevedoresResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://totaldevedor.gfi.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As maioresDevedoresED
        
        '''<remarks/>
        Public Sub New()
            ' Because [return] is an array marked XmlElement("return"), the reply's items are read
            ' from repeated return elements directly under the wrapper, with no container element.
            ' A reply with three return elements gives a three-item array.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return]() As maioresDevedoresED)
            MyBase.New
            ' Arrays are reference types, so the envelope keeps the caller's array rather than a
            ' copy.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaTotalDevedorCpfCnpj", WrapperNamespace:="http://totaldevedor.gfi.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaTotalDevedorCpfCnpjRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://totaldevedor.gfi.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As devedorED
        
        '''<remarks/>
        Public Sub New()
            ' Has the same body as pesquisaTotalDevedorRequest. The wrapper element name
            ' pesquisaTotalDevedorCpfCnpj is what sets the two requests apart on the wire, since
            ' both carry only a devedorED and both operations send an empty Action.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As devedorED)
            MyBase.New
            ' Fills arg0 exactly as the pesquisaTotalDevedor request does. Only the wrapper name
            ' differs.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaTotalDevedorCpfCnpjResponse", WrapperNamespace:="http://totaldevedor.gfi.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaTotalDevedorCpfCnpjResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://totaldevedor.gfi.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As devedorED
        
        '''<remarks/>
        Public Sub New()
            ' Reply envelope for the CpfCnpj operation, wrapped in a
            ' pesquisaTotalDevedorCpfCnpjResponse element. It has the same single return member as
            ' pesquisaTotalDevedorResponse1.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As devedorED)
            MyBase.New
            ' Stores the devedorED that pesquisaTotalDevedorCpfCnpj in the client later unwraps.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://totaldevedor.gfi.det.teltalix.com/", ConfigurationName:="GfiTotalDevedorWS.GfiTotalDevedorRNImpl")>  _
    Public Interface GfiTotalDevedorRNImpl
        
        '''<remarks/>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaTotalDevedorCpfCnpj)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaTotalDevedorCpfCnpjResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaTotalDevedor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaTotalDevedorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaMaioresDevedores)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function pesquisaTotalDevedor(ByVal request As pesquisaTotalDevedorRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> pesquisaTotalDevedorResponse1
        
        '''<remarks/>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaTotalDevedor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaTotalDevedorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaMaioresDevedores)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaTotalDevedorCpfCnpj)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaTotalDevedorCpfCnpjResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function listaMaioresDevedores(ByVal request As listaMaioresDevedoresRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaMaioresDevedoresResponse
        
        '''<remarks/>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaTotalDevedorCpfCnpjResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaTotalDevedorCpfCnpj)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaTotalDevedorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaMaioresDevedores)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(pesquisaTotalDevedor)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function pesquisaTotalDevedorCpfCnpj(ByVal request As pesquisaTotalDevedorCpfCnpjRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> pesquisaTotalDevedorCpfCnpjResponse1
        
    End Interface
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GfiTotalDevedorRNImplClient
        Inherits System.ServiceModel.ClientBase(Of PRAGFIDEVEDORES.GfiTotalDevedorWS.GfiTotalDevedorRNImpl)
        Implements PRAGFIDEVEDORES.GfiTotalDevedorWS.GfiTotalDevedorRNImpl
        
        '''<remarks/>
        Public Sub New()
            ' Reads the endpoint from configuration. With no name given, ClientBase expects
            ' exactly one endpoint whose contract is GfiTotalDevedorWS.GfiTotalDevedorRNImpl, and
            ' throws if it finds none or several.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Picks the endpoint entry with this name from configuration. It must be declared for
            ' this contract.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Takes binding and behaviors from the named endpoint but replaces its address with
            ' remoteAddress. This points the same settings at another server.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Same as the string overload, but the address arrives as an EndpointAddress, which
            ' can also carry identity and headers.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Builds the client entirely in code with no configuration lookup, so the binding and
            ' the address must both be supplied.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GfiTotalDevedorWS_GfiTotalDevedorRNImpl_pesquisaTotalDevedor(ByVal request As PRAGFIDEVEDORES.GfiTotalDevedorWS.pesquisaTotalDevedorRequest) As PRAGFIDEVEDORES.GfiTotalDevedorWS.pesquisaTotalDevedorResponse1 Implements PRAGFIDEVEDORES.GfiTotalDevedorWS.GfiTotalDevedorRNImpl.pesquisaTotalDevedor
            ' Explicit contract implementation, hidden from IntelliSense by EditorBrowsable
            ' Advanced. It hands the envelope to Channel, which ClientBase creates and opens on
            ' first use. The call then blocks until the reply arrives. Faults and communication
            ' errors come out of this call as exceptions.
            Return MyBase.Channel.pesquisaTotalDevedor(request)
        End Function
        
        '''<remarks/>
        Public Function pesquisaTotalDevedor(ByVal arg0 As devedorED) As devedorED
            ' Builds the envelope with the parameterless constructor and then assigns arg0. The
            ' one-argument constructor would produce the same envelope.
            Dim inValue As PRAGFIDEVEDORES.GfiTotalDevedorWS.pesquisaTotalDevedorRequest = New PRAGFIDEVEDORES.GfiTotalDevedorWS.pesquisaTotalDevedorRequest
            inValue.arg0 = arg0
            ' Casting Me to the contract interface dispatches to
            ' GfiTotalDevedorWS_GfiTotalDevedorRNImpl_pesquisaTotalDevedor, because this class's
            ' own pesquisaTotalDevedor takes a devedorED, not the envelope.
            Dim retVal As PRAGFIDEVEDORES.GfiTotalDevedorWS.pesquisaTotalDevedorResponse1 = CType(Me,PRAGFIDEVEDORES.GfiTotalDevedorWS.GfiTotalDevedorRNImpl).pesquisaTotalDevedor(inValue)
            ' Unwraps the single body member, so callers never handle the message contract types.
            Return retVal.[return]
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GfiTotalDevedorWS_GfiTotalDevedorRNImpl_listaMaioresDevedores(ByVal request As PRAGFIDEVEDORES.GfiTotalDevedorWS.listaMaioresDevedoresRequest) As PRAGFIDEVEDORES.GfiTotalDevedorWS.listaMaioresDevedoresResponse Implements PRAGFIDEVEDORES.GfiTotalDevedorWS.GfiTotalDevedorRNImpl.listaMaioresDevedores
            ' Forwards the listaMaioresDevedores envelope unchanged to the channel. It returns the
            ' reply envelope whose [return] holds the array.
            Return MyBase.Channel.listaMaioresDevedores(request)
        End Function
        
        '''<remarks/>
        Public Function listaMaioresDevedores(ByVal arg0 As maioresDevedoresED) As maioresDevedoresED()
            Dim inValue As PRAGFIDEVEDORES.GfiTotalDevedorWS.listaMaioresDevedoresRequest = New PRAGFIDEVEDORES.GfiTotalDevedorWS.listaMaioresDevedoresRequest
            ' The one maioresDevedoresED argument becomes the request's only body member.
            inValue.arg0 = arg0
            ' Going through the interface reaches the hidden forwarding method above and, through
            ' it, the channel.
            Dim retVal As PRAGFIDEVEDORES.GfiTotalDevedorWS.listaMaioresDevedoresResponse = CType(Me,PRAGFIDEVEDORES.GfiTotalDevedorWS.GfiTotalDevedorRNImpl).listaMaioresDevedores(inValue)
            ' Returns the reply array itself, holding one item per return element in the reply.
            Return retVal.[return]
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GfiTotalDevedorWS_GfiTotalDevedorRNImpl_pesquisaTotalDevedorCpfCnpj(ByVal request As PRAGFIDEVEDORES.GfiTotalDevedorWS.pesquisaTotalDevedorCpfCnpjRequest) As PRAGFIDEVEDORES.GfiTotalDevedorWS.pesquisaTotalDevedorCpfCnpjResponse1 Implements PRAGFIDEVEDORES.GfiTotalDevedorWS.GfiTotalDevedorRNImpl.pesquisaTotalDevedorCpfCnpj
            ' Forwards the CpfCnpj envelope to the channel, which sends it under the
            ' pesquisaTotalDevedorCpfCnpj wrapper element.
            Return MyBase.Channel.pesquisaTotalDevedorCpfCnpj(request)
        End Function
        
        '''<remarks/>
        Public Function pesquisaTotalDevedorCpfCnpj(ByVal arg0 As devedorED) As devedorED
            Dim inValue As PRAGFIDEVEDORES.GfiTotalDevedorWS.pesquisaTotalDevedorCpfCnpjRequest = New PRAGFIDEVEDORES.GfiTotalDevedorWS.pesquisaTotalDevedorCpfCnpjRequest
            ' Same devedorED argument type as pesquisaTotalDevedor. The envelope type chosen here
            ' decides which operation is called.
            inValue.arg0 = arg0
            ' The interface cast routes the call to
            ' GfiTotalDevedorWS_GfiTotalDevedorRNImpl_pesquisaTotalDevedorCpfCnpj, which sends the
            ' envelope.
            Dim retVal As PRAGFIDEVEDORES.GfiTotalDevedorWS.pesquisaTotalDevedorCpfCnpjResponse1 = CType(Me,PRAGFIDEVEDORES.GfiTotalDevedorWS.GfiTotalDevedorRNImpl).pesquisaTotalDevedorCpfCnpj(inValue)
            ' Returns only the devedorED from the reply envelope.
            Return retVal.[return]
        End Function
    End Class
    
End Namespace
