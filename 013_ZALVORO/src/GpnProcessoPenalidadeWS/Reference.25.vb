' Defines the data types exchanged with a SOAP penalty-process web service. The classes carrying
' XML type attributes are read and written by XmlSerializer. The three Request classes at the end
' are WCF message contracts, each wrapping a single argument in an operation element. Each
' serializable class keeps its values in private backing fields and exposes them through
' properties whose setters store the value and then raise PropertyChanged. Order numbers fix the
' sequence in which elements are written. Value-type members that may be absent are paired with a
' Specified flag, which the serializer checks before writing and sets after reading.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnProcessoPenalidadeWS
    
    ''' <summary>
    ''' Record passed as arg0 of geraRelProcessoArquivamento. Its 23 serialized properties become
    ''' unqualified child elements written in Order 0 to 22, and nine of them have a matching
    ''' Specified flag. DebuggerStepThrough makes the debugger step over these accessors instead of
    ''' stopping inside them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class processoArquivamentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Defaults to 0, and as a value type it can never be null. Whether it is sent at all is
        ''' therefore tracked separately by cnhFieldSpecified.
        ''' </summary>
        Private cnhField As Long
        
        ''' <summary>
        ''' Stays False on a new instance, so cnh is left out of the XML until a caller sets
        ''' cnhSpecified to True or a read finds a cnh element.
        ''' </summary>
        Private cnhFieldSpecified As Boolean
        
        ''' <summary>
        ''' Array of nullable enum values. A Nothing entry is written as an empty element marked nil
        ''' rather than dropped, because the property's attribute sets IsNullable.
        ''' </summary>
        Private codEventosField() As Nullable(Of codigoEventoEnum)
        
        Private codTpProcPenlField As Integer
        
        Private codTpProcPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-type members like this one have no Specified flag. A Nothing value simply
        ''' means the element is not written.
        ''' </summary>
        Private codigoProcessoFormatadoField As String
        
        ''' <summary>
        ''' Holds a nested object. When it is Nothing, no dadosSessao element appears, because the
        ''' property's attribute leaves IsNullable at its default of False.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Starts at the default Date value, midnight on 1 January of year 1. That value is what
        ''' gets sent if dataFinalSpecified is set to True without a date being assigned.
        ''' </summary>
        Private dataFinalField As Date
        
        Private dataFinalFieldSpecified As Boolean
        
        Private dataInicialField As Date
        
        Private dataInicialFieldSpecified As Boolean
        
        Private dataSituacaoField As Date
        
        Private dataSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same nullable-array layout as codEventosField, but with integer entries.
        ''' </summary>
        Private listaCodTpProcPenlField() As Nullable(Of Integer)
        
        Private nomeCondutorField As String
        
        Private nroIntAgrupField As Integer
        
        Private nroIntAgrupFieldSpecified As Boolean
        
        Private nroIntLocalField As Integer
        
        Private nroIntLocalFieldSpecified As Boolean
        
        Private nroIntOrigemMedAdmField As Integer
        
        Private nroIntOrigemMedAdmFieldSpecified As Boolean
        
        Private origemMedAdmField As String
        
        Private posseUltimoRequerimentoField As String
        
        Private requerimentoCetranFormatadoField As String
        
        Private requerimentoDefesaFormatadoField As String
        
        Private requerimentoJariFormatadoField As String
        
        Private requerimentoSDDFormatadoField As String
        
        Private situacaoField As String
        
        Private statusField As String
        
        Private tipoProcessoPenalidadeField As String
        
        Private tpInstauracaoField As Integer
        
        Private tpInstauracaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written as the cnh element, first in the sequence. For example, setting cnh to 12345
        ''' while cnhSpecified is still False produces no cnh element, so the value is not
        ''' transmitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cnh() As Long
            Get
                Return Me.cnhField
            End Get
            Set
                Me.cnhField = value
                ' Raised after the field is stored, so a handler that reads cnh sees the new
                ' value. It fires on every assignment, even when the new value equals the old one.
                Me.RaisePropertyChanged("cnh")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer recognises the
        ''' member-name-plus-Specified pattern, uses it to decide whether cnh is written, and sets
        ''' it to True when cnh is read from a message.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhSpecified() As Boolean
            Get
                Return Me.cnhFieldSpecified
            End Get
            Set
                Me.cnhFieldSpecified = value
                Me.RaisePropertyChanged("cnhSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The explicit element name on an array makes each entry a repeated codEventos element
        ''' directly under the parent, with no wrapper element. When writing, an empty array and
        ''' Nothing both produce no codEventos elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("codEventos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property codEventos() As Nullable(Of codigoEventoEnum)()
            Get
                Return Me.codEventosField
            End Get
            Set
                Me.codEventosField = value
                Me.RaisePropertyChanged("codEventos")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized only when codTpProcPenlSpecified is True. Its single-value form sits at Order
        ''' 2, while listaCodTpProcPenl carries a list of the same kind of value at Order 8.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codTpProcPenl() As Integer
            Get
                Return Me.codTpProcPenlField
            End Get
            Set
                Me.codTpProcPenlField = value
                Me.RaisePropertyChanged("codTpProcPenl")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTpProcPenlSpecified() As Boolean
            Get
                Return Me.codTpProcPenlFieldSpecified
            End Get
            Set
                Me.codTpProcPenlFieldSpecified = value
                Me.RaisePropertyChanged("codTpProcPenlSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string element at Order 3. No formatting or validation happens here; the text is
        ''' sent exactly as assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codigoProcessoFormatado() As String
            Get
                Return Me.codigoProcessoFormatadoField
            End Get
            Set
                Me.codigoProcessoFormatadoField = value
                Me.RaisePropertyChanged("codigoProcessoFormatado")
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the same instance that was stored. Changes made later to properties
        ''' of that inner object do not raise this class's PropertyChanged, because only this setter
        ''' does.
        ''' </summary>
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
        ''' Without a DataType setting, XmlSerializer writes this Date as an xs:dateTime text value.
        ''' It is written only when dataFinalSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dataFinal() As Date
            Get
                Return Me.dataFinalField
            End Get
            Set
                Me.dataFinalField = value
                Me.RaisePropertyChanged("dataFinal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataFinalSpecified() As Boolean
            Get
                Return Me.dataFinalFieldSpecified
            End Get
            Set
                Me.dataFinalFieldSpecified = value
                Me.RaisePropertyChanged("dataFinalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with dataInicialSpecified in the same way. Nothing here checks that dataInicial
        ''' comes before dataFinal.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dataInicial() As Date
            Get
                Return Me.dataInicialField
            End Get
            Set
                Me.dataInicialField = value
                Me.RaisePropertyChanged("dataInicial")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataInicialSpecified() As Boolean
            Get
                Return Me.dataInicialFieldSpecified
            End Get
            Set
                Me.dataInicialFieldSpecified = value
                Me.RaisePropertyChanged("dataInicialSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same Specified rule as the other dates, so a dataSituacao assigned without
        ''' setting its flag is not sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dataSituacao() As Date
            Get
                Return Me.dataSituacaoField
            End Get
            Set
                Me.dataSituacaoField = value
                Me.RaisePropertyChanged("dataSituacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataSituacaoSpecified() As Boolean
            Get
                Return Me.dataSituacaoFieldSpecified
            End Get
            Set
                Me.dataSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("dataSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' For example, the array {3, Nothing, 7} is written as three listaCodTpProcPenl elements,
        ''' with the middle one empty and marked nil. This keeps the positions of the entries
        ''' intact.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaCodTpProcPenl", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=8)>  _
        Public Property listaCodTpProcPenl() As Nullable(Of Integer)()
            Get
                Return Me.listaCodTpProcPenlField
            End Get
            Set
                Me.listaCodTpProcPenlField = value
                Me.RaisePropertyChanged("listaCodTpProcPenl")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nomeCondutor() As String
            Get
                Return Me.nomeCondutorField
            End Get
            Set
                Me.nomeCondutorField = value
                Me.RaisePropertyChanged("nomeCondutor")
            End Set
        End Property
        
        ''' <summary>
        ''' The three integer elements at Order 10 to 12 each depend on their own Specified flag.
        ''' Any of them can be omitted independently of the others.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntLocal() As Integer
            Get
                Return Me.nroIntLocalField
            End Get
            Set
                Me.nroIntLocalField = value
                Me.RaisePropertyChanged("nroIntLocal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntLocalSpecified() As Boolean
            Get
                Return Me.nroIntLocalFieldSpecified
            End Get
            Set
                Me.nroIntLocalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntLocalSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntOrigemMedAdm() As Integer
            Get
                Return Me.nroIntOrigemMedAdmField
            End Get
            Set
                Me.nroIntOrigemMedAdmField = value
                Me.RaisePropertyChanged("nroIntOrigemMedAdm")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntOrigemMedAdmSpecified() As Boolean
            Get
                Return Me.nroIntOrigemMedAdmFieldSpecified
            End Get
            Set
                Me.nroIntOrigemMedAdmFieldSpecified = value
                Me.RaisePropertyChanged("nroIntOrigemMedAdmSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Text element at Order 13. It is sent whenever it is not Nothing, regardless of whether
        ''' nroIntOrigemMedAdm is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property origemMedAdm() As String
            Get
                Return Me.origemMedAdmField
            End Get
            Set
                Me.origemMedAdmField = value
                Me.RaisePropertyChanged("origemMedAdm")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property posseUltimoRequerimento() As String
            Get
                Return Me.posseUltimoRequerimentoField
            End Get
            Set
                Me.posseUltimoRequerimentoField = value
                Me.RaisePropertyChanged("posseUltimoRequerimento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property requerimentoCetranFormatado() As String
            Get
                Return Me.requerimentoCetranFormatadoField
            End Get
            Set
                Me.requerimentoCetranFormatadoField = value
                Me.RaisePropertyChanged("requerimentoCetranFormatado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property requerimentoDefesaFormatado() As String
            Get
                Return Me.requerimentoDefesaFormatadoField
            End Get
            Set
                Me.requerimentoDefesaFormatadoField = value
                Me.RaisePropertyChanged("requerimentoDefesaFormatado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property requerimentoJariFormatado() As String
            Get
                Return Me.requerimentoJariFormatadoField
            End Get
            Set
                Me.requerimentoJariFormatadoField = value
                Me.RaisePropertyChanged("requerimentoJariFormatado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property requerimentoSDDFormatado() As String
            Get
                Return Me.requerimentoSDDFormatadoField
            End Get
            Set
                Me.requerimentoSDDFormatadoField = value
                Me.RaisePropertyChanged("requerimentoSDDFormatado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property situacao() As String
            Get
                Return Me.situacaoField
            End Get
            Set
                Me.situacaoField = value
                Me.RaisePropertyChanged("situacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Because status is an ordinary identifier in VB, it needs no brackets, unlike the return
        ''' property further down.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
                Me.RaisePropertyChanged("status")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property tipoProcessoPenalidade() As String
            Get
                Return Me.tipoProcessoPenalidadeField
            End Get
            Set
                Me.tipoProcessoPenalidadeField = value
                Me.RaisePropertyChanged("tipoProcessoPenalidade")
            End Set
        End Property
        
        ''' <summary>
        ''' Last in the sequence. A member added after it needs Order 23, because XmlSerializer
        ''' rejects a type in which some serialized members have an Order and others do not.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property tpInstauracao() As Integer
            Get
                Return Me.tpInstauracaoField
            End Get
            Set
                Me.tpInstauracaoField = value
                Me.RaisePropertyChanged("tpInstauracao")
            End Set
        End Property
        
        ''' <summary>
        ''' Same Specified pattern as cnhSpecified. It is set to True when a tpInstauracao element
        ''' is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpInstauracaoSpecified() As Boolean
            Get
                Return Me.tpInstauracaoFieldSpecified
            End Get
            Set
                Me.tpInstauracaoFieldSpecified = value
                Me.RaisePropertyChanged("tpInstauracaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers receive the property name exactly as passed to RaisePropertyChanged, which
        ''' in every setter here is the property name itself.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter. It is Protected so a subclass can raise notifications for its
        ''' own members. RaiseEvent in VB does nothing when no handler is attached, so setters
        ''' called during deserialization, before anyone subscribes, cause no error.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new argument object is created on each call, with this instance as the sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Body of the reply to reavaliaInfracoesSIT. It declares no data members, so the reply element
    ''' is expected to be empty, and reading it yields an instance with nothing to inspect. No code
    ''' in this class raises its PropertyChanged, because it has no setters.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class reavaliaInfracoesSITResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Operation element for reavaliaInfracoesSIT. arg0 carries one eventoED and arg1 a list of
    ''' processoPenalidadeInfracaoReavaliacaoED, written in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class reavaliaInfracoesSIT
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Single nested object. When it is Nothing, no arg0 element is written.
        ''' </summary>
        Private arg0Field As eventoED
        
        Private arg1Field() As processoPenalidadeInfracaoReavaliacaoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As eventoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as repeated arg1 elements with no wrapper, placed after arg0. Unlike codEventos,
        ''' this attribute does not set IsNullable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("arg1", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As processoPenalidadeInfracaoReavaliacaoED()
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        ''' <summary>
        ''' Fires only from the arg0 and arg1 setters. Changing an element inside the arg1 array is
        ''' not reported.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply body for confirmaRequerimentoAntecipacao. Like reavaliaInfracoesSITResponse, it
    ''' has no members to read.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class confirmaRequerimentoAntecipacaoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Operation element whose only content is one andamentoProcessoED, sent as arg0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class confirmaRequerimentoAntecipacao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until assigned. When it is Nothing, the operation element is sent with no
        ''' arg0 child.
        ''' </summary>
        Private arg0Field As andamentoProcessoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As andamentoProcessoED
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
    ''' Reply to geraRelProcessoArquivamento. Its only content is the pdfED result in the return
    ''' element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class geraRelProcessoArquivamentoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As pdfED
        
        ''' <summary>
        ''' The brackets let the VB keyword Return serve as a property name. Both the XML element
        ''' and the PropertyChanged argument use the plain text return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As pdfED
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
    ''' Operation element for requesting the archiving report. The full processoArquivamentoED
    ''' filter travels inside it as arg0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class geraRelProcessoArquivamento
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the processoArquivamentoED declared earlier in this namespace. Its optional values
        ''' are sent only where their Specified flags are True.
        ''' </summary>
        Private arg0Field As processoArquivamentoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As processoArquivamentoED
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
    ''' WCF message contract. With IsWrapped set to True, the body is a single
    ''' encerraProcessoPenalidadeManual element in the service namespace that contains arg0. Unlike
    ''' the classes above, it has no change notification and exposes arg0 as a public field.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="encerraProcessoPenalidadeManual", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class encerraProcessoPenalidadeManualRequest
        
        ''' <summary>
        ''' MessageBodyMember Order 0 makes arg0 the first and only part inside the wrapper, and the
        ''' XmlElement form writes it unqualified.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As encerramentoProcessoPenalidadeED
        
        ''' <summary>
        ''' Parameterless constructor that lets the message object be created first and filled in
        ''' later. arg0 stays Nothing until it is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given argument as is. Nothing is accepted without a check and leads to a
        ''' wrapper with no arg0 content.
        ''' </summary>
        Public Sub New(ByVal arg0 As encerramentoProcessoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Same wrapped shape as the previous request, but named cancelaEncerramento. It carries a
    ''' processoPenalidadeED rather than an encerramentoProcessoPenalidadeED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaEncerramento", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class cancelaEncerramentoRequest
        
        ''' <summary>
        ''' Single body member at Order 0, written as an unqualified arg0 element inside the
        ''' cancelaEncerramento wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing, so the caller must assign it before sending if the service
        ''' expects content.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the reference into the public field; no copy of the object is made, so later
        ''' changes to it are visible through arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the same argument type as encerraProcessoPenalidadeManualRequest. Only the wrapper
    ''' name confirmaEncerramento tells the two operations apart on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="confirmaEncerramento", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class confirmaEncerramentoRequest
        
        ''' <summary>
        ''' Unqualified arg0 element at Order 0 inside the confirmaEncerramento wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As encerramentoProcessoPenalidadeED
        
        ''' <summary>
        ''' Allows construction with no argument. arg0 remains Nothing until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given encerramentoProcessoPenalidadeED reference in arg0 without validating
        ''' it.
        ''' </summary>
        Public Sub New(ByVal arg0 As encerramentoProcessoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
End Namespace
