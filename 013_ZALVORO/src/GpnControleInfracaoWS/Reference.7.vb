' Defines the XML data types and message wrappers for three operations of a SOAP service, and a
' WCF client that calls them. A caller passes a controleInfracaoED or an efeitoSuspensivoED to a
' convenience method on GpnControleInfracaoRNImplClient. That method packs the argument into a
' wrapped request message, sends it through the ClientBase channel and unpacks the [return] member
' of the response message. The data classes keep their values in private fields behind properties,
' and each setter stores the value and then raises PropertyChanged with the property's name.
' Value-type members come with Specified flags that decide whether XmlSerializer writes them at
' all.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnControleInfracaoWS

    ''' <summary>
    ''' Data object exchanged as XML in the service namespace; XmlSerializer writes its public
    ''' properties as child elements in the sequence given by each Order value, 0 through 15, and
    ''' never writes the XmlIgnore Specified flags. Because Order is set on some members,
    ''' XmlSerializer requires it on every serialized member, so a new element property needs its
    ''' own unique Order or building the serializer fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://controleinfracao.gpn.det.teltalix.com/")>  _
    Public Class processoPenalidadeInfracaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each numeric or date field has a companion FieldSpecified Boolean. XmlSerializer writes
        ''' the element only when that flag is True, and it sets the flag to True when the element
        ''' appears in incoming XML. A received 0 with the flag False therefore means the element
        ''' was absent, not that 0 was sent.
        ''' </summary>
        Private codGddMotCancInfrField As Short

        Private codGddMotCancInfrFieldSpecified As Boolean

        Private codInfrKsit521Field As Integer

        Private codInfrKsit521FieldSpecified As Boolean

        Private codOatKsit521Field As Integer

        Private codOatKsit521FieldSpecified As Boolean

        ''' <summary>
        ''' Reference-typed fields have no Specified flag; when one is left Nothing, XmlSerializer
        ''' omits its element entirely.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        Private dthLimReativacaoField As Date

        Private dthLimReativacaoFieldSpecified As Boolean

        Private hmsInfrKsit521Field As Integer

        Private hmsInfrKsit521FieldSpecified As Boolean

        ''' <summary>
        ''' The String fields also lack a flag, so a Nothing value leaves the element out of the
        ''' XML.
        ''' </summary>
        Private indAtivoField As String

        Private indCondutorField As String

        Private indReutilizadaField As String

        Private nroIntContrInfrField As Integer

        Private nroIntContrInfrFieldSpecified As Boolean

        Private nroIntProcPenlInfrField As Integer

        Private nroIntProcPenlInfrFieldSpecified As Boolean

        ''' <summary>
        ''' nseqInfrKsit521 is the only Long in this class, so it can carry values beyond the
        ''' Integer range.
        ''' </summary>
        Private nseqInfrKsit521Field As Long

        Private nseqInfrKsit521FieldSpecified As Boolean

        Private nsuAinfrKsit521Field As String

        ''' <summary>
        ''' pontuacao is an SByte and holds only -128 to 127; an incoming value outside that range
        ''' makes deserialization throw.
        ''' </summary>
        Private pontuacaoField As SByte

        Private pontuacaoFieldSpecified As Boolean

        Private samdInfrKsit521Field As Integer

        Private samdInfrKsit521FieldSpecified As Boolean

        ''' <summary>
        ''' Form Unqualified writes the element name without a namespace prefix. Setting this
        ''' property alone does not send it, because codGddMotCancInfrSpecified must also be True.
        ''' For example, codGddMotCancInfr = 3 with the flag still False produces no
        ''' codGddMotCancInfr element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddMotCancInfr() As Short
            Get
                Return Me.codGddMotCancInfrField
            End Get
            Set
                Me.codGddMotCancInfrField = value
                ' The event fires on every assignment, even when the value is unchanged. It uses a
                ' literal name string, which must be kept in step if the property is renamed.
                Me.RaisePropertyChanged("codGddMotCancInfr")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; XmlSerializer finds it by the pattern of
        ''' property name plus Specified, so renaming either side breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddMotCancInfrSpecified() As Boolean
            Get
                Return Me.codGddMotCancInfrFieldSpecified
            End Get
            Set
                Me.codGddMotCancInfrFieldSpecified = value
                Me.RaisePropertyChanged("codGddMotCancInfrSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codInfrKsit521() As Integer
            Get
                Return Me.codInfrKsit521Field
            End Get
            Set
                Me.codInfrKsit521Field = value
                Me.RaisePropertyChanged("codInfrKsit521")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codInfrKsit521Specified() As Boolean
            Get
                Return Me.codInfrKsit521FieldSpecified
            End Get
            Set
                Me.codInfrKsit521FieldSpecified = value
                Me.RaisePropertyChanged("codInfrKsit521Specified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codOatKsit521() As Integer
            Get
                Return Me.codOatKsit521Field
            End Get
            Set
                Me.codOatKsit521Field = value
                Me.RaisePropertyChanged("codOatKsit521")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codOatKsit521Specified() As Boolean
            Get
                Return Me.codOatKsit521FieldSpecified
            End Get
            Set
                Me.codOatKsit521FieldSpecified = value
                Me.RaisePropertyChanged("codOatKsit521Specified")
            End Set
        End Property

        ''' <summary>
        ''' Nested object written as a child element with its own structure. The setter stores the
        ''' reference it is given, so later changes inside that object are not reported through this
        ''' class's PropertyChanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' The Date is written in XML dateTime form, but only when dthLimReativacaoSpecified is
        ''' True; otherwise the field's default Date is never sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthLimReativacao() As Date
            Get
                Return Me.dthLimReativacaoField
            End Get
            Set
                Me.dthLimReativacaoField = value
                Me.RaisePropertyChanged("dthLimReativacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthLimReativacaoSpecified() As Boolean
            Get
                Return Me.dthLimReativacaoFieldSpecified
            End Get
            Set
                Me.dthLimReativacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthLimReativacaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property hmsInfrKsit521() As Integer
            Get
                Return Me.hmsInfrKsit521Field
            End Get
            Set
                Me.hmsInfrKsit521Field = value
                Me.RaisePropertyChanged("hmsInfrKsit521")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property hmsInfrKsit521Specified() As Boolean
            Get
                Return Me.hmsInfrKsit521FieldSpecified
            End Get
            Set
                Me.hmsInfrKsit521FieldSpecified = value
                Me.RaisePropertyChanged("hmsInfrKsit521Specified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indCondutor() As String
            Get
                Return Me.indCondutorField
            End Get
            Set
                Me.indCondutorField = value
                Me.RaisePropertyChanged("indCondutor")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indReutilizada() As String
            Get
                Return Me.indReutilizadaField
            End Get
            Set
                Me.indReutilizadaField = value
                Me.RaisePropertyChanged("indReutilizada")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntContrInfr() As Integer
            Get
                Return Me.nroIntContrInfrField
            End Get
            Set
                Me.nroIntContrInfrField = value
                Me.RaisePropertyChanged("nroIntContrInfr")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntContrInfrSpecified() As Boolean
            Get
                Return Me.nroIntContrInfrFieldSpecified
            End Get
            Set
                Me.nroIntContrInfrFieldSpecified = value
                Me.RaisePropertyChanged("nroIntContrInfrSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntProcPenlInfr() As Integer
            Get
                Return Me.nroIntProcPenlInfrField
            End Get
            Set
                Me.nroIntProcPenlInfrField = value
                Me.RaisePropertyChanged("nroIntProcPenlInfr")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntProcPenlInfrSpecified() As Boolean
            Get
                Return Me.nroIntProcPenlInfrFieldSpecified
            End Get
            Set
                Me.nroIntProcPenlInfrFieldSpecified = value
                Me.RaisePropertyChanged("nroIntProcPenlInfrSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nseqInfrKsit521() As Long
            Get
                Return Me.nseqInfrKsit521Field
            End Get
            Set
                Me.nseqInfrKsit521Field = value
                Me.RaisePropertyChanged("nseqInfrKsit521")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nseqInfrKsit521Specified() As Boolean
            Get
                Return Me.nseqInfrKsit521FieldSpecified
            End Get
            Set
                Me.nseqInfrKsit521FieldSpecified = value
                Me.RaisePropertyChanged("nseqInfrKsit521Specified")
            End Set
        End Property

        ''' <summary>
        ''' Although it sits among the Ksit521 numbers, this value is a String, so it has no
        ''' Specified flag and travels as text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nsuAinfrKsit521() As String
            Get
                Return Me.nsuAinfrKsit521Field
            End Get
            Set
                Me.nsuAinfrKsit521Field = value
                Me.RaisePropertyChanged("nsuAinfrKsit521")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property pontuacao() As SByte
            Get
                Return Me.pontuacaoField
            End Get
            Set
                Me.pontuacaoField = value
                Me.RaisePropertyChanged("pontuacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property pontuacaoSpecified() As Boolean
            Get
                Return Me.pontuacaoFieldSpecified
            End Get
            Set
                Me.pontuacaoFieldSpecified = value
                Me.RaisePropertyChanged("pontuacaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property samdInfrKsit521() As Integer
            Get
                Return Me.samdInfrKsit521Field
            End Get
            Set
                Me.samdInfrKsit521Field = value
                Me.RaisePropertyChanged("samdInfrKsit521")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdInfrKsit521Specified() As Boolean
            Get
                Return Me.samdInfrKsit521FieldSpecified
            End Get
            Set
                Me.samdInfrKsit521FieldSpecified = value
                Me.RaisePropertyChanged("samdInfrKsit521Specified")
            End Set
        End Property

        ''' <summary>
        ''' Declared to satisfy INotifyPropertyChanged; it is not serialized, because XmlSerializer
        ''' handles only public fields and properties.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every setter in the class calls this. VB's RaiseEvent does nothing when no handler is
        ''' attached, so no null check is needed, and Protected access lets subclasses report their
        ''' own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' XML type for the request element that holds a single arg0. The client does not send this
    ''' class; it sends the separate message contract consultaPorCodProcessoPenalidadeComPontuacao1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://controleinfracao.gpn.det.teltalix.com/")>  _
    Public Class consultaPorCodProcessoPenalidadeComPontuacao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As controleInfracaoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As controleInfracaoED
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
    ''' Request message contract. IsWrapped True makes WCF place the body members inside one element
    ''' named by WrapperName in the service namespace, so that name must match the service operation
    ''' exactly. The 1 suffix keeps it apart from the same-named XML type above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPorCodProcessoPenalidadeComPontuacao", WrapperNamespace:="http://controleinfracao.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaPorCodProcessoPenalidadeComPontuacao1

        ''' <summary>
        ''' Written as an unqualified arg0 child of the wrapper element; Order 0 places it first.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://controleinfracao.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As controleInfracaoED

        ''' <summary>
        ''' Leaves arg0 Nothing; the client's convenience methods use this constructor and assign
        ''' arg0 afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As controleInfracaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Response message contract. WCF reads the wrapper element named in WrapperName and fills
    ''' [return] from its return child; the brackets are needed because Return is a VB keyword.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPorCodProcessoPenalidadeComPontuacaoResponse", WrapperNamespace:="http://controleinfracao.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaPorCodProcessoPenalidadeComPontuacaoResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://controleinfracao.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As controleInfracaoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As controleInfracaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request with two body members at Order 0 and 1, so arg0 always precedes arg1 inside the
    ''' wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaInfracao162IICondutor", WrapperNamespace:="http://controleinfracao.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaInfracao162IICondutor1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://controleinfracao.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As efeitoSuspensivoED

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://controleinfracao.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As tipoOperacaoAITEnum

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As efeitoSuspensivoED, ByVal arg1 As tipoOperacaoAITEnum)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class

    ''' <summary>
    ''' Response whose [return] is an array. An XmlElementAttribute on an array makes each item a
    ''' repeated return element directly inside the wrapper, with no enclosing array element around
    ''' them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaInfracao162IICondutorResponse", WrapperNamespace:="http://controleinfracao.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaInfracao162IICondutorResponse

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://controleinfracao.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As infracao162PesqED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return]() As infracao162PesqED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Same shape as the ComPontuacao request, but its WrapperName targets
    ''' consultaPorCodProcessoPenalidade; swapping the two classes would call the other operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPorCodProcessoPenalidade", WrapperNamespace:="http://controleinfracao.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaPorCodProcessoPenalidade1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://controleinfracao.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As controleInfracaoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As controleInfracaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPorCodProcessoPenalidadeResponse", WrapperNamespace:="http://controleinfracao.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaPorCodProcessoPenalidadeResponse1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://controleinfracao.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As controleInfracaoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As controleInfracaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' WCF proxy. ClientBase(Of GpnControleInfracaoRNImpl) builds the channel from configuration or
    ''' from a given binding and address, and this class implements the contract interface by
    ''' forwarding each call to Channel. Each instance owns its channel, so callers close it when
    ''' done, as with any ClientBase.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class GpnControleInfracaoRNImplClient
        Inherits System.ServiceModel.ClientBase(Of GpnControleInfracaoRNImpl)
        Implements GpnControleInfracaoRNImpl

        ''' <summary>
        ''' Uses the single client endpoint configured for this contract; ClientBase throws if there
        ''' is none or if several match.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Selects the endpoint element with this name from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Takes the binding and behaviours from the named endpoint but replaces its address with
        ''' remoteAddress, given as a URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Bypasses configuration entirely, so both the binding and the address must be supplied
        ''' here.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Message-level implementation of the interface, hidden from IntelliSense by
        ''' EditorBrowsable Advanced. It hands the wrapped request straight to the channel, which
        ''' performs the SOAP call synchronously. The long name avoids a clash with the public
        ''' convenience method of the same operation name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnControleInfracaoWS_GpnControleInfracaoRNImpl_consultaPorCodProcessoPenalidadeComPontuacao(ByVal request As consultaPorCodProcessoPenalidadeComPontuacao1) As consultaPorCodProcessoPenalidadeComPontuacaoResponse1 Implements GpnControleInfracaoRNImpl.consultaPorCodProcessoPenalidadeComPontuacao
            Return MyBase.Channel.consultaPorCodProcessoPenalidadeComPontuacao(request)
        End Function

        ''' <summary>
        ''' Wraps arg0 in a request message, calls the interface member, and returns only the
        ''' unwrapped result. No exception is caught here, so communication errors and service
        ''' faults reach the caller.
        ''' </summary>
        Public Function consultaPorCodProcessoPenalidadeComPontuacao(ByVal arg0 As controleInfracaoED) As controleInfracaoED
            Dim inValue As consultaPorCodProcessoPenalidadeComPontuacao1 = New consultaPorCodProcessoPenalidadeComPontuacao1()
            inValue.arg0 = arg0
            ' The cast is how the interface's own member name is reached, since on the class that
            ' implementation is public only under the longer name.
            Dim retVal As consultaPorCodProcessoPenalidadeComPontuacaoResponse1 = CType(Me,GpnControleInfracaoRNImpl).consultaPorCodProcessoPenalidadeComPontuacao(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Here the message-level method keeps the operation's own name, because its parameter list
        ''' differs from the convenience overload below; overload resolution tells the two apart.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function consultaInfracao162IICondutor(ByVal request As consultaInfracao162IICondutor1) As consultaInfracao162IICondutorResponse Implements GpnControleInfracaoRNImpl.consultaInfracao162IICondutor
            Return MyBase.Channel.consultaInfracao162IICondutor(request)
        End Function

        ''' <summary>
        ''' Packs both arguments into the request in the Order that the contract fixes, and returns
        ''' the response array without changing it; each element matches one repeated return
        ''' element.
        ''' </summary>
        Public Function consultaInfracao162IICondutor(ByVal arg0 As efeitoSuspensivoED, ByVal arg1 As tipoOperacaoAITEnum) As infracao162PesqED()
            Dim inValue As consultaInfracao162IICondutor1 = New consultaInfracao162IICondutor1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As consultaInfracao162IICondutorResponse = CType(Me,GpnControleInfracaoRNImpl).consultaInfracao162IICondutor(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnControleInfracaoWS_GpnControleInfracaoRNImpl_consultaPorCodProcessoPenalidade(ByVal request As consultaPorCodProcessoPenalidade1) As consultaPorCodProcessoPenalidadeResponse1 Implements GpnControleInfracaoRNImpl.consultaPorCodProcessoPenalidade
            Return MyBase.Channel.consultaPorCodProcessoPenalidade(request)
        End Function

        ''' <summary>
        ''' Same wrap, call and unwrap sequence as the ComPontuacao variant, but it reaches the
        ''' consultaPorCodProcessoPenalidade operation.
        ''' </summary>
        Public Function consultaPorCodProcessoPenalidade(ByVal arg0 As controleInfracaoED) As controleInfracaoED
            Dim inValue As consultaPorCodProcessoPenalidade1 = New consultaPorCodProcessoPenalidade1()
            inValue.arg0 = arg0
            Dim retVal As consultaPorCodProcessoPenalidadeResponse1 = CType(Me,GpnControleInfracaoRNImpl).consultaPorCodProcessoPenalidade(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
