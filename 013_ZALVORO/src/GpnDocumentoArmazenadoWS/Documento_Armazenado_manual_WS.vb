' Defines XML-serializable data classes: records for an allegation and its link to a penalty
' process type, a stored-document record, and request and response wrappers for a call that takes
' a stored-document record plus a flag and returns a pdfED. Each class keeps private backing
' fields and exposes them as properties. XmlElement Order attributes fix the child element
' sequence. Optional value-type members are paired with an XmlIgnore'd Specified flag that
' XmlSerializer reads to decide whether to write the element. Every setter stores the value and
' then raises PropertyChanged with the property's name, so observers see each assignment.
Namespace GpnDocumentoArmazenadoWS

    ''' <summary>
    ''' Holds an alegacaoED object and a tipoProcessoPenalidadeED object together with integer keys,
    ''' a session object and a string indicator. XmlType places the type in the service's XML
    ''' namespace so XmlSerializer matches it against the schema. DebuggerStepThrough makes the
    ''' debugger skip over these plain accessors.
    ''' </summary>
    <System.Serializable(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149")> _
    Public Class alegacaoTipoPenalidadeED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Reference-type fields like this one need no Specified companion: when the value is
        ''' Nothing, XmlSerializer leaves the element out of the output entirely.
        ''' </summary>
        Private alegacaoEDField As alegacaoED

        ''' <summary>
        ''' Integer fields default to 0, so 0 cannot signal that a value is absent; the matching
        ''' Specified flag below carries that information instead.
        ''' </summary>
        Private codTpProcPenlField As Integer

        ''' <summary>
        ''' Stays False until a caller sets codTpProcPenlSpecified or the deserializer reads a
        ''' codTpProcPenl element. While False, the element is not written even if codTpProcPenl
        ''' holds a nonzero value.
        ''' </summary>
        Private codTpProcPenlFieldSpecified As Boolean

        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Stored as text and neither parsed nor validated here. Any string, including an empty
        ''' one, is sent as is, while Nothing omits the element.
        ''' </summary>
        Private indJulgamentoReveliaField As String

        Private nroIntAlegacaoField As Integer

        Private nroIntAlegacaoFieldSpecified As Boolean

        Private nroIntAlegacaoTpPenalidadeField As Integer

        Private nroIntAlegacaoTpPenalidadeFieldSpecified As Boolean

        Private tipoProcessoPenalidadeEDField As tipoProcessoPenalidadeED

        ''' <summary>
        ''' Order values 0 to 7 fix the sequence of child elements and follow the alphabetical order
        ''' of the member names. XmlSerializer requires either every serialized member or none to
        ''' carry an Order, so a new property needs its own Order value. Unqualified form writes the
        ''' child element without a namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
         Public Property alegacaoED() As alegacaoED
            Get
                Return Me.alegacaoEDField
            End Get
            Set(ByVal value As alegacaoED)
                Me.alegacaoEDField = value
                ' Raised on every assignment, even when the new value equals the old one, so
                ' listeners can receive repeated notifications. The string must match the property
                ' name exactly, or bindings listening for this property will not update.
                Me.RaisePropertyChanged("alegacaoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
         Public Property codTpProcPenl() As Integer
            Get
                Return Me.codTpProcPenlField
            End Get
            Set(ByVal value As Integer)
                ' Assigning a value does not touch codTpProcPenlSpecified. For example, setting
                ' codTpProcPenl to 3 alone still writes no codTpProcPenl element; the caller must
                ' also set codTpProcPenlSpecified to True.
                Me.codTpProcPenlField = value
                Me.RaisePropertyChanged("codTpProcPenl")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag itself out of the XML. XmlSerializer recognizes the
        ''' memberSpecified name pattern and consults the flag only to decide whether codTpProcPenl
        ''' is written, and sets it to True when reading an XML that contains that element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
         Public Property codTpProcPenlSpecified() As Boolean
            Get
                Return Me.codTpProcPenlFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codTpProcPenlFieldSpecified = value
                ' Raises its own notification, separate from the one for codTpProcPenl, so changes
                ' in presence are observable apart from changes in value.
                Me.RaisePropertyChanged("codTpProcPenlSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
         Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set(ByVal value As controlePropriedadesOrg)
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        ''' <summary>
        ''' After deserialization, a missing dadosSessao element leaves this property as Nothing, so
        ''' code reading it should allow for Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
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
        ''' This class and alegacaoED each carry their own indJulgamentoRevelia; the setters here do
        ''' nothing to keep the two values in step.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
         Public Property indJulgamentoRevelia() As String
            Get
                Return Me.indJulgamentoReveliaField
            End Get
            Set(ByVal value As String)
                Me.indJulgamentoReveliaField = value
                Me.RaisePropertyChanged("indJulgamentoRevelia")
            End Set
        End Property

        ''' <summary>
        ''' Also present inside alegacaoED. The two are independent fields, and nothing in this
        ''' class copies one into the other when alegacaoED is assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
         Public Property nroIntAlegacao() As Integer
            Get
                Return Me.nroIntAlegacaoField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntAlegacaoField = value
                Me.RaisePropertyChanged("nroIntAlegacao")
            End Set
        End Property

        ''' <summary>
        ''' Controls whether nroIntAlegacao is written. False by default, so a record built in code
        ''' sends no nroIntAlegacao element until this is set to True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
         Public Property nroIntAlegacaoSpecified() As Boolean
            Get
                Return Me.nroIntAlegacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntAlegacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAlegacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Carries the key of this combined record, kept separate from nroIntAlegacao and
        ''' codTpProcPenl. Like them, its value travels only when its Specified flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
         Public Property nroIntAlegacaoTpPenalidade() As Integer
            Get
                Return Me.nroIntAlegacaoTpPenalidadeField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntAlegacaoTpPenalidadeField = value
                Me.RaisePropertyChanged("nroIntAlegacaoTpPenalidade")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore'd presence flag for nroIntAlegacaoTpPenalidade; reading an XML that contains
        ''' that element sets it to True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
         Public Property nroIntAlegacaoTpPenalidadeSpecified() As Boolean
            Get
                Return Me.nroIntAlegacaoTpPenalidadeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntAlegacaoTpPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAlegacaoTpPenalidadeSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Last in the sequence (Order 7), so this element is written after
        ''' nroIntAlegacaoTpPenalidade. A value of Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
         Public Property tipoProcessoPenalidadeED() As tipoProcessoPenalidadeED
            Get
                Return Me.tipoProcessoPenalidadeEDField
            End Get
            Set(ByVal value As tipoProcessoPenalidadeED)
                Me.tipoProcessoPenalidadeEDField = value
                Me.RaisePropertyChanged("tipoProcessoPenalidadeED")
            End Set
        End Property

        ''' <summary>
        ''' Event required by INotifyPropertyChanged. Every property setter in this class raises it
        ''' after storing the new value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so derived classes can raise notifications too. VB's RaiseEvent does nothing
        ''' when no handler is attached, so setters work without subscribers. Handlers run
        ''' synchronously inside the setter, so an exception from a handler leaves the setter after
        ''' the field has already changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds three free-text members (alegacao, parecer, resumo), two string indicators, an
    ''' optional integer key, and the same controlePropriedades and dadosSessao members as the class
    ''' above. Only nroIntAlegacao needs a Specified flag, because every other member is a reference
    ''' type that is omitted when Nothing.
    ''' </summary>
    <System.Serializable(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class alegacaoED
        Implements System.ComponentModel.INotifyPropertyChanged

        Private alegacaoField As String

        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Indicator kept as an unvalidated string. The class attaches no meaning to particular
        ''' values.
        ''' </summary>
        Private indAtivoField As String

        Private indJulgamentoReveliaField As String

        Private nroIntAlegacaoField As Integer

        Private nroIntAlegacaoFieldSpecified As Boolean

        Private parecerField As String

        Private resumoField As String

        ''' <summary>
        ''' Order 0 to 7 again follows the alphabetical order of the member names. Changing an Order
        ''' value changes the element sequence that XmlSerializer writes and expects when reading.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
         Public Property alegacao() As String
            Get
                Return Me.alegacaoField
            End Get
            Set(ByVal value As String)
                Me.alegacaoField = value
                Me.RaisePropertyChanged("alegacao")
            End Set
        End Property

        ''' <summary>
        ''' Same controlePropriedadesOrg type as in alegacaoTipoPenalidadeED. Each record holds its
        ''' own reference, assigned independently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
         Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set(ByVal value As controlePropriedadesOrg)
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
         Public Property indJulgamentoRevelia() As String
            Get
                Return Me.indJulgamentoReveliaField
            End Get
            Set(ByVal value As String)
                Me.indJulgamentoReveliaField = value
                Me.RaisePropertyChanged("indJulgamentoRevelia")
            End Set
        End Property

        ''' <summary>
        ''' With nroIntAlegacaoSpecified False, a stored value such as 15 is kept in memory but not
        ''' written to the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
         Public Property nroIntAlegacao() As Integer
            Get
                Return Me.nroIntAlegacaoField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntAlegacaoField = value
                Me.RaisePropertyChanged("nroIntAlegacao")
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for nroIntAlegacao. It is the only Specified flag in this class, since all
        ''' other members can express absence as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
         Public Property nroIntAlegacaoSpecified() As Boolean
            Get
                Return Me.nroIntAlegacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntAlegacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAlegacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Free text with no length or content check here. XmlSerializer escapes characters such as
        ''' &lt; and &amp; when writing the text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
         Public Property parecer() As String
            Get
                Return Me.parecerField
            End Get
            Set(ByVal value As String)
                Me.parecerField = value
                Me.RaisePropertyChanged("parecer")
            End Set
        End Property

        ''' <summary>
        ''' Last element in the sequence (Order 7), written after parecer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
         Public Property resumo() As String
            Get
                Return Me.resumoField
            End Get
            Set(ByVal value As String)
                Me.resumoField = value
                Me.RaisePropertyChanged("resumo")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Each class declares its own copy of this helper because the classes share no base class;
        ''' a change in notification behaviour must be repeated in each.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Wraps the single result of the call: one element named return that holds a pdfED. A response
    ''' without that element deserializes with [return] left as Nothing.
    ''' </summary>
    <System.Serializable(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149")> _
    Public Class obtemDocumentoArmazenadoResponse
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As pdfED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
         Public Property [return]() As pdfED
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As pdfED)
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
    ''' Wraps the call's inputs: arg0, a documentoArmazenadoED record, and arg1, an optional
    ''' Boolean. Through arg1Specified, arg1 has three states on the wire: omitted, true or false.
    ''' </summary>
    <System.Serializable(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/")> _
    Public Class obtemDocumentoArmazenado
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As documentoArmazenadoED

        Private arg1Field As Boolean

        Private arg1FieldSpecified As Boolean

        ''' <summary>
        ''' A value of Nothing omits arg0 from the request; the class does not require it to be set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
         Public Property arg0() As documentoArmazenadoED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As documentoArmazenadoED)
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' With arg1Specified False, arg1 is never sent, even when True. Setting arg1 to True and
        ''' arg1Specified to True writes an arg1 element with the value true.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
         Public Property arg1() As Boolean
            Get
                Return Me.arg1Field
            End Get
            Set(ByVal value As Boolean)
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property

        ''' <summary>
        ''' Not serialized itself; it only gates whether arg1 appears in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
         Public Property arg1Specified() As Boolean
            Get
                Return Me.arg1FieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.arg1FieldSpecified = value
                Me.RaisePropertyChanged("arg1Specified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Describes a stored document with an Int16 status code, an Int64 user code, four optional
    ''' timestamps, an optional Int64 repository id, and nested editalED, informacaoPostalED and
    ''' tipoDocumentoED objects alongside their optional integer keys. It also carries a string
    ''' indicator, a string abbreviation and a Boolean flag. Nine value-type members each pair with
    ''' a Specified flag.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class documentoArmazenadoED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Int16 maps to the XML short type, so values outside -32768 to 32767 cannot be held here.
        ''' </summary>
        Private codGddSitDocArmazenadoField As Int16

        Private codGddSitDocArmazenadoFieldSpecified As Boolean

        ''' <summary>
        ''' Int64 maps to the XML long type. Like the other value-type members, it is only sent when
        ''' codUsuImpSpecified is True.
        ''' </summary>
        Private codUsuImpField As Int64

        Private codUsuImpFieldSpecified As Boolean

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Date fields default to Date.MinValue. With dthExclusaoSpecified False the element is
        ''' omitted, so readers should check the flag rather than compare the date with
        ''' Date.MinValue.
        ''' </summary>
        Private dthExclusaoField As Date

        Private dthExclusaoFieldSpecified As Boolean

        Private dthImpField As Date

        Private dthImpFieldSpecified As Boolean

        Private dthInclusaoField As Date

        Private dthInclusaoFieldSpecified As Boolean

        Private dthSubstituicaoField As Date

        Private dthSubstituicaoFieldSpecified As Boolean

        ''' <summary>
        ''' The nested editalED object and the nroIntEdital key are independent. Setting one does
        ''' not fill or validate the other, so both can be sent with inconsistent values.
        ''' </summary>
        Private editalEDField As editalED

        ''' <summary>
        ''' Int64 key written as an XML long when idRepositorioSpecified is True.
        ''' </summary>
        Private idRepositorioField As Int64

        Private idRepositorioFieldSpecified As Boolean

        ''' <summary>
        ''' Indicator held as an unvalidated string; Nothing omits the element.
        ''' </summary>
        Private indImpressoField As String

        Private informacaoPostalEDField As informacaoPostalED

        ''' <summary>
        ''' The only value-type member without a Specified companion, so it is always written, as
        ''' false when never set.
        ''' </summary>
        Private marcarSegundaViaField As Boolean

        Private nroIntDocArmazenadoField As Integer

        Private nroIntDocArmazenadoFieldSpecified As Boolean

        Private nroIntEditalField As Integer

        Private nroIntEditalFieldSpecified As Boolean

        Private nroIntInfPostalField As Integer

        Private nroIntInfPostalFieldSpecified As Boolean

        Private nroIntTipoDocField As Integer

        Private nroIntTipoDocFieldSpecified As Boolean

        Private siglaOrgImpField As String

        Private tipoDocumentoEDField As tipoDocumentoED

        ''' <summary>
        ''' Order values 0 to 17 cover the 18 serialized members in alphabetical name order. The
        ''' Specified properties carry no Order because XmlIgnore removes them from the element
        ''' sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
         Public Property codGddSitDocArmazenado() As Int16
            Get
                Return Me.codGddSitDocArmazenadoField
            End Get
            Set(ByVal value As Int16)
                Me.codGddSitDocArmazenadoField = value
                Me.RaisePropertyChanged("codGddSitDocArmazenado")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore'd presence flag for codGddSitDocArmazenado. Deserialization sets it to True
        ''' only when that element was present in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
         Public Property codGddSitDocArmazenadoSpecified() As Boolean
            Get
                Return Me.codGddSitDocArmazenadoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codGddSitDocArmazenadoFieldSpecified = value
                Me.RaisePropertyChanged("codGddSitDocArmazenadoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
         Public Property codUsuImp() As Int64
            Get
                Return Me.codUsuImpField
            End Get
            Set(ByVal value As Int64)
                Me.codUsuImpField = value
                Me.RaisePropertyChanged("codUsuImp")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
         Public Property codUsuImpSpecified() As Boolean
            Get
                Return Me.codUsuImpFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codUsuImpFieldSpecified = value
                Me.RaisePropertyChanged("codUsuImpSpecified")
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
        ''' Written by XmlSerializer as an xs:dateTime value, and only when dthExclusaoSpecified is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
         Public Property dthExclusao() As Date
            Get
                Return Me.dthExclusaoField
            End Get
            Set(ByVal value As Date)
                Me.dthExclusaoField = value
                Me.RaisePropertyChanged("dthExclusao")
            End Set
        End Property

        ''' <summary>
        ''' Each of the four timestamps has its own flag, so any combination of them can be sent;
        ''' for example, dthInclusao alone with the other three omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
         Public Property dthExclusaoSpecified() As Boolean
            Get
                Return Me.dthExclusaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthExclusaoFieldSpecified = value
                Me.RaisePropertyChanged("dthExclusaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Together with codUsuImp and siglaOrgImp, this member describes a print event. The class
        ''' itself enforces no link between them or with indImpresso.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
         Public Property dthImp() As Date
            Get
                Return Me.dthImpField
            End Get
            Set(ByVal value As Date)
                Me.dthImpField = value
                Me.RaisePropertyChanged("dthImp")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
         Public Property dthImpSpecified() As Boolean
            Get
                Return Me.dthImpFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthImpFieldSpecified = value
                Me.RaisePropertyChanged("dthImpSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
         Public Property dthInclusao() As Date
            Get
                Return Me.dthInclusaoField
            End Get
            Set(ByVal value As Date)
                Me.dthInclusaoField = value
                Me.RaisePropertyChanged("dthInclusao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
         Public Property dthInclusaoSpecified() As Boolean
            Get
                Return Me.dthInclusaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthInclusaoFieldSpecified = value
                Me.RaisePropertyChanged("dthInclusaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same rules as the other dates: the value is kept in memory but sent only when
        ''' dthSubstituicaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
         Public Property dthSubstituicao() As Date
            Get
                Return Me.dthSubstituicaoField
            End Get
            Set(ByVal value As Date)
                Me.dthSubstituicaoField = value
                Me.RaisePropertyChanged("dthSubstituicao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
         Public Property dthSubstituicaoSpecified() As Boolean
            Get
                Return Me.dthSubstituicaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthSubstituicaoFieldSpecified = value
                Me.RaisePropertyChanged("dthSubstituicaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Nothing omits the element, independently of whether nroIntEdital is marked as specified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
         Public Property editalED() As editalED
            Get
                Return Me.editalEDField
            End Get
            Set(ByVal value As editalED)
                Me.editalEDField = value
                Me.RaisePropertyChanged("editalED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
         Public Property idRepositorio() As Int64
            Get
                Return Me.idRepositorioField
            End Get
            Set(ByVal value As Int64)
                Me.idRepositorioField = value
                Me.RaisePropertyChanged("idRepositorio")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
         Public Property idRepositorioSpecified() As Boolean
            Get
                Return Me.idRepositorioFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.idRepositorioFieldSpecified = value
                Me.RaisePropertyChanged("idRepositorioSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
         Public Property indImpresso() As String
            Get
                Return Me.indImpressoField
            End Get
            Set(ByVal value As String)
                Me.indImpressoField = value
                Me.RaisePropertyChanged("indImpresso")
            End Set
        End Property

        ''' <summary>
        ''' Nested object with its own key in nroIntInfPostal; the two are set and sent separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
         Public Property informacaoPostalED() As informacaoPostalED
            Get
                Return Me.informacaoPostalEDField
            End Get
            Set(ByVal value As informacaoPostalED)
                Me.informacaoPostalEDField = value
                Me.RaisePropertyChanged("informacaoPostalED")
            End Set
        End Property

        ''' <summary>
        ''' Because no flag gates it, a false value cannot be distinguished from an unset one on the
        ''' receiving side.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
         Public Property marcarSegundaVia() As Boolean
            Get
                Return Me.marcarSegundaViaField
            End Get
            Set(ByVal value As Boolean)
                Me.marcarSegundaViaField = value
                Me.RaisePropertyChanged("marcarSegundaVia")
            End Set
        End Property

        ''' <summary>
        ''' Key of the stored document. A record built in code sends it only after
        ''' nroIntDocArmazenadoSpecified is set to True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
         Public Property nroIntDocArmazenado() As Integer
            Get
                Return Me.nroIntDocArmazenadoField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntDocArmazenadoField = value
                Me.RaisePropertyChanged("nroIntDocArmazenado")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
         Public Property nroIntDocArmazenadoSpecified() As Boolean
            Get
                Return Me.nroIntDocArmazenadoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntDocArmazenadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocArmazenadoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Paired with editalED. A value of 0 with nroIntEditalSpecified True is still written as
        ''' 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
         Public Property nroIntEdital() As Integer
            Get
                Return Me.nroIntEditalField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntEditalField = value
                Me.RaisePropertyChanged("nroIntEdital")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
         Public Property nroIntEditalSpecified() As Boolean
            Get
                Return Me.nroIntEditalFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntEditalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEditalSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as nroIntEdital: the value travels only while nroIntInfPostalSpecified is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
         Public Property nroIntInfPostal() As Integer
            Get
                Return Me.nroIntInfPostalField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntInfPostalField = value
                Me.RaisePropertyChanged("nroIntInfPostal")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
         Public Property nroIntInfPostalSpecified() As Boolean
            Get
                Return Me.nroIntInfPostalFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntInfPostalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntInfPostalSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Key alongside the nested tipoDocumentoED object. Neither one is derived from the other
        ''' in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
         Public Property nroIntTipoDoc() As Integer
            Get
                Return Me.nroIntTipoDocField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntTipoDocField = value
                Me.RaisePropertyChanged("nroIntTipoDoc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
         Public Property nroIntTipoDocSpecified() As Boolean
            Get
                Return Me.nroIntTipoDocFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntTipoDocFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDocSpecified")
            End Set
        End Property

        ''' <summary>
        ''' String with no format check. Nothing omits the element, while an empty string writes an
        ''' empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
         Public Property siglaOrgImp() As String
            Get
                Return Me.siglaOrgImpField
            End Get
            Set(ByVal value As String)
                Me.siglaOrgImpField = value
                Me.RaisePropertyChanged("siglaOrgImp")
            End Set
        End Property

        ''' <summary>
        ''' Last element in the sequence (Order 17). It is written after siglaOrgImp and omitted
        ''' when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)> _
         Public Property tipoDocumentoED() As tipoDocumentoED
            Get
                Return Me.tipoDocumentoEDField
            End Get
            Set(ByVal value As tipoDocumentoED)
                Me.tipoDocumentoEDField = value
                Me.RaisePropertyChanged("tipoDocumentoED")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same helper as in the other classes. Every setter above, including those of the
        ''' Specified flags, routes its notification through here.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
