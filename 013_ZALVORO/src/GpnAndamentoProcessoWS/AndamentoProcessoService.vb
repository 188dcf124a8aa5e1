' Three data classes that XmlSerializer maps to and from child elements in one XML namespace, each
' with public properties over private fields. Every setter stores the value first and then raises
' PropertyChanged with the property's name, even when the new value equals the old one. Each
' value-type property has an XmlIgnore'd partner ending in Specified that decides whether the
' element is written and records whether it was read. Reference-type properties use Nothing to
' mean absent instead. encerramentoProcessoPenalidadeED nests a motivoEncerramentoPenalidadeED as
' a child element, and all three classes carry a sessionED under dadosSessao.
Namespace GpnAndamentoProcessoWS

    <System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://andamentoprocesso.gpn.det.teltalix.com/")> _
    Partial Public Class encerramentoProcessoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Fields are private and reached only through the properties below, so every write goes
        ''' through RaisePropertyChanged. Each value-type field has a Boolean partner ending in
        ''' FieldSpecified. A new instance starts with those partners False and the reference fields
        ''' Nothing, so it serializes to an element with no children until the caller fills it in.
        ''' </summary>
        Private codGddMotCancInfrField As Short

        Private codGddMotCancInfrFieldSpecified As Boolean

        Private codProcessoPenalidadeField As Long

        Private codProcessoPenalidadeFieldSpecified As Boolean

        ''' <summary>
        ''' Reference-type fields need no Specified partner. XmlSerializer leaves out an element
        ''' whose property is Nothing, and on read it leaves the field Nothing when the element is
        ''' missing.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private documentoExternoEDField As documentoExternoED

        ''' <summary>
        ''' Starts at Date.MinValue, the default of Date. That value is kept but not written while
        ''' dthEncerramentoFieldSpecified stays False.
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

        ''' <summary>
        ''' A String has no Specified partner. Nothing omits the element, but an empty string still
        ''' writes an empty element, so the two reach the receiver differently.
        ''' </summary>
        Private observacaoField As String

        Private processoPenalidadeEDField As processoPenalidadeED

        Private tpSituacaoField As Short

        Private tpSituacaoFieldSpecified As Boolean

        ''' <summary>
        ''' Order fixes this element's place in the serialized sequence. XmlSerializer refuses a
        ''' type where some serialized members carry Order and others do not, so any property added
        ''' to this class needs its own Order value. Unqualified form writes the child element
        ''' without the type's namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property codGddMotCancInfr() As Short
            Get
                Return Me.codGddMotCancInfrField
            End Get
            Set(value As Short)
                ' Only the value is stored; codGddMotCancInfrSpecified is left alone. A caller who
                ' sets 5 here but leaves the flag False produces XML with no codGddMotCancInfr
                ' element at all.
                Me.codGddMotCancInfrField = value
                ' The literal must match the property name exactly. Listeners that filter by name
                ' stop seeing updates if the property is renamed and this string is not.
                Me.RaisePropertyChanged("codGddMotCancInfr")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer uses the
        ''' name-plus-Specified convention instead: it reads the flag to decide whether
        ''' codGddMotCancInfr is emitted, and sets it True when that element appears in input.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codGddMotCancInfrSpecified() As Boolean
            Get
                Return Me.codGddMotCancInfrFieldSpecified
            End Get
            Set(value As Boolean)
                Me.codGddMotCancInfrFieldSpecified = value
                Me.RaisePropertyChanged("codGddMotCancInfrSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Long maps to xs:long, so the full 64-bit range round-trips. While
        ''' codProcessoPenalidadeSpecified is False, even a nonzero value such as 1234 is left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set(value As Long)
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property

        ''' <summary>
        ''' After deserialization, False means the input had no codProcessoPenalidade element and
        ''' the property still holds 0. Checking this flag is the only way to tell a missing element
        ''' from a real 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codProcessoPenalidadeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.codProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The nested object is written as a child element by its own type's rules, and assigning
        ''' Nothing drops that whole subtree. Only the reference is stored, so changes made later
        ''' through that reference raise no PropertyChanged on this object.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' Sits at Order 3, while nroIntDocExterno sits at Order 7. The same message can carry both
        ''' a nested object and a plain number, and no code here keeps the two in agreement.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property documentoExternoED() As documentoExternoED
            Get
                Return Me.documentoExternoEDField
            End Get
            Set(value As documentoExternoED)
                Me.documentoExternoEDField = value
                Me.RaisePropertyChanged("documentoExternoED")
            End Set
        End Property

        ''' <summary>
        ''' Written as xs:dateTime. The Kind of the Date changes the text: Utc adds a Z, Local adds
        ''' an offset, and Unspecified adds neither. So the same instant can serialize to different
        ''' strings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property dthEncerramento() As Date
            Get
                Return Me.dthEncerramentoField
            End Get
            Set(value As Date)
                Me.dthEncerramentoField = value
                Me.RaisePropertyChanged("dthEncerramento")
            End Set
        End Property

        ''' <summary>
        ''' When False, dthEncerramento is skipped even if it holds a real instant. After a read,
        ''' False means the element was missing; on a new instance the property then still holds
        ''' Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthEncerramentoSpecified() As Boolean
            Get
                Return Me.dthEncerramentoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.dthEncerramentoFieldSpecified = value
                Me.RaisePropertyChanged("dthEncerramentoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A Boolean element has three states on the wire: absent (Specified False), true, and
        ''' false. Reading indAlterouDocumento alone cannot tell absent from false.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property indAlterouDocumento() As Boolean
            Get
                Return Me.indAlterouDocumentoField
            End Get
            Set(value As Boolean)
                Me.indAlterouDocumentoField = value
                Me.RaisePropertyChanged("indAlterouDocumento")
            End Set
        End Property

        ''' <summary>
        ''' Must be set True alongside indAlterouDocumento whenever the value is meant to be sent,
        ''' including when that value is False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property indAlterouDocumentoSpecified() As Boolean
            Get
                Return Me.indAlterouDocumentoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.indAlterouDocumentoFieldSpecified = value
                Me.RaisePropertyChanged("indAlterouDocumentoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Nests a whole motivoEncerramentoPenalidadeED object. Its own nroIntMotEncerrPenl can
        ''' differ from the nroIntMotEncerrPenl at Order 9 of this class, since nothing here links
        ''' the two.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property motivoEncerramentoPenalidadeED() As motivoEncerramentoPenalidadeED
            Get
                Return Me.motivoEncerramentoPenalidadeEDField
            End Get
            Set(value As motivoEncerramentoPenalidadeED)
                Me.motivoEncerramentoPenalidadeEDField = value
                Me.RaisePropertyChanged("motivoEncerramentoPenalidadeED")
            End Set
        End Property

        ''' <summary>
        ''' Integer maps to xs:int. Input outside -2147483648..2147483647 makes deserialization fail
        ''' rather than wrap.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property nroIntDocExterno() As Integer
            Get
                Return Me.nroIntDocExternoField
            End Get
            Set(value As Integer)
                Me.nroIntDocExternoField = value
                Me.RaisePropertyChanged("nroIntDocExterno")
            End Set
        End Property

        ''' <summary>
        ''' On a new instance this starts False, so nroIntDocExterno is omitted until the flag is
        ''' set.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntDocExternoSpecified() As Boolean
            Get
                Return Me.nroIntDocExternoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntDocExternoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocExternoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Like the other numeric members, the value is sent only when nroIntEncerrProcSpecified is
        ''' True; writing 0 with the flag True sends an explicit 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property nroIntEncerrProc() As Integer
            Get
                Return Me.nroIntEncerrProcField
            End Get
            Set(value As Integer)
                Me.nroIntEncerrProcField = value
                Me.RaisePropertyChanged("nroIntEncerrProc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntEncerrProcSpecified() As Boolean
            Get
                Return Me.nroIntEncerrProcFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntEncerrProcFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEncerrProcSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A plain Integer at Order 9. It is independent of the nested
        ''' motivoEncerramentoPenalidadeED at Order 6, even though both carry a member with this
        ''' name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property nroIntMotEncerrPenl() As Integer
            Get
                Return Me.nroIntMotEncerrPenlField
            End Get
            Set(value As Integer)
                Me.nroIntMotEncerrPenlField = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenl")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntMotEncerrPenlSpecified() As Boolean
            Get
                Return Me.nroIntMotEncerrPenlFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntMotEncerrPenlFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenlSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Free text with no length or content check here. XML-reserved characters such as &lt; and
        ''' &amp; are escaped by XmlSerializer on write.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property observacao() As String
            Get
                Return Me.observacaoField
            End Get
            Set(value As String)
                Me.observacaoField = value
                Me.RaisePropertyChanged("observacao")
            End Set
        End Property

        ''' <summary>
        ''' Another nested object written as a child element. Nothing omits it, and the stored
        ''' reference is shared with the caller rather than copied.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property processoPenalidadeED() As processoPenalidadeED
            Get
                Return Me.processoPenalidadeEDField
            End Get
            Set(value As processoPenalidadeED)
                Me.processoPenalidadeEDField = value
                Me.RaisePropertyChanged("processoPenalidadeED")
            End Set
        End Property

        ''' <summary>
        ''' Short maps to xs:short, limiting values to -32768..32767. Input such as 40000 makes
        ''' deserialization fail with an error instead of being truncated.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property tpSituacao() As Short
            Get
                Return Me.tpSituacaoField
            End Get
            Set(value As Short)
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property

        ''' <summary>
        ''' Same convention as the other flags: False keeps tpSituacao out of the XML and, after a
        ''' read, shows that the element was missing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The event is declared with Implements so consumers of INotifyPropertyChanged, such as
        ''' data binding, can subscribe. With no subscribers, RaiseEvent does nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so a derived class can raise notifications under its own property names.
        ''' Handlers run synchronously on the calling thread. The field is already updated when they
        ''' run, so a handler that throws leaves the new value in place while the exception escapes
        ''' the setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

    <System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://andamentoprocesso.gpn.det.teltalix.com/"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class motivoEncerramentoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Same pattern as the class above. Only nroIntMotEncerrPenl and tpEncerramento have
        ''' Specified partners. controlePropriedades, dadosSessao, descricao and indAtivo rely on
        ''' Nothing to mean absent.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        Private descricaoField As String

        ''' <summary>
        ''' Kept as a String rather than a Boolean, so any text in the element is accepted on read
        ''' without conversion or parse errors. Interpreting it is left to the caller.
        ''' </summary>
        Private indAtivoField As String

        Private nroIntMotEncerrPenlField As Integer

        Private nroIntMotEncerrPenlFieldSpecified As Boolean

        ''' <summary>
        ''' SByte maps to xs:byte, range -128..127. Input outside it, such as 200, makes
        ''' deserialization fail. A value with tpEncerramentoFieldSpecified False is not written.
        ''' </summary>
        Private tpEncerramentoField As SByte

        Private tpEncerramentoFieldSpecified As Boolean

        ''' <summary>
        ''' Order is numbered per class, so this sequence starts again at 0 independently of
        ''' encerramentoProcessoPenalidadeED. Every serialized member of this class also needs an
        ''' Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set(value As controlePropriedadesOrg)
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        ''' <summary>
        ''' Serialized at Order 1 as a nested element. When this object sits inside
        ''' encerramentoProcessoPenalidadeED, it can carry a different sessionED from the outer
        ''' dadosSessao, since both are set independently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set(value As String)
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        ''' <summary>
        ''' Nothing omits the element, while an empty string writes an empty one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set(value As String)
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property

        ''' <summary>
        ''' Written only when nroIntMotEncerrPenlSpecified is True. Otherwise the receiver sees no
        ''' element, even if a nonzero number is stored.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property nroIntMotEncerrPenl() As Integer
            Get
                Return Me.nroIntMotEncerrPenlField
            End Get
            Set(value As Integer)
                Me.nroIntMotEncerrPenlField = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenl")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntMotEncerrPenlSpecified() As Boolean
            Get
                Return Me.nroIntMotEncerrPenlFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntMotEncerrPenlFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenlSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The setter accepts any SByte, including negative values such as -1, because no range
        ''' check exists beyond the type itself.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property tpEncerramento() As SByte
            Get
                Return Me.tpEncerramentoField
            End Get
            Set(value As SByte)
                Me.tpEncerramentoField = value
                Me.RaisePropertyChanged("tpEncerramento")
            End Set
        End Property

        ''' <summary>
        ''' After deserialization, True means the input contained tpEncerramento, even if its value
        ''' was 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tpEncerramentoSpecified() As Boolean
            Get
                Return Me.tpEncerramentoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.tpEncerramentoFieldSpecified = value
                Me.RaisePropertyChanged("tpEncerramentoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same INotifyPropertyChanged event as in the class above. It fires once per assignment to
        ''' any property below, whether or not the value changed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Creates a fresh PropertyChangedEventArgs for every call and delivers it synchronously to
        ''' all subscribers before the setter returns.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://andamentoprocesso.gpn.det.teltalix.com/"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Partial Public Class individuoKgid251ED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Same split as the other classes. Seven value-type members (k251CodIndiv, k251Cpf,
        ''' k251Morto, k251Registro, k251SamdNasc, k251SamdValid, k251Situacao) have Specified
        ''' partners. dadosSessao and the six String members use Nothing for absent.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private k251CodIndivField As Integer

        Private k251CodIndivFieldSpecified As Boolean

        ''' <summary>
        ''' Held as a Long, so leading zeros are not kept: a value read as 00123 is stored as 123
        ''' and written back as 123.
        ''' </summary>
        Private k251CpfField As Long

        Private k251CpfFieldSpecified As Boolean

        ''' <summary>
        ''' Kept as text, so leading zeros and non-digit characters survive a round trip unchanged.
        ''' </summary>
        Private k251IdentidadeField As String

        ''' <summary>
        ''' SByte range is -128..127. Nothing here restricts it to particular values.
        ''' </summary>
        Private k251MortoField As SByte

        Private k251MortoFieldSpecified As Boolean

        Private k251NomeField As String

        Private k251RegistroField As Long

        Private k251RegistroFieldSpecified As Boolean

        ''' <summary>
        ''' Stored as a plain Integer with no date conversion here, so whatever the peer sends
        ''' passes through unchanged as a number.
        ''' </summary>
        Private k251SamdNascField As Integer

        Private k251SamdNascFieldSpecified As Boolean

        Private k251SamdValidField As Integer

        Private k251SamdValidFieldSpecified As Boolean

        Private k251SituacaoField As Integer

        Private k251SituacaoFieldSpecified As Boolean

        Private k251Uf1ahabField As String

        Private k251UfDominioField As String

        Private k251UfIdentField As String

        Private k251UfPguField As String

        ''' <summary>
        ''' Order restarts at 0 in this class. The fourteen members run from 0 through 13, so a new
        ''' property needs the next free number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' Written only with k251CodIndivSpecified True. A fresh instance sends no k251CodIndiv
        ''' element even though the property reads 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property k251CodIndiv() As Integer
            Get
                Return Me.k251CodIndivField
            End Get
            Set(value As Integer)
                Me.k251CodIndivField = value
                Me.RaisePropertyChanged("k251CodIndiv")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k251CodIndivSpecified() As Boolean
            Get
                Return Me.k251CodIndivFieldSpecified
            End Get
            Set(value As Boolean)
                Me.k251CodIndivFieldSpecified = value
                Me.RaisePropertyChanged("k251CodIndivSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Long maps to xs:long. Like the other numeric members, it is omitted unless its Specified
        ''' flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property k251Cpf() As Long
            Get
                Return Me.k251CpfField
            End Get
            Set(value As Long)
                Me.k251CpfField = value
                Me.RaisePropertyChanged("k251Cpf")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k251CpfSpecified() As Boolean
            Get
                Return Me.k251CpfFieldSpecified
            End Get
            Set(value As Boolean)
                Me.k251CpfFieldSpecified = value
                Me.RaisePropertyChanged("k251CpfSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property k251Identidade() As String
            Get
                Return Me.k251IdentidadeField
            End Get
            Set(value As String)
                Me.k251IdentidadeField = value
                Me.RaisePropertyChanged("k251Identidade")
            End Set
        End Property

        ''' <summary>
        ''' On read, k251MortoSpecified tells a missing element apart from an explicit 0, which the
        ''' property alone cannot show.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property k251Morto() As SByte
            Get
                Return Me.k251MortoField
            End Get
            Set(value As SByte)
                Me.k251MortoField = value
                Me.RaisePropertyChanged("k251Morto")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k251MortoSpecified() As Boolean
            Get
                Return Me.k251MortoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.k251MortoFieldSpecified = value
                Me.RaisePropertyChanged("k251MortoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Nothing omits the element, while an empty string writes an empty one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property k251Nome() As String
            Get
                Return Me.k251NomeField
            End Get
            Set(value As String)
                Me.k251NomeField = value
                Me.RaisePropertyChanged("k251Nome")
            End Set
        End Property

        ''' <summary>
        ''' Long range applies. A value above 9223372036854775807 in the input makes deserialization
        ''' fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property k251Registro() As Long
            Get
                Return Me.k251RegistroField
            End Get
            Set(value As Long)
                Me.k251RegistroField = value
                Me.RaisePropertyChanged("k251Registro")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k251RegistroSpecified() As Boolean
            Get
                Return Me.k251RegistroFieldSpecified
            End Get
            Set(value As Boolean)
                Me.k251RegistroFieldSpecified = value
                Me.RaisePropertyChanged("k251RegistroSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property k251SamdNasc() As Integer
            Get
                Return Me.k251SamdNascField
            End Get
            Set(value As Integer)
                Me.k251SamdNascField = value
                Me.RaisePropertyChanged("k251SamdNasc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k251SamdNascSpecified() As Boolean
            Get
                Return Me.k251SamdNascFieldSpecified
            End Get
            Set(value As Boolean)
                Me.k251SamdNascFieldSpecified = value
                Me.RaisePropertyChanged("k251SamdNascSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same handling as k251SamdNasc: a plain Integer carried as-is, paired with its own
        ''' Specified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property k251SamdValid() As Integer
            Get
                Return Me.k251SamdValidField
            End Get
            Set(value As Integer)
                Me.k251SamdValidField = value
                Me.RaisePropertyChanged("k251SamdValid")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k251SamdValidSpecified() As Boolean
            Get
                Return Me.k251SamdValidFieldSpecified
            End Get
            Set(value As Boolean)
                Me.k251SamdValidFieldSpecified = value
                Me.RaisePropertyChanged("k251SamdValidSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Integer maps to xs:int. Its Specified partner decides whether the element is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property k251Situacao() As Integer
            Get
                Return Me.k251SituacaoField
            End Get
            Set(value As Integer)
                Me.k251SituacaoField = value
                Me.RaisePropertyChanged("k251Situacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k251SituacaoSpecified() As Boolean
            Get
                Return Me.k251SituacaoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.k251SituacaoFieldSpecified = value
                Me.RaisePropertyChanged("k251SituacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' This and the next three String members each have no Specified partner. They are omitted
        ''' when Nothing, and are not checked for length or content here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property k251Uf1ahab() As String
            Get
                Return Me.k251Uf1ahabField
            End Get
            Set(value As String)
                Me.k251Uf1ahabField = value
                Me.RaisePropertyChanged("k251Uf1ahab")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property k251UfDominio() As String
            Get
                Return Me.k251UfDominioField
            End Get
            Set(value As String)
                Me.k251UfDominioField = value
                Me.RaisePropertyChanged("k251UfDominio")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property k251UfIdent() As String
            Get
                Return Me.k251UfIdentField
            End Get
            Set(value As String)
                Me.k251UfIdentField = value
                Me.RaisePropertyChanged("k251UfIdent")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property k251UfPgu() As String
            Get
                Return Me.k251UfPguField
            End Get
            Set(value As String)
                Me.k251UfPguField = value
                Me.RaisePropertyChanged("k251UfPgu")
            End Set
        End Property

        ''' <summary>
        ''' Each setter raises this event once per assignment, after the backing field has changed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Delivers a new PropertyChangedEventArgs synchronously. An exception from a handler
        ''' leaves the field updated and escapes through the setter that triggered it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

End Namespace
