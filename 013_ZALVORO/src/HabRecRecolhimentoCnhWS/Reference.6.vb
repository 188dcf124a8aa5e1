' Declares XML-serializable message types: five request classes that each hold a single arg0
' payload, and five matching response classes that carry no data. The buscaDuplicadosDoDia,
' testaDesarquiva and atribuiDataFragmentacao requests hold a recRecolhimentoCnhED, while the two
' verificaSituacaoRequerimento requests hold a recParamEncamED. A caller fills arg0, and
' XmlSerializer writes it as the unqualified first child element in the namespace set by each
' XmlType attribute. Every class implements INotifyPropertyChanged so that assigning arg0 notifies
' listeners, and no state is shared between instances.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace HabRecRecolhimentoCnhWS
    
    ''' <summary>
    ''' Request wrapper carrying one recRecolhimentoCnhED. The XmlType namespace must match the one
    ''' in the service schema, or serialized elements will not be recognised on the other side.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Public Class buscaDuplicadosDoDia
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts as Nothing. With IsNullable left at its default of False, XmlSerializer omits the
        ''' arg0 element entirely while this is Nothing, rather than writing an empty or nil
        ''' element.
        ''' </summary>
        Private arg0Field As recRecolhimentoCnhED
        
        ''' <summary>
        ''' Unqualified form writes arg0 without a namespace prefix even though the enclosing type
        ''' is namespaced. Order 0 fixes its position as the first child, which matters if more
        ''' elements are ever added with their own Order values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As recRecolhimentoCnhED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads arg0
                ' sees the new value. There is no equality check: assigning the same reference
                ' again still raises the event.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared to satisfy INotifyPropertyChanged. Listeners must be attached after
        ''' construction, so assignments made during deserialization reach only handlers already
        ''' present on the new instance, which normally means none.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no Nothing check is needed.
            ' Being Protected, it can be called only from this class or a subclass.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Response counterpart with no properties. When XmlSerializer reads it, it ignores any child
    ''' elements present in the XML, so the deserialized object never exposes reply content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Public Class buscaDuplicadosDoDiaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class has no property that calls RaisePropertyChanged, so its own code never raises
        ''' this event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Public Class verificaSituacaoRequerimentoParaRecolhimento
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds a recParamEncamED, unlike the duplicate-search request, so payloads of the two
        ''' request families cannot be swapped.
        ''' </summary>
        Private arg0Field As recParamEncamED
        
        ''' <summary>
        ''' The attribute settings match those on the other requests: unqualified and first in
        ''' order. Changing the element name or form here would change the XML produced for this
        ''' payload.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As recParamEncamED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' The event argument carries the literal name "arg0". If the property is renamed,
                ' this string must change with it, or listeners will filter on a name that no
                ' longer exists.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty response for the requerimento check. Any status returned in the XML is discarded
    ''' during deserialization because no member maps to it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Public Class verificaSituacaoRequerimentoParaRecolhimentoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as buscaDuplicadosDoDia: a single recRecolhimentoCnhED as arg0, serialized in the
    ''' same namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Public Class testaDesarquiva
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As recRecolhimentoCnhED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As recRecolhimentoCnhED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raised on every set, including a set to Nothing, which also removes arg0 from
                ' the next serialized output.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Response with no data members. Only whether deserialization succeeds can be observed from
    ''' it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Public Class testaDesarquivaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Takes the same recParamEncamED payload as verificaSituacaoRequerimentoParaRecolhimento. The
    ''' class name, spelling included, must stay as it is so that the XmlType name matches the
    ''' schema type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Public Class verificaSituacaoRequerimentoParaCancelmantoDeRecolhimento
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As recParamEncamED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As recParamEncamED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' The notification follows the field write, as in the other setters, so a handler
                ' sees the updated payload.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty response paired with the cancellation check request above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Public Class verificaSituacaoRequerimentoParaCancelmantoDeRecolhimentoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request carrying a recRecolhimentoCnhED. Its structure is identical to testaDesarquiva, and
    ''' only the type name tells the two apart in XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Public Class atribuiDataFragmentacao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field. Several request instances may hold the same recRecolhimentoCnhED
        ''' reference, because the setter stores the reference without copying it.
        ''' </summary>
        Private arg0Field As recRecolhimentoCnhED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As recRecolhimentoCnhED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Fires after the store. A handler that assigns arg0 again would re-enter this
                ' setter and raise the event once more.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Final empty response type, paired with atribuiDataFragmentacao. It has no members apart from
    ''' the change-notification plumbing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Public Class atribuiDataFragmentacaoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Present only to complete the INotifyPropertyChanged pattern, since no member of this
            ' class calls it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
