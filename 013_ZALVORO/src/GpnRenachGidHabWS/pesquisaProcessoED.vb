' Carries one process record between XML and .NET objects. XmlSerializer reads and writes it as 43
' unqualified child elements, in the fixed sequence given by each property's Order value, under
' the XML namespace set on the class. Each value-typed element has an XmlIgnore'd Specified flag
' that decides whether the element is written and shows whether it was read; string and object
' elements are simply left out when Nothing. Every setter stores its field and then calls
' RaisePropertyChanged with the property's own name, so bound code sees every assignment,
' including those made while deserializing. No member checks, derives or updates any other, and
' Option Strict Off lets implicit narrowing conversions compile here.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace GpnRenachGidHabWS
    
    ''' <summary>
    ''' XmlType puts the type in the declared namespace, and DebuggerStepThrough makes the debugger
    ''' step over these accessors. Serializable also allows runtime serialization of the private
    ''' fields, so renaming a field can break previously saved binary data even though the XML
    ''' contract follows only the public property names.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://renachgidhab.gpn.det.teltalix.com/")>  _
    Public Class pesquisaProcessoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Zero by default. XmlSerializer writes it as the cnh element only while cnhFieldSpecified
        ''' is True, so a newly constructed object sends no cnh element rather than a 0.
        ''' </summary>
        Private cnhField As Long
        
        ''' <summary>
        ''' Defaults to False and is not tied to cnhField. Setting cnh to 12345 without also setting
        ''' cnhSpecified to True still leaves the element out of the output. Reading XML without a
        ''' cnh element leaves this False and cnhField at 0.
        ''' </summary>
        Private cnhFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed elements have no Specified flag. Nothing means the element is omitted,
        ''' while an empty string is written as an empty element, so the two states differ on the
        ''' wire.
        ''' </summary>
        Private cnhCategoriaAtualField As String
        
        Private codEtapaAtualField As Integer
        
        ''' <summary>
        ''' Follows the same pattern as cnhFieldSpecified. A received 0 with this flag True is a
        ''' real value, while 0 with the flag False means no element was present.
        ''' </summary>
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
        ''' Long maps to xs:long. A value held here that is beyond the Integer range would overflow
        ''' if copied into one of the Integer members, and Option Strict Off lets such a narrowing
        ''' assignment compile silently.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private codTipoProcessoPenalidadeField As Integer
        
        Private codTipoProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written as the enum member's XML name rather than its number. Like the numeric members,
        ''' it is written only when its flag is True, and until assigned or read it holds the enum's
        ''' zero value.
        ''' </summary>
        Private codigoEventoEnumField As codigoEventoEnum
        
        Private codigoEventoEnumFieldSpecified As Boolean
        
        ''' <summary>
        ''' Sent as exactly the text given. Nothing in the class builds it from
        ''' codProcessoPenalidade, so the two can disagree if a caller sets only one of them.
        ''' </summary>
        Private codigoProcessoFormatadoField As String
        
        Private cpfField As Long
        
        Private cpfFieldSpecified As Boolean
        
        ''' <summary>
        ''' A nested object serialized as a child element using sessionED's own mapping. Nothing
        ''' omits the element entirely.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoStatusProcessoField As String
        
        ''' <summary>
        ''' Defaults to Date.MinValue. It is written as xs:dateTime only when
        ''' dthInstauracaoFieldSpecified is True, so an unset date goes out as the minimum value
        ''' only if its flag is set without assigning the date.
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
        ''' A Boolean with its own flag gives three states on the wire: element absent (flag False),
        ''' false, or true. Code that reads only habilitaBotaoJulgamento cannot tell absent from
        ''' false.
        ''' </summary>
        Private habilitaBotaoJulgamentoField As Boolean
        
        Private habilitaBotaoJulgamentoFieldSpecified As Boolean
        
        Private identidadeField As String
        
        ''' <summary>
        ''' Indicator kept as free text. The class imposes no set of allowed values on it or on the
        ''' other ind members.
        ''' </summary>
        Private indArquivadoField As String
        
        Private indCetranVirtualField As String
        
        Private indDefesaVirtualField As String
        
        Private indJariVirtualField As String
        
        Private nomeIndividuoField As String
        
        Private nroIntOrigemMedAdmField As Integer
        
        Private nroIntOrigemMedAdmFieldSpecified As Boolean
        
        Private nroIntVaraField As Integer
        
        Private nroIntVaraFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long like cnh and cpf. Read it together with its flag, since 0 is both the default and a
        ''' possible received value.
        ''' </summary>
        Private nroRequerimentoGpdField As Long
        
        Private nroRequerimentoGpdFieldSpecified As Boolean
        
        Private origemMedAdmField As String
        
        Private pguField As Integer
        
        Private pguFieldSpecified As Boolean
        
        Private sistemaField As String
        
        Private situacaoProcessoField As String
        
        ''' <summary>
        ''' Short maps to xs:short, so only -32768 to 32767 fit. Incoming XML with a larger number
        ''' makes deserialization fail rather than being truncated.
        ''' </summary>
        Private statusProcessoField As Short
        
        Private statusProcessoFieldSpecified As Boolean
        
        Private tipoImpedimentoField As String
        
        Private tipoInstauracaoField As Integer
        
        Private tipoInstauracaoFieldSpecified As Boolean
        
        Private tipoProcessoFormatadoField As String
        
        Private tipoServicoGpdField As String
        
        ''' <summary>
        ''' Backs the final child element, since its property carries the highest Order value, 42.
        ''' </summary>
        Private ufField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cnh() As Long
            Get
                ' Returns the stored value even when cnhSpecified is False, so callers should
                ' check the flag before trusting a 0.
                Return Me.cnhField
            End Get
            Set
                ' The field is updated before the event fires, so a handler that reads cnh sees
                ' the new value.
                Me.cnhField = value
                ' No comparison with the old value is made. Assigning 5 over 5 still raises the
                ' event, and each element assigned during deserialization raises one as well.
                Me.RaisePropertyChanged("cnh")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhSpecified() As Boolean
            Get
                ' XmlSerializer reads this while writing to decide whether to emit cnh. XmlIgnore
                ' keeps the flag itself out of the XML.
                Return Me.cnhFieldSpecified
            End Get
            Set
                ' During deserialization the serializer sets this to True when it reads a cnh
                ' element, which is how callers learn the element was present.
                Me.cnhFieldSpecified = value
                ' Notifies under the name with the Specified suffix, separately from the cnh
                ' notification, so a binding on one is not refreshed by a change to the other.
                Me.RaisePropertyChanged("cnhSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cnhCategoriaAtual() As String
            Get
                ' Nothing when the element was absent from the XML that was read.
                Return Me.cnhCategoriaAtualField
            End Get
            Set
                ' Accepts Nothing or any text, with no trimming or validation.
                Me.cnhCategoriaAtualField = value
                Me.RaisePropertyChanged("cnhCategoriaAtual")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codEtapaAtual() As Integer
            Get
                ' Order 2 places this after cnhCategoriaAtual. Because every serialized property
                ' carries an Order, a new serialized property must get one too, or XmlSerializer
                ' rejects the type for inconsistent sequencing.
                Return Me.codEtapaAtualField
            End Get
            Set
                Me.codEtapaAtualField = value
                Me.RaisePropertyChanged("codEtapaAtual")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEtapaAtualSpecified() As Boolean
            Get
                Return Me.codEtapaAtualFieldSpecified
            End Get
            Set
                ' Example: a caller who sets codEtapaAtual = 3 must also set this to True. With
                ' the flag left False, the output has no codEtapaAtual element and the 3 never
                ' reaches the receiver.
                Me.codEtapaAtualFieldSpecified = value
                Me.RaisePropertyChanged("codEtapaAtualSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codEtapaProximoEvento() As Integer
            Get
                ' Holds 0 until it is assigned or read; its flag shows whether that 0 came from
                ' the XML.
                Return Me.codEtapaProximoEventoField
            End Get
            Set
                Me.codEtapaProximoEventoField = value
                Me.RaisePropertyChanged("codEtapaProximoEvento")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property codIndiv() As Integer
            Get
                ' Integer maps to xs:int. With Option Strict Off, a Long assigned here compiles
                ' but throws OverflowException at run time if it exceeds the Integer range.
                Return Me.codIndivField
            End Get
            Set
                Me.codIndivField = value
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                ' A 0 here with codProcessoPenalidadeSpecified False means no element was written
                ' or read, not a process numbered zero.
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property codigoEventoEnum() As codigoEventoEnum
            Get
                ' Read codigoEventoEnumSpecified first, because an absent element leaves the field
                ' at its zero default.
                Return Me.codigoEventoEnumField
            End Get
            Set
                ' Any value of the underlying type can be stored, but while the flag is True
                ' XmlSerializer can write only values that match a declared enum member. An
                ' undefined number therefore fails at serialization time, not at assignment.
                Me.codigoEventoEnumField = value
                Me.RaisePropertyChanged("codigoEventoEnum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoEventoEnumSpecified() As Boolean
            Get
                Return Me.codigoEventoEnumFieldSpecified
            End Get
            Set
                ' Must be True for the enum element to appear in the output; the deserializer sets
                ' it True when the element is read.
                Me.codigoEventoEnumFieldSpecified = value
                Me.RaisePropertyChanged("codigoEventoEnumSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property cpf() As Long
            Get
                Return Me.cpfField
            End Get
            Set
                ' Stores the number as given; nothing checks its digit count or range beyond what
                ' Long allows.
                Me.cpfField = value
                Me.RaisePropertyChanged("cpf")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfSpecified() As Boolean
            Get
                Return Me.cpfFieldSpecified
            End Get
            Set
                ' Set this alongside cpf when sending; a cpf value left with this flag False is
                ' silently dropped from the XML.
                Me.cpfFieldSpecified = value
                Me.RaisePropertyChanged("cpfSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Nothing when no dadosSessao element was read, so callers should test for Nothing
                ' before using its members.
                Return Me.dadosSessaoField
            End Get
            Set
                ' Raises dadosSessao only when the whole reference is assigned; this class does
                ' not watch the members of the nested object.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property dthInstauracao() As Date
            Get
                Return Me.dthInstauracaoField
            End Get
            Set
                ' Stores the Date as given, with no range check, so Date.MinValue is sent if the
                ' flag is True and the date was never assigned.
                Me.dthInstauracaoField = value
                Me.RaisePropertyChanged("dthInstauracao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInstauracaoSpecified() As Boolean
            Get
                Return Me.dthInstauracaoFieldSpecified
            End Get
            Set
                ' Set True together with dthInstauracao before serializing; the deserializer sets
                ' it only when the element is present.
                Me.dthInstauracaoFieldSpecified = value
                Me.RaisePropertyChanged("dthInstauracaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property dthPrazoDefesa() As Date
            Get
                ' Independent of the other deadline members; the class does not order or compare
                ' dthPrazoDefesa, dthPrazoJARI and dthPrazoCETRAN.
                Return Me.dthPrazoDefesaField
            End Get
            Set
                Me.dthPrazoDefesaField = value
                Me.RaisePropertyChanged("dthPrazoDefesa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthPrazoDefesaSpecified() As Boolean
            Get
                Return Me.dthPrazoDefesaFieldSpecified
            End Get
            Set
                ' Like the other date flags, this is the only thing that decides whether
                ' dthPrazoDefesa is written, whatever date the field holds.
                Me.dthPrazoDefesaFieldSpecified = value
                Me.RaisePropertyChanged("dthPrazoDefesaSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property habilitaBotaoJulgamento() As Boolean
            Get
                ' Returns False both when the element was false and when it was absent; consult
                ' habilitaBotaoJulgamentoSpecified to tell them apart.
                Return Me.habilitaBotaoJulgamentoField
            End Get
            Set
                Me.habilitaBotaoJulgamentoField = value
                Me.RaisePropertyChanged("habilitaBotaoJulgamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property habilitaBotaoJulgamentoSpecified() As Boolean
            Get
                Return Me.habilitaBotaoJulgamentoFieldSpecified
            End Get
            Set
                ' Setting this False while habilitaBotaoJulgamento is True sends no element at
                ' all, so the True value is lost on the wire.
                Me.habilitaBotaoJulgamentoFieldSpecified = value
                Me.RaisePropertyChanged("habilitaBotaoJulgamentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property identidade() As String
            Get
                ' Free text with no flag: Nothing omits the element, and an empty string sends an
                ' empty one.
                Return Me.identidadeField
            End Get
            Set
                Me.identidadeField = value
                Me.RaisePropertyChanged("identidade")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property nroIntOrigemMedAdm() As Integer
            Get
                ' Returns 0 until assigned or read; pair it with nroIntOrigemMedAdmSpecified to
                ' know whether a value arrived.
                Return Me.nroIntOrigemMedAdmField
            End Get
            Set
                Me.nroIntOrigemMedAdmField = value
                Me.RaisePropertyChanged("nroIntOrigemMedAdm")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property nroRequerimentoGpd() As Long
            Get
                ' Same pattern as the other Long members: the value counts only when
                ' nroRequerimentoGpdSpecified is True.
                Return Me.nroRequerimentoGpdField
            End Get
            Set
                Me.nroRequerimentoGpdField = value
                Me.RaisePropertyChanged("nroRequerimentoGpd")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property pgu() As Integer
            Get
                ' Integer element that is written only when pguSpecified is True; reading it alone
                ' cannot tell a received 0 from a missing element.
                Return Me.pguField
            End Get
            Set
                Me.pguField = value
                Me.RaisePropertyChanged("pgu")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property statusProcesso() As Short
            Get
                ' Returns the Short value, which is 0 when no statusProcesso element was read.
                Return Me.statusProcessoField
            End Get
            Set
                ' Assigning a number here does not touch descricaoStatusProcesso or
                ' situacaoProcesso; the class keeps these text members separate from the numeric
                ' status.
                Me.statusProcessoField = value
                Me.RaisePropertyChanged("statusProcesso")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property statusProcessoSpecified() As Boolean
            Get
                Return Me.statusProcessoFieldSpecified
            End Get
            Set
                ' Must be True for statusProcesso to be serialized; the deserializer sets it when
                ' the element is present.
                Me.statusProcessoFieldSpecified = value
                Me.RaisePropertyChanged("statusProcessoSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
        Public Property tipoInstauracao() As Integer
            Get
                ' Integer with its own flag; 0 is a valid stored value, so the flag is the only
                ' sign of presence.
                Return Me.tipoInstauracaoField
            End Get
            Set
                Me.tipoInstauracaoField = value
                Me.RaisePropertyChanged("tipoInstauracao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property tipoProcessoFormatado() As String
            Get
                ' Text set independently of codTipoProcessoPenalidade; nothing here keeps the
                ' formatted text consistent with the numeric code.
                Return Me.tipoProcessoFormatadoField
            End Get
            Set
                Me.tipoProcessoFormatadoField = value
                Me.RaisePropertyChanged("tipoProcessoFormatado")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
        Public Property uf() As String
            Get
                ' Nothing when the uf element was absent from the XML that was read.
                Return Me.ufField
            End Get
            Set
                ' Accepts text of any length or content; any limit on it is left to the receiver
                ' of the XML.
                Me.ufField = value
                Me.RaisePropertyChanged("uf")
            End Set
        End Property
        
        ''' <summary>
        ''' A plain event with the default backing store, so handlers are kept on this instance, and
        ''' a subscriber stays reachable for as long as this instance is.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so subclasses can raise notifications for their own members. Every setter
        ''' here passes a literal name that must match its property name exactly, or bindings keyed
        ''' on that name will not update.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters also work unbound.
            ' Handlers run synchronously on the setter's thread, and an exception from a handler
            ' propagates out of the setter with the new field value already stored.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
