' Defines the classes that XmlSerializer maps to the XML request and response elements of a remote
' integration service. Each request class wraps a single child element, arg0, typed as one of two
' record classes or as a Long. Each response class declares no elements, so it maps to an empty
' wrapper, and its only content is the fact that it arrived. Every class uses the same
' notification scheme: a property setter stores the new value first and then raises
' PropertyChanged with the property name written as a literal string.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnIntegracaoWS

    ''' <summary>
    ''' The XmlType namespace places this element, and every other class in this file, in the
    ''' service's target namespace. The serializer needs that namespace to match the incoming and
    ''' outgoing XML. DebuggerStepThrough makes the debugger step over these trivial accessors, and
    ''' DesignerCategory("code") stops the designer from treating the class as a component.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class incluiCumprimentoCondutor
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for arg0. It stays Nothing until it is assigned. When it is Nothing,
        ''' XmlSerializer leaves the arg0 element out of the output instead of writing an empty one.
        ''' </summary>
        Private arg0Field As kgpn002DCumprimentoPenaCondutorED

        ''' <summary>
        ''' Unqualified form writes arg0 with no namespace prefix, even though the enclosing element
        ''' is namespace-qualified. Order:=0 pins it as the first child, which matters to the
        ''' serializer once explicit ordering is used.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As kgpn002DCumprimentoPenaCondutorED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads arg0
                ' sees the new value. Reversing these two lines would hand listeners the old
                ' value.
                Me.arg0Field = value
                ' Raised on every assignment, even when the same value is assigned again.
                ' Deserialization also goes through this setter, so listeners attached before
                ' deserialization would be notified.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Part of INotifyPropertyChanged. It stays empty unless a caller attaches a handler, and
        ''' RaiseEvent with no handlers does nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Shared helper that every setter calls. It takes the property name as text, so renaming
        ''' arg0 without updating the string would send listeners a stale name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Response wrapper with no fields. Deserializing it yields an object that holds no data.
    ''' Success is shown only by getting this object back rather than an error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class incluiCumprimentoCondutorResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Declared to satisfy the interface. No member of this class raises it, because there are
        ''' no properties.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper whose arg0 uses the same record type as the altera and
    ''' alteraStatusProcessoIntegracao classes. Only the element name of the wrapper tells the
    ''' service which operation is meant.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class listaProcessoIntegracao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Reference-typed payload. A Nothing value means the arg0 element is omitted from the XML
        ''' that is sent.
        ''' </summary>
        Private arg0Field As kgpn001DProcessoPenalidadeED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As kgpn001DProcessoPenalidadeED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Same order as the other setters: store first, then notify.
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
    ''' Empty response wrapper. The class has no properties, so RaisePropertyChanged below is never
    ''' called from inside it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class incluiProcessoIntegracaoListaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' The only request in this file whose payload is a primitive Long rather than a record object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class solicitaAtualizacaoBCA
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A Long cannot be Nothing, so a new instance starts at 0 and the serializer writes arg0
        ''' every time. A caller that forgets to set it sends 0, not an absent element. For example,
        ''' New solicitaAtualizacaoBCA() serializes with arg0 equal to 0.
        ''' </summary>
        Private arg0Field As Long

        ''' <summary>
        ''' Same placement rules as the other arg0 elements: an unprefixed first child.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As Long
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Value-type assignment, so the field receives its own copy of the number.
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
    ''' Empty response to the Long-argument request. It carries no result value back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class solicitaAtualizacaoBCAResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Carries the same record type as incluiCumprimentoCondutor and
    ''' alteraCumprimentoCondutorNamedQuery. The payload shape is identical, and only the wrapper
    ''' element name differs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class alteraCumprimentoCondutor
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the record to send. Nothing is not rejected here, and the element is simply left
        ''' out.
        ''' </summary>
        Private arg0Field As kgpn002DCumprimentoPenaCondutorED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As kgpn002DCumprimentoPenaCondutorED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Storing and then notifying keeps handlers consistent with the current field
                ' value.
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
    ''' Request wrapper around the same process record type used by listaProcessoIntegracao and
    ''' alteraStatusProcessoIntegracao. Its element name is just altera.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class altera
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nothing until it is assigned. The class does not validate the payload in any way.
        ''' </summary>
        Private arg0Field As kgpn001DProcessoPenalidadeED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As kgpn001DProcessoPenalidadeED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Notification follows assignment, as in every other setter in the file.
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
    ''' Empty response element for the status-change request. Getting it back confirms only that a
    ''' reply arrived.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class alteraStatusProcessoIntegracaoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Uses the same single-field pattern as altera. It sends the whole process record under a
    ''' different element name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class alteraStatusProcessoIntegracao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The serializer omits this element when the field is Nothing.
        ''' </summary>
        Private arg0Field As kgpn001DProcessoPenalidadeED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As kgpn001DProcessoPenalidadeED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The order of assignment and then event is the same here as in every other
                ' setter.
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
    ''' Empty response wrapper with no properties to serialize or deserialize.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class alteraGravandoNulosResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Empty response paired by name with the NamedQuery request below. It returns no data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class alteraCumprimentoCondutorNamedQueryResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Another wrapper around the same driver record type. It differs from
    ''' alteraCumprimentoCondutor only in its element name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class alteraCumprimentoCondutorNamedQuery
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Payload field. The same object may be shared with other wrappers, because setting it
        ''' stores the reference.
        ''' </summary>
        Private arg0Field As kgpn002DCumprimentoPenaCondutorED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As kgpn002DCumprimentoPenaCondutorED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Assigning the same reference again still raises the event.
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
    ''' Empty response wrapper. Like the other responses, it exposes only the PropertyChanged event
    ''' and its protected raiser.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class alteraCumprimentoCondutorResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so only this class or a subclass can raise the event. No code inside this
        ''' class calls it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
