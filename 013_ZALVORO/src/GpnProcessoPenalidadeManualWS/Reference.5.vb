' Defines the XML message shapes for a penalty-process web service. There is one request and
' response wrapper class per operation, plus the teltalixED base record and its sitHabilitacaoED
' subtype. A request wrapper carries its inputs as arg0 and sometimes arg1, and a response wrapper
' carries its result as return or has no members at all. XmlSerializer turns these objects into
' XML elements and back, in the declared Order. Every setter raises PropertyChanged, so bindings
' see changes made by code and by the deserializer as it fills a response. Value-type members that
' have an XxxSpecified partner are written only when that flag is True, so callers must set the
' flag whenever they set the value.
Option Strict On
Option Explicit On


Namespace GpnProcessoPenalidadeManualWS
    
    ''' <summary>
    ''' Response wrapper for the medical-exam query. The deserializer creates it and fills return
    ''' with the exameMedicoProntuarioED read from the reply. Because the element form is
    ''' Unqualified, the child element has no namespace prefix, while the type itself belongs to the
    ''' namespace in XmlTypeAttribute. DebuggerStepThrough makes the debugger step over these
    ''' accessors instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>  _
    Public Class consultaExameMedicoProntuarioResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for return. It stays Nothing when the reply has no return element, so
        ''' callers must test it before reading its members.
        ''' </summary>
        Private returnField As exameMedicoProntuarioED
        
        ''' <summary>
        ''' Order 0 is this class's only element. Once any member has an Order, XmlSerializer
        ''' requires every serialized member of the class to have one, or building the serializer
        ''' throws InvalidOperationException.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As exameMedicoProntuarioED
            Get
                ' The getter hands back the stored instance itself. Changes made through that
                ' reference therefore raise nothing on this wrapper.
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' PropertyChanged is raised on every assignment, even when the new value equals
                ' the old one, because the setter makes no comparison first.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        ''' <summary>
        ''' The hidden backing field of this event is PropertyChangedEvent, which
        ''' RaisePropertyChanged reads below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local before the test. That way, a handler removed on
            ' another thread between the test and the call cannot leave a null delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is Me and the name is the string each setter passes. That string must
                ' match the property's name, or bound listeners will refresh the wrong value or
                ' none at all.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>  _
    Public Class consultaExameMedicoProntuario
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Input for the medical-exam query, written as the arg0 element. It is omitted from the
        ''' XML when left Nothing.
        ''' </summary>
        Private arg0Field As processoPenalidadeManualED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As processoPenalidadeManualED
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
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for the postal-notification query. Its return is the same
    ''' processoPenalidadeED type that the request sends in arg0, so the result can be assigned
    ''' straight to geraNotificacaoPostalInstauracao.arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>  _
    Public Class consultaGeracaoNotificacaoPostalInstauracaoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As processoPenalidadeED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As processoPenalidadeED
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
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for the postal-notification query, carrying one processoPenalidadeED as
    ''' arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>  _
    Public Class consultaGeracaoNotificacaoPostalInstauracao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As processoPenalidadeED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As processoPenalidadeED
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
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for incluiVerificacaoProntuario. It has no properties, so it reads and
    ''' writes as an empty element, and its presence is the only thing it reports.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>  _
    Public Class incluiVerificacaoProntuarioResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' INotifyPropertyChanged requires this event, even though this class has no setters that
        ''' raise it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for incluiVerificacaoProntuario. It takes a processoPenalidadeManualED as
    ''' arg0 and an event code as arg1, which are written in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>  _
    Public Class incluiVerificacaoProntuario
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As processoPenalidadeManualED
        
        ''' <summary>
        ''' The enum field starts at value 0. That is what gets sent if arg1Specified is set to True
        ''' without arg1 ever being assigned.
        ''' </summary>
        Private arg1Field As codigoEventoEnum
        
        ''' <summary>
        ''' Decides whether arg1 is written. XmlSerializer pairs a Boolean property named
        ''' memberSpecified with a value-type member and emits that member's element only when the
        ''' flag is True.
        ''' </summary>
        Private arg1FieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As processoPenalidadeManualED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As codigoEventoEnum
            Get
                Return Me.arg1Field
            End Get
            Set
                ' Assigning arg1 leaves arg1Specified untouched. For example, arg1 set to a code
                ' with arg1Specified still False produces a request holding only arg0.
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. The serializer still finds it by name, and
        ''' during deserialization it sets the flag True when an arg1 element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property arg1Specified() As Boolean
            Get
                Return Me.arg1FieldSpecified
            End Get
            Set
                Me.arg1FieldSpecified = value
                Me.RaisePropertyChanged("arg1Specified")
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
    ''' Empty response for the postal-notification generation call, read as an element with no
    ''' children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>  _
    Public Class geraNotificacaoPostalInstauracaoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for generating the postal notification. It takes the same
    ''' processoPenalidadeED type as the query request, so one instance can feed both calls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>  _
    Public Class geraNotificacaoPostalInstauracao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As processoPenalidadeED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As processoPenalidadeED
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
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Both XmlInclude attributes are needed for condutorED and sitHabilitacaoED values to be
    ''' written with xsi:type when held in a teltalixED slot. Without them, a subtype placed in lista
    ''' or a base-typed property makes serialization throw.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(sitHabilitacaoED)),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(condutorED))>  _
    Public Class teltalixED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each Date field here has a Specified partner. Without that partner, a Date left at its
        ''' default would still be written as an xs:dateTime element.
        ''' </summary>
        Private ctrDthAltField As Date
        
        Private ctrDthAltFieldSpecified As Boolean
        
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' The IP strings need no Specified flag, because XmlSerializer already omits a
        ''' reference-type element whose value is Nothing.
        ''' </summary>
        Private ctrNroIpAltField As String
        
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        ''' <summary>
        ''' The Integer fields use Specified flags so that 0 is sent only when the matching flag is
        ''' True, which keeps 0 distinct from absent.
        ''' </summary>
        Private ctrOpeAltField As Integer
        
        Private ctrOpeAltFieldSpecified As Boolean
        
        Private ctrOpeIncField As Integer
        
        Private ctrOpeIncFieldSpecified As Boolean
        
        Private ctrUsuAtuField As Integer
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Integer
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' indMaxLinhas has no Specified flag, so it is always written, and it is written as false
        ''' when never set.
        ''' </summary>
        Private indMaxLinhasField As Boolean
        
        ''' <summary>
        ''' An untyped array: each item's runtime type decides the xsi:type written for it. Only
        ''' types the serializer knows about can be placed here.
        ''' </summary>
        Private listaField() As Object
        
        ''' <summary>
        ''' Long paired with nroRequisicaoSpecified. A request number of 0 reaches the XML only when
        ''' that flag is True.
        ''' </summary>
        Private nroRequisicaoField As Long
        
        Private nroRequisicaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' UInt16 with no Specified flag, so it is always written. It holds only 0 through 65535,
        ''' and 0 is sent when it is never set.
        ''' </summary>
        Private operacaoField As UInt16
        
        ''' <summary>
        ''' Nested sessionED object, written as a child element when it is not Nothing.
        ''' </summary>
        Private sessionEDField As sessionED
        
        ''' <summary>
        ''' Orders 0 through 14 fix the element sequence of this base type. A new member needs its
        ''' own Order value, or building the serializer fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAlt() As Date
            Get
                Return Me.ctrDthAltField
            End Get
            Set
                Me.ctrDthAltField = value
                Me.RaisePropertyChanged("ctrDthAlt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAltSpecified() As Boolean
            Get
                Return Me.ctrDthAltFieldSpecified
            End Get
            Set
                ' Set this to True after assigning ctrDthAlt. While it is False, the date is
                ' dropped from the XML whatever its value.
                Me.ctrDthAltFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAltSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes a Date as xs:dateTime with an offset for Local kind, a Z for Utc,
        ''' and no zone for Unspecified. The Kind of an assigned Date therefore changes the text
        ''' sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthIncSpecified() As Boolean
            Get
                Return Me.ctrDthIncFieldSpecified
            End Get
            Set
                Me.ctrDthIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthIncSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrNroIpAlt() As String
            Get
                Return Me.ctrNroIpAltField
            End Get
            Set
                Me.ctrNroIpAltField = value
                Me.RaisePropertyChanged("ctrNroIpAlt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ctrOpeAlt() As Integer
            Get
                Return Me.ctrOpeAltField
            End Get
            Set
                Me.ctrOpeAltField = value
                Me.RaisePropertyChanged("ctrOpeAlt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrOpeAltSpecified() As Boolean
            Get
                Return Me.ctrOpeAltFieldSpecified
            End Get
            Set
                Me.ctrOpeAltFieldSpecified = value
                Me.RaisePropertyChanged("ctrOpeAltSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ctrOpeInc() As Integer
            Get
                Return Me.ctrOpeIncField
            End Get
            Set
                Me.ctrOpeIncField = value
                Me.RaisePropertyChanged("ctrOpeInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrOpeIncSpecified() As Boolean
            Get
                Return Me.ctrOpeIncFieldSpecified
            End Get
            Set
                Me.ctrOpeIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrOpeIncSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property ctrUsuAtu() As Integer
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuAtuSpecified() As Boolean
            Get
                Return Me.ctrUsuAtuFieldSpecified
            End Get
            Set
                Me.ctrUsuAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuAtuSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property ctrUsuInc() As Integer
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuIncSpecified() As Boolean
            Get
                Return Me.ctrUsuIncFieldSpecified
            End Get
            Set
                Me.ctrUsuIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property indMaxLinhas() As Boolean
            Get
                Return Me.indMaxLinhasField
            End Get
            Set
                Me.indMaxLinhasField = value
                Me.RaisePropertyChanged("indMaxLinhas")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement, rather than XmlArray, writes each item as a repeated lista element directly
        ''' inside the parent, with no wrapper element. IsNullable:=true writes a Nothing item as a
        ''' lista element marked xsi:nil, so that item reads back as Nothing in its place.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=11)>  _
        Public Property lista() As Object()
            Get
                Return Me.listaField
            End Get
            Set
                ' The array is stored by reference. Changing its items later raises no
                ' PropertyChanged; only assigning a new array does.
                Me.listaField = value
                Me.RaisePropertyChanged("lista")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroRequisicao() As Long
            Get
                Return Me.nroRequisicaoField
            End Get
            Set
                Me.nroRequisicaoField = value
                Me.RaisePropertyChanged("nroRequisicao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroRequisicaoSpecified() As Boolean
            Get
                Return Me.nroRequisicaoFieldSpecified
            End Get
            Set
                Me.nroRequisicaoFieldSpecified = value
                Me.RaisePropertyChanged("nroRequisicaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property operacao() As UInt16
            Get
                Return Me.operacaoField
            End Get
            Set
                Me.operacaoField = value
                Me.RaisePropertyChanged("operacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property sessionED() As sessionED
            Get
                Return Me.sessionEDField
            End Get
            Set
                Me.sessionEDField = value
                Me.RaisePropertyChanged("sessionED")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so subclasses such as sitHabilitacaoED raise this same event from their own
        ''' setters without declaring one.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Derived from teltalixED. XmlSerializer writes all the base members first and then these,
    ''' which is why Order starts again at 0 in this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>  _
    Public Class sitHabilitacaoED
        Inherits teltalixED
        
        ''' <summary>
        ''' SByte maps to xs:byte, so codigo holds -128 to 127 only; a code such as 200 cannot be
        ''' stored.
        ''' </summary>
        Private codigoField As SByte
        
        ''' <summary>
        ''' For example, codigo = 3 with this flag False gives XML holding the base members and any
        ''' non-Nothing descAbrev and descricao, but no codigo.
        ''' </summary>
        Private codigoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The strings are omitted when Nothing, the same as the base class's string members.
        ''' </summary>
        Private descAbrevField As String
        
        Private descricaoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codigo() As SByte
            Get
                Return Me.codigoField
            End Get
            Set
                Me.codigoField = value
                ' This calls the base class's protected RaisePropertyChanged. Listeners attached
                ' through a teltalixED reference therefore also see changes to these subtype
                ' members.
                Me.RaisePropertyChanged("codigo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoSpecified() As Boolean
            Get
                Return Me.codigoFieldSpecified
            End Get
            Set
                Me.codigoFieldSpecified = value
                Me.RaisePropertyChanged("codigoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property descAbrev() As String
            Get
                Return Me.descAbrevField
            End Get
            Set
                Me.descAbrevField = value
                Me.RaisePropertyChanged("descAbrev")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
    End Class
    
End Namespace
