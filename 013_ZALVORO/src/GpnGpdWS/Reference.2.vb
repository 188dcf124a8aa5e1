' Defines the XML data shapes and wrapper messages for three wrapped request/response exchanges:
' listaLocaisEncaminhamento, consultaRequerimentosEncLote and listaAgrupadoresLocalEncam. Request
' data moves from a filled entity (localEncamED, requerimentoGpdPesqED or agrupLocalEncamED) into
' the arg0 member of a wrapper class. The reply comes back as an array of entities in the return
' member of the matching Response class. Entity setters store the value and then raise
' PropertyChanged with the property's own name. Value-type members are paired with an XmlIgnore'd
' Specified flag that decides whether XmlSerializer writes them, so callers must set both. Option
' Strict is on, so an Integer assigned to the SByte ativo needs an explicit CSByte.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnGpdWS

    ''' <summary>
    ''' Settings entity sent as the arg0 of listaAgrupadoresLocalEncam and returned as items of its
    ''' response. The XmlType namespace decides the type's schema namespace, while the Unqualified
    ''' element form on each property writes child elements without a namespace prefix.
    ''' DebuggerStepThrough makes the debugger step over these accessors, and
    ''' DesignerCategory("code") keeps designers from opening the class as a component.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gpd.gpn.service.example/")>  _
    Public Class agrupLocalEncamED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A SByte holds only -128 through 127, so a larger number coming from the XML fails
        ''' deserialization instead of being truncated.
        ''' </summary>
        Private ativoField As SByte

        ''' <summary>
        ''' Backs ativoSpecified. It starts False, so a new instance omits ativo from the XML until
        ''' the flag is set.
        ''' </summary>
        Private ativoFieldSpecified As Boolean

        Private clienteField As String

        Private dadosSessaoField As sessionED

        Private descrAgrupField As String

        Private nroIntAgrupField As Integer

        Private nroIntAgrupFieldSpecified As Boolean

        Private seqAtuField As Integer

        Private seqAtuFieldSpecified As Boolean

        Private setorField As String

        ''' <summary>
        ''' Order values must run across all serialized members of the class, because XmlSerializer
        ''' rejects a type where only some members give an Order. Elements are then written, and
        ''' expected on read, in ascending Order and not in declaration order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ativo() As SByte
            Get
                Return Me.ativoField
            End Get
            Set
                Me.ativoField = value
                Me.RaisePropertyChanged("ativo")
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer pairs this flag with ativo by the name pattern XSpecified. Setting ativo =
        ''' 1 while this stays False sends no ativo element at all. On read, the serializer sets it
        ''' True when the element is present, so False after a read means the element was absent,
        ''' not that the value is 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ativoSpecified() As Boolean
            Get
                Return Me.ativoFieldSpecified
            End Get
            Set
                Me.ativoFieldSpecified = value
                Me.RaisePropertyChanged("ativoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' String members have no Specified flag. A Nothing value is simply left out of the XML,
        ''' while an empty string still produces an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cliente() As String
            Get
                Return Me.clienteField
            End Get
            Set
                Me.clienteField = value
                Me.RaisePropertyChanged("cliente")
            End Set
        End Property

        ''' <summary>
        ''' The reference is stored as given. Changes made later through the same sessionED object
        ''' show up when this entity is serialized, even though no PropertyChanged fires for them.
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property descrAgrup() As String
            Get
                Return Me.descrAgrupField
            End Get
            Set
                Me.descrAgrupField = value
                Me.RaisePropertyChanged("descrAgrup")
            End Set
        End Property

        ''' <summary>
        ''' An Integer defaults to 0. Without nroIntAgrupSpecified the serializer cannot tell a real
        ''' 0 from an unset value, which is why the flag below exists.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntAgrup() As Integer
            Get
                Return Me.nroIntAgrupField
            End Get
            Set
                Me.nroIntAgrupField = value
                Me.RaisePropertyChanged("nroIntAgrup")
            End Set
        End Property

        ''' <summary>
        ''' Must be set True by the caller, separately from nroIntAgrup, for the number to be sent.
        ''' Setting it raises its own PropertyChanged notification.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAgrupSpecified() As Boolean
            Get
                Return Me.nroIntAgrupFieldSpecified
            End Get
            Set
                Me.nroIntAgrupFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAgrupSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Follows the same value-plus-flag rule as nroIntAgrup: assigning seqAtu alone does not
        ''' make it appear in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property seqAtu() As Integer
            Get
                Return Me.seqAtuField
            End Get
            Set
                Me.seqAtuField = value
                Me.RaisePropertyChanged("seqAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqAtuSpecified() As Boolean
            Get
                Return Me.seqAtuFieldSpecified
            End Get
            Set
                Me.seqAtuFieldSpecified = value
                Me.RaisePropertyChanged("seqAtuSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property setor() As String
            Get
                Return Me.setorField
            End Get
            Set
                Me.setorField = value
                Me.RaisePropertyChanged("setor")
            End Set
        End Property

        ''' <summary>
        ''' Any number of handlers may attach. Nothing here detaches them, so a listener stays
        ''' referenced by this object for as long as it is subscribed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Called by every setter after the field is written, so handlers read the new value. It
        ''' fires even when the assigned value equals the old one. RaiseEvent does nothing when no
        ''' handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' XML-typed wrapper holding a single agrupLocalEncamED under an element named arg0. It mirrors
    ''' the body of listaAgrupadoresLocalEncam1 but uses a property with change notification instead
    ''' of a public field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gpd.gpn.service.example/")>  _
    Public Class listaAgrupadoresLocalEncam
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As agrupLocalEncamED

        ''' <summary>
        ''' Replacing arg0 raises PropertyChanged("arg0") on this wrapper. Changes made inside the
        ''' held agrupLocalEncamED raise events only on that object, not here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As agrupLocalEncamED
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
    ''' Entity returned as items of consultaRequerimentosEncLoteResponse. It carries two
    ''' Specified-gated value members, dthRecebimento and nroRequerimento, and the rest are strings
    ''' or a sessionED reference that are omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gpd.gpn.service.example/")>  _
    Public Class requerimentoGpdED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private clientePosseField As String

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' A Date defaults to its minimum value, so an unset date is only distinguishable from a
        ''' real one through dthRecebimentoSpecified.
        ''' </summary>
        Private dthRecebimentoField As Date

        Private dthRecebimentoFieldSpecified As Boolean

        Private localEncVincField As String

        ''' <summary>
        ''' Declared as Long, unlike the Integer numbers elsewhere in this file, so values above
        ''' 2147483647 are accepted here.
        ''' </summary>
        Private nroRequerimentoField As Long

        Private nroRequerimentoFieldSpecified As Boolean

        Private reqAnexosField As String

        Private requerenteField As String

        Private setorPosseField As String

        Private situacaoProcessoPenalidadeField As String

        Private tpProcessoPenalidadeField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property clientePosse() As String
            Get
                Return Me.clientePosseField
            End Get
            Set
                Me.clientePosseField = value
                Me.RaisePropertyChanged("clientePosse")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
        ''' XmlSerializer writes a Date as an xs:dateTime element. Assigning it does not flip
        ''' dthRecebimentoSpecified, so a value set in code is dropped from the XML unless the flag
        ''' is also set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dthRecebimento() As Date
            Get
                Return Me.dthRecebimentoField
            End Get
            Set
                Me.dthRecebimentoField = value
                Me.RaisePropertyChanged("dthRecebimento")
            End Set
        End Property

        ''' <summary>
        ''' After deserialization, True means the reply contained dthRecebimento. False means the
        ''' element was absent and dthRecebimento still holds its default.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthRecebimentoSpecified() As Boolean
            Get
                Return Me.dthRecebimentoFieldSpecified
            End Get
            Set
                Me.dthRecebimentoFieldSpecified = value
                Me.RaisePropertyChanged("dthRecebimentoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property localEncVinc() As String
            Get
                Return Me.localEncVincField
            End Get
            Set
                Me.localEncVincField = value
                Me.RaisePropertyChanged("localEncVinc")
            End Set
        End Property

        ''' <summary>
        ''' Read it together with nroRequerimentoSpecified. A value of 0 with the flag False means
        ''' the element was missing from the XML, not that it was zero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroRequerimento() As Long
            Get
                Return Me.nroRequerimentoField
            End Get
            Set
                Me.nroRequerimentoField = value
                Me.RaisePropertyChanged("nroRequerimento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroRequerimentoSpecified() As Boolean
            Get
                Return Me.nroRequerimentoFieldSpecified
            End Get
            Set
                Me.nroRequerimentoFieldSpecified = value
                Me.RaisePropertyChanged("nroRequerimentoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property reqAnexos() As String
            Get
                Return Me.reqAnexosField
            End Get
            Set
                Me.reqAnexosField = value
                Me.RaisePropertyChanged("reqAnexos")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property requerente() As String
            Get
                Return Me.requerenteField
            End Get
            Set
                Me.requerenteField = value
                Me.RaisePropertyChanged("requerente")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property setorPosse() As String
            Get
                Return Me.setorPosseField
            End Get
            Set
                Me.setorPosseField = value
                Me.RaisePropertyChanged("setorPosse")
            End Set
        End Property

        ''' <summary>
        ''' Order 8 and 9 place these two strings last in the element sequence. Reordering the
        ''' properties in source has no effect on the XML, but changing an Order value does.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property situacaoProcessoPenalidade() As String
            Get
                Return Me.situacaoProcessoPenalidadeField
            End Get
            Set
                Me.situacaoProcessoPenalidadeField = value
                Me.RaisePropertyChanged("situacaoProcessoPenalidade")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property tpProcessoPenalidade() As String
            Get
                Return Me.tpProcessoPenalidadeField
            End Get
            Set
                Me.tpProcessoPenalidadeField = value
                Me.RaisePropertyChanged("tpProcessoPenalidade")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same notification helper as in the other entities. It is declared Protected, so a
        ''' subclass can raise PropertyChanged for names of its own.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Search criteria sent as the arg0 of consultaRequerimentosEncLote. It has four
    ''' Specified-gated value members (dthFinal, dthInicial, nroIntAgrup, tipoRecurso), and every
    ''' other member is left out of the XML while Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gpd.gpn.service.example/")>  _
    Public Class requerimentoGpdPesqED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private clientePosseField As String

        Private codServicoField As String

        Private codServicoVinculadoField As String

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Gated by dthFinalSpecified, so leaving that flag False sends no end date at all rather
        ''' than the default Date.
        ''' </summary>
        Private dthFinalField As Date

        Private dthFinalFieldSpecified As Boolean

        ''' <summary>
        ''' Gated by dthInicialSpecified in the same way. The two dates are independent, so either
        ''' can be sent without the other.
        ''' </summary>
        Private dthInicialField As Date

        Private dthInicialFieldSpecified As Boolean

        Private inicialRequerenteField As String

        Private nroIntAgrupField As Integer

        Private nroIntAgrupFieldSpecified As Boolean

        Private setorPosseField As String

        Private tipoRecursoField As Integer

        Private tipoRecursoFieldSpecified As Boolean

        Private tiposProcessosField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property clientePosse() As String
            Get
                Return Me.clientePosseField
            End Get
            Set
                Me.clientePosseField = value
                Me.RaisePropertyChanged("clientePosse")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codServico() As String
            Get
                Return Me.codServicoField
            End Get
            Set
                Me.codServicoField = value
                Me.RaisePropertyChanged("codServico")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codServicoVinculado() As String
            Get
                Return Me.codServicoVinculadoField
            End Get
            Set
                Me.codServicoVinculadoField = value
                Me.RaisePropertyChanged("codServicoVinculado")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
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
        ''' Order 4 puts dthFinal before dthInicial (Order 5) in the XML even though alphabetical
        ''' naming might suggest otherwise. A reader expecting the other sequence would fail to
        ''' match the elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthFinal() As Date
            Get
                Return Me.dthFinalField
            End Get
            Set
                Me.dthFinalField = value
                Me.RaisePropertyChanged("dthFinal")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFinalSpecified() As Boolean
            Get
                Return Me.dthFinalFieldSpecified
            End Get
            Set
                Me.dthFinalFieldSpecified = value
                Me.RaisePropertyChanged("dthFinalSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Setting dthInicial = some date without dthInicialSpecified = True leaves the element out
        ''' of the request.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthInicial() As Date
            Get
                Return Me.dthInicialField
            End Get
            Set
                Me.dthInicialField = value
                Me.RaisePropertyChanged("dthInicial")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInicialSpecified() As Boolean
            Get
                Return Me.dthInicialFieldSpecified
            End Get
            Set
                Me.dthInicialFieldSpecified = value
                Me.RaisePropertyChanged("dthInicialSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property inicialRequerente() As String
            Get
                Return Me.inicialRequerenteField
            End Get
            Set
                Me.inicialRequerenteField = value
                Me.RaisePropertyChanged("inicialRequerente")
            End Set
        End Property

        ''' <summary>
        ''' Same name and type as agrupLocalEncamED.nroIntAgrup, but nothing in this file copies a
        ''' value between the two classes. The caller must assign it and set nroIntAgrupSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntAgrup() As Integer
            Get
                Return Me.nroIntAgrupField
            End Get
            Set
                Me.nroIntAgrupField = value
                Me.RaisePropertyChanged("nroIntAgrup")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAgrupSpecified() As Boolean
            Get
                Return Me.nroIntAgrupFieldSpecified
            End Get
            Set
                Me.nroIntAgrupFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAgrupSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property setorPosse() As String
            Get
                Return Me.setorPosseField
            End Get
            Set
                Me.setorPosseField = value
                Me.RaisePropertyChanged("setorPosse")
            End Set
        End Property

        ''' <summary>
        ''' An Integer defaulting to 0. tipoRecursoSpecified decides whether it is sent, so 0 can be
        ''' sent as a real value when the flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property tipoRecurso() As Integer
            Get
                Return Me.tipoRecursoField
            End Get
            Set
                Me.tipoRecursoField = value
                Me.RaisePropertyChanged("tipoRecurso")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoRecursoSpecified() As Boolean
            Get
                Return Me.tipoRecursoFieldSpecified
            End Get
            Set
                Me.tipoRecursoFieldSpecified = value
                Me.RaisePropertyChanged("tipoRecursoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 10 is the highest in this class, so tiposProcessos is always the last element
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property tiposProcessos() As String
            Get
                Return Me.tiposProcessosField
            End Get
            Set
                Me.tiposProcessosField = value
                Me.RaisePropertyChanged("tiposProcessos")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raised after each assignment, so a handler that reads the property sees the new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' XML-typed wrapper with one requerimentoGpdPesqED under arg0. It has the same shape as the
    ''' body of consultaRequerimentosEncLote1, but with change notification.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gpd.gpn.service.example/")>  _
    Public Class consultaRequerimentosEncLote
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As requerimentoGpdPesqED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As requerimentoGpdPesqED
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
    ''' XML-typed wrapper around one localEncamED under arg0. It parallels the body of
    ''' listaLocaisEncaminhamento1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gpd.gpn.service.example/")>  _
    Public Class listaLocaisEncaminhamento
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As localEncamED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As localEncamED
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
    ''' Message contract for the listaLocaisEncaminhamento request. IsWrapped makes WCF enclose the
    ''' body members in an element with the given wrapper name and namespace, and arg0 is written
    ''' inside it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaLocaisEncaminhamento", WrapperNamespace:="http://gpd.gpn.service.example/", IsWrapped:=true)>  _
    Public Class listaLocaisEncaminhamento1

        ''' <summary>
        ''' A public field rather than a property, so assigning it raises no notification. The
        ''' MessageBodyMember Order of 0 makes it the only and first body element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://gpd.gpn.service.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As localEncamED

        ''' <summary>
        ''' The parameterless constructor is needed so the serializer can create an instance before
        ''' filling arg0 from the XML.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the reference as passed. A Nothing argument is accepted and leaves arg0 as
        ''' Nothing.
        ''' </summary>
        Public Sub New(ByVal arg0 As localEncamED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Message contract for the listaLocaisEncaminhamento reply, wrapped in an element named
    ''' listaLocaisEncaminhamentoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaLocaisEncaminhamentoResponse", WrapperNamespace:="http://gpd.gpn.service.example/", IsWrapped:=true)>  _
    Public Class listaLocaisEncaminhamentoResponse

        ''' <summary>
        ''' XmlElement on an array writes each item as a repeated element named return directly
        ''' inside the wrapper, with no enclosing list element. Three items therefore appear as
        ''' three sibling return elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://gpd.gpn.service.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As localEncamED

        ''' <summary>
        ''' Lets the serializer construct the reply before it fills the return array.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Keeps the caller's array itself, not a copy, so later edits to its items change what is
        ''' serialized.
        ''' </summary>
        Public Sub New(ByVal [return]() As localEncamED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Message contract for the consultaRequerimentosEncLote request. It carries the search
    ''' criteria as arg0 inside the wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaRequerimentosEncLote", WrapperNamespace:="http://gpd.gpn.service.example/", IsWrapped:=true)>  _
    Public Class consultaRequerimentosEncLote1

        ''' <summary>
        ''' Holds the criteria object. Its Specified flags still decide which value members reach
        ''' the XML.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://gpd.gpn.service.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As requerimentoGpdPesqED

        ''' <summary>
        ''' Parameterless form used when the message is read back from XML.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Wraps existing criteria without copying them. Edits to the same requerimentoGpdPesqED
        ''' before sending are included in the message.
        ''' </summary>
        Public Sub New(ByVal arg0 As requerimentoGpdPesqED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Message contract for the consultaRequerimentosEncLote reply. Its result list is carried as
    ''' requerimentoGpdED items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaRequerimentosEncLoteResponse", WrapperNamespace:="http://gpd.gpn.service.example/", IsWrapped:=true)>  _
    Public Class consultaRequerimentosEncLoteResponse

        ''' <summary>
        ''' Each requerimentoGpdED becomes one return element in sequence under the wrapper. For a
        ''' returned item, check dthRecebimentoSpecified and nroRequerimentoSpecified before
        ''' trusting those values.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://gpd.gpn.service.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As requerimentoGpdED

        ''' <summary>
        ''' Needed so the reply can be instantiated during deserialization.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Assigns the given array by reference. Passing Nothing leaves return as Nothing, and then
        ''' no return elements are written.
        ''' </summary>
        Public Sub New(ByVal [return]() As requerimentoGpdED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Message contract for the listaAgrupadoresLocalEncam request, carrying an agrupLocalEncamED
    ''' as arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaAgrupadoresLocalEncam", WrapperNamespace:="http://gpd.gpn.service.example/", IsWrapped:=true)>  _
    Public Class listaAgrupadoresLocalEncam1

        ''' <summary>
        ''' A plain field with no change notification, unlike arg0 on the listaAgrupadoresLocalEncam
        ''' class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://gpd.gpn.service.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As agrupLocalEncamED

        ''' <summary>
        ''' Parameterless form used when building the message from XML.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the given agrupLocalEncamED reference directly into arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As agrupLocalEncamED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Message contract for the listaAgrupadoresLocalEncam reply, with agrupLocalEncamED items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaAgrupadoresLocalEncamResponse", WrapperNamespace:="http://gpd.gpn.service.example/", IsWrapped:=true)>  _
    Public Class listaAgrupadoresLocalEncamResponse

        ''' <summary>
        ''' The items are written as sibling return elements. For each one, ativo, nroIntAgrup and
        ''' seqAtu are meaningful only when their Specified flag is True.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://gpd.gpn.service.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As agrupLocalEncamED

        ''' <summary>
        ''' Lets the serializer create the reply before populating return.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Keeps the caller's array reference, so later changes to it are reflected in the message.
        ''' </summary>
        Public Sub New(ByVal [return]() As agrupLocalEncamED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

End Namespace
