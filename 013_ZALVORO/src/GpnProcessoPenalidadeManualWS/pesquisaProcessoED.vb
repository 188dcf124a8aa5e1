' Carries the values of one pesquisaProcessoED record as a flat object that XmlSerializer can read
' and write, and that UI or other code can watch through INotifyPropertyChanged. Each value-type
' member is paired with a Boolean XxxSpecified flag. The flag decides whether that member's
' element is written, and after a read it reports whether the element was present. String members
' have no flag, because Nothing already leaves their element out. Every setter stores the new
' value first and then calls RaisePropertyChanged, so listeners see every assignment, including
' repeated ones. Element order in the XML comes from the Order arguments 0 through 42, not from
' the order in which callers set properties.
Namespace GpnProcessoPenalidadeManualWS

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/"),  _
     System.Serializable()>  _
    Partial Public Class pesquisaProcessoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A Long cannot be Nothing, so an unset or unreceived value reads as 0. Only
        ''' cnhFieldSpecified tells a real 0 apart from a missing element.
        ''' </summary>
        Private cnhField As Long

        ''' <summary>
        ''' Starts False, so a new instance writes no cnh element until a caller sets cnhSpecified
        ''' to True. On a read, XmlSerializer sets it True only when the cnh element was present.
        ''' </summary>
        Private cnhFieldSpecified As Boolean

        ''' <summary>
        ''' String fields have no Specified companion. Nothing omits the element on write and stays
        ''' Nothing when the element is absent on read, while an empty string still writes an empty
        ''' element.
        ''' </summary>
        Private cnhCategoriaAtualField As String

        ''' <summary>
        ''' Follows the same pairing rule as cnh: the Integer value and its flag must be set
        ''' together, and the value reads as 0 whenever no element was received.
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
        ''' Like cnh, this is a Long whose missing element leaves 0 with
        ''' codProcessoPenalidadeFieldSpecified False. Code that looks records up by this value
        ''' should test the flag before trusting the number.
        ''' </summary>
        Private codProcessoPenalidadeField As Long

        Private codProcessoPenalidadeFieldSpecified As Boolean

        Private codTipoProcessoPenalidadeField As Integer

        Private codTipoProcessoPenalidadeFieldSpecified As Boolean

        ''' <summary>
        ''' When unspecified, this keeps the enum's zero value, which may or may not be a named
        ''' member, so the companion flag is the reliable presence test.
        ''' </summary>
        Private codigoEventoEnumField As codigoEventoEnum

        Private codigoEventoEnumFieldSpecified As Boolean

        Private codigoProcessoFormatadoField As String

        Private cpfField As Long

        Private cpfFieldSpecified As Boolean

        ''' <summary>
        ''' Has no Specified companion; when set, it is written as a child element carrying its own
        ''' members.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private descricaoStatusProcessoField As String

        ''' <summary>
        ''' The Date fields hold the Date type's default value when nothing was read. The matching
        ''' flag, not a comparison against that default, should decide whether a date is meaningful.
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
        ''' A Boolean needs its own flag because False is both a real answer and the default. With
        ''' the flag False, the element is neither written nor known to have been received.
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
        ''' A Short received as a number outside -32768 to 32767 makes deserialization fail rather
        ''' than wrap around.
        ''' </summary>
        Private statusProcessoField As Short

        Private statusProcessoFieldSpecified As Boolean

        Private tipoImpedimentoField As String

        Private tipoInstauracaoField As Integer

        Private tipoInstauracaoFieldSpecified As Boolean

        Private tipoProcessoFormatadoField As String

        Private tipoServicoGpdField As String

        ''' <summary>
        ''' The last field. uf is a String, so like the other text members it has no presence flag.
        ''' </summary>
        Private ufField As String

        ''' <summary>
        ''' Form Unqualified makes the element name carry no namespace prefix, even though the class
        ''' itself is bound to an XML namespace. Order 0 places cnh first among the written
        ''' elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cnh() As Long
            Get
                ' Returns the stored number without consulting cnhFieldSpecified, so a caller gets
                ' 0 even when the element was absent.
                Return Me.cnhField
            End Get
            Set
                ' The value is stored before the event fires, so a PropertyChanged handler that
                ' reads cnh sees the new number. Setting cnh does not touch cnhSpecified: cnh = 5
                ' alone still produces no cnh element.
                Me.cnhField = value
                ' Raised on every assignment with no equality check, so assigning 5 twice sends
                ' two notifications. The literal must match the property name exactly, because
                ' listeners compare against this string.
                Me.RaisePropertyChanged("cnh")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still finds it by the name
        ''' pattern of property name plus Specified, so renaming either side silently breaks the
        ''' pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhSpecified() As Boolean
            Get
                Return Me.cnhFieldSpecified
            End Get
            Set
                ' Setting True makes the next serialization emit cnh with whatever cnhField holds,
                ' even 0.
                Me.cnhFieldSpecified = value
                Me.RaisePropertyChanged("cnhSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Once any member uses Order, every serialized member needs a unique Order value. A new
        ''' element must get a number that keeps the sequence the receiving side expects.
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
        ''' This is element 2. Whatever order properties are assigned in, present elements come out
        ''' as cnh, then cnhCategoriaAtual, then codEtapaAtual.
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
        ''' With codEtapaAtual = 7 and codEtapaAtualSpecified True, a codEtapaAtual element
        ''' containing 7 is written. With the flag False, the 7 stays in memory but nothing is
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEtapaAtualSpecified() As Boolean
            Get
                Return Me.codEtapaAtualFieldSpecified
            End Get
            Set
                ' This notification is separate from the one for codEtapaAtual, so a listener that
                ' tracks presence must also watch the Specified name.
                Me.codEtapaAtualFieldSpecified = value
                Me.RaisePropertyChanged("codEtapaAtualSpecified")
            End Set
        End Property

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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codEventoAtual() As Integer
            Get
                Return Me.codEventoAtualField
            End Get
            Set
                ' Setters do no range checking; any Integer, including negatives, is stored and
                ' later written as is.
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
                ' Like every flag setter here, this stores the Boolean and raises its own
                ' notification. It never clears or changes the paired value.
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                ' A Long element is written as plain decimal digits, so the full Long range
                ' round-trips without loss.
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
        ''' The element is written as the enumeration member's XML name, not its number. A value not
        ''' defined in codigoEventoEnum cannot be written and makes serialization fail.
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

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoEventoEnumSpecified() As Boolean
            Get
                Return Me.codigoEventoEnumFieldSpecified
            End Get
            Set
                ' Setting this False while codigoEventoEnum holds a value keeps that value in
                ' memory but drops the element from output.
                Me.codigoEventoEnumFieldSpecified = value
                Me.RaisePropertyChanged("codigoEventoEnumSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property codigoProcessoFormatado() As String
            Get
                Return Me.codigoProcessoFormatadoField
            End Get
            Set
                ' Text is stored exactly as given; no trimming or format check happens here.
                Me.codigoProcessoFormatadoField = value
                Me.RaisePropertyChanged("codigoProcessoFormatado")
            End Set
        End Property

        ''' <summary>
        ''' Numeric storage drops leading zeros: a value entered as 0123 is held and written as 123.
        ''' Callers that need a fixed-width form must pad it themselves.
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns the stored sessionED as held in the field.
                Return Me.dadosSessaoField
            End Get
            Set
                ' Only replacing dadosSessao goes through this setter. Changes made inside the
                ' sessionED value raise no PropertyChanged on this class.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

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
        ''' XmlSerializer writes Date values as xs:dateTime. The Kind of the stored Date decides
        ''' whether an offset, a Z marker or neither appears, so mixing local and UTC values changes
        ''' the text sent.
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
        ''' Example: assigning dthInstauracao without setting this flag to True leaves the instant
        ''' out of the XML, and after a read with no such element the flag is False and the date
        ''' holds the default.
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
        ''' Each of the Date elements at Orders 14 to 18 has its own flag. Setting one date's flag
        ''' does not affect the others.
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
        ''' The four members at Orders 19 to 22 are Strings, so presence is expressed only by
        ''' Nothing versus a value.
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
        ''' Written as the XML Boolean text true or false, and only when
        ''' habilitaBotaoJulgamentoSpecified is True.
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
        ''' Like the other ind members, this is a String, so any text passes through untouched;
        ''' nothing in this class limits it to particular values.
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
        ''' The two Integer elements at Orders 30 and 31 follow the same value-plus-flag rule as the
        ''' earlier Integer members.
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property nroRequerimentoGpd() As Long
            Get
                Return Me.nroRequerimentoGpdField
            End Get
            Set
                ' Assigning here does not mark the value present. nroRequerimentoGpdSpecified must
                ' also be set True for the number to reach the XML.
                Me.nroRequerimentoGpdField = value
                Me.RaisePropertyChanged("nroRequerimentoGpd")
            End Set
        End Property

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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property pgu() As Integer
            Get
                ' Returns 0 for an unset pgu, which is indistinguishable from a received 0 without
                ' pguSpecified.
                Return Me.pguField
            End Get
            Set
                Me.pguField = value
                Me.RaisePropertyChanged("pgu")
            End Set
        End Property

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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property statusProcesso() As Short
            Get
                Return Me.statusProcessoField
            End Get
            Set
                ' The Short field accepts the full Short range here. The limit only matters when
                ' reading XML whose number does not fit.
                Me.statusProcessoField = value
                Me.RaisePropertyChanged("statusProcesso")
            End Set
        End Property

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
        ''' Order 39 sits between the String tipoImpedimento and the String tipoProcessoFormatado.
        ''' Its flag decides whether it appears between them at all.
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
        ''' The remaining members through Order 42 are Strings, so no more Specified flags follow.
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
        ''' uf is the last element at Order 42. Adding a member after it needs Order 43 or higher to
        ''' keep the current positions.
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
        ''' Handlers receive this instance as sender and the changed property's name in
        ''' PropertyChangedEventArgs, for both value and Specified properties.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so other parts of this partial class and derived classes can raise
        ''' notifications. Every setter in the class routes through here.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work without
            ' listeners. Handlers run synchronously before the setter returns, and an exception
            ' thrown by a handler propagates out of the property assignment after the field is
            ' already updated.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
