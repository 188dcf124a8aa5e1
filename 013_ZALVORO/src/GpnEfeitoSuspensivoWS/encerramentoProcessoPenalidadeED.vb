' Carries the data of one XML element for a web service message, holding codes, numbers, a date, a
' flag, a note and nested objects for session, external document, closing reason and penalty
' process. Each property stores its value in a private field and then raises PropertyChanged, so
' bound listeners see every assignment. Each value-type element has a paired Specified flag that
' the XmlSerializer reads to decide whether to write that element. It sets the flag itself when
' reading. Callers must set both the value and its flag, in either order, or the value is silently
' left out of the output.
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports ZALVORO.GpnEfeitoSuspensivoWS

Namespace GpnEfeitoSuspensivoWS

    ''' <summary>
    ''' The XmlType namespace qualifies only this type's name, while every child element is declared
    ''' Unqualified, so child elements are written without a namespace prefix. DebuggerStepThrough
    ''' makes the debugger skip over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://efeitosuspensivo.gpn.det.teltalix.com/")>  _
    Public Class encerramentoProcessoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Short, Long, Integer, Boolean and Date fields can't be Nothing, so each has a companion
        ''' Boolean field recording whether the element is present at all.
        ''' </summary>
        Private codGddMotCancInfrField As Short

        ''' <summary>
        ''' Defaults to False, so a new object writes none of the value-type elements until their
        ''' flags are set.
        ''' </summary>
        Private codGddMotCancInfrFieldSpecified As Boolean

        Private codProcessoPenalidadeField As Long

        Private codProcessoPenalidadeFieldSpecified As Boolean

        ''' <summary>
        ''' Reference-type fields have no Specified companion; a Nothing value makes the serializer
        ''' omit the element, because no element here sets IsNullable.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private documentoExternoEDField As documentoExternoED

        ''' <summary>
        ''' Without its flag, an unset date stays at the Date default (January 1 of year 1), and the
        ''' serializer omits it on output.
        ''' </summary>
        Private dthEncerramentoField As Date

        Private dthEncerramentoFieldSpecified As Boolean

        Private indAlterouDocumentoField As Boolean

        Private indAlterouDocumentoFieldSpecified As Boolean

        Private motivoEncerramentoPenalidadeEDField As motivoEncerramentoPenalidadeED

        Private nroIntDocExternoField As Integer

        Private nroIntDocExternoFieldSpecified As Boolean

        Private nroIntEncerrProcField As Integer

        Private nroIntEncerrProcFieldSpecified As Boolean

        Private nroIntMotEncerrPenlField As Integer

        Private nroIntMotEncerrPenlFieldSpecified As Boolean

        Private observacaoField As String

        Private processoPenalidadeEDField As processoPenalidadeED

        Private tpSituacaoField As Short

        Private tpSituacaoFieldSpecified As Boolean

        ''' <summary>
        ''' Order values run from 0 to 12 across all elements and fix the sequence on the wire, so a
        ''' new element needs its own Order number that keeps the sequence the service expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddMotCancInfr() As Short
            Get
                Return Me.codGddMotCancInfrField
            End Get
            Set
                Me.codGddMotCancInfrField = value
                ' The event fires on every set, even when the new value equals the old one, so
                ' listeners can't treat an event as a real change.
                Me.RaisePropertyChanged("codGddMotCancInfr")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer still uses it by naming
        ''' convention to gate the codGddMotCancInfr element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddMotCancInfrSpecified() As Boolean
            Get
                Return Me.codGddMotCancInfrFieldSpecified
            End Get
            Set
                ' Setting this to False after a value was assigned drops the element on the next
                ' serialization but keeps the stored value. For example, codGddMotCancInfr = 7
                ' with the flag False writes nothing, and reading that XML back yields 0 and
                ' False.
                Me.codGddMotCancInfrFieldSpecified = value
                Me.RaisePropertyChanged("codGddMotCancInfrSpecified")
            End Set
        End Property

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
        ''' The nested session object is serialized in place as a child element. If it is Nothing,
        ''' no dadosSessao element appears.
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
        Public Property documentoExternoED() As documentoExternoED
            Get
                Return Me.documentoExternoEDField
            End Get
            Set
                Me.documentoExternoEDField = value
                Me.RaisePropertyChanged("documentoExternoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthEncerramento() As Date
            Get
                Return Me.dthEncerramentoField
            End Get
            Set
                Me.dthEncerramentoField = value
                Me.RaisePropertyChanged("dthEncerramento")
            End Set
        End Property

        ''' <summary>
        ''' After deserialization this is True only if a dthEncerramento element was present. That
        ''' lets a reader tell a real date from the default.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEncerramentoSpecified() As Boolean
            Get
                Return Me.dthEncerramentoFieldSpecified
            End Get
            Set
                Me.dthEncerramentoFieldSpecified = value
                Me.RaisePropertyChanged("dthEncerramentoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A Boolean can't say "absent" by itself, so False with indAlterouDocumentoSpecified True
        ''' writes an explicit false element. False with the flag also False writes no element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indAlterouDocumento() As Boolean
            Get
                Return Me.indAlterouDocumentoField
            End Get
            Set
                Me.indAlterouDocumentoField = value
                Me.RaisePropertyChanged("indAlterouDocumento")
            End Set
        End Property

        ''' <summary>
        ''' Must be True for indAlterouDocumento to appear in the output, whatever its value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indAlterouDocumentoSpecified() As Boolean
            Get
                Return Me.indAlterouDocumentoFieldSpecified
            End Get
            Set
                Me.indAlterouDocumentoFieldSpecified = value
                Me.RaisePropertyChanged("indAlterouDocumentoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property motivoEncerramentoPenalidadeED() As motivoEncerramentoPenalidadeED
            Get
                Return Me.motivoEncerramentoPenalidadeEDField
            End Get
            Set
                Me.motivoEncerramentoPenalidadeEDField = value
                Me.RaisePropertyChanged("motivoEncerramentoPenalidadeED")
            End Set
        End Property

        ''' <summary>
        ''' nroIntDocExterno, nroIntEncerrProc and nroIntMotEncerrPenl follow the same
        ''' value-plus-flag pattern. A value of 0 is written only when its flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntDocExterno() As Integer
            Get
                Return Me.nroIntDocExternoField
            End Get
            Set
                Me.nroIntDocExternoField = value
                Me.RaisePropertyChanged("nroIntDocExterno")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocExternoSpecified() As Boolean
            Get
                Return Me.nroIntDocExternoFieldSpecified
            End Get
            Set
                Me.nroIntDocExternoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocExternoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntEncerrProc() As Integer
            Get
                Return Me.nroIntEncerrProcField
            End Get
            Set
                Me.nroIntEncerrProcField = value
                Me.RaisePropertyChanged("nroIntEncerrProc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEncerrProcSpecified() As Boolean
            Get
                Return Me.nroIntEncerrProcFieldSpecified
            End Get
            Set
                Me.nroIntEncerrProcFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEncerrProcSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntMotEncerrPenl() As Integer
            Get
                Return Me.nroIntMotEncerrPenlField
            End Get
            Set
                Me.nroIntMotEncerrPenlField = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenl")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotEncerrPenlSpecified() As Boolean
            Get
                Return Me.nroIntMotEncerrPenlFieldSpecified
            End Get
            Set
                Me.nroIntMotEncerrPenlFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenlSpecified")
            End Set
        End Property

        ''' <summary>
        ''' String is a reference type, so a Nothing note is omitted, while an empty string is
        ''' written as an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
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
        ''' Nested object serialized as a child element at Order 11, between the note and the final
        ''' status code.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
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
        ''' The last element in sequence. As a Short it needs tpSituacaoSpecified set to be
        ''' transmitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property tpSituacao() As Short
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property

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
        ''' Every property setter in the class raises this event, passing the property's own name,
        ''' and each Specified flag raises it under the flag's name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so derived classes can raise the same notification for their own members. The
        ''' name passed must match the property name exactly for binding listeners to react.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built on each call. RaiseEvent does nothing when
            ' no handler is attached, so setters work without subscribers.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
