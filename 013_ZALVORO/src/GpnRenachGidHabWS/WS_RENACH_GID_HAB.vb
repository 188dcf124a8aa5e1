' Defines three XML data types that XmlSerializer writes to and reads from elements in one shared
' namespace: a penalty-process closing record, the external document it can nest, and that
' document's type, which nests one level further down. Every value-typed member has a Boolean
' Specified partner, so an element is written only when the caller sets that flag as well as the
' value. Every setter stores its value and then raises PropertyChanged through the class's own
' RaisePropertyChanged. Each class keeps its own copy of the session object and of some numeric
' keys that also appear inside its nested objects, and no code here links these copies.
Option Explicit On
Option Strict On

Imports ZALVORO.GpnRenachGidHabWS
Imports Teltalix.Infra.Servico.Cliente

Namespace GpnRenachGidHabWS

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://renachgidhab.gpn.det.teltalix.com/")> _
Public Class encerramentoProcessoPenalidadeED
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Value-typed fields like this cannot be Nothing, so an unset field still holds 0. Only the
    ''' matching Specified flag tells XmlSerializer whether to write the element. When reading, the
    ''' serializer sets that flag to True only if the element was present.
    ''' </summary>
    Private codGddMotCancInfrField As Short

    ''' <summary>
    ''' XmlSerializer reads this flag through the public codGddMotCancInfrSpecified property by
    ''' naming convention. If it stays False the element is dropped even when the value is nonzero.
    ''' For example, setting codGddMotCancInfr to 5 without also setting the flag sends nothing.
    ''' </summary>
    Private codGddMotCancInfrFieldSpecified As Boolean

    ''' <summary>
    ''' Long holds a 64-bit number. Like the Short above, it defaults to 0 and is written only when
    ''' codProcessoPenalidadeFieldSpecified is True.
    ''' </summary>
    Private codProcessoPenalidadeField As Long

    Private codProcessoPenalidadeFieldSpecified As Boolean

    ''' <summary>
    ''' Reference-typed members have no Specified partner: XmlSerializer omits the element when the
    ''' value is Nothing and writes it otherwise. documentoExternoED and tipoDocumentoExternoED each
    ''' hold their own session object, and nothing here copies one into the others.
    ''' </summary>
    Private dadosSessaoField As sessionED

    ''' <summary>
    ''' The nested document has its own nroIntDocExterno, which is separate from
    ''' nroIntDocExternoField in this class. Setting one never changes the other, so a caller
    ''' filling both keeps them equal by hand.
    ''' </summary>
    Private documentoExternoEDField As documentoExternoED

    ''' <summary>
    ''' If dthEncerramentoFieldSpecified is False, this Date is skipped on write. When a message
    ''' without the element is read back, the field keeps Date's default value rather than Nothing,
    ''' so check the flag before using the date.
    ''' </summary>
    Private dthEncerramentoField As Date

    Private dthEncerramentoFieldSpecified As Boolean

    ''' <summary>
    ''' The flag matters most for this Boolean. False with the flag False writes nothing, while
    ''' False with the flag True writes an explicit false element. Without the flag, a reader cannot
    ''' tell an absent element from a false one.
    ''' </summary>
    Private indAlterouDocumentoField As Boolean

    Private indAlterouDocumentoFieldSpecified As Boolean

    ''' <summary>
    ''' The nested reason object and the numeric nroIntMotEncerrPenlField are serialized as separate
    ''' elements, at Order 6 and Order 9. Setting one leaves the other untouched.
    ''' </summary>
    Private motivoEncerramentoPenalidadeEDField As motivoEncerramentoPenalidadeED

    Private nroIntDocExternoField As Integer

    Private nroIntDocExternoFieldSpecified As Boolean

    ''' <summary>
    ''' Like the other Integer members, this goes out at its fixed position, Order 8, only when
    ''' nroIntEncerrProcFieldSpecified is True.
    ''' </summary>
    Private nroIntEncerrProcField As Integer

    Private nroIntEncerrProcFieldSpecified As Boolean

    Private nroIntMotEncerrPenlField As Integer

    Private nroIntMotEncerrPenlFieldSpecified As Boolean

    ''' <summary>
    ''' Strings have no Specified flag. Nothing omits the element, while an empty string is written
    ''' as an empty element, so the two cases reach the other side differently.
    ''' </summary>
    Private observacaoField As String

    ''' <summary>
    ''' Kept beside the bare codProcessoPenalidadeField number. The two are written as separate
    ''' elements, at Order 1 and Order 11, and nothing ties them together.
    ''' </summary>
    Private processoPenalidadeEDField As processoPenalidadeED

    ''' <summary>
    ''' tpSituacao is the last of this class's 13 serialized elements (Order 12). Its value is sent
    ''' only together with tpSituacaoFieldSpecified.
    ''' </summary>
    Private tpSituacaoField As Short

    Private tpSituacaoFieldSpecified As Boolean

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
    Public Property codGddMotCancInfr() As Short
        Get
            ' Order:=0 on this property makes it the first child element. XmlSerializer writes and
            ' expects this class's elements in Order 0 through 12. Once any member uses Order,
            ' every serialized member must use it, so a new property needs its own Order value.
            Return Me.codGddMotCancInfrField
        End Get
        Set(ByVal value As Short)
            ' Each setter first stores the value and then raises the event, so a handler that
            ' reads the property sees the new value. There is no comparison, so the event fires
            ' even when the same value is assigned again.
            Me.codGddMotCancInfrField = value
            Me.RaisePropertyChanged("codGddMotCancInfr")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property codGddMotCancInfrSpecified() As Boolean
        Get
            ' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still reads and sets
            ' it through the Specified naming pattern.
            Return Me.codGddMotCancInfrFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Changing the flag raises its own notification under the Specified name, apart from
            ' the value's notification. Assigning the value never flips this flag, so callers set
            ' both.
            Me.codGddMotCancInfrFieldSpecified = value
            Me.RaisePropertyChanged("codGddMotCancInfrSpecified")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
    Public Property codProcessoPenalidade() As Long
        Get
            ' Form Unqualified writes this child element without a namespace prefix. Only the type
            ' as a whole is bound to the namespace from XmlTypeAttribute.
            Return Me.codProcessoPenalidadeField
        End Get
        Set(ByVal value As Long)
            Me.codProcessoPenalidadeField = value
            Me.RaisePropertyChanged("codProcessoPenalidade")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
    Public Property dadosSessao() As sessionED
        Get
            Return Me.dadosSessaoField
        End Get
        Set(ByVal value As sessionED)
            ' Assigning a session object stores the reference itself. Later changes made through
            ' that reference are visible here, and no notification is raised for them.
            Me.dadosSessaoField = value
            Me.RaisePropertyChanged("dadosSessao")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
    Public Property documentoExternoED() As documentoExternoED
        Get
            Return Me.documentoExternoEDField
        End Get
        Set(ByVal value As documentoExternoED)
            Me.documentoExternoEDField = value
            Me.RaisePropertyChanged("documentoExternoED")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
    Public Property dthEncerramento() As Date
        Get
            Return Me.dthEncerramentoField
        End Get
        Set(ByVal value As Date)
            ' A Date assigned here is serialized in XmlSerializer's dateTime format. It travels
            ' only if dthEncerramentoSpecified is also set.
            Me.dthEncerramentoField = value
            Me.RaisePropertyChanged("dthEncerramento")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property dthEncerramentoSpecified() As Boolean
        Get
            Return Me.dthEncerramentoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.dthEncerramentoFieldSpecified = value
            Me.RaisePropertyChanged("dthEncerramentoSpecified")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
    Public Property indAlterouDocumento() As Boolean
        Get
            Return Me.indAlterouDocumentoField
        End Get
        Set(ByVal value As Boolean)
            Me.indAlterouDocumentoField = value
            Me.RaisePropertyChanged("indAlterouDocumento")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property indAlterouDocumentoSpecified() As Boolean
        Get
            Return Me.indAlterouDocumentoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.indAlterouDocumentoFieldSpecified = value
            Me.RaisePropertyChanged("indAlterouDocumentoSpecified")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
    Public Property motivoEncerramentoPenalidadeED() As motivoEncerramentoPenalidadeED
        Get
            Return Me.motivoEncerramentoPenalidadeEDField
        End Get
        Set(ByVal value As motivoEncerramentoPenalidadeED)
            ' Replacing the nested reason object raises one notification for the whole object.
            ' Changes inside it raise notifications on that object, not on this one.
            Me.motivoEncerramentoPenalidadeEDField = value
            Me.RaisePropertyChanged("motivoEncerramentoPenalidadeED")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
    Public Property nroIntDocExterno() As Integer
        Get
            Return Me.nroIntDocExternoField
        End Get
        Set(ByVal value As Integer)
            Me.nroIntDocExternoField = value
            Me.RaisePropertyChanged("nroIntDocExterno")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property nroIntDocExternoSpecified() As Boolean
        Get
            Return Me.nroIntDocExternoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.nroIntDocExternoFieldSpecified = value
            Me.RaisePropertyChanged("nroIntDocExternoSpecified")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
    Public Property nroIntEncerrProc() As Integer
        Get
            Return Me.nroIntEncerrProcField
        End Get
        Set(ByVal value As Integer)
            Me.nroIntEncerrProcField = value
            Me.RaisePropertyChanged("nroIntEncerrProc")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property nroIntEncerrProcSpecified() As Boolean
        Get
            Return Me.nroIntEncerrProcFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.nroIntEncerrProcFieldSpecified = value
            Me.RaisePropertyChanged("nroIntEncerrProcSpecified")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
    Public Property nroIntMotEncerrPenl() As Integer
        Get
            Return Me.nroIntMotEncerrPenlField
        End Get
        Set(ByVal value As Integer)
            Me.nroIntMotEncerrPenlField = value
            Me.RaisePropertyChanged("nroIntMotEncerrPenl")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property nroIntMotEncerrPenlSpecified() As Boolean
        Get
            Return Me.nroIntMotEncerrPenlFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.nroIntMotEncerrPenlFieldSpecified = value
            Me.RaisePropertyChanged("nroIntMotEncerrPenlSpecified")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
    Public Property observacao() As String
        Get
            Return Me.observacaoField
        End Get
        Set(ByVal value As String)
            ' Whitespace and line breaks in the string are passed to XmlSerializer unchanged,
            ' since nothing here trims or checks the text.
            Me.observacaoField = value
            Me.RaisePropertyChanged("observacao")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
    Public Property processoPenalidadeED() As processoPenalidadeED
        Get
            Return Me.processoPenalidadeEDField
        End Get
        Set(ByVal value As processoPenalidadeED)
            Me.processoPenalidadeEDField = value
            Me.RaisePropertyChanged("processoPenalidadeED")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
    Public Property tpSituacao() As Short
        Get
            Return Me.tpSituacaoField
        End Get
        Set(ByVal value As Short)
            ' With the flag False, XmlSerializer writes nothing for this element. A value of 0 is
            ' then indistinguishable from a value that was never set.
            Me.tpSituacaoField = value
            Me.RaisePropertyChanged("tpSituacao")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property tpSituacaoSpecified() As Boolean
        Get
            Return Me.tpSituacaoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.tpSituacaoFieldSpecified = value
            Me.RaisePropertyChanged("tpSituacaoSpecified")
        End Set
    End Property

    ''' <summary>
    ''' The event and its delegate are ignored by XmlSerializer, so subscriptions have no effect on
    ''' the XML produced.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Every setter in this class passes its own property name as a literal. If a name here and a
    ''' property name differ, a listener that filters by name never sees that property change.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate into a local before testing it means that if another thread removes
        ' the last handler between the test and the call, no Nothing delegate gets invoked.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the delegate is Nothing and no event-args object is created. This is
        ' the case while XmlSerializer fills a new instance.
        If (Not (propertyChanged) Is Nothing) Then
            ' The sender is this instance and the arguments carry only the name, not old or new
            ' values, so a handler reads the property again to get the value.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://renachgidhab.gpn.det.teltalix.com/")> _
Public Class documentoExternoED
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' First of this type's 17 serialized elements (Order 0 to 16). Like every value-typed member
    ''' here, it is written only when its Specified partner is True.
    ''' </summary>
    Private codGddTipoProtocoloField As Short

    Private codGddTipoProtocoloFieldSpecified As Boolean

    ''' <summary>
    ''' This session object is separate from the one held by an enclosing
    ''' encerramentoProcessoPenalidadeED. The two are written in their own places in the XML.
    ''' </summary>
    Private dadosSessaoField As sessionED

    ''' <summary>
    ''' descricaoFato and descricaoOrigem are plain strings with no flag, and each is omitted while
    ''' it is Nothing.
    ''' </summary>
    Private descricaoFatoField As String

    Private descricaoOrigemField As String

    ''' <summary>
    ''' dtImposicao, dthDoc and dthNovaDoc each have their own flag, so any subset can be sent. For
    ''' example, setting only dthDoc and dthDocSpecified writes that one date and skips the other
    ''' two.
    ''' </summary>
    Private dtImposicaoField As Date

    Private dtImposicaoFieldSpecified As Boolean

    Private dthDocField As Date

    Private dthDocFieldSpecified As Boolean

    Private dthNovaDocField As Date

    Private dthNovaDocFieldSpecified As Boolean

    Private nomeDoctoField As String

    ''' <summary>
    ''' Held as text, unlike the Long nroProtocoloField, so leading zeros and non-digit characters
    ''' pass through unchanged.
    ''' </summary>
    Private nroDocField As String

    ''' <summary>
    ''' This number is separate from the enclosing record's nroIntDocExterno, and nothing here makes
    ''' them match.
    ''' </summary>
    Private nroIntDocExternoField As Integer

    Private nroIntDocExternoFieldSpecified As Boolean

    ''' <summary>
    ''' Numeric type key kept beside tipoDocumentoExternoEDField, whose own nroIntTpDocExterno is a
    ''' second copy. The two values are never checked against each other.
    ''' </summary>
    Private nroIntTpDocExternoField As Integer

    Private nroIntTpDocExternoFieldSpecified As Boolean

    ''' <summary>
    ''' Same pairing for the vara: a bare Integer here and a nested varaEDField at Order 16, written
    ''' independently of each other.
    ''' </summary>
    Private nroIntVaraField As Integer

    Private nroIntVaraFieldSpecified As Boolean

    Private nroProcessoField As String

    ''' <summary>
    ''' Long number sent only with nroProtocoloFieldSpecified. A protocol value of 0 with the flag
    ''' True is written as an explicit 0.
    ''' </summary>
    Private nroProtocoloField As Long

    Private nroProtocoloFieldSpecified As Boolean

    Private tipoDocumentoExternoEDField As tipoDocumentoExternoED

    ''' <summary>
    ''' Short value at Order 15. It is treated like the other flagged numbers, with no range check
    ''' on what is assigned.
    ''' </summary>
    Private tpDoctoEfeitoSuspensivoField As Short

    Private tpDoctoEfeitoSuspensivoFieldSpecified As Boolean

    ''' <summary>
    ''' Last element of this type (Order 16). As a reference, it is written only when it is not
    ''' Nothing.
    ''' </summary>
    Private varaEDField As varaED

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
    Public Property codGddTipoProtocolo() As Short
        Get
            Return Me.codGddTipoProtocoloField
        End Get
        Set(ByVal value As Short)
            Me.codGddTipoProtocoloField = value
            Me.RaisePropertyChanged("codGddTipoProtocolo")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property codGddTipoProtocoloSpecified() As Boolean
        Get
            Return Me.codGddTipoProtocoloFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.codGddTipoProtocoloFieldSpecified = value
            Me.RaisePropertyChanged("codGddTipoProtocoloSpecified")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
    Public Property dadosSessao() As sessionED
        Get
            Return Me.dadosSessaoField
        End Get
        Set(ByVal value As sessionED)
            Me.dadosSessaoField = value
            Me.RaisePropertyChanged("dadosSessao")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
    Public Property descricaoFato() As String
        Get
            Return Me.descricaoFatoField
        End Get
        Set(ByVal value As String)
            Me.descricaoFatoField = value
            Me.RaisePropertyChanged("descricaoFato")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
    Public Property descricaoOrigem() As String
        Get
            Return Me.descricaoOrigemField
        End Get
        Set(ByVal value As String)
            Me.descricaoOrigemField = value
            Me.RaisePropertyChanged("descricaoOrigem")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
    Public Property dtImposicao() As Date
        Get
            Return Me.dtImposicaoField
        End Get
        Set(ByVal value As Date)
            ' Setting dtImposicao alone leaves dtImposicaoSpecified False, so the date is not sent
            ' until the flag is set too.
            Me.dtImposicaoField = value
            Me.RaisePropertyChanged("dtImposicao")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property dtImposicaoSpecified() As Boolean
        Get
            Return Me.dtImposicaoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.dtImposicaoFieldSpecified = value
            Me.RaisePropertyChanged("dtImposicaoSpecified")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
    Public Property dthDoc() As Date
        Get
            Return Me.dthDocField
        End Get
        Set(ByVal value As Date)
            Me.dthDocField = value
            Me.RaisePropertyChanged("dthDoc")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property dthDocSpecified() As Boolean
        Get
            Return Me.dthDocFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.dthDocFieldSpecified = value
            Me.RaisePropertyChanged("dthDocSpecified")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
    Public Property dthNovaDoc() As Date
        Get
            Return Me.dthNovaDocField
        End Get
        Set(ByVal value As Date)
            Me.dthNovaDocField = value
            Me.RaisePropertyChanged("dthNovaDoc")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property dthNovaDocSpecified() As Boolean
        Get
            Return Me.dthNovaDocFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.dthNovaDocFieldSpecified = value
            Me.RaisePropertyChanged("dthNovaDocSpecified")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
    Public Property nomeDocto() As String
        Get
            Return Me.nomeDoctoField
        End Get
        Set(ByVal value As String)
            Me.nomeDoctoField = value
            Me.RaisePropertyChanged("nomeDocto")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
    Public Property nroDoc() As String
        Get
            Return Me.nroDocField
        End Get
        Set(ByVal value As String)
            Me.nroDocField = value
            Me.RaisePropertyChanged("nroDoc")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
    Public Property nroIntDocExterno() As Integer
        Get
            Return Me.nroIntDocExternoField
        End Get
        Set(ByVal value As Integer)
            ' Assigning here changes only this object's copy of the number. An enclosing
            ' encerramentoProcessoPenalidadeED keeps its own copy.
            Me.nroIntDocExternoField = value
            Me.RaisePropertyChanged("nroIntDocExterno")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property nroIntDocExternoSpecified() As Boolean
        Get
            Return Me.nroIntDocExternoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.nroIntDocExternoFieldSpecified = value
            Me.RaisePropertyChanged("nroIntDocExternoSpecified")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
    Public Property nroIntTpDocExterno() As Integer
        Get
            Return Me.nroIntTpDocExternoField
        End Get
        Set(ByVal value As Integer)
            Me.nroIntTpDocExternoField = value
            Me.RaisePropertyChanged("nroIntTpDocExterno")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property nroIntTpDocExternoSpecified() As Boolean
        Get
            Return Me.nroIntTpDocExternoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.nroIntTpDocExternoFieldSpecified = value
            Me.RaisePropertyChanged("nroIntTpDocExternoSpecified")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
    Public Property nroIntVara() As Integer
        Get
            Return Me.nroIntVaraField
        End Get
        Set(ByVal value As Integer)
            Me.nroIntVaraField = value
            Me.RaisePropertyChanged("nroIntVara")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property nroIntVaraSpecified() As Boolean
        Get
            Return Me.nroIntVaraFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.nroIntVaraFieldSpecified = value
            Me.RaisePropertyChanged("nroIntVaraSpecified")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
    Public Property nroProcesso() As String
        Get
            Return Me.nroProcessoField
        End Get
        Set(ByVal value As String)
            Me.nroProcessoField = value
            Me.RaisePropertyChanged("nroProcesso")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
    Public Property nroProtocolo() As Long
        Get
            Return Me.nroProtocoloField
        End Get
        Set(ByVal value As Long)
            Me.nroProtocoloField = value
            Me.RaisePropertyChanged("nroProtocolo")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property nroProtocoloSpecified() As Boolean
        Get
            Return Me.nroProtocoloFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.nroProtocoloFieldSpecified = value
            Me.RaisePropertyChanged("nroProtocoloSpecified")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
    Public Property tipoDocumentoExternoED() As tipoDocumentoExternoED
        Get
            Return Me.tipoDocumentoExternoEDField
        End Get
        Set(ByVal value As tipoDocumentoExternoED)
            Me.tipoDocumentoExternoEDField = value
            Me.RaisePropertyChanged("tipoDocumentoExternoED")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
    Public Property tpDoctoEfeitoSuspensivo() As Short
        Get
            Return Me.tpDoctoEfeitoSuspensivoField
        End Get
        Set(ByVal value As Short)
            Me.tpDoctoEfeitoSuspensivoField = value
            Me.RaisePropertyChanged("tpDoctoEfeitoSuspensivo")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property tpDoctoEfeitoSuspensivoSpecified() As Boolean
        Get
            Return Me.tpDoctoEfeitoSuspensivoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.tpDoctoEfeitoSuspensivoFieldSpecified = value
            Me.RaisePropertyChanged("tpDoctoEfeitoSuspensivoSpecified")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
    Public Property varaED() As varaED
        Get
            Return Me.varaEDField
        End Get
        Set(ByVal value As varaED)
            Me.varaEDField = value
            Me.RaisePropertyChanged("varaED")
        End Set
    End Property

    ''' <summary>
    ''' Each of the three classes declares its own event and raiser rather than sharing a base type,
    ''' so a change to notification has to be made in each one.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Protected, so a derived class can raise notifications, for example for a computed property,
    ''' using the same null-safe path.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://renachgidhab.gpn.det.teltalix.com/")> _
Public Class tipoDocumentoExternoED
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' First of this type's five serialized elements (Order 0 to 4). As a reference, it is omitted
    ''' while Nothing.
    ''' </summary>
    Private controlePropriedadesField As controlePropriedadesOrg

    ''' <summary>
    ''' A third independent session object. Nothing in these classes copies session data down into
    ''' nested objects.
    ''' </summary>
    Private dadosSessaoField As sessionED

    Private descricaoField As String

    ''' <summary>
    ''' Held as a String rather than a Boolean, so whatever text the caller sets is written as is,
    ''' with no conversion or validation.
    ''' </summary>
    Private indAtivoField As String

    Private nroIntTpDocExternoField As Integer

    ''' <summary>
    ''' The only flagged member of this type, since every other member is a reference type or a
    ''' String.
    ''' </summary>
    Private nroIntTpDocExternoFieldSpecified As Boolean

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
    Public Property controlePropriedades() As controlePropriedadesOrg
        Get
            Return Me.controlePropriedadesField
        End Get
        Set(ByVal value As controlePropriedadesOrg)
            Me.controlePropriedadesField = value
            Me.RaisePropertyChanged("controlePropriedades")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
    Public Property dadosSessao() As sessionED
        Get
            Return Me.dadosSessaoField
        End Get
        Set(ByVal value As sessionED)
            Me.dadosSessaoField = value
            Me.RaisePropertyChanged("dadosSessao")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
    Public Property descricao() As String
        Get
            Return Me.descricaoField
        End Get
        Set(ByVal value As String)
            Me.descricaoField = value
            Me.RaisePropertyChanged("descricao")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
    Public Property indAtivo() As String
        Get
            Return Me.indAtivoField
        End Get
        Set(ByVal value As String)
            Me.indAtivoField = value
            Me.RaisePropertyChanged("indAtivo")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
    Public Property nroIntTpDocExterno() As Integer
        Get
            Return Me.nroIntTpDocExternoField
        End Get
        Set(ByVal value As Integer)
            Me.nroIntTpDocExternoField = value
            Me.RaisePropertyChanged("nroIntTpDocExterno")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property nroIntTpDocExternoSpecified() As Boolean
        Get
            Return Me.nroIntTpDocExternoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.nroIntTpDocExternoFieldSpecified = value
            Me.RaisePropertyChanged("nroIntTpDocExternoSpecified")
        End Set
    End Property

    ''' <summary>
    ''' The event works as in the other two classes. XmlSerializer ignores it, so subscribers never
    ''' affect serialization.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The local copy guards against the handler list changing between the check and the
        ' invocation.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            ' The name argument is the literal passed by the setter, for example
            ' nroIntTpDocExterno or nroIntTpDocExternoSpecified, so listeners can tell the value
            ' change from the flag change.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

End Namespace
