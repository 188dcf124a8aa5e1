' Holds the client-side types for the remote GpnEtapaRNImpl SOAP service. The XML data classes
' store each property in a private field and then raise PropertyChanged. Each operation has a
' request and response message class pair that wraps the body in an element named after the
' operation. GpnEtapaRNImplClient derives from ClientBase. Each of its convenience methods packs
' its arguments into the request class, calls the matching interface member through the base
' Channel, and hands back the response's [return] member. Value-type fields are sent only when
' their paired Specified flag is True, so callers must set both.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace GpnEtapaWS
    
    ''' <summary>
    ''' Serialized as an XML type in the namespace named by XmlTypeAttribute. Because it inherits
    ''' eventoED, XmlSerializer writes the base class members first and then the seven members
    ''' declared here, in their Order values 0 to 6.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://etapa.gpn.det.teltalix.com/")>  _
    Public Class eventoFluxoPenalidadeED
        Inherits eventoED
        
        ''' <summary>
        ''' As a Short value type this defaults to 0. Without the flag below, a sent 0 cannot be
        ''' told apart from a value that was never set.
        ''' </summary>
        Private codGddResultOperField As Short
        
        ''' <summary>
        ''' While False (the default), XmlSerializer leaves the codGddResultOper element out of the
        ''' XML it writes. When reading, it sets this flag to True only if the element was present.
        ''' </summary>
        Private codGddResultOperFieldSpecified As Boolean
        
        ''' <summary>
        ''' The three Integer fields from here on follow the same value-plus-flag pattern as
        ''' codGddResultOper, each with its own Specified Boolean.
        ''' </summary>
        Private codigoEtapaRotaField As Integer
        
        Private codigoEtapaRotaFieldSpecified As Boolean
        
        Private codigoEventoField As Integer
        
        Private codigoEventoFieldSpecified As Boolean
        
        Private codigoEventoRotaField As Integer
        
        Private codigoEventoRotaFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields need no Specified flag: a Nothing value is simply left out of the XML.
        ''' </summary>
        Private descricaoEtapaField As String
        
        Private descricaoEtapaRotaField As String
        
        Private descricaoEventoRotaField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddResultOper() As Short
            Get
                Return Me.codGddResultOperField
            End Get
            Set
                ' The field is stored before the event is raised, so a handler that reads the
                ' property already sees the new value. The event fires on every set, even when the
                ' value has not changed.
                Me.codGddResultOperField = value
                ' RaisePropertyChanged is inherited from the base class. The string must match the
                ' property name exactly, or bound listeners will not refresh this property.
                Me.RaisePropertyChanged("codGddResultOper")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddResultOperSpecified() As Boolean
            Get
                Return Me.codGddResultOperFieldSpecified
            End Get
            Set
                ' Setting codGddResultOper alone sends nothing. For example, codGddResultOper = 5
                ' with this flag still False produces XML with no codGddResultOper element.
                Me.codGddResultOperFieldSpecified = value
                Me.RaisePropertyChanged("codGddResultOperSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codigoEtapaRota() As Integer
            Get
                Return Me.codigoEtapaRotaField
            End Get
            Set
                ' Order 1 makes codigoEtapaRota the second of this class's own elements. Changing
                ' the Order values reorders the elements the service receives.
                Me.codigoEtapaRotaField = value
                Me.RaisePropertyChanged("codigoEtapaRota")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoEtapaRotaSpecified() As Boolean
            Get
                Return Me.codigoEtapaRotaFieldSpecified
            End Get
            Set
                ' This flag must be set to True alongside codigoEtapaRota, or the value is dropped
                ' from the request.
                Me.codigoEtapaRotaFieldSpecified = value
                Me.RaisePropertyChanged("codigoEtapaRotaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codigoEvento() As Integer
            Get
                Return Me.codigoEventoField
            End Get
            Set
                ' Same store-then-notify sequence as the other setters.
                Me.codigoEventoField = value
                Me.RaisePropertyChanged("codigoEvento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoEventoSpecified() As Boolean
            Get
                Return Me.codigoEventoFieldSpecified
            End Get
            Set
                ' When a response is read, this becomes True only if a codigoEvento element
                ' arrived. A False flag means codigoEvento holds the default 0, not a sent value.
                Me.codigoEventoFieldSpecified = value
                Me.RaisePropertyChanged("codigoEventoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codigoEventoRota() As Integer
            Get
                Return Me.codigoEventoRotaField
            End Get
            Set
                ' Order 3 makes this the last Integer element, just before the three String
                ' elements.
                Me.codigoEventoRotaField = value
                Me.RaisePropertyChanged("codigoEventoRota")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoEventoRotaSpecified() As Boolean
            Get
                Return Me.codigoEventoRotaFieldSpecified
            End Get
            Set
                Me.codigoEventoRotaFieldSpecified = value
                Me.RaisePropertyChanged("codigoEventoRotaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property descricaoEtapa() As String
            Get
                Return Me.descricaoEtapaField
            End Get
            Set
                ' Orders 4 to 6 put the three description strings last in the type's element
                ' sequence.
                Me.descricaoEtapaField = value
                Me.RaisePropertyChanged("descricaoEtapa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property descricaoEtapaRota() As String
            Get
                Return Me.descricaoEtapaRotaField
            End Get
            Set
                Me.descricaoEtapaRotaField = value
                Me.RaisePropertyChanged("descricaoEtapaRota")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property descricaoEventoRota() As String
            Get
                Return Me.descricaoEventoRotaField
            End Get
            Set
                Me.descricaoEventoRotaField = value
                Me.RaisePropertyChanged("descricaoEventoRota")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://etapa.gpn.det.teltalix.com/")>  _
    Public Class altera
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the single argument of the altera operation as an XML type of its own. Unlike the
        ''' altera1 message class below, it reports changes through PropertyChanged.
        ''' </summary>
        Private arg0Field As etapaED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As etapaED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raised after the reference is stored. Changes made inside the etapaED object
                ' itself do not raise this event.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared here because altera inherits directly from Object and has no base event to
        ''' reuse.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so an unobserved instance can
            ' be set freely.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://etapa.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class altera1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://etapa.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As etapaED
        
        '''<remarks/>
        Public Sub New()
            ' Leaves arg0 Nothing until the caller assigns it.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As etapaED)
            MyBase.New
            ' Keeps the reference passed in, not a copy. Whatever state that etapaED object has at
            ' call time is what gets serialized.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://etapa.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://etapa.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As etapaED
        
        '''<remarks/>
        Public Sub New()
            ' The message wrapper is named alteraResponse in the service namespace. The class name
            ' alteraResponse1 itself never appears on the wire.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As etapaED)
            MyBase.New
            ' The brackets are needed because return is a reserved word. The XML element name is
            ' still return.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://etapa.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimples1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://etapa.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As etapaED
        
        '''<remarks/>
        Public Sub New()
            ' Used for the consultaSimples operation. Its body has the same shape as altera1: a
            ' single etapaED named arg0.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As etapaED)
            MyBase.New
            ' Stores the caller's reference unchanged.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://etapa.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://etapa.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As etapaED
        
        '''<remarks/>
        Public Sub New()
            ' Leaves [return] Nothing until it is filled from the reply.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As etapaED)
            MyBase.New
            ' The reply of consultaSimples is a single etapaED.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://etapa.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class lista1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://etapa.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As etapaED
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://etapa.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        '''<remarks/>
        Public Sub New()
            ' Both arguments stay Nothing until they are set.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As etapaED, ByVal arg1 As propriedadesLista)
            ' Order 0 and 1 write arg0 before arg1 inside the lista wrapper element.
            MyBase.New
            Me.arg0 = arg0
            ' arg1 is a propriedadesLista rather than an etapaED, so lista is the only operation
            ' here that sends two arguments.
            Me.arg1 = arg1
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://etapa.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://etapa.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As etapaED
        
        '''<remarks/>
        Public Sub New()
            ' Leaves the array Nothing until a reply fills it.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return]() As etapaED)
            MyBase.New
            ' Because XmlElementAttribute names the array element return, each etapaED is written
            ' as its own repeated return element directly inside listaResponse, with no enclosing
            ' array element.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desativa", WrapperNamespace:="http://etapa.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class desativa1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://etapa.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As etapaED
        
        '''<remarks/>
        Public Sub New()
            ' The desativa request carries one etapaED, just like inclui and altera.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As etapaED)
            MyBase.New
            ' Keeps the caller's reference.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desativaResponse", WrapperNamespace:="http://etapa.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class desativaResponse1
        
        '''<remarks/>
        Public Sub New()
            ' This class has no body members, so the reply is an empty desativaResponse wrapper.
            ' That is why the convenience desativa method below returns nothing.
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaEtapaAtual", WrapperNamespace:="http://etapa.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaEtapaAtual1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://etapa.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        '''<remarks/>
        Public Sub New()
            ' This is one of the two requests that carry a processoPenalidadeED instead of an
            ' etapaED.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            ' Stores the caller's processoPenalidadeED reference unchanged.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaEtapaAtualResponse", WrapperNamespace:="http://etapa.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaEtapaAtualResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://etapa.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As etapaED
        
        '''<remarks/>
        Public Sub New()
            ' The reply carries a single etapaED even though the request carried a
            ' processoPenalidadeED.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As etapaED)
            MyBase.New
            ' Assigns the unwrapped etapaED to the body member.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://etapa.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class inclui1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://etapa.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As etapaED
        
        '''<remarks/>
        Public Sub New()
            ' The inclui request has the same single-etapaED body as altera1.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As etapaED)
            MyBase.New
            ' Stores the caller's reference.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://etapa.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://etapa.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As etapaED
        
        '''<remarks/>
        Public Sub New()
            ' The inclui reply also carries one etapaED under the element name return.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As etapaED)
            MyBase.New
            ' Assigns the etapaED to the body member.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEtapasProcesso", WrapperNamespace:="http://etapa.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaEtapasProcesso1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://etapa.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        '''<remarks/>
        Public Sub New()
            ' Takes a processoPenalidadeED, just like consultaEtapaAtual1.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            ' Stores the caller's reference.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEtapasProcessoResponse", WrapperNamespace:="http://etapa.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaEtapasProcessoResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://etapa.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As etapaED
        
        '''<remarks/>
        Public Sub New()
            ' Like listaResponse, this reply flattens its etapaED array into repeated return
            ' elements.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return]() As etapaED)
            MyBase.New
            ' Assigns the array reference as given.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GpnEtapaRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnEtapaWS.GpnEtapaRNImpl)
        Implements ZALVORO.GpnEtapaWS.GpnEtapaRNImpl
        
        '''<remarks/>
        Public Sub New()
            ' Uses the one endpoint configured for the GpnEtapaRNImpl contract. ClientBase throws
            ' if the configuration has none, or more than one without a name.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Picks the endpoint element whose name attribute matches the given string.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Keeps the binding and behaviours of the named endpoint but replaces its address with
            ' the given string.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Same as above, but takes a ready EndpointAddress, which can also carry identity and
            ' headers.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Builds the client entirely in code, without reading any endpoint configuration.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnEtapaWS_GpnEtapaRNImpl_altera(ByVal request As ZALVORO.GpnEtapaWS.altera1) As ZALVORO.GpnEtapaWS.alteraResponse1 Implements ZALVORO.GpnEtapaWS.GpnEtapaRNImpl.altera
            ' Implements the contract member altera under another name and forwards the wrapped
            ' request through MyBase.Channel. The EditorBrowsable Advanced setting can hide it
            ' from completion lists, steering callers to the unwrapped altera below.
            Return MyBase.Channel.altera(request)
        End Function
        
        '''<remarks/>
        Public Function altera(ByVal arg0 As etapaED) As etapaED
            ' The caller passes only an etapaED, and the method builds the altera1 request around
            ' it.
            Dim inValue As altera1 = New altera1()
            inValue.arg0 = arg0
            ' The cast routes the call through the interface member, which maps to
            ' GpnEtapaWS_GpnEtapaRNImpl_altera above.
            Dim retVal As alteraResponse1 = CType(Me,GpnEtapaWS.GpnEtapaRNImpl).altera(inValue)
            ' Unwraps the reply. This is Nothing when the reply contained no return element.
            Return retVal.[return]
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnEtapaWS_GpnEtapaRNImpl_consultaSimples(ByVal request As ZALVORO.GpnEtapaWS.consultaSimples1) As ZALVORO.GpnEtapaWS.consultaSimplesResponse1 Implements ZALVORO.GpnEtapaWS.GpnEtapaRNImpl.consultaSimples
            ' Forwards the consultaSimples1 message through the channel opened by ClientBase.
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        '''<remarks/>
        Public Function consultaSimples(ByVal arg0 As etapaED) As etapaED
            Dim inValue As consultaSimples1 = New consultaSimples1()
            inValue.arg0 = arg0
            ' Goes through the interface, just like altera.
            Dim retVal As consultaSimplesResponse1 = CType(Me,GpnEtapaWS.GpnEtapaRNImpl).consultaSimples(inValue)
            Return retVal.[return]
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As ZALVORO.GpnEtapaWS.lista1) As ZALVORO.GpnEtapaWS.listaResponse Implements ZALVORO.GpnEtapaWS.GpnEtapaRNImpl.lista
            ' This contract method keeps the plain name lista. It is told apart from the
            ' convenience overload below only by its lista1 parameter.
            Return MyBase.Channel.lista(request)
        End Function
        
        '''<remarks/>
        Public Function lista(ByVal arg0 As etapaED, ByVal arg1 As propriedadesLista) As etapaED()
            Dim inValue As lista1 = New lista1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' Without the cast, the call would not reach the interface member here, because
            ' overload resolution picks by parameter type. The cast makes the request go through
            ' the contract.
            Dim retVal As listaResponse = CType(Me,GpnEtapaWS.GpnEtapaRNImpl).lista(inValue)
            ' Returns the flattened array of etapaED items from the listaResponse body.
            Return retVal.[return]
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnEtapaWS_GpnEtapaRNImpl_desativa(ByVal request As ZALVORO.GpnEtapaWS.desativa1) As ZALVORO.GpnEtapaWS.desativaResponse1 Implements ZALVORO.GpnEtapaWS.GpnEtapaRNImpl.desativa
            ' Forwards desativa1 and returns the empty desativaResponse1 wrapper.
            Return MyBase.Channel.desativa(request)
        End Function
        
        '''<remarks/>
        Public Sub desativa(ByVal arg0 As etapaED)
            Dim inValue As desativa1 = New desativa1()
            inValue.arg0 = arg0
            ' The reply is assigned but never read, because desativaResponse1 carries no data. The
            ' call still returns only once the reply arrives, and service faults surface as
            ' exceptions here.
            Dim retVal As desativaResponse1 = CType(Me,GpnEtapaWS.GpnEtapaRNImpl).desativa(inValue)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnEtapaWS_GpnEtapaRNImpl_consultaEtapaAtual(ByVal request As ZALVORO.GpnEtapaWS.consultaEtapaAtual1) As ZALVORO.GpnEtapaWS.consultaEtapaAtualResponse1 Implements ZALVORO.GpnEtapaWS.GpnEtapaRNImpl.consultaEtapaAtual
            ' Forwards the consultaEtapaAtual1 message over the channel.
            Return MyBase.Channel.consultaEtapaAtual(request)
        End Function
        
        '''<remarks/>
        Public Function consultaEtapaAtual(ByVal arg0 As processoPenalidadeED) As etapaED
            ' consultaEtapaAtual and listaEtapasProcesso both take a processoPenalidadeED. The
            ' first returns one etapaED, the second an array.
            Dim inValue As consultaEtapaAtual1 = New consultaEtapaAtual1()
            inValue.arg0 = arg0
            Dim retVal As consultaEtapaAtualResponse1 = CType(Me,GpnEtapaWS.GpnEtapaRNImpl).consultaEtapaAtual(inValue)
            Return retVal.[return]
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnEtapaWS_GpnEtapaRNImpl_inclui(ByVal request As ZALVORO.GpnEtapaWS.inclui1) As ZALVORO.GpnEtapaWS.incluiResponse1 Implements ZALVORO.GpnEtapaWS.GpnEtapaRNImpl.inclui
            ' Forwards the inclui1 message over the channel.
            Return MyBase.Channel.inclui(request)
        End Function
        
        '''<remarks/>
        Public Function inclui(ByVal arg0 As etapaED) As etapaED
            Dim inValue As inclui1 = New inclui1()
            inValue.arg0 = arg0
            ' The cast to the interface reaches GpnEtapaWS_GpnEtapaRNImpl_inclui.
            Dim retVal As incluiResponse1 = CType(Me,GpnEtapaWS.GpnEtapaRNImpl).inclui(inValue)
            Return retVal.[return]
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnEtapaWS_GpnEtapaRNImpl_listaEtapasProcesso(ByVal request As ZALVORO.GpnEtapaWS.listaEtapasProcesso1) As ZALVORO.GpnEtapaWS.listaEtapasProcessoResponse Implements ZALVORO.GpnEtapaWS.GpnEtapaRNImpl.listaEtapasProcesso
            ' Forwards the listaEtapasProcesso1 message over the channel.
            Return MyBase.Channel.listaEtapasProcesso(request)
        End Function
        
        '''<remarks/>
        Public Function listaEtapasProcesso(ByVal arg0 As processoPenalidadeED) As etapaED()
            Dim inValue As listaEtapasProcesso1 = New listaEtapasProcesso1()
            inValue.arg0 = arg0
            Dim retVal As listaEtapasProcessoResponse = CType(Me,GpnEtapaWS.GpnEtapaRNImpl).listaEtapasProcesso(inValue)
            ' Returns the array taken from the repeated return elements of the reply.
            Return retVal.[return]
        End Function
    End Class
End Namespace
