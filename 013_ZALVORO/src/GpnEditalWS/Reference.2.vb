' Defines XML-serializable data classes for SOAP-style calls whose property names mirror argument
' and return positions (arg0, arg1, return). Each class keeps one private field per property and
' its own PropertyChanged event. Every setter stores the value and then raises PropertyChanged
' with the property name. The Order values on the element attributes fix the sequence in which
' XmlSerializer writes and reads child elements. In editaisProcessoED, the XmlIgnore'd Specified
' flags decide whether each Integer element is emitted at all.
Option Strict On
Option Explicit On


Namespace GpnEditalWS
    
    ''' <summary>
    ''' The XmlType namespace places this type's element in that XML namespace, while the
    ''' Unqualified form on each member writes child elements without a namespace.
    ''' DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/")>  _
    Public Class montaCabecalho
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds whatever was last assigned or deserialized; a Nothing value means no arg0 element
        ''' is produced when serializing.
        ''' </summary>
        Private arg0Field As editalED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As editalED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raised on every assignment, even when the new value equals the old one, so
                ' listeners can see repeated notifications.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' VB creates a hidden PropertyChangedEvent delegate field for this event, and
        ''' RaisePropertyChanged reads that field directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means a handler removed on another thread
            ' between the check and the call cannot leave a Nothing delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers, the delegate is Nothing and the notification is simply skipped.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries two arguments, and XmlSerializer writes them in Order sequence: arg0 first, then
    ''' arg1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/")>  _
    Public Class pesquisaEdital
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As editalED
        
        ''' <summary>
        ''' Paging and sorting options travel alongside arg0, so a caller sets both before the
        ''' object is serialized.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As editalED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer requires an Order on either every serialized member or none; adding a
        ''' property here without one raises an error when the serializer is built.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Groups an array of ordem entries with two Integer values, and serializes them in the order
    ''' ordenacao, primeiro, quantidade.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/")>  _
    Public Class propriedadesLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' An array with no wrapper element: each entry becomes its own repeated ordenacao element
        ''' directly inside this type's element.
        ''' </summary>
        Private ordenacaoField() As ordem
        
        ''' <summary>
        ''' Integers without a Specified flag are always written, so an unset value goes out as 0
        ''' rather than being omitted.
        ''' </summary>
        Private primeiroField As Integer
        
        Private quantidadeField As Integer
        
        ''' <summary>
        ''' IsNullable true makes a Nothing entry inside the array serialize as an ordenacao element
        ''' marked xsi:nil; a Nothing array emits no ordenacao elements at all. For example, two
        ''' entries with primeiro 0 and quantidade 20 produce two ordenacao elements, then primeiro
        ''' 0, then quantidade 20.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                Return Me.ordenacaoField
            End Get
            Set
                Me.ordenacaoField = value
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Because Integer cannot be Nothing, the receiver cannot tell a deliberate 0 from an
        ''' unassigned value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property primeiro() As Integer
            Get
                Return Me.primeiroField
            End Get
            Set
                Me.primeiroField = value
                Me.RaisePropertyChanged("primeiro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property quantidade() As Integer
            Get
                Return Me.quantidadeField
            End Get
            Set
                Me.quantidadeField = value
                Me.RaisePropertyChanged("quantidade")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' One entry of the ordenacao array, holding a Boolean and a String that are written in that
    ''' order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Defaults to False, and it is always serialized, so an entry built without setting it
        ''' still sends False.
        ''' </summary>
        Private crescenteField As Boolean
        
        Private propriedadeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property crescente() As Boolean
            Get
                Return Me.crescenteField
            End Get
            Set
                Me.crescenteField = value
                Me.RaisePropertyChanged("crescente")
            End Set
        End Property
        
        ''' <summary>
        ''' A Nothing value here leaves the propriedade element out, because IsNullable is not set
        ''' on this member.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property propriedade() As String
            Get
                Return Me.propriedadeField
            End Get
            Set
                ' The notification name string must match the property name exactly; renaming the
                ' property without changing it breaks any listener that filters by name.
                Me.propriedadeField = value
                Me.RaisePropertyChanged("propriedade")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds five optional Integer values, each paired with a Boolean flag that follows the
    ''' XmlSerializer Specified convention.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/")>  _
    Public Class editaisProcessoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Paired with nroIntDocArmComunCumprFieldSpecified; the Integer alone cannot show whether
        ''' the element was present.
        ''' </summary>
        Private nroIntDocArmComunCumprField As Integer
        
        ''' <summary>
        ''' When False, the nroIntDocArmComunCumpr element is left out on serialization, whatever
        ''' the Integer holds.
        ''' </summary>
        Private nroIntDocArmComunCumprFieldSpecified As Boolean
        
        Private nroIntDocArmEditalCetranField As Integer
        
        Private nroIntDocArmEditalCetranFieldSpecified As Boolean
        
        Private nroIntDocArmEditalImposicaoField As Integer
        
        Private nroIntDocArmEditalImposicaoFieldSpecified As Boolean
        
        Private nroIntDocArmEditalInstauracaoField As Integer
        
        Private nroIntDocArmEditalInstauracaoFieldSpecified As Boolean
        
        Private nroIntDocArmEditalJariField As Integer
        
        Private nroIntDocArmEditalJariFieldSpecified As Boolean
        
        ''' <summary>
        ''' Setting this value does not set nroIntDocArmComunCumprSpecified, so a caller must also
        ''' set that flag to True or the value is never sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property nroIntDocArmComunCumpr() As Integer
            Get
                Return Me.nroIntDocArmComunCumprField
            End Get
            Set
                Me.nroIntDocArmComunCumprField = value
                Me.RaisePropertyChanged("nroIntDocArmComunCumpr")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer reads it to decide whether
        ''' to emit the matching element, and sets it to True when that element appears on input.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocArmComunCumprSpecified() As Boolean
            Get
                Return Me.nroIntDocArmComunCumprFieldSpecified
            End Get
            Set
                Me.nroIntDocArmComunCumprFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocArmComunCumprSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same pairing: for example, a value of 7 with
        ''' nroIntDocArmEditalCetranSpecified False serializes to no element, so the receiver sees
        ''' the field as absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nroIntDocArmEditalCetran() As Integer
            Get
                Return Me.nroIntDocArmEditalCetranField
            End Get
            Set
                Me.nroIntDocArmEditalCetranField = value
                Me.RaisePropertyChanged("nroIntDocArmEditalCetran")
            End Set
        End Property
        
        ''' <summary>
        ''' After deserialization, False here means the element was missing and
        ''' nroIntDocArmEditalCetran is still its default of 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocArmEditalCetranSpecified() As Boolean
            Get
                Return Me.nroIntDocArmEditalCetranFieldSpecified
            End Get
            Set
                Me.nroIntDocArmEditalCetranFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocArmEditalCetranSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntDocArmEditalImposicao() As Integer
            Get
                Return Me.nroIntDocArmEditalImposicaoField
            End Get
            Set
                Me.nroIntDocArmEditalImposicaoField = value
                Me.RaisePropertyChanged("nroIntDocArmEditalImposicao")
            End Set
        End Property
        
        ''' <summary>
        ''' Works like the other Specified flags: it gates output of nroIntDocArmEditalImposicao and
        ''' reports whether that element was present on input.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocArmEditalImposicaoSpecified() As Boolean
            Get
                Return Me.nroIntDocArmEditalImposicaoFieldSpecified
            End Get
            Set
                Me.nroIntDocArmEditalImposicaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocArmEditalImposicaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntDocArmEditalInstauracao() As Integer
            Get
                Return Me.nroIntDocArmEditalInstauracaoField
            End Get
            Set
                Me.nroIntDocArmEditalInstauracaoField = value
                Me.RaisePropertyChanged("nroIntDocArmEditalInstauracao")
            End Set
        End Property
        
        ''' <summary>
        ''' Check this flag before trusting nroIntDocArmEditalInstauracao on a received object,
        ''' since 0 may only mean the element was absent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocArmEditalInstauracaoSpecified() As Boolean
            Get
                Return Me.nroIntDocArmEditalInstauracaoFieldSpecified
            End Get
            Set
                Me.nroIntDocArmEditalInstauracaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocArmEditalInstauracaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 makes this the last element of the sequence; a new member placed after it needs
        ''' Order 5.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntDocArmEditalJari() As Integer
            Get
                Return Me.nroIntDocArmEditalJariField
            End Get
            Set
                Me.nroIntDocArmEditalJariField = value
                Me.RaisePropertyChanged("nroIntDocArmEditalJari")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag and nroIntDocArmEditalJari must be set together for the value to go out on the
        ''' wire.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocArmEditalJariSpecified() As Boolean
            Get
                Return Me.nroIntDocArmEditalJariFieldSpecified
            End Get
            Set
                Me.nroIntDocArmEditalJariFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocArmEditalJariSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the result of the listaEditaisDoProcesso call as a single editaisProcessoED under the
    ''' return element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/")>  _
    Public Class listaEditaisDoProcessoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing here produces no return element, and a response without that element
        ''' deserializes to Nothing.
        ''' </summary>
        Private returnField As editaisProcessoED
        
        ''' <summary>
        ''' Brackets allow the keyword Return to serve as a property name, and the serialized
        ''' element name comes from it as return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As editaisProcessoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The notification uses the lowercase "return" to match the XML element name;
                ' bracketed names keep their spelling in reflection.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' The request side of listaEditaisDoProcessoResponse, carrying one processoPenalidadeED as
    ''' arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/")>  _
    Public Class listaEditaisDoProcesso
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Left as Nothing until assigned; serializing in that state writes an empty
        ''' listaEditaisDoProcesso element with no arg0 child.
        ''' </summary>
        Private arg0Field As processoPenalidadeED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As processoPenalidadeED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Stores the reference as given, so later changes made by the caller through that
                ' same object are what gets serialized.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
