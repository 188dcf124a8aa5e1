' Defines the XML message shapes exchanged with a web service in one XML namespace: request
' wrappers carry a julgamentoED in arg0, response wrappers return one in return, and alegacaoED
' and controlePropriedadesOrg are flat records. An XmlSerializer turns these objects into element
' trees and back, writing child elements unqualified and in the sequence set by each Order value.
' Each class keeps its values in private fields and raises PropertyChanged from every setter, so
' bound callers see each assignment. Value-type members have a companion Specified flag that
' decides whether the element is written and reports whether it was read, so callers must set that
' flag alongside the value.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnJulgamentoWS
    
    ''' <summary>
    ''' Response wrapper whose single child element holds the julgamentoED sent back; XmlType puts
    ''' the type in the service namespace, and DebuggerStepThrough makes the debugger step over
    ''' these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/")>  _
    Public Class executaJulgamentoReveliaManualResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until assigned or filled from XML; while Nothing, XmlSerializer leaves the
        ''' return element out entirely.
        ''' </summary>
        Private returnField As julgamentoED
        
        ''' <summary>
        ''' Unqualified form writes the child as a bare return element with no namespace prefix,
        ''' even though the enclosing type is in the service namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As julgamentoED
            Get
                Return Me.returnField
            End Get
            Set
                ' The value is stored before the event fires, so a handler that reads the property
                ' back already sees the new value.
                Me.returnField = value
                ' Fires on every assignment, including one that repeats the current value, because
                ' nothing compares old and new first; the literal must match the property name, or
                ' listeners filtering by name miss the change after a rename.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        ''' <summary>
        ''' INotifyPropertyChanged member; each handler receives this instance as sender and the
        ''' name passed by the setter that ran.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Single funnel for all setters in the class; Protected, so a derived class can announce
        ''' its own properties the same way.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters call this without
            ' checking for subscribers.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper paired with executaJulgamentoReveliaManualResponse: the caller puts the
    ''' julgamentoED in arg0 and the reply comes back in the response's return element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/")>  _
    Public Class executaJulgamentoReveliaManual
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing until assigned; a request sent while it is Nothing carries no arg0 element.
        ''' </summary>
        Private arg0Field As julgamentoED
        
        ''' <summary>
        ''' The element name arg0 comes from the property name, since the attribute sets no
        ''' ElementName; renaming the property changes what goes on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As julgamentoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' The string matches the property name, not the field name, which is what
                ' PropertyChanged listeners compare against.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Response with no members: it serializes to an empty element and gives the caller no data
    ''' back, only the fact that the call returned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/")>  _
    Public Class cancelaJulgamentoReveliaManualResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper with the same single arg0 element of type julgamentoED as the other request
    ''' classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/")>  _
    Public Class cancelaJulgamentoReveliaManual
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the argument until serialization; nothing here checks it for Nothing or validates
        ''' its contents.
        ''' </summary>
        Private arg0Field As julgamentoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As julgamentoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raised after the field changes, in the same order as every other setter in this
                ' file.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for consultaSimples; its return element holds the same julgamentoED type
    ''' that the request sends in arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/")>  _
    Public Class consultaSimplesResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As julgamentoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As julgamentoED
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
    ''' Request wrapper; the julgamentoED placed in arg0 is the only data it serializes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/")>  _
    Public Class consultaSimples
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As julgamentoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As julgamentoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Each instance raises its own event, so a listener on one request object never
                ' hears about changes to another.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper with the same lone return element as the others, so code reading any of
    ''' these responses follows one pattern.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/")>  _
    Public Class consultaJulgamentoRecurso1InstanciaAtivoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As julgamentoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As julgamentoED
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
    ''' Record of five string elements, one Integer and two nested records, serialized in Order 0
    ''' through 7; only the Integer has a Specified flag, because the other members are reference
    ''' types that can simply be Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/")>  _
    Public Class alegacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private alegacaoField As String
        
        ''' <summary>
        ''' Nested record; a Nothing value drops the whole controlePropriedades element, not just
        ''' its children.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private indAtivoField As String
        
        Private indJulgamentoReveliaField As String
        
        ''' <summary>
        ''' Integer can't be Nothing, so its default 0 can't mean absent; the paired flag below
        ''' carries that distinction.
        ''' </summary>
        Private nroIntAlegacaoField As Integer
        
        ''' <summary>
        ''' XmlSerializer sets this True when it reads a nroIntAlegacao element and leaves it False
        ''' otherwise.
        ''' </summary>
        Private nroIntAlegacaoFieldSpecified As Boolean
        
        Private parecerField As String
        
        Private resumoField As String
        
        ''' <summary>
        ''' Order values fix the element sequence from 0 to 7; XmlSerializer requires Order on every
        ''' serialized element once any member uses it, so a new element needs its own number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property alegacao() As String
            Get
                Return Me.alegacaoField
            End Get
            Set
                Me.alegacaoField = value
                Me.RaisePropertyChanged("alegacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indJulgamentoRevelia() As String
            Get
                Return Me.indJulgamentoReveliaField
            End Get
            Set
                Me.indJulgamentoReveliaField = value
                Me.RaisePropertyChanged("indJulgamentoRevelia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntAlegacao() As Integer
            Get
                Return Me.nroIntAlegacaoField
            End Get
            Set
                ' Assigning a number does not touch nroIntAlegacaoSpecified: a caller that sets 42
                ' but leaves the flag False sends no nroIntAlegacao element at all.
                Me.nroIntAlegacaoField = value
                Me.RaisePropertyChanged("nroIntAlegacao")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself off the wire; XmlSerializer pairs it with nroIntAlegacao
        ''' purely by the name plus Specified, reading it when writing and setting it when reading.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAlegacaoSpecified() As Boolean
            Get
                Return Me.nroIntAlegacaoFieldSpecified
            End Get
            Set
                Me.nroIntAlegacaoFieldSpecified = value
                ' Changing the flag raises its own notification, separate from the one for the
                ' value, so a listener tracking both gets two events.
                Me.RaisePropertyChanged("nroIntAlegacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property parecer() As String
            Get
                Return Me.parecerField
            End Get
            Set
                Me.parecerField = value
                Me.RaisePropertyChanged("parecer")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7 is the last element, so resumo is written after parecer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property resumo() As String
            Get
                Return Me.resumoField
            End Get
            Set
                Me.resumoField = value
                Me.RaisePropertyChanged("resumo")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Record of eight elements in four pairs that share a prefix and end in Atu or Inc; the two
    ''' Date and the two Long members each have a Specified flag, the four string members do not.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/")>  _
    Public Class controlePropriedadesOrg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Defaults to DateTime.MinValue; with its flag False that default is never written, and
        ''' reading XML that lacks the element leaves the field at that default.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        ''' <summary>
        ''' Backing store for ctrDthAtuSpecified; False unless a caller or the serializer sets it.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' String members have no flag: Nothing alone keeps their element out, while an empty
        ''' string is still written as an empty element.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' Defaults to 0; only ctrUsuAtuFieldSpecified tells a sent 0 from a missing element.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' XmlSerializer writes a Date in the XML Schema dateTime format, and only when
        ''' ctrDthAtuSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        ''' <summary>
        ''' No code here links this flag to ctrDthAtu; the serializer finds it by name, so renaming
        ''' either one breaks the pairing, after which the date is always written, even at its
        ''' default.
        ''' </summary>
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
        ''' Order 1 puts this date right after ctrDthAtu when both flags are set; either one can be
        ''' omitted without shifting the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set True together with ctrDthInc; a date assigned without it is silently left
        ''' out of the message.
        ''' </summary>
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
        
        ''' <summary>
        ''' Plain string element, written whenever it is not Nothing; no format is checked here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrOrgInc() As String
            Get
                Return Me.ctrOrgIncField
            End Get
            Set
                Me.ctrOrgIncField = value
                Me.RaisePropertyChanged("ctrOrgInc")
            End Set
        End Property
        
        ''' <summary>
        ''' Long keeps the full 64-bit range in the XML; the value goes out only when
        ''' ctrUsuAtuSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property
        
        ''' <summary>
        ''' After deserialization, True means the response actually contained ctrUsuAtu, which is
        ''' the only way to tell a real 0 from a missing one.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 7 is the last element; it still follows ctrUsuAtu even when flags leave out
        ''' elements in between.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property
        
        ''' <summary>
        ''' Same pairing as the other flags: XmlIgnore keeps it off the wire and the serializer
        ''' finds it by name.
        ''' </summary>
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
        
        ''' <summary>
        ''' Handlers are kept per instance; several may be attached and all of them run on each
        ''' setter call.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Accepts any string without checking it against a real property; listeners get exactly
        ''' what the setter passes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
