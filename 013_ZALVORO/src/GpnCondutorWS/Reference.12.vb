' Defines XML-serializable message types: one large record that holds a single process lookup
' result, and two wrapper types that each hold one condutorGpnED value under an element named
' arg0. XmlSerializer drives these types by reflection. It reads and writes each public property
' as an unqualified child element, in the sequence set by its Order value. The Boolean
' xxxSpecified companions never appear in the XML; they only tell the serializer whether a
' value-type element is present. Every setter stores the value and then raises PropertyChanged
' with the property's own name, so listeners see each change, including changes the serializer
' makes while it reads a document. Option Strict Off lets implicit narrowing conversions compile
' here and in callers of this namespace; such conversions are checked only at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnCondutorWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/")>  _
    Partial Public Class pesquisaProcessoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The Long holds the value and the Boolean below records whether that value is present. A
        ''' Long can never be Nothing, and its default 0 would otherwise look the same as an omitted
        ''' element. The same value-plus-flag pairing repeats for every numeric, Date, enum and
        ''' Boolean field in this class.
        ''' </summary>
        Private cnhField As Long
        
        ''' <summary>
        ''' Starts False. A fresh instance therefore emits no cnh element even after cnh is
        ''' assigned, until cnhSpecified is also set to True.
        ''' </summary>
        Private cnhFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields carry no Specified flag because Nothing already means absent.
        ''' XmlSerializer leaves out the element for a string that is Nothing and writes it for any
        ''' assigned string.
        ''' </summary>
        Private cnhCategoriaAtualField As String
        
        ''' <summary>
        ''' Integer with a presence flag. It holds -2147483648 to 2147483647, and a larger number in
        ''' incoming XML makes deserialization fail instead of wrapping around.
        ''' </summary>
        Private codEtapaAtualField As Integer
        
        Private codEtapaAtualFieldSpecified As Boolean
        
        Private codEtapaProximoEventoField As Integer
        
        Private codEtapaProximoEventoFieldSpecified As Boolean
        
        Private codEventoAtualField As Integer
        
        Private codEventoAtualFieldSpecified As Boolean
        
        Private codEventoProximoField As Integer
        
        Private codEventoProximoFieldSpecified As Boolean
        
        Private codIndivField As Integer
        
        Private codIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long rather than Integer, so it holds values past Integer.MaxValue (2147483647). Copying
        ''' it into an Integer compiles silently under Option Strict Off, but throws
        ''' OverflowException at run time when the value does not fit. For example, 3000000000 fails
        ''' while 2000000000 passes.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private codTipoProcessoPenalidadeField As Integer
        
        Private codTipoProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Enum field that defaults to the underlying value 0. Its Specified flag is what decides
        ''' whether that default is sent at all.
        ''' </summary>
        Private codigoEventoEnumField As codigoEventoEnum
        
        Private codigoEventoEnumFieldSpecified As Boolean
        
        Private codigoProcessoFormatadoField As String
        
        Private cpfField As Long
        
        Private cpfFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference to a nested sessionED object, serialized as a child element that contains that
        ''' object's own elements. Nothing leaves the element out, so no Specified flag is needed.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoStatusProcessoField As String
        
        ''' <summary>
        ''' Date fields hold Date.MinValue until assigned. The paired Specified flag, not that
        ''' default, is what tells XmlSerializer whether the date is present. The serializer writes
        ''' a present Date as dateTime text.
        ''' </summary>
        Private dthInstauracaoField As Date
        
        Private dthInstauracaoFieldSpecified As Boolean
        
        Private dthMigracaoField As Date
        
        Private dthMigracaoFieldSpecified As Boolean
        
        Private dthPrazoCETRANField As Date
        
        Private dthPrazoCETRANFieldSpecified As Boolean
        
        Private dthPrazoDefesaField As Date
        
        Private dthPrazoDefesaFieldSpecified As Boolean
        
        Private dthPrazoJARIField As Date
        
        Private dthPrazoJARIFieldSpecified As Boolean
        
        Private etapaAtualFormatadoField As String
        
        Private eventoAtualFormatadoField As String
        
        Private eventoProximoFormatadoField As String
        
        Private formRenachField As String
        
        ''' <summary>
        ''' Boolean with its own Specified flag, which gives three states in the XML: element
        ''' absent, explicit false and explicit true. Reading habilitaBotaoJulgamento alone cannot
        ''' tell absent from false.
        ''' </summary>
        Private habilitaBotaoJulgamentoField As Boolean
        
        Private habilitaBotaoJulgamentoFieldSpecified As Boolean
        
        Private identidadeField As String
        
        Private indArquivadoField As String
        
        Private indCetranVirtualField As String
        
        Private indDefesaVirtualField As String
        
        Private indJariVirtualField As String
        
        Private nomeIndividuoField As String
        
        Private nroIntOrigemMedAdmField As Integer
        
        Private nroIntOrigemMedAdmFieldSpecified As Boolean
        
        Private nroIntVaraField As Integer
        
        Private nroIntVaraFieldSpecified As Boolean
        
        Private nroRequerimentoGpdField As Long
        
        Private nroRequerimentoGpdFieldSpecified As Boolean
        
        Private origemMedAdmField As String
        
        Private pguField As Integer
        
        Private pguFieldSpecified As Boolean
        
        Private sistemaField As String
        
        Private situacaoProcessoField As String
        
        ''' <summary>
        ''' Short holds only -32768 to 32767. A status value outside that range makes
        ''' deserialization fail rather than being truncated, for example 40000 is rejected.
        ''' </summary>
        Private statusProcessoField As Short
        
        Private statusProcessoFieldSpecified As Boolean
        
        Private tipoImpedimentoField As String
        
        Private tipoInstauracaoField As Integer
        
        Private tipoInstauracaoFieldSpecified As Boolean
        
        Private tipoProcessoFormatadoField As String
        
        Private tipoServicoGpdField As String
        
        Private ufField As String
        
        ''' <summary>
        ''' Order:=0 places cnh first among the child elements. Once any element of a type has an
        ''' Order, XmlSerializer requires one on all of them. A new property therefore needs its own
        ''' Order, and renumbering changes the element sequence both written and expected.
        ''' Unqualified form writes the element name without a namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cnh() As Long
            Get
                Return Me.cnhField
            End Get
            Set
                ' Assigns without comparing to the old value, so writing the same number again
                ' still raises PropertyChanged.
                Me.cnhField = value
                ' Only cnh is reported here, and cnhSpecified is left as it was. A caller that
                ' sets both gets two separate notifications.
                Me.RaisePropertyChanged("cnh")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer pairs it with cnh by the
        ''' name pattern property name plus Specified. It checks the flag before writing cnh and
        ''' sets it to True when it reads a cnh element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhSpecified() As Boolean
            Get
                Return Me.cnhFieldSpecified
            End Get
            Set
                ' Setting False after a value was assigned keeps the value in memory but drops the
                ' element from the next serialization. For example, cnh = 5 with cnhSpecified =
                ' False writes no cnh element at all.
                Me.cnhFieldSpecified = value
                Me.RaisePropertyChanged("cnhSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A string element with no Specified partner: assigning Nothing removes it from the
        ''' output, and assigning any text writes it at position 1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cnhCategoriaAtual() As String
            Get
                Return Me.cnhCategoriaAtualField
            End Get
            Set
                Me.cnhCategoriaAtualField = value
                Me.RaisePropertyChanged("cnhCategoriaAtual")
            End Set
        End Property
        
        ''' <summary>
        ''' Order values run from 0 to 42 across this class, in the same sequence as the properties
        ''' appear. The Specified properties take no Order because the serializer ignores them as
        ''' elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codEtapaAtual() As Integer
            Get
                Return Me.codEtapaAtualField
            End Get
            Set
                Me.codEtapaAtualField = value
                Me.RaisePropertyChanged("codEtapaAtual")
            End Set
        End Property
        
        ''' <summary>
        ''' Same presence rule as cnhSpecified. If this stays False, codEtapaAtual is never written.
        ''' If it is True, even a value of 0 is written as a real element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEtapaAtualSpecified() As Boolean
            Get
                Return Me.codEtapaAtualFieldSpecified
            End Get
            Set
                Me.codEtapaAtualFieldSpecified = value
                Me.RaisePropertyChanged("codEtapaAtualSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer element whose presence is governed by codEtapaProximoEventoSpecified, not by its
        ''' value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codEtapaProximoEvento() As Integer
            Get
                Return Me.codEtapaProximoEventoField
            End Get
            Set
                Me.codEtapaProximoEventoField = value
                Me.RaisePropertyChanged("codEtapaProximoEvento")
            End Set
        End Property
        
        ''' <summary>
        ''' Set to True by the serializer when the incoming XML contains codEtapaProximoEvento. It
        ''' stays False otherwise, and the value then remains 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEtapaProximoEventoSpecified() As Boolean
            Get
                Return Me.codEtapaProximoEventoFieldSpecified
            End Get
            Set
                Me.codEtapaProximoEventoFieldSpecified = value
                Me.RaisePropertyChanged("codEtapaProximoEventoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer element at position 4. It is written only when codEventoAtualSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codEventoAtual() As Integer
            Get
                Return Me.codEventoAtualField
            End Get
            Set
                Me.codEventoAtualField = value
                Me.RaisePropertyChanged("codEventoAtual")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoAtualSpecified() As Boolean
            Get
                Return Me.codEventoAtualFieldSpecified
            End Get
            Set
                Me.codEventoAtualFieldSpecified = value
                Me.RaisePropertyChanged("codEventoAtualSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer element at position 5, paired with codEventoProximoSpecified below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property codEventoProximo() As Integer
            Get
                Return Me.codEventoProximoField
            End Get
            Set
                Me.codEventoProximoField = value
                Me.RaisePropertyChanged("codEventoProximo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoProximoSpecified() As Boolean
            Get
                Return Me.codEventoProximoFieldSpecified
            End Get
            Set
                Me.codEventoProximoFieldSpecified = value
                Me.RaisePropertyChanged("codEventoProximoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer element at position 6. An unset instance reports 0 here, so callers should
        ''' consult codIndivSpecified before treating 0 as a real value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property codIndiv() As Integer
            Get
                Return Me.codIndivField
            End Get
            Set
                Me.codIndivField = value
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivSpecified() As Boolean
            Get
                Return Me.codIndivFieldSpecified
            End Get
            Set
                Me.codIndivFieldSpecified = value
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Long element at position 7. Its range is wider than the Integer codes around it, so code
        ''' that reads it must not store it in an Integer without checking.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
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
        ''' Integer element at position 8, paired with codTipoProcessoPenalidadeSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property codTipoProcessoPenalidade() As Integer
            Get
                Return Me.codTipoProcessoPenalidadeField
            End Get
            Set
                Me.codTipoProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codTipoProcessoPenalidade")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTipoProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codTipoProcessoPenalidadeFieldSpecified
            End Get
            Set
                Me.codTipoProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codTipoProcessoPenalidadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The property shares its name with its enum type, and the As clause still refers to the
        ''' type. The element text is the enum member's XML name, not its number, so an unrecognised
        ''' name in incoming XML makes deserialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property codigoEventoEnum() As codigoEventoEnum
            Get
                Return Me.codigoEventoEnumField
            End Get
            Set
                Me.codigoEventoEnumField = value
                Me.RaisePropertyChanged("codigoEventoEnum")
            End Set
        End Property
        
        ''' <summary>
        ''' Governs whether codigoEventoEnum is written at all. This is what keeps the enum's
        ''' default underlying 0 from being sent when no code was chosen.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoEventoEnumSpecified() As Boolean
            Get
                Return Me.codigoEventoEnumFieldSpecified
            End Get
            Set
                Me.codigoEventoEnumFieldSpecified = value
                Me.RaisePropertyChanged("codigoEventoEnumSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Free text at position 10, with no presence flag. Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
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
        ''' Long element at position 11. Like cnh, it needs cpfSpecified set to True before it
        ''' appears in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property cpf() As Long
            Get
                Return Me.cpfField
            End Get
            Set
                Me.cpfField = value
                Me.RaisePropertyChanged("cpf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfSpecified() As Boolean
            Get
                Return Me.cpfFieldSpecified
            End Get
            Set
                Me.cpfFieldSpecified = value
                Me.RaisePropertyChanged("cpfSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning a new sessionED raises dadosSessao here. Changes made later inside that object
        ''' raise no event on this instance, because nothing here subscribes to it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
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
        ''' Text element at position 13; Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property descricaoStatusProcesso() As String
            Get
                Return Me.descricaoStatusProcessoField
            End Get
            Set
                Me.descricaoStatusProcessoField = value
                Me.RaisePropertyChanged("descricaoStatusProcesso")
            End Set
        End Property
        
        ''' <summary>
        ''' The assigned value keeps its DateTime Kind. XmlSerializer writes a time-zone designator
        ''' according to that Kind, so a Local value and a Utc value for the same moment produce
        ''' different text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property dthInstauracao() As Date
            Get
                Return Me.dthInstauracaoField
            End Get
            Set
                Me.dthInstauracaoField = value
                Me.RaisePropertyChanged("dthInstauracao")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for dthInstauracao to be written. After reading, False means the element
        ''' was missing and the date still holds Date.MinValue.
        ''' </summary>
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
        ''' Date element at position 15, governed by dthMigracaoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property dthMigracao() As Date
            Get
                Return Me.dthMigracaoField
            End Get
            Set
                Me.dthMigracaoField = value
                Me.RaisePropertyChanged("dthMigracao")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for dthMigracao; it follows the same rules as dthInstauracaoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthMigracaoSpecified() As Boolean
            Get
                Return Me.dthMigracaoFieldSpecified
            End Get
            Set
                Me.dthMigracaoFieldSpecified = value
                Me.RaisePropertyChanged("dthMigracaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Date element at position 16. Its value is meaningful only when dthPrazoCETRANSpecified
        ''' is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property dthPrazoCETRAN() As Date
            Get
                Return Me.dthPrazoCETRANField
            End Get
            Set
                Me.dthPrazoCETRANField = value
                Me.RaisePropertyChanged("dthPrazoCETRAN")
            End Set
        End Property
        
        ''' <summary>
        ''' Set by the serializer when dthPrazoCETRAN is read. Callers building a request must set
        ''' it themselves.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthPrazoCETRANSpecified() As Boolean
            Get
                Return Me.dthPrazoCETRANFieldSpecified
            End Get
            Set
                Me.dthPrazoCETRANFieldSpecified = value
                Me.RaisePropertyChanged("dthPrazoCETRANSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Date element at position 17, paired with dthPrazoDefesaSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property dthPrazoDefesa() As Date
            Get
                Return Me.dthPrazoDefesaField
            End Get
            Set
                Me.dthPrazoDefesaField = value
                Me.RaisePropertyChanged("dthPrazoDefesa")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for dthPrazoDefesa. Assigning the date alone does not flip it.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthPrazoDefesaSpecified() As Boolean
            Get
                Return Me.dthPrazoDefesaFieldSpecified
            End Get
            Set
                Me.dthPrazoDefesaFieldSpecified = value
                Me.RaisePropertyChanged("dthPrazoDefesaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Date element at position 18, paired with dthPrazoJARISpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property dthPrazoJARI() As Date
            Get
                Return Me.dthPrazoJARIField
            End Get
            Set
                Me.dthPrazoJARIField = value
                Me.RaisePropertyChanged("dthPrazoJARI")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for dthPrazoJARI; it stays False until assigned or until the element is
        ''' read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthPrazoJARISpecified() As Boolean
            Get
                Return Me.dthPrazoJARIFieldSpecified
            End Get
            Set
                Me.dthPrazoJARIFieldSpecified = value
                Me.RaisePropertyChanged("dthPrazoJARISpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Text element at position 19 with no presence flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property etapaAtualFormatado() As String
            Get
                Return Me.etapaAtualFormatadoField
            End Get
            Set
                Me.etapaAtualFormatadoField = value
                Me.RaisePropertyChanged("etapaAtualFormatado")
            End Set
        End Property
        
        ''' <summary>
        ''' Text element at position 20; Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property eventoAtualFormatado() As String
            Get
                Return Me.eventoAtualFormatadoField
            End Get
            Set
                Me.eventoAtualFormatadoField = value
                Me.RaisePropertyChanged("eventoAtualFormatado")
            End Set
        End Property
        
        ''' <summary>
        ''' Text element at position 21; Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property eventoProximoFormatado() As String
            Get
                Return Me.eventoProximoFormatadoField
            End Get
            Set
                Me.eventoProximoFormatadoField = value
                Me.RaisePropertyChanged("eventoProximoFormatado")
            End Set
        End Property
        
        ''' <summary>
        ''' Text element at position 22, passed through unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property formRenach() As String
            Get
                Return Me.formRenachField
            End Get
            Set
                Me.formRenachField = value
                Me.RaisePropertyChanged("formRenach")
            End Set
        End Property
        
        ''' <summary>
        ''' A False value here is ambiguous on its own. Check habilitaBotaoJulgamentoSpecified to
        ''' tell an explicit false from an absent element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property habilitaBotaoJulgamento() As Boolean
            Get
                Return Me.habilitaBotaoJulgamentoField
            End Get
            Set
                Me.habilitaBotaoJulgamentoField = value
                Me.RaisePropertyChanged("habilitaBotaoJulgamento")
            End Set
        End Property
        
        ''' <summary>
        ''' When True, habilitaBotaoJulgamento is written even if it is False. When False, the
        ''' element is omitted whatever the Boolean holds.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property habilitaBotaoJulgamentoSpecified() As Boolean
            Get
                Return Me.habilitaBotaoJulgamentoFieldSpecified
            End Get
            Set
                Me.habilitaBotaoJulgamentoFieldSpecified = value
                Me.RaisePropertyChanged("habilitaBotaoJulgamentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Text element at position 24, kept as text so no numeric conversion applies to it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property identidade() As String
            Get
                Return Me.identidadeField
            End Get
            Set
                Me.identidadeField = value
                Me.RaisePropertyChanged("identidade")
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as a String rather than a Boolean, so its content is whatever text the XML
        ''' carries. The class itself does no mapping to True or False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property indArquivado() As String
            Get
                Return Me.indArquivadoField
            End Get
            Set
                Me.indArquivadoField = value
                Me.RaisePropertyChanged("indArquivado")
            End Set
        End Property
        
        ''' <summary>
        ''' String indicator at position 26; like indArquivado, its text is passed through
        ''' untouched.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property indCetranVirtual() As String
            Get
                Return Me.indCetranVirtualField
            End Get
            Set
                Me.indCetranVirtualField = value
                Me.RaisePropertyChanged("indCetranVirtual")
            End Set
        End Property
        
        ''' <summary>
        ''' String indicator at position 27, with no parsing or validation here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property indDefesaVirtual() As String
            Get
                Return Me.indDefesaVirtualField
            End Get
            Set
                Me.indDefesaVirtualField = value
                Me.RaisePropertyChanged("indDefesaVirtual")
            End Set
        End Property
        
        ''' <summary>
        ''' String indicator at position 28, with no parsing or validation here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property indJariVirtual() As String
            Get
                Return Me.indJariVirtualField
            End Get
            Set
                Me.indJariVirtualField = value
                Me.RaisePropertyChanged("indJariVirtual")
            End Set
        End Property
        
        ''' <summary>
        ''' Text element at position 29; Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property nomeIndividuo() As String
            Get
                Return Me.nomeIndividuoField
            End Get
            Set
                Me.nomeIndividuoField = value
                Me.RaisePropertyChanged("nomeIndividuo")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer element at position 30, governed by nroIntOrigemMedAdmSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property nroIntOrigemMedAdm() As Integer
            Get
                Return Me.nroIntOrigemMedAdmField
            End Get
            Set
                Me.nroIntOrigemMedAdmField = value
                Me.RaisePropertyChanged("nroIntOrigemMedAdm")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for nroIntOrigemMedAdm. Without it, a 0 from an empty instance and a 0
        ''' sent as real data would look the same.
        ''' </summary>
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
        ''' Integer element at position 31, paired with nroIntVaraSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property nroIntVara() As Integer
            Get
                Return Me.nroIntVaraField
            End Get
            Set
                Me.nroIntVaraField = value
                Me.RaisePropertyChanged("nroIntVara")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for nroIntVara; it is set by the serializer on read and by callers on
        ''' write.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntVaraSpecified() As Boolean
            Get
                Return Me.nroIntVaraFieldSpecified
            End Get
            Set
                Me.nroIntVaraFieldSpecified = value
                Me.RaisePropertyChanged("nroIntVaraSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Long element at position 32. The same narrowing caution applies here as for
        ''' codProcessoPenalidade.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property nroRequerimentoGpd() As Long
            Get
                Return Me.nroRequerimentoGpdField
            End Get
            Set
                Me.nroRequerimentoGpdField = value
                Me.RaisePropertyChanged("nroRequerimentoGpd")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for nroRequerimentoGpd.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroRequerimentoGpdSpecified() As Boolean
            Get
                Return Me.nroRequerimentoGpdFieldSpecified
            End Get
            Set
                Me.nroRequerimentoGpdFieldSpecified = value
                Me.RaisePropertyChanged("nroRequerimentoGpdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Text element at position 33; Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property origemMedAdm() As String
            Get
                Return Me.origemMedAdmField
            End Get
            Set
                Me.origemMedAdmField = value
                Me.RaisePropertyChanged("origemMedAdm")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer element at position 34, paired with pguSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property pgu() As Integer
            Get
                Return Me.pguField
            End Get
            Set
                Me.pguField = value
                Me.RaisePropertyChanged("pgu")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for pgu; it starts False like every other flag in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property pguSpecified() As Boolean
            Get
                Return Me.pguFieldSpecified
            End Get
            Set
                Me.pguFieldSpecified = value
                Me.RaisePropertyChanged("pguSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Text element at position 35; Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property sistema() As String
            Get
                Return Me.sistemaField
            End Get
            Set
                Me.sistemaField = value
                Me.RaisePropertyChanged("sistema")
            End Set
        End Property
        
        ''' <summary>
        ''' Text element at position 36, separate from the numeric statusProcesso and the
        ''' descricaoStatusProcesso text. The three are not kept consistent with one another.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property situacaoProcesso() As String
            Get
                Return Me.situacaoProcessoField
            End Get
            Set
                Me.situacaoProcessoField = value
                Me.RaisePropertyChanged("situacaoProcesso")
            End Set
        End Property
        
        ''' <summary>
        ''' Short element at position 37. Assigning an Integer above 32767 here under Option Strict
        ''' Off throws OverflowException at the assignment, before any serialization happens.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property statusProcesso() As Short
            Get
                Return Me.statusProcessoField
            End Get
            Set
                Me.statusProcessoField = value
                Me.RaisePropertyChanged("statusProcesso")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for statusProcesso.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property statusProcessoSpecified() As Boolean
            Get
                Return Me.statusProcessoFieldSpecified
            End Get
            Set
                Me.statusProcessoFieldSpecified = value
                Me.RaisePropertyChanged("statusProcessoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Text element at position 38; Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property tipoImpedimento() As String
            Get
                Return Me.tipoImpedimentoField
            End Get
            Set
                Me.tipoImpedimentoField = value
                Me.RaisePropertyChanged("tipoImpedimento")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer element at position 39, paired with tipoInstauracaoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
        Public Property tipoInstauracao() As Integer
            Get
                Return Me.tipoInstauracaoField
            End Get
            Set
                Me.tipoInstauracaoField = value
                Me.RaisePropertyChanged("tipoInstauracao")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for tipoInstauracao.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoInstauracaoSpecified() As Boolean
            Get
                Return Me.tipoInstauracaoFieldSpecified
            End Get
            Set
                Me.tipoInstauracaoFieldSpecified = value
                Me.RaisePropertyChanged("tipoInstauracaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Text element at position 40; Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property tipoProcessoFormatado() As String
            Get
                Return Me.tipoProcessoFormatadoField
            End Get
            Set
                Me.tipoProcessoFormatadoField = value
                Me.RaisePropertyChanged("tipoProcessoFormatado")
            End Set
        End Property
        
        ''' <summary>
        ''' Text element at position 41; Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
        Public Property tipoServicoGpd() As String
            Get
                Return Me.tipoServicoGpdField
            End Get
            Set
                Me.tipoServicoGpdField = value
                Me.RaisePropertyChanged("tipoServicoGpd")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element, Order:=42. A property added after it needs Order:=43 or a renumbering of
        ''' the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
        Public Property uf() As String
            Get
                Return Me.ufField
            End Get
            Set
                Me.ufField = value
                Me.RaisePropertyChanged("uf")
            End Set
        End Property
        
        ''' <summary>
        ''' One event serves every property, and listeners tell properties apart only by the
        ''' PropertyName string passed in. Renaming a property without changing its literal string
        ''' leaves listeners watching a name that no longer fires.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a subclass or another part of this Partial class can raise notifications
        ''' for members it adds. RaiseEvent does nothing when no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously before the setter returns. An exception thrown in a
            ' handler therefore surfaces from the property assignment, including assignments the
            ' serializer makes while reading.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class consultaProcessosSiteCalmetec
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the entire payload as one condutorGpnED child named arg0. The wrapper adds no data
        ''' of its own, so its XML consists only of what arg0 contains.
        ''' </summary>
        Private arg0Field As condutorGpnED
        
        ''' <summary>
        ''' The only element, so Order:=0 is its sole position. Nothing here leaves the wrapper
        ''' element empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As condutorGpnED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Stores the reference as given, so the caller and this wrapper share the same
                ' condutorGpnED instance.
                Me.arg0Field = value
                ' Reports only the swap of the arg0 reference. Edits made inside the condutorGpnED
                ' object raise nothing here.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Instances of this wrapper raise their own PropertyChanged, independent of the large
        ''' record above.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same contract as in the record above: it is protected and does nothing when no handler
        ''' is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Runs handlers synchronously on the caller's thread, so a failing handler surfaces
            ' from the arg0 assignment.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/")>  _
    Partial Public Class pesquisaIndividuoInfoPessoaisHABRest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same shape as consultaProcessosSiteCalmetec, but a separate type, so each operation keeps
        ''' its own root type under the same XML namespace. The two are not interchangeable even
        ''' though both carry one arg0.
        ''' </summary>
        Private arg0Field As condutorGpnED
        
        ''' <summary>
        ''' Single child element at Order:=0. Assigning Nothing produces a wrapper with no arg0
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As condutorGpnED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Keeps the caller's reference instead of a copy, so later edits to that object
                ' show up when this wrapper is serialized.
                Me.arg0Field = value
                ' Fires on every assignment, even when the same reference is assigned again.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' The event is declared per type, so handlers attached to one wrapper never see changes on
        ''' the other.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected helper, matching the other two types, that extensions of this Partial class
        ''' can call.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event args carry only the literal name "arg0" from the setter, never the old or
            ' new value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
