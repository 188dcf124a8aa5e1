' Declares two data classes, julgamentoED and defesaRecursoED, that XmlSerializer maps to and from
' XML elements in a fixed order. A julgamentoED holds a defesaRecursoED, and both hold sessionED
' and processoPenalidadeED objects. Every value-typed member except confirmaDeferimentoAutomatico
' is paired with a Boolean ...Specified property. XmlSerializer reads that flag to decide whether
' to write the element, and sets it to True when it reads one. Every setter stores its value and
' then raises PropertyChanged with the property's name, so listeners see each assignment,
' including the ones XmlSerializer makes while reading.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnEmailWS
    
    ''' <summary>
    ''' XmlType puts this type's XML name in the service's namespace, which must match what the
    ''' other side expects. Serializable also allows runtime serialization. DebuggerStepThrough
    ''' makes the debugger step over these accessors rather than into them. Members are written in
    ''' their Order values, 0 to 25. Because the attribute sits on every serialized member,
    ''' XmlSerializer accepts it: it rejects a class where only some members carry an Order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://email.gpn.det.teltalix.com/")>  _
    Public Class julgamentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields hold the only state. String and object fields start as Nothing, and
        ''' XmlSerializer writes no element for a member that is Nothing. Reading XML in which that
        ''' element is absent leaves the field Nothing.
        ''' </summary>
        Private alegacaoField As String
        
        Private chInternaTxtExecGpdField As String
        
        Private checklistField As String
        
        ''' <summary>
        ''' Starts at 0, but its flag below starts False. A fresh object therefore writes no
        ''' codGddTpDefesaRecurso element at all, rather than an element holding 0.
        ''' </summary>
        Private codGddTpDefesaRecursoField As Short
        
        Private codGddTpDefesaRecursoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long, so it carries values beyond the Integer range. Example: 3000000000 fits here but
        ''' would overflow an Integer field.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private codTextoExecGpdField As Integer
        
        Private codTextoExecGpdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Starts at the enum's underlying value zero. XmlSerializer writes an enum by member name
        ''' and throws when the value matches no declared member. It does so only while the flag is
        ''' True, because when the flag is False nothing is written.
        ''' </summary>
        Private codigoEtapaK602Field As codigoEtapaKGID602Enum
        
        Private codigoEtapaK602FieldSpecified As Boolean
        
        Private codigoResultadoField As Short
        
        Private codigoResultadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Unlike every other value field in this class, it has no Specified partner. It is
        ''' therefore always written, and a fresh object sends False.
        ''' </summary>
        Private confirmaDeferimentoAutomaticoField As Boolean
        
        Private dadosSessaoField As sessionED
        
        Private defesaRecursoEDField As defesaRecursoED
        
        ''' <summary>
        ''' Starts at Date.MinValue. Its flag keeps that default off the wire until a caller sets
        ''' dthJulgamentoSpecified to True.
        ''' </summary>
        Private dthJulgamentoField As Date
        
        Private dthJulgamentoFieldSpecified As Boolean
        
        Private nrFolhaField As String
        
        Private nroIntDefesaRecursoField As Integer
        
        Private nroIntDefesaRecursoFieldSpecified As Boolean
        
        Private nroIntJulgamentoField As Integer
        
        Private nroIntJulgamentoFieldSpecified As Boolean
        
        Private nroIntMotAltJulgField As Integer
        
        Private nroIntMotAltJulgFieldSpecified As Boolean
        
        Private nroIntMotCancJulgField As Integer
        
        Private nroIntMotCancJulgFieldSpecified As Boolean
        
        Private nroIntPenaCnhField As Integer
        
        Private nroIntPenaCnhFieldSpecified As Boolean
        
        Private nroIntResultServGpdField As Short
        
        Private nroIntResultServGpdFieldSpecified As Boolean
        
        Private observacaoField As String
        
        Private parecerField As String
        
        Private penaCnhEDField As penaCnhED
        
        Private processoPenalidadeEDField As processoPenalidadeED
        
        Private recorrenteField As String
        
        Private tpJulgamentoField As Short
        
        Private tpJulgamentoFieldSpecified As Boolean
        
        Private tpSituacaoField As Short
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Form Unqualified writes the child element with no namespace prefix, although the type
        ''' itself carries one. Order 0 makes this the first child element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property alegacao() As String
            Get
                Return Me.alegacaoField
            End Get
            Set
                ' The field is assigned before the event fires, so a handler that reads alegacao
                ' sees the new text. The event fires even when the new value equals the old one.
                Me.alegacaoField = value
                Me.RaisePropertyChanged("alegacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 makes this the second child. Renumbering any Order changes the element sequence
        ''' on the wire for every caller.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property chInternaTxtExecGpd() As String
            Get
                Return Me.chInternaTxtExecGpdField
            End Get
            Set
                Me.chInternaTxtExecGpdField = value
                Me.RaisePropertyChanged("chInternaTxtExecGpd")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting it to Nothing removes the element from the output and still raises
        ''' PropertyChanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property checklist() As String
            Get
                Return Me.checklistField
            End Get
            Set
                Me.checklistField = value
                Me.RaisePropertyChanged("checklist")
            End Set
        End Property
        
        ''' <summary>
        ''' Short range is -32768 to 32767. With Option Strict Off, assigning an Integer compiles,
        ''' and a value such as 40000 throws OverflowException at run time. In that case the field
        ''' and the event are left untouched.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codGddTpDefesaRecurso() As Short
            Get
                Return Me.codGddTpDefesaRecursoField
            End Get
            Set
                Me.codGddTpDefesaRecursoField = value
                Me.RaisePropertyChanged("codGddTpDefesaRecurso")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer finds it by the name pattern
        ''' member plus "Specified", so renaming either property breaks the pairing silently.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTpDefesaRecursoSpecified() As Boolean
            Get
                Return Me.codGddTpDefesaRecursoFieldSpecified
            End Get
            Set
                ' Only the flag changes; the stored number is kept. Switching the flag back to
                ' True sends the earlier value again.
                Me.codGddTpDefesaRecursoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTpDefesaRecursoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Mirrors defesaRecursoED.codProcessoPenalidade, but nothing here keeps the two copies
        ''' equal. Each is written from its own field.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property
        
        ''' <summary>
        ''' After reading XML that contained codProcessoPenalidade, this returns True. After reading
        ''' XML that lacked it, this returns False and the number stays 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codProcessoPenalidadeFieldSpecified
            End Get
            Set
                Me.codProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Writing follows its flag only. Setting codTextoExecGpd = 5 and then
        ''' codTextoExecGpdSpecified = True raises two events, "codTextoExecGpd" then
        ''' "codTextoExecGpdSpecified", and the element is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property codTextoExecGpd() As Integer
            Get
                Return Me.codTextoExecGpdField
            End Get
            Set
                Me.codTextoExecGpdField = value
                Me.RaisePropertyChanged("codTextoExecGpd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTextoExecGpdSpecified() As Boolean
            Get
                Return Me.codTextoExecGpdFieldSpecified
            End Get
            Set
                Me.codTextoExecGpdFieldSpecified = value
                Me.RaisePropertyChanged("codTextoExecGpdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Enum-typed, so any conversion of text to a member happens in XmlSerializer. Incoming
        ''' text that names no member makes deserialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property codigoEtapaK602() As codigoEtapaKGID602Enum
            Get
                Return Me.codigoEtapaK602Field
            End Get
            Set
                Me.codigoEtapaK602Field = value
                Me.RaisePropertyChanged("codigoEtapaK602")
            End Set
        End Property
        
        ''' <summary>
        ''' If this flag is False, the enum value is neither written nor checked against the
        ''' declared members.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoEtapaK602Specified() As Boolean
            Get
                Return Me.codigoEtapaK602FieldSpecified
            End Get
            Set
                Me.codigoEtapaK602FieldSpecified = value
                Me.RaisePropertyChanged("codigoEtapaK602Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' The Short range and overflow behaviour are the same as for codGddTpDefesaRecurso.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property codigoResultado() As Short
            Get
                Return Me.codigoResultadoField
            End Get
            Set
                Me.codigoResultadoField = value
                Me.RaisePropertyChanged("codigoResultado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoResultadoSpecified() As Boolean
            Get
                Return Me.codigoResultadoFieldSpecified
            End Get
            Set
                Me.codigoResultadoFieldSpecified = value
                Me.RaisePropertyChanged("codigoResultadoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' With no flag, reading XML that lacks this element leaves it False. That is
        ''' indistinguishable from an explicit false.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property confirmaDeferimentoAutomatico() As Boolean
            Get
                Return Me.confirmaDeferimentoAutomaticoField
            End Get
            Set
                Me.confirmaDeferimentoAutomaticoField = value
                Me.RaisePropertyChanged("confirmaDeferimentoAutomatico")
            End Set
        End Property
        
        ''' <summary>
        ''' Holds a sessionED that XmlSerializer writes as a nested element. The same reference is
        ''' held, not a copy.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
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
        ''' Nested object written with its own 17 ordered children. XmlSerializer does not keep
        ''' object identity, so an instance shared with another property is written twice and read
        ''' back as two separate objects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property defesaRecursoED() As defesaRecursoED
            Get
                Return Me.defesaRecursoEDField
            End Get
            Set
                Me.defesaRecursoEDField = value
                Me.RaisePropertyChanged("defesaRecursoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an xs:dateTime value, and only while dthJulgamentoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property dthJulgamento() As Date
            Get
                Return Me.dthJulgamentoField
            End Get
            Set
                Me.dthJulgamentoField = value
                Me.RaisePropertyChanged("dthJulgamento")
            End Set
        End Property
        
        ''' <summary>
        ''' A caller that assigns dthJulgamento but forgets this flag sends no date at all.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthJulgamentoSpecified() As Boolean
            Get
                Return Me.dthJulgamentoFieldSpecified
            End Get
            Set
                Me.dthJulgamentoFieldSpecified = value
                Me.RaisePropertyChanged("dthJulgamentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String, so it has no flag. Nothing means absent, while an empty string is written as an
        ''' empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nrFolha() As String
            Get
                Return Me.nrFolhaField
            End Get
            Set
                Me.nrFolhaField = value
                Me.RaisePropertyChanged("nrFolha")
            End Set
        End Property
        
        ''' <summary>
        ''' Duplicates defesaRecursoED.nroIntDefesaRecurso. The two are stored and written
        ''' independently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroIntDefesaRecurso() As Integer
            Get
                Return Me.nroIntDefesaRecursoField
            End Get
            Set
                Me.nroIntDefesaRecursoField = value
                Me.RaisePropertyChanged("nroIntDefesaRecurso")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag pairing is the same as for the other Integer members: False by default, and True
        ''' after reading the element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDefesaRecursoSpecified() As Boolean
            Get
                Return Me.nroIntDefesaRecursoFieldSpecified
            End Get
            Set
                Me.nroIntDefesaRecursoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDefesaRecursoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The default 0 is sent only when the flag is True, so 0 and absent can be told apart
        ''' through nroIntJulgamentoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroIntJulgamento() As Integer
            Get
                Return Me.nroIntJulgamentoField
            End Get
            Set
                Me.nroIntJulgamentoField = value
                Me.RaisePropertyChanged("nroIntJulgamento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntJulgamentoSpecified() As Boolean
            Get
                Return Me.nroIntJulgamentoFieldSpecified
            End Get
            Set
                Me.nroIntJulgamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntJulgamentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 15 places it after nroIntJulgamento and before nroIntMotCancJulg in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroIntMotAltJulg() As Integer
            Get
                Return Me.nroIntMotAltJulgField
            End Get
            Set
                Me.nroIntMotAltJulgField = value
                Me.RaisePropertyChanged("nroIntMotAltJulg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotAltJulgSpecified() As Boolean
            Get
                Return Me.nroIntMotAltJulgFieldSpecified
            End Get
            Set
                Me.nroIntMotAltJulgFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotAltJulgSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 16; same flag rules as nroIntMotAltJulg.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property nroIntMotCancJulg() As Integer
            Get
                Return Me.nroIntMotCancJulgField
            End Get
            Set
                Me.nroIntMotCancJulgField = value
                Me.RaisePropertyChanged("nroIntMotCancJulg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotCancJulgSpecified() As Boolean
            Get
                Return Me.nroIntMotCancJulgFieldSpecified
            End Get
            Set
                Me.nroIntMotCancJulgFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotCancJulgSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 17; written only when nroIntPenaCnhSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property nroIntPenaCnh() As Integer
            Get
                Return Me.nroIntPenaCnhField
            End Get
            Set
                Me.nroIntPenaCnhField = value
                Me.RaisePropertyChanged("nroIntPenaCnh")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPenaCnhSpecified() As Boolean
            Get
                Return Me.nroIntPenaCnhFieldSpecified
            End Get
            Set
                Me.nroIntPenaCnhFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPenaCnhSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Short, so values above 32767 cannot be stored. An implicit conversion from a larger
        ''' value throws before the field is changed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property nroIntResultServGpd() As Short
            Get
                Return Me.nroIntResultServGpdField
            End Get
            Set
                Me.nroIntResultServGpdField = value
                Me.RaisePropertyChanged("nroIntResultServGpd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntResultServGpdSpecified() As Boolean
            Get
                Return Me.nroIntResultServGpdFieldSpecified
            End Get
            Set
                Me.nroIntResultServGpdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntResultServGpdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String with no length check here. Any length the caller assigns is written as is.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property observacao() As String
            Get
                Return Me.observacaoField
            End Get
            Set
                Me.observacaoField = value
                Me.RaisePropertyChanged("observacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 20; Nothing leaves the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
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
        ''' Nested penaCnhED written at Order 21. It is held by reference, so changes made through
        ''' another reference appear in the next serialization.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property penaCnhED() As penaCnhED
            Get
                Return Me.penaCnhEDField
            End Get
            Set
                Me.penaCnhEDField = value
                Me.RaisePropertyChanged("penaCnhED")
            End Set
        End Property
        
        ''' <summary>
        ''' Also present in defesaRecursoED. If both point at the same object, the XML carries it
        ''' twice.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property processoPenalidadeED() As processoPenalidadeED
            Get
                Return Me.processoPenalidadeEDField
            End Get
            Set
                Me.processoPenalidadeEDField = value
                Me.RaisePropertyChanged("processoPenalidadeED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 23; a plain string with no flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property recorrente() As String
            Get
                Return Me.recorrenteField
            End Get
            Set
                Me.recorrenteField = value
                Me.RaisePropertyChanged("recorrente")
            End Set
        End Property
        
        ''' <summary>
        ''' Short with a flag; the default 0 is not sent until tpJulgamentoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property tpJulgamento() As Short
            Get
                Return Me.tpJulgamentoField
            End Get
            Set
                Me.tpJulgamentoField = value
                Me.RaisePropertyChanged("tpJulgamento")
            End Set
        End Property
        
        ''' <summary>
        ''' Raising the event for the flag lets listeners react to presence separately from the
        ''' value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpJulgamentoSpecified() As Boolean
            Get
                Return Me.tpJulgamentoFieldSpecified
            End Get
            Set
                Me.tpJulgamentoFieldSpecified = value
                Me.RaisePropertyChanged("tpJulgamentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element of the sequence at Order 25.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property tpSituacao() As Short
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Final flag of this class. It works like the others and is never written itself.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' No handler is needed: RaiseEvent in Visual Basic does nothing when nobody is subscribed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter calls this after storing its field. Handlers run synchronously on the
        ''' setter's thread, so an exception from a handler leaves the setter with the field already
        ''' changed. Protected lets a subclass raise the event for its own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same attribute set and namespace as julgamentoED. Its serialized members are numbered 0 to
    ''' 16 with Order, and its field names are independent of those in julgamentoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://email.gpn.det.teltalix.com/")>  _
    Public Class defesaRecursoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Default 0 with its flag False, so the element is absent on a fresh object.
        ''' </summary>
        Private codGddTpDefesaRecursoField As Short
        
        Private codGddTpDefesaRecursoFieldSpecified As Boolean
        
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same sessionED type as julgamentoED.dadosSessao, held by reference.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Both dates start at Date.MinValue and depend on their flags to be sent.
        ''' </summary>
        Private dthDefesaRecursoField As Date
        
        Private dthDefesaRecursoFieldSpecified As Boolean
        
        Private dthLimiteField As Date
        
        Private dthLimiteFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Boolean with a flag gives three states: absent, true and false.
        ''' confirmaDeferimentoAutomatico in julgamentoED has only two.
        ''' </summary>
        Private indCancelaPorAntecipacaoField As Boolean
        
        Private indCancelaPorAntecipacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer with a flag, whereas indCancelamento, indRecurso2 and indVirtual below are
        ''' strings with no flag. Absence of those strings is shown only by Nothing.
        ''' </summary>
        Private indCancelaVirtualField As Integer
        
        Private indCancelaVirtualFieldSpecified As Boolean
        
        Private indCancelamentoField As String
        
        Private indRecurso2Field As String
        
        Private indVirtualField As String
        
        Private motivoExclusaoRecursoField As String
        
        ''' <summary>
        ''' Duplicates julgamentoED.nroIntDefesaRecurso; nothing links the two values.
        ''' </summary>
        Private nroIntDefesaRecursoField As Integer
        
        Private nroIntDefesaRecursoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long with its own flag; its default 0 is sent only when nroProtocoloGpdSpecified is
        ''' True.
        ''' </summary>
        Private nroProtocoloGpdField As Long
        
        Private nroProtocoloGpdFieldSpecified As Boolean
        
        Private processoPenalidadeEDField As processoPenalidadeED
        
        ''' <summary>
        ''' The three Integer limits are stored and sent as given. No code here enforces them
        ''' against any other member.
        ''' </summary>
        Private valorLimiteAlegacaoField As Integer
        
        Private valorLimiteAlegacaoFieldSpecified As Boolean
        
        Private valorLimiteObservacaoField As Integer
        
        Private valorLimiteObservacaoFieldSpecified As Boolean
        
        Private valorLimiteParecerField As Integer
        
        Private valorLimiteParecerFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 here is independent of julgamentoED's numbering, because each type's children
        ''' form their own sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTpDefesaRecurso() As Short
            Get
                Return Me.codGddTpDefesaRecursoField
            End Get
            Set
                Me.codGddTpDefesaRecursoField = value
                Me.RaisePropertyChanged("codGddTpDefesaRecurso")
            End Set
        End Property
        
        ''' <summary>
        ''' Same name-based pairing as in julgamentoED: XmlSerializer links it to
        ''' codGddTpDefesaRecurso by name.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTpDefesaRecursoSpecified() As Boolean
            Get
                Return Me.codGddTpDefesaRecursoFieldSpecified
            End Get
            Set
                Me.codGddTpDefesaRecursoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTpDefesaRecursoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Long; this copy is separate from julgamentoED.codProcessoPenalidade.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codProcessoPenalidadeFieldSpecified
            End Get
            Set
                Me.codProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2; Nothing leaves out the whole nested session element.
        ''' </summary>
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
        
        ''' <summary>
        ''' Written only while dthDefesaRecursoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dthDefesaRecurso() As Date
            Get
                Return Me.dthDefesaRecursoField
            End Get
            Set
                Me.dthDefesaRecursoField = value
                Me.RaisePropertyChanged("dthDefesaRecurso")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthDefesaRecursoSpecified() As Boolean
            Get
                Return Me.dthDefesaRecursoFieldSpecified
            End Get
            Set
                Me.dthDefesaRecursoFieldSpecified = value
                Me.RaisePropertyChanged("dthDefesaRecursoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4; unset, it holds Date.MinValue and is not sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthLimite() As Date
            Get
                Return Me.dthLimiteField
            End Get
            Set
                Me.dthLimiteField = value
                Me.RaisePropertyChanged("dthLimite")
            End Set
        End Property
        
        ''' <summary>
        ''' Reading XML that contains dthLimite sets this to True; otherwise it stays False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthLimiteSpecified() As Boolean
            Get
                Return Me.dthLimiteFieldSpecified
            End Get
            Set
                Me.dthLimiteFieldSpecified = value
                Me.RaisePropertyChanged("dthLimiteSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as "true" or "false", and only while its flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indCancelaPorAntecipacao() As Boolean
            Get
                Return Me.indCancelaPorAntecipacaoField
            End Get
            Set
                Me.indCancelaPorAntecipacaoField = value
                Me.RaisePropertyChanged("indCancelaPorAntecipacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indCancelaPorAntecipacaoSpecified() As Boolean
            Get
                Return Me.indCancelaPorAntecipacaoFieldSpecified
            End Get
            Set
                Me.indCancelaPorAntecipacaoFieldSpecified = value
                Me.RaisePropertyChanged("indCancelaPorAntecipacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer, so any whole number is accepted here with no range check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indCancelaVirtual() As Integer
            Get
                Return Me.indCancelaVirtualField
            End Get
            Set
                Me.indCancelaVirtualField = value
                Me.RaisePropertyChanged("indCancelaVirtual")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indCancelaVirtualSpecified() As Boolean
            Get
                Return Me.indCancelaVirtualFieldSpecified
            End Get
            Set
                Me.indCancelaVirtualFieldSpecified = value
                Me.RaisePropertyChanged("indCancelaVirtualSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7; a string that may be Nothing, and then no element is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indCancelamento() As String
            Get
                Return Me.indCancelamentoField
            End Get
            Set
                Me.indCancelamentoField = value
                Me.RaisePropertyChanged("indCancelamento")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 8; plain string, no flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indRecurso2() As String
            Get
                Return Me.indRecurso2Field
            End Get
            Set
                Me.indRecurso2Field = value
                Me.RaisePropertyChanged("indRecurso2")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 9; plain string, no flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indVirtual() As String
            Get
                Return Me.indVirtualField
            End Get
            Set
                Me.indVirtualField = value
                Me.RaisePropertyChanged("indVirtual")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 10; plain string, no flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property motivoExclusaoRecurso() As String
            Get
                Return Me.motivoExclusaoRecursoField
            End Get
            Set
                Me.motivoExclusaoRecursoField = value
                Me.RaisePropertyChanged("motivoExclusaoRecurso")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 11; Integer paired with the flag below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntDefesaRecurso() As Integer
            Get
                Return Me.nroIntDefesaRecursoField
            End Get
            Set
                Me.nroIntDefesaRecursoField = value
                Me.RaisePropertyChanged("nroIntDefesaRecurso")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDefesaRecursoSpecified() As Boolean
            Get
                Return Me.nroIntDefesaRecursoFieldSpecified
            End Get
            Set
                Me.nroIntDefesaRecursoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDefesaRecursoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Long protocol number. Assigning it alone does not make it appear in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroProtocoloGpd() As Long
            Get
                Return Me.nroProtocoloGpdField
            End Get
            Set
                Me.nroProtocoloGpdField = value
                Me.RaisePropertyChanged("nroProtocoloGpd")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this True with the default 0 sends an explicit 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroProtocoloGpdSpecified() As Boolean
            Get
                Return Me.nroProtocoloGpdFieldSpecified
            End Get
            Set
                Me.nroProtocoloGpdFieldSpecified = value
                Me.RaisePropertyChanged("nroProtocoloGpdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Nested processoPenalidadeED at Order 13, held by reference.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property processoPenalidadeED() As processoPenalidadeED
            Get
                Return Me.processoPenalidadeEDField
            End Get
            Set
                Me.processoPenalidadeEDField = value
                Me.RaisePropertyChanged("processoPenalidadeED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 14. Negative values are accepted, because nothing here restricts the range.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property valorLimiteAlegacao() As Integer
            Get
                Return Me.valorLimiteAlegacaoField
            End Get
            Set
                Me.valorLimiteAlegacaoField = value
                Me.RaisePropertyChanged("valorLimiteAlegacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag pairing is the same as for valorLimiteObservacao and valorLimiteParecer.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valorLimiteAlegacaoSpecified() As Boolean
            Get
                Return Me.valorLimiteAlegacaoFieldSpecified
            End Get
            Set
                Me.valorLimiteAlegacaoFieldSpecified = value
                Me.RaisePropertyChanged("valorLimiteAlegacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 15; written only with its flag set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property valorLimiteObservacao() As Integer
            Get
                Return Me.valorLimiteObservacaoField
            End Get
            Set
                Me.valorLimiteObservacaoField = value
                Me.RaisePropertyChanged("valorLimiteObservacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting it to False drops the element but keeps the number.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valorLimiteObservacaoSpecified() As Boolean
            Get
                Return Me.valorLimiteObservacaoFieldSpecified
            End Get
            Set
                Me.valorLimiteObservacaoFieldSpecified = value
                Me.RaisePropertyChanged("valorLimiteObservacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Last serialized member, at Order 16.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property valorLimiteParecer() As Integer
            Get
                Return Me.valorLimiteParecerField
            End Get
            Set
                Me.valorLimiteParecerField = value
                Me.RaisePropertyChanged("valorLimiteParecer")
            End Set
        End Property
        
        ''' <summary>
        ''' Final flag of this class. XmlIgnore keeps it out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valorLimiteParecerSpecified() As Boolean
            Get
                Return Me.valorLimiteParecerFieldSpecified
            End Get
            Set
                Me.valorLimiteParecerFieldSpecified = value
                Me.RaisePropertyChanged("valorLimiteParecerSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This event is separate from julgamentoED's. Listeners on a julgamentoED hear nothing
        ''' when its nested defesaRecursoED changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the event for one property name per call, with a new PropertyChangedEventArgs
        ''' each time. A handler exception propagates out of the setter after the field has changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
