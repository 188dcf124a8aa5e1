' Carries one defesa/recurso record across the GpnEventoWS XML web-service boundary as a plain
' data holder. XmlSerializer reads and writes its public properties as child elements in the fixed
' sequence set by each Order value, and every setter also raises PropertyChanged so bound views
' can follow edits. Each number, date or Boolean element has a paired Boolean XxxSpecified
' property that the serializer checks, so a caller must set both the value and its flag for the
' element to be sent. Strings and the nested sessionED and processoPenalidadeED objects have no
' flag and are left out when Nothing.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.ComponentModel

Namespace GpnEventoWS

    ''' <summary>
    ''' XmlType sets the schema namespace of the type itself, while the Unqualified form on each
    ''' property writes the child elements without a namespace. DebuggerStepThrough makes the
    ''' debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class defesaRecursoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Short limits codGddTpDefesaRecurso to -32768 through 32767, so a wider number in the
        ''' incoming XML makes deserialization fail rather than wrap.
        ''' </summary>
        Private codGddTpDefesaRecursoField As Short

        ''' <summary>
        ''' Each ...FieldSpecified field holds the flag for the value field just above it. All of
        ''' them start False, so a new instance writes none of its number, date or Boolean elements
        ''' until the matching flags are set.
        ''' </summary>
        Private codGddTpDefesaRecursoFieldSpecified As Boolean

        Private codProcessoPenalidadeField As Long

        Private codProcessoPenalidadeFieldSpecified As Boolean

        ''' <summary>
        ''' There is no flag here: a Nothing reference leaves the dadosSessao element out on write,
        ''' and the field stays Nothing when that element is missing on read.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' An unset Date holds DateTime.MinValue, but while dthDefesaRecursoFieldSpecified is False
        ''' the element is omitted, so that default is not sent.
        ''' </summary>
        Private dthDefesaRecursoField As Date

        Private dthDefesaRecursoFieldSpecified As Boolean

        Private dthLimiteField As Date

        Private dthLimiteFieldSpecified As Boolean

        ''' <summary>
        ''' The element is sent only when its flag is set, so a missing indCancelaPorAntecipacao and
        ''' an explicit False can be told apart only through indCancelaPorAntecipacaoSpecified.
        ''' </summary>
        Private indCancelaPorAntecipacaoField As Boolean

        Private indCancelaPorAntecipacaoFieldSpecified As Boolean

        ''' <summary>
        ''' indCancelaVirtual is an Integer with its own flag, unlike the String ind... fields that
        ''' follow, which have none.
        ''' </summary>
        Private indCancelaVirtualField As Integer

        Private indCancelaVirtualFieldSpecified As Boolean

        ''' <summary>
        ''' indCancelamento, indRecurso2 and indVirtual are strings: an empty string is written as
        ''' an empty element, and Nothing as no element at all.
        ''' </summary>
        Private indCancelamentoField As String

        Private indRecurso2Field As String

        Private indVirtualField As String

        Private motivoExclusaoRecursoField As String

        Private nroIntDefesaRecursoField As Integer

        Private nroIntDefesaRecursoFieldSpecified As Boolean

        Private nroProtocoloGpdField As Long

        Private nroProtocoloGpdFieldSpecified As Boolean

        ''' <summary>
        ''' The nested processoPenalidadeED object is written as a child element.
        ''' codProcessoPenalidade is a separate Long, and nothing in this class keeps the two in
        ''' step.
        ''' </summary>
        Private processoPenalidadeEDField As processoPenalidadeED

        ''' <summary>
        ''' The three valorLimite fields are Integers, each with a flag, so a limit of 0 is sent
        ''' only when its flag is True and stays distinct from an absent limit.
        ''' </summary>
        Private valorLimiteAlegacaoField As Integer

        Private valorLimiteAlegacaoFieldSpecified As Boolean

        Private valorLimiteObservacaoField As Integer

        Private valorLimiteObservacaoFieldSpecified As Boolean

        Private valorLimiteParecerField As Integer

        Private valorLimiteParecerFieldSpecified As Boolean

        ''' <summary>
        ''' Order 0 puts this element first. Once any member uses Order, XmlSerializer requires
        ''' Order on every element member, so a new property needs its own place in the 0 to 16
        ''' sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property codGddTpDefesaRecurso() As Short
            Get
                Return Me.codGddTpDefesaRecursoField
            End Get
            Set(ByVal value As Short)
                ' The setter leaves codGddTpDefesaRecursoSpecified unchanged. For example,
                ' assigning 3 here alone still writes no element, because the flag is still False.
                Me.codGddTpDefesaRecursoField = value
                ' This is raised on every assignment, even when the value does not change.
                ' RaiseEvent does nothing when no handler is attached, such as while the
                ' serializer fills a new instance.
                Me.RaisePropertyChanged("codGddTpDefesaRecurso")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. The serializer still finds it by the Specified
        ''' suffix, checks it before writing codGddTpDefesaRecurso, and sets it True when that
        ''' element is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codGddTpDefesaRecursoSpecified() As Boolean
            Get
                Return Me.codGddTpDefesaRecursoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codGddTpDefesaRecursoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTpDefesaRecursoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set(ByVal value As Long)
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property

        ''' <summary>
        ''' Even with this flag True, a codProcessoPenalidade of 0 is written as the value 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codProcessoPenalidadeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' The Date is written as an xs:dateTime string, and its Kind decides whether an offset or
        ''' Z is added.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property dthDefesaRecurso() As Date
            Get
                Return Me.dthDefesaRecursoField
            End Get
            Set(ByVal value As Date)
                Me.dthDefesaRecursoField = value
                Me.RaisePropertyChanged("dthDefesaRecurso")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthDefesaRecursoSpecified() As Boolean
            Get
                Return Me.dthDefesaRecursoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthDefesaRecursoFieldSpecified = value
                Me.RaisePropertyChanged("dthDefesaRecursoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' dthLimite has its own flag, so a record can carry dthDefesaRecurso and leave out
        ''' dthLimite, or the other way round.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property dthLimite() As Date
            Get
                Return Me.dthLimiteField
            End Get
            Set(ByVal value As Date)
                Me.dthLimiteField = value
                Me.RaisePropertyChanged("dthLimite")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthLimiteSpecified() As Boolean
            Get
                Return Me.dthLimiteFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthLimiteFieldSpecified = value
                Me.RaisePropertyChanged("dthLimiteSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property indCancelaPorAntecipacao() As Boolean
            Get
                Return Me.indCancelaPorAntecipacaoField
            End Get
            Set(ByVal value As Boolean)
                Me.indCancelaPorAntecipacaoField = value
                Me.RaisePropertyChanged("indCancelaPorAntecipacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property indCancelaPorAntecipacaoSpecified() As Boolean
            Get
                Return Me.indCancelaPorAntecipacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.indCancelaPorAntecipacaoFieldSpecified = value
                Me.RaisePropertyChanged("indCancelaPorAntecipacaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property indCancelaVirtual() As Integer
            Get
                Return Me.indCancelaVirtualField
            End Get
            Set(ByVal value As Integer)
                Me.indCancelaVirtualField = value
                Me.RaisePropertyChanged("indCancelaVirtual")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property indCancelaVirtualSpecified() As Boolean
            Get
                Return Me.indCancelaVirtualFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.indCancelaVirtualFieldSpecified = value
                Me.RaisePropertyChanged("indCancelaVirtualSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Orders 7 to 10 are strings without flags, so they drop out of the output only when they
        ''' are Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property indCancelamento() As String
            Get
                Return Me.indCancelamentoField
            End Get
            Set(ByVal value As String)
                Me.indCancelamentoField = value
                Me.RaisePropertyChanged("indCancelamento")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property indRecurso2() As String
            Get
                Return Me.indRecurso2Field
            End Get
            Set(ByVal value As String)
                Me.indRecurso2Field = value
                Me.RaisePropertyChanged("indRecurso2")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property indVirtual() As String
            Get
                Return Me.indVirtualField
            End Get
            Set(ByVal value As String)
                Me.indVirtualField = value
                Me.RaisePropertyChanged("indVirtual")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property motivoExclusaoRecurso() As String
            Get
                Return Me.motivoExclusaoRecursoField
            End Get
            Set(ByVal value As String)
                Me.motivoExclusaoRecursoField = value
                Me.RaisePropertyChanged("motivoExclusaoRecurso")
            End Set
        End Property

        ''' <summary>
        ''' nroIntDefesaRecurso follows the same value-and-flag pair as the other Integers; with the
        ''' flag False, a 0 here is never written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property nroIntDefesaRecurso() As Integer
            Get
                Return Me.nroIntDefesaRecursoField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntDefesaRecursoField = value
                Me.RaisePropertyChanged("nroIntDefesaRecurso")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntDefesaRecursoSpecified() As Boolean
            Get
                Return Me.nroIntDefesaRecursoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntDefesaRecursoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDefesaRecursoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' nroProtocoloGpd is a Long, so it takes values wider than the Integer counters, and its
        ''' flag below controls whether it is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property nroProtocoloGpd() As Long
            Get
                Return Me.nroProtocoloGpdField
            End Get
            Set(ByVal value As Long)
                Me.nroProtocoloGpdField = value
                Me.RaisePropertyChanged("nroProtocoloGpd")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroProtocoloGpdSpecified() As Boolean
            Get
                Return Me.nroProtocoloGpdFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroProtocoloGpdFieldSpecified = value
                Me.RaisePropertyChanged("nroProtocoloGpdSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The property and its type share the name processoPenalidadeED. Order 13 places this
        ''' element after the number and string elements and before the three limits.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property processoPenalidadeED() As processoPenalidadeED
            Get
                Return Me.processoPenalidadeEDField
            End Get
            Set(ByVal value As processoPenalidadeED)
                Me.processoPenalidadeEDField = value
                Me.RaisePropertyChanged("processoPenalidadeED")
            End Set
        End Property

        ''' <summary>
        ''' Orders 14 to 16 hold the three limits; each must have its flag set before a
        ''' caller-assigned value reaches the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
        Public Property valorLimiteAlegacao() As Integer
            Get
                Return Me.valorLimiteAlegacaoField
            End Get
            Set(ByVal value As Integer)
                Me.valorLimiteAlegacaoField = value
                Me.RaisePropertyChanged("valorLimiteAlegacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property valorLimiteAlegacaoSpecified() As Boolean
            Get
                Return Me.valorLimiteAlegacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.valorLimiteAlegacaoFieldSpecified = value
                Me.RaisePropertyChanged("valorLimiteAlegacaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
        Public Property valorLimiteObservacao() As Integer
            Get
                Return Me.valorLimiteObservacaoField
            End Get
            Set(ByVal value As Integer)
                Me.valorLimiteObservacaoField = value
                Me.RaisePropertyChanged("valorLimiteObservacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property valorLimiteObservacaoSpecified() As Boolean
            Get
                Return Me.valorLimiteObservacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.valorLimiteObservacaoFieldSpecified = value
                Me.RaisePropertyChanged("valorLimiteObservacaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
        Public Property valorLimiteParecer() As Integer
            Get
                Return Me.valorLimiteParecerField
            End Get
            Set(ByVal value As Integer)
                Me.valorLimiteParecerField = value
                Me.RaisePropertyChanged("valorLimiteParecer")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property valorLimiteParecerSpecified() As Boolean
            Get
                Return Me.valorLimiteParecerFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.valorLimiteParecerFieldSpecified = value
                Me.RaisePropertyChanged("valorLimiteParecerSpecified")
            End Set
        End Property

        ''' <summary>
        ''' This implements INotifyPropertyChanged. Every setter in the class, the Specified flags
        ''' included, raises it with its exact property name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This is Protected so a derived class can raise the same notification. The string must
        ''' match a property name for listeners to refresh the right member.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
