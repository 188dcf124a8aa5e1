' Defines the XML data shapes exchanged with a web service about quantitative process counts, one
' serializable class per message or record. quantitativoGPTPesqED carries both the query filters
' and the count fields, and the three small wrapper classes each hold exactly one such object: as
' arg0 in the two request wrappers, and as return in listaTotaisRecolhimentosGPTResponse. Every
' class stores each value in a private field behind a property whose setter raises
' PropertyChanged. XmlSerializer reads the attributes to decide element names, namespace and
' order. Each value-typed element that has a companion Specified flag is sent only when its flag
' is True.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnQuantitativoGPTWS
    
    ''' <summary>
    ''' Holds the filters and totals for one query, so the same object can be sent as a request
    ''' argument and read back as a result. XmlTypeAttribute places the type in the service's XML
    ''' namespace. Its properties are serialized as elements in the sequence given by their Order
    ''' values, from 0 to 20.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/")>  _
    Public Class quantitativoGPTPesqED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private clienteField As String
        
        Private cnhCondutorField As String
        
        Private codProcessoPenalidadeField As String
        
        ''' <summary>
        ''' Value-type fields cannot be Nothing, so each one that is optional on the wire is paired
        ''' with a Boolean ...FieldSpecified field that records whether it is present.
        ''' </summary>
        Private codServField As Short
        
        Private codServFieldSpecified As Boolean
        
        Private codTpProcessoField As Short
        
        Private codTpProcessoFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        Private dthFinalField As Date
        
        Private dthFinalFieldSpecified As Boolean
        
        Private dthInicialField As Date
        
        Private dthInicialFieldSpecified As Boolean
        
        Private dthInstauracaoField As Date
        
        Private dthInstauracaoFieldSpecified As Boolean
        
        Private mesAnoField As String
        
        Private nomeCondutorField As String
        
        Private nroPercentualPrevistoField As Integer
        
        Private nroPercentualPrevistoFieldSpecified As Boolean
        
        Private percentualField As String
        
        Private qtdAptoTotalField As Long
        
        Private qtdAptoTotalFieldSpecified As Boolean
        
        Private qtdHomologadoField As Integer
        
        Private qtdHomologadoFieldSpecified As Boolean
        
        Private qtdInstauradosField As Long
        
        Private qtdInstauradosFieldSpecified As Boolean
        
        Private qtdRecolhimentoField As Integer
        
        Private qtdRecolhimentoFieldSpecified As Boolean
        
        Private relatorioAnaliticoField As Boolean
        
        Private setorField As String
        
        Private tipoProcessoField As String
        
        Private tpInstauracaoField As Short
        
        Private tpInstauracaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Form Unqualified writes the child element without a namespace prefix, even though the
        ''' parent type is namespaced. Order 0 makes this the first child element. XmlSerializer
        ''' requires either every serialized member to declare Order or none of them, so any new
        ''' property must also declare one that fits the sequence. A Nothing string produces no
        ''' element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cliente() As String
            Get
                Return Me.clienteField
            End Get
            Set
                Me.clienteField = value
                ' The setter always notifies, even when the new value equals the old one. The
                ' literal must match the property name exactly, or bound listeners will refresh
                ' the wrong member.
                Me.RaisePropertyChanged("cliente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cnhCondutor() As String
            Get
                Return Me.cnhCondutorField
            End Get
            Set
                Me.cnhCondutorField = value
                Me.RaisePropertyChanged("cnhCondutor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codProcessoPenalidade() As String
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property
        
        ''' <summary>
        ''' Short limits codServ to -32768 through 32767. A larger value assigned from an Integer
        ''' throws OverflowException under VB's default overflow checking instead of being
        ''' truncated.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codServ() As Short
            Get
                Return Me.codServField
            End Get
            Set
                Me.codServField = value
                Me.RaisePropertyChanged("codServ")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML, but XmlSerializer still pairs it with codServ
        ''' by name. When it is False, codServ is not written. For example, codServ = 7 with
        ''' codServSpecified left False sends no codServ element. On reading, the serializer sets
        ''' the flag to True only if the element was present, which separates an absent value from a
        ''' real zero.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codServSpecified() As Boolean
            Get
                Return Me.codServFieldSpecified
            End Get
            Set
                Me.codServFieldSpecified = value
                Me.RaisePropertyChanged("codServSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codTpProcesso() As Short
            Get
                Return Me.codTpProcessoField
            End Get
            Set
                Me.codTpProcessoField = value
                Me.RaisePropertyChanged("codTpProcesso")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTpProcessoSpecified() As Boolean
            Get
                Return Me.codTpProcessoFieldSpecified
            End Get
            Set
                Me.codTpProcessoFieldSpecified = value
                Me.RaisePropertyChanged("codTpProcessoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Nested session object, serialized as its own child element at Order 5. A Nothing
        ''' reference is simply omitted, because IsNullable is not set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
        ''' Date is written in XML date-time form. An unset field holds Date.MinValue, so
        ''' dthFinalSpecified, not the value itself, tells whether an end date was sent or received.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthFinal() As Date
            Get
                Return Me.dthFinalField
            End Get
            Set
                Me.dthFinalField = value
                Me.RaisePropertyChanged("dthFinal")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set to True together with dthFinal. Otherwise the end date is silently dropped
        ''' from the outgoing message.
        ''' </summary>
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
        ''' The start date follows the same rule as dthFinal. Both have their own Specified flags,
        ''' so one bound of the range can be sent without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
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
        
        ''' <summary>
        ''' Each Date property here has its own independent Specified flag. Setting
        ''' dthInicialSpecified does not make dthInstauracao appear.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dthInstauracao() As Date
            Get
                Return Me.dthInstauracaoField
            End Get
            Set
                Me.dthInstauracaoField = value
                Me.RaisePropertyChanged("dthInstauracao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInstauracaoSpecified() As Boolean
            Get
                Return Me.dthInstauracaoFieldSpecified
            End Get
            Set
                Me.dthInstauracaoFieldSpecified = value
                Me.RaisePropertyChanged("dthInstauracaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as a String, so no date parsing or format checking happens here. Whatever text is
        ''' assigned is sent as is, and Nothing omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property mesAno() As String
            Get
                Return Me.mesAnoField
            End Get
            Set
                Me.mesAnoField = value
                Me.RaisePropertyChanged("mesAno")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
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
        ''' An Integer, unlike the textual percentual at Order 12. The two are separate elements,
        ''' and setting one never updates the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroPercentualPrevisto() As Integer
            Get
                Return Me.nroPercentualPrevistoField
            End Get
            Set
                Me.nroPercentualPrevistoField = value
                Me.RaisePropertyChanged("nroPercentualPrevisto")
            End Set
        End Property
        
        ''' <summary>
        ''' False by default, so nroPercentualPrevisto is left out of the XML until the caller sets
        ''' this to True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroPercentualPrevistoSpecified() As Boolean
            Get
                Return Me.nroPercentualPrevistoFieldSpecified
            End Get
            Set
                Me.nroPercentualPrevistoFieldSpecified = value
                Me.RaisePropertyChanged("nroPercentualPrevistoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Text element with no Specified flag, because a Nothing string is already omitted. An
        ''' empty string still produces an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property percentual() As String
            Get
                Return Me.percentualField
            End Get
            Set
                Me.percentualField = value
                Me.RaisePropertyChanged("percentual")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared Long, while qtdHomologado and qtdRecolhimento are Integer. Copying this total
        ''' into one of those properties throws OverflowException once it passes 2,147,483,647.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property qtdAptoTotal() As Long
            Get
                Return Me.qtdAptoTotalField
            End Get
            Set
                Me.qtdAptoTotalField = value
                Me.RaisePropertyChanged("qtdAptoTotal")
            End Set
        End Property
        
        ''' <summary>
        ''' On a response, check this flag before trusting qtdAptoTotal. A value of 0 with the flag
        ''' False means the service sent no total, not a total of zero.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdAptoTotalSpecified() As Boolean
            Get
                Return Me.qtdAptoTotalFieldSpecified
            End Get
            Set
                Me.qtdAptoTotalFieldSpecified = value
                Me.RaisePropertyChanged("qtdAptoTotalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer count, paired below with qtdHomologadoSpecified under the same
        ''' omit-unless-specified rule as the other numeric elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property qtdHomologado() As Integer
            Get
                Return Me.qtdHomologadoField
            End Get
            Set
                Me.qtdHomologadoField = value
                Me.RaisePropertyChanged("qtdHomologado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdHomologadoSpecified() As Boolean
            Get
                Return Me.qtdHomologadoFieldSpecified
            End Get
            Set
                Me.qtdHomologadoFieldSpecified = value
                Me.RaisePropertyChanged("qtdHomologadoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Long count. For example, qtdInstaurados = 42 with qtdInstauradosSpecified True is
        ''' written as a qtdInstaurados element containing 42. With the flag False, nothing is
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property qtdInstaurados() As Long
            Get
                Return Me.qtdInstauradosField
            End Get
            Set
                Me.qtdInstauradosField = value
                Me.RaisePropertyChanged("qtdInstaurados")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdInstauradosSpecified() As Boolean
            Get
                Return Me.qtdInstauradosFieldSpecified
            End Get
            Set
                Me.qtdInstauradosFieldSpecified = value
                Me.RaisePropertyChanged("qtdInstauradosSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer count with its own Specified flag. Setting both the value and the flag raises
        ''' two PropertyChanged notifications, one for each property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property qtdRecolhimento() As Integer
            Get
                Return Me.qtdRecolhimentoField
            End Get
            Set
                Me.qtdRecolhimentoField = value
                Me.RaisePropertyChanged("qtdRecolhimento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdRecolhimentoSpecified() As Boolean
            Get
                Return Me.qtdRecolhimentoFieldSpecified
            End Get
            Set
                Me.qtdRecolhimentoFieldSpecified = value
                Me.RaisePropertyChanged("qtdRecolhimentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the other value-type properties, this Boolean has no Specified companion, so it
        ''' is always serialized. An untouched object therefore sends relatorioAnalitico as false.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property relatorioAnalitico() As Boolean
            Get
                Return Me.relatorioAnaliticoField
            End Get
            Set
                Me.relatorioAnaliticoField = value
                Me.RaisePropertyChanged("relatorioAnalitico")
            End Set
        End Property
        
        ''' <summary>
        ''' Plain text element at Order 18. Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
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
        ''' Textual counterpart to the Short codTpProcesso at Order 4. Each is serialized
        ''' independently, and nothing here keeps the two consistent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property tipoProcesso() As String
            Get
                Return Me.tipoProcessoField
            End Get
            Set
                Me.tipoProcessoField = value
                Me.RaisePropertyChanged("tipoProcesso")
            End Set
        End Property
        
        ''' <summary>
        ''' The last element in the sequence, at Order 20. Like the other Short codes, it is omitted
        ''' unless tpInstauracaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property tpInstauracao() As Short
            Get
                Return Me.tpInstauracaoField
            End Get
            Set
                Me.tpInstauracaoField = value
                Me.RaisePropertyChanged("tpInstauracao")
            End Set
        End Property
        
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
        ''' Raised by every property setter through RaisePropertyChanged, which lets bound UI or
        ''' observers react to changes. XmlSerializer fills a new instance through these same
        ''' setters, but a fresh object has no handlers yet.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Single notification point for all setters, with the property name as the argument.
        ''' RaiseEvent does nothing when no handler is attached, so setters work without
        ''' subscribers. Protected, so a derived class can signal its own properties through the
        ''' same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Record-level data with a session element, a name text element and numeric fields. It lives
    ''' in the same XML namespace as quantitativoGPTPesqED. Its eight elements run from Order 0 to
    ''' 7.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class quantitativoRecGPTED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every value-type field in this class except the references and strings has a matching
        ''' ...FieldSpecified Boolean that controls whether it appears in the XML.
        ''' </summary>
        Private codTipoDocRecolheField As Short
        
        Private codTipoDocRecolheFieldSpecified As Boolean
        
        Private condCassadoField As String
        
        Private dadosSessaoField As sessionED
        
        Private nomeField As String
        
        Private nroCnhField As Long
        
        Private nroCnhFieldSpecified As Boolean
        
        Private nroReqField As Long
        
        Private nroReqFieldSpecified As Boolean
        
        Private samdHomologacaoField As Integer
        
        Private samdHomologacaoFieldSpecified As Boolean
        
        Private samdRecebimentoField As Integer
        
        Private samdRecebimentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' First element, at Order 0. As a Short it is omitted unless codTipoDocRecolheSpecified is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codTipoDocRecolhe() As Short
            Get
                Return Me.codTipoDocRecolheField
            End Get
            Set
                Me.codTipoDocRecolheField = value
                Me.RaisePropertyChanged("codTipoDocRecolhe")
            End Set
        End Property
        
        ''' <summary>
        ''' For example, codTipoDocRecolhe = 3 with this flag False sends no codTipoDocRecolhe
        ''' element. The receiver then sees the element as absent, not as 3.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTipoDocRecolheSpecified() As Boolean
            Get
                Return Me.codTipoDocRecolheFieldSpecified
            End Get
            Set
                Me.codTipoDocRecolheFieldSpecified = value
                Me.RaisePropertyChanged("codTipoDocRecolheSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Held as a String rather than a Boolean, so any text, including an empty string, is sent
        ''' as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property condCassado() As String
            Get
                Return Me.condCassadoField
            End Get
            Set
                Me.condCassadoField = value
                Me.RaisePropertyChanged("condCassado")
            End Set
        End Property
        
        ''' <summary>
        ''' The same session type used by quantitativoGPTPesqED and etapaED, serialized here at
        ''' Order 2.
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
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        ''' <summary>
        ''' Long, so a numeric identifier loses any leading zeros: 00123 is stored and sent as 123.
        ''' Only sent when nroCnhSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroCnh() As Long
            Get
                Return Me.nroCnhField
            End Get
            Set
                Me.nroCnhField = value
                Me.RaisePropertyChanged("nroCnh")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroCnhSpecified() As Boolean
            Get
                Return Me.nroCnhFieldSpecified
            End Get
            Set
                Me.nroCnhFieldSpecified = value
                Me.RaisePropertyChanged("nroCnhSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Long request number. When nroReqSpecified is False the element is omitted, and on
        ''' receipt a value of 0 should be read together with that flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroReq() As Long
            Get
                Return Me.nroReqField
            End Get
            Set
                Me.nroReqField = value
                Me.RaisePropertyChanged("nroReq")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroReqSpecified() As Boolean
            Get
                Return Me.nroReqFieldSpecified
            End Get
            Set
                Me.nroReqFieldSpecified = value
                Me.RaisePropertyChanged("nroReqSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer. The serializer writes it as a plain number with no formatting, and it is only
        ''' written when samdHomologacaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property samdHomologacao() As Integer
            Get
                Return Me.samdHomologacaoField
            End Get
            Set
                Me.samdHomologacaoField = value
                Me.RaisePropertyChanged("samdHomologacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdHomologacaoSpecified() As Boolean
            Get
                Return Me.samdHomologacaoFieldSpecified
            End Get
            Set
                Me.samdHomologacaoFieldSpecified = value
                Me.RaisePropertyChanged("samdHomologacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element, at Order 7. It follows the same Integer and Specified rules as
        ''' samdHomologacao.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property samdRecebimento() As Integer
            Get
                Return Me.samdRecebimentoField
            End Get
            Set
                Me.samdRecebimentoField = value
                Me.RaisePropertyChanged("samdRecebimento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdRecebimentoSpecified() As Boolean
            Get
                Return Me.samdRecebimentoFieldSpecified
            End Get
            Set
                Me.samdRecebimentoFieldSpecified = value
                Me.RaisePropertyChanged("samdRecebimentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same notification pattern as in quantitativoGPTPesqED. Every setter in this class raises
        ''' it, including the Specified flags.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by each setter after the field is assigned, so handlers that read the property
        ''' see the new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper holding one quantitativoGPTPesqED, serialized as a single child element
    ''' named arg0. That element name comes from the property name, so renaming the property changes
    ''' the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/")>  _
    Public Class listaRequerimentosRecGPT
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing until assigned. When it is Nothing, the arg0 element is left out of the
        ''' serialized wrapper.
        ''' </summary>
        Private arg0Field As quantitativoGPTPesqED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As quantitativoGPTPesqED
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
    ''' Response wrapper: the service's result comes back as one quantitativoGPTPesqED in an element
    ''' named return. Callers read the counts from that object and check each Specified flag to see
    ''' which counts were actually sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/")>  _
    Public Class listaTotaisRecolhimentosGPTResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As quantitativoGPTPesqED
        
        ''' <summary>
        ''' Brackets escape the VB keyword Return, so the property and its XML element can both be
        ''' named return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As quantitativoGPTPesqED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The notification name is the plain word return, without brackets, which matches
                ' the element and property name.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper with the same single arg0 element as listaRequerimentosRecGPT. The two
    ''' classes differ only in type name, which fixes the message's root element name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/")>  _
    Public Class listaTotaisRecolhimentosGPT
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The filter object passed as this request's argument. Both request wrappers and the
        ''' response use the same quantitativoGPTPesqED type.
        ''' </summary>
        Private arg0Field As quantitativoGPTPesqED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As quantitativoGPTPesqED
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
    ''' A record with a code, description, active indicator, session data, a nested property-control
    ''' object and a list of eventoFluxoPenalidadeED items. It follows the same Order, Unqualified
    ''' and notification rules as the other classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/")>  _
    Public Class etapaED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codEtapaField As Integer
        
        ''' <summary>
        ''' Controls whether codEtapa is written. Left False, an etapaED sends no code even if
        ''' codEtapa was assigned.
        ''' </summary>
        Private codEtapaFieldSpecified As Boolean
        
        ''' <summary>
        ''' A reference type, so no Specified flag is needed: Nothing omits the element.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Plain array with no wrapper collection, so replacing an item does not raise
        ''' PropertyChanged. Only assigning a whole new array through the property does.
        ''' </summary>
        Private eventoFluxoPenalidadeListaField() As eventoFluxoPenalidadeED
        
        Private indAtivoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEtapa() As Integer
            Get
                Return Me.codEtapaField
            End Get
            Set
                Me.codEtapaField = value
                Me.RaisePropertyChanged("codEtapa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEtapaSpecified() As Boolean
            Get
                Return Me.codEtapaFieldSpecified
            End Get
            Set
                Me.codEtapaFieldSpecified = value
                Me.RaisePropertyChanged("codEtapaSpecified")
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
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElementAttribute on an array writes each item as a repeated
        ''' eventoFluxoPenalidadeLista element directly under etapaED, with no enclosing list
        ''' element. IsNullable True writes a Nothing entry as an element marked xsi:nil, so that
        ''' entry's position still appears in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("eventoFluxoPenalidadeLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=4)>  _
        Public Property eventoFluxoPenalidadeLista() As eventoFluxoPenalidadeED()
            Get
                Return Me.eventoFluxoPenalidadeListaField
            End Get
            Set
                Me.eventoFluxoPenalidadeListaField = value
                Me.RaisePropertyChanged("eventoFluxoPenalidadeLista")
            End Set
        End Property
        
        ''' <summary>
        ''' Text indicator, not a Boolean, sent exactly as assigned. Nothing omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised for every property assignment, including assigning a new
        ''' eventoFluxoPenalidadeLista array.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same pattern as the other classes. When no handler is attached, RaiseEvent does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
