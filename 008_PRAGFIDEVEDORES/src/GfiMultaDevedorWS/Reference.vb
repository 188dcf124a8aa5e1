Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GfiMultaDevedorWS

    ''' <summary>
    ''' Fine-debt record exchanged with the service through XmlSerializer. Every value-type member
    ''' has a companion Specified flag. Reference and string members have none and are left out of
    ''' the XML when Nothing. The type namespace must stay equal to the one the service's schema
    ''' declares. Every setter raises PropertyChanged, so the record can be bound directly to
    ''' Windows Forms controls. Step-into in the debugger passes over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://multadevedor.gfi.det.teltalix.com/")> _
    Public Class multaDevedorED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A value-type field alone cannot say absent, since Integer defaults to 0. The flag beside
        ''' it decides instead. XmlSerializer writes codOat only when codOatSpecified is True, and
        ''' it sets the flag to True when the element arrives. Assigning codOat without also setting
        ''' codOatSpecified sends nothing.
        ''' </summary>
        Private codOatField As Integer

        ''' <summary>
        ''' Starts False on every new record and is independent of codOatField. Clearing it later
        ''' keeps the stored number in memory but stops it from being written, and setting it again
        ''' resumes sending the same number.
        ''' </summary>
        Private codOatFieldSpecified As Boolean

        ''' <summary>
        ''' Integer limits this code to -2,147,483,648 through 2,147,483,647. A reply element beyond
        ''' that, such as 3000000000, cannot be converted, and reading the record fails.
        ''' </summary>
        Private codOtrField As Integer

        ''' <summary>
        ''' The opposite slip also matters. If this flag is True while codOtr was never assigned,
        ''' the element goes out carrying 0, which on the wire looks like a real code 0.
        ''' </summary>
        Private codOtrFieldSpecified As Boolean

        ''' <summary>
        ''' Nested audit record. Nothing omits the whole element.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        ''' <summary>
        ''' Nothing omits this element as well.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' An unset Date holds Date.MinValue, not Nothing. Check dtApuracaoSpecified before
        ''' treating the value as a date the service sent.
        ''' </summary>
        Private dtApuracaoField As Date

        ''' <summary>
        ''' Setting this flag True without assigning dtApuracao writes Date.MinValue, the first day
        ''' of year 1, instead of leaving the element out.
        ''' </summary>
        Private dtApuracaoFieldSpecified As Boolean

        ''' <summary>
        ''' In Visual Basic, Nothing converted to Date is Date.MinValue. A test such as dtDebido =
        ''' Nothing is therefore True for an unset date, and also for a reply that really carried
        ''' that minimum date.
        ''' </summary>
        Private dtDebidoField As Date

        ''' <summary>
        ''' After a reply is read, only this flag separates those two cases for dtDebido, because
        ''' XmlSerializer sets it True when the element is present.
        ''' </summary>
        Private dtDebidoFieldSpecified As Boolean

        ''' <summary>
        ''' This end date and the start date below are stored apart. Clearing one flag while the
        ''' other stays True sends half of the suspension range.
        ''' </summary>
        Private dtFimSuspensaoField As Date

        Private dtFimSuspensaoFieldSpecified As Boolean

        ''' <summary>
        ''' Holds the start date with whatever Kind it was assigned, so two dates with different
        ''' Kind values can sit side by side in one record.
        ''' </summary>
        Private dtInicioSuspensaoField As Date

        Private dtInicioSuspensaoFieldSpecified As Boolean

        ''' <summary>
        ''' An unread dtPrescricaoCtn holds Date.MinValue, so a comparison such as dtPrescricaoCtn
        ''' &lt; Today is True for it unless the flag is checked first.
        ''' </summary>
        Private dtPrescricaoCtnField As Date

        Private dtPrescricaoCtnFieldSpecified As Boolean

        ''' <summary>
        ''' Stored independently of dtPrescricaoCtnField. Nothing here derives one prescription date
        ''' from the other or from the suspension dates.
        ''' </summary>
        Private dtPrescricaoSuspensaoField As Date

        Private dtPrescricaoSuspensaoFieldSpecified As Boolean

        ''' <summary>
        ''' Held as a Long, so leading zeros are lost: 00123 round-trips as 123. Display code must
        ''' pad the number itself.
        ''' </summary>
        Private nroCpfCgcField As Long

        ''' <summary>
        ''' A Long defaults to 0, so without this flag an unset document number and a real 0 would
        ''' be written alike. With the flag False the element is left out.
        ''' </summary>
        Private nroCpfCgcFieldSpecified As Boolean

        ''' <summary>
        ''' This field and the two Integer fields after it are separate counters. Nothing here keeps
        ''' any sum or ordering between them.
        ''' </summary>
        Private nroIntDevedorField As Integer

        Private nroIntDevedorFieldSpecified As Boolean

        Private nroIntMultaDevedorField As Integer

        ''' <summary>
        ''' Each of these Integer members has its own flag. Setting nroIntTotalDevedor's flag does
        ''' not mark nroIntMultaDevedor as present, or the other way round.
        ''' </summary>
        Private nroIntMultaDevedorFieldSpecified As Boolean

        Private nroIntTotalDevedorField As Integer

        Private nroIntTotalDevedorFieldSpecified As Boolean

        ''' <summary>
        ''' Strings have no Specified flag. Nothing omits the element, while an empty string is sent
        ''' as an empty element.
        ''' </summary>
        Private nsuAinfrField As String

        ''' <summary>
        ''' Like nsuAinfr, presence is decided by Nothing alone. No length or character check is
        ''' made before the text is sent.
        ''' </summary>
        Private placaField As String

        ''' <summary>
        ''' Short limits these counts and codes to -32768 through 32767. A larger value in the reply
        ''' makes deserialization of the whole record fail.
        ''' </summary>
        Private qtdeSuspField As Short

        ''' <summary>
        ''' A reply value of 40000 for qtdeSusp lies outside Short and fails the read, while 32767
        ''' is the largest value that loads.
        ''' </summary>
        Private qtdeSuspFieldSpecified As Boolean

        Private tempoSuspensoField As Short

        Private tempoSuspensoFieldSpecified As Boolean

        ''' <summary>
        ''' This code and the other tp codes below are stored as raw Short numbers. No enumeration
        ''' or lookup checks that a code is one the service knows.
        ''' </summary>
        Private tpDebitoField As Short

        Private tpDebitoFieldSpecified As Boolean

        Private tpDevedorField As Short

        Private tpDevedorFieldSpecified As Boolean

        Private tpOrgaoField As Short

        Private tpOrgaoFieldSpecified As Boolean

        Private tpPrescricaoField As Short

        Private tpPrescricaoFieldSpecified As Boolean

        Private tpSuspensaoField As Short

        Private tpSuspensaoFieldSpecified As Boolean

        ''' <summary>
        ''' The amount is kept as a binary Double, so a value such as 0.1 is held as its nearest
        ''' binary approximation. Compare amounts with a tolerance rather than with =.
        ''' </summary>
        Private vlrMultaField As Double

        ''' <summary>
        ''' With this flag False, even a real amount of 0.0 is left off the wire, exactly as an
        ''' amount that was never assigned.
        ''' </summary>
        Private vlrMultaFieldSpecified As Boolean

        ''' <summary>
        ''' Order values 0 to 23 fix the element sequence on the wire. Inserting a member means
        ''' renumbering every later one. Once any member has an Order, XmlSerializer requires one on
        ''' every serialized member.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property codOat() As Integer
            Get
                ' Returns the stored field without looking at codOatSpecified, so reading a reply
                ' where codOat was absent still yields 0.
                Return Me.codOatField
            End Get
            Set
                ' No range, sign or duplicate check is made. A negative code such as -1 is stored
                ' and, once flagged, sent as given.
                Me.codOatField = value
                ' The name is a plain string literal. Renaming the property without editing this
                ' text compiles cleanly but leaves the event announcing the old name.
                Me.RaisePropertyChanged("codOat")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself off the wire. Setting it raises its own change
        ''' notification, separate from codOat's.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codOatSpecified() As Boolean
            Get
                ' Reflects the last assignment, whether it was made by calling code or by
                ' XmlSerializer while reading a reply.
                Return Me.codOatFieldSpecified
            End Get
            Set
                ' Only the flag changes and codOatField keeps its value, so the pair can be
                ' switched off and on without re-entering the code.
                Me.codOatFieldSpecified = value
                Me.RaisePropertyChanged("codOatSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Unqualified form writes this child element without a namespace, so it is matched by its
        ''' local name codOtr even though the type carries the namespace above.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property codOtr() As Integer
            Get
                Return Me.codOtrField
            End Get
            Set
                Me.codOtrField = value
                Me.RaisePropertyChanged("codOtr")
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer finds this flag purely by naming convention, the member name plus
        ''' Specified. Renaming either property breaks the link silently, and codOtr is then always
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codOtrSpecified() As Boolean
            Get
                Return Me.codOtrFieldSpecified
            End Get
            Set
                Me.codOtrFieldSpecified = value
                Me.RaisePropertyChanged("codOtrSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Reference members have no flag. A reply lacking this element leaves the property
        ''' Nothing, so code that reads controlePropriedades.ctrUsuInc must test for Nothing first
        ''' or it raises NullReferenceException.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                ' Returns the held instance itself, so edits made through the returned object
                ' change this record's audit data in place.
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        ''' <summary>
        ''' Order 3 places dadosSessao between the audit record and the first date. It is left out
        ''' when Nothing and stays Nothing when a reply lacks it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Stores the reference as given with no copy, so the same object can be shared by
                ' several records.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' Dates are written as xs:dateTime. The DateTime Kind decides whether a time-zone offset
        ''' is written, so Local and Unspecified values with the same clock time serialize
        ''' differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property dtApuracao() As Date
            Get
                Return Me.dtApuracaoField
            End Get
            Set
                Me.dtApuracaoField = value
                Me.RaisePropertyChanged("dtApuracao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dtApuracaoSpecified() As Boolean
            Get
                Return Me.dtApuracaoFieldSpecified
            End Get
            Set
                ' Setting this flag True after assigning the date is what makes dtApuracao appear
                ' at position 4 of the request.
                Me.dtApuracaoFieldSpecified = value
                Me.RaisePropertyChanged("dtApuracaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' dtDebido follows at Order 5. It is written only when dtDebidoSpecified is True, under
        ''' the same pairing rule as the other value-type members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property dtDebido() As Date
            Get
                Return Me.dtDebidoField
            End Get
            Set
                Me.dtDebidoField = value
                Me.RaisePropertyChanged("dtDebido")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dtDebidoSpecified() As Boolean
            Get
                Return Me.dtDebidoFieldSpecified
            End Get
            Set
                Me.dtDebidoFieldSpecified = value
                Me.RaisePropertyChanged("dtDebidoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 6 puts dtFimSuspensao before dtInicioSuspensao at Order 7, so on the wire the end
        ''' of the suspension is written ahead of its start. The sequence comes from these numbers
        ''' alone, not from meaning.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property dtFimSuspensao() As Date
            Get
                Return Me.dtFimSuspensaoField
            End Get
            Set
                Me.dtFimSuspensaoField = value
                Me.RaisePropertyChanged("dtFimSuspensao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dtFimSuspensaoSpecified() As Boolean
            Get
                Return Me.dtFimSuspensaoFieldSpecified
            End Get
            Set
                Me.dtFimSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("dtFimSuspensaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Start and end of suspension are independent here. Each is set and sent on its own, and
        ''' nothing checks their order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property dtInicioSuspensao() As Date
            Get
                Return Me.dtInicioSuspensaoField
            End Get
            Set
                Me.dtInicioSuspensaoField = value
                Me.RaisePropertyChanged("dtInicioSuspensao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dtInicioSuspensaoSpecified() As Boolean
            Get
                Return Me.dtInicioSuspensaoFieldSpecified
            End Get
            Set
                Me.dtInicioSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("dtInicioSuspensaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' dtPrescricaoCtn at Order 8 and dtPrescricaoSuspensao at Order 9 are read and written
        ''' separately, and each needs its own flag set before sending.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property dtPrescricaoCtn() As Date
            Get
                Return Me.dtPrescricaoCtnField
            End Get
            Set
                Me.dtPrescricaoCtnField = value
                Me.RaisePropertyChanged("dtPrescricaoCtn")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dtPrescricaoCtnSpecified() As Boolean
            Get
                Return Me.dtPrescricaoCtnFieldSpecified
            End Get
            Set
                Me.dtPrescricaoCtnFieldSpecified = value
                Me.RaisePropertyChanged("dtPrescricaoCtnSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property dtPrescricaoSuspensao() As Date
            Get
                Return Me.dtPrescricaoSuspensaoField
            End Get
            Set
                Me.dtPrescricaoSuspensaoField = value
                Me.RaisePropertyChanged("dtPrescricaoSuspensao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dtPrescricaoSuspensaoSpecified() As Boolean
            Get
                Return Me.dtPrescricaoSuspensaoFieldSpecified
            End Get
            Set
                Me.dtPrescricaoSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("dtPrescricaoSuspensaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Long holds up to 9,223,372,036,854,775,807, so any number of up to 18 digits fits. Order
        ''' 10 keeps it after the six dates.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property nroCpfCgc() As Long
            Get
                ' Returns the number as stored. To show a fixed width, format it with a
                ' zero-padded format string: for example, 123.ToString("D8") gives 00000123.
                Return Me.nroCpfCgcField
            End Get
            Set
                Me.nroCpfCgcField = value
                Me.RaisePropertyChanged("nroCpfCgc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroCpfCgcSpecified() As Boolean
            Get
                Return Me.nroCpfCgcFieldSpecified
            End Get
            Set
                Me.nroCpfCgcFieldSpecified = value
                Me.RaisePropertyChanged("nroCpfCgcSpecified")
            End Set
        End Property

        ''' <summary>
        ''' nroIntDevedor is Order 11. Like the two counters after it, it is an Integer and is
        ''' written only when its own flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property nroIntDevedor() As Integer
            Get
                Return Me.nroIntDevedorField
            End Get
            Set
                Me.nroIntDevedorField = value
                Me.RaisePropertyChanged("nroIntDevedor")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntDevedorSpecified() As Boolean
            Get
                Return Me.nroIntDevedorFieldSpecified
            End Get
            Set
                Me.nroIntDevedorFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDevedorSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property nroIntMultaDevedor() As Integer
            Get
                Return Me.nroIntMultaDevedorField
            End Get
            Set
                Me.nroIntMultaDevedorField = value
                Me.RaisePropertyChanged("nroIntMultaDevedor")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntMultaDevedorSpecified() As Boolean
            Get
                Return Me.nroIntMultaDevedorFieldSpecified
            End Get
            Set
                Me.nroIntMultaDevedorFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMultaDevedorSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 13 is the last Integer member. The two strings that follow, at 14 and 15, have no
        ''' flags.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property nroIntTotalDevedor() As Integer
            Get
                Return Me.nroIntTotalDevedorField
            End Get
            Set
                Me.nroIntTotalDevedorField = value
                Me.RaisePropertyChanged("nroIntTotalDevedor")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntTotalDevedorSpecified() As Boolean
            Get
                Return Me.nroIntTotalDevedorFieldSpecified
            End Get
            Set
                Me.nroIntTotalDevedorFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTotalDevedorSpecified")
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer escapes characters such as &lt; and &amp; when writing this text. Callers
        ''' pass the raw value, and escaping it themselves would double-escape it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
        Public Property nsuAinfr() As String
            Get
                Return Me.nsuAinfrField
            End Get
            Set
                Me.nsuAinfrField = value
                Me.RaisePropertyChanged("nsuAinfr")
            End Set
        End Property

        ''' <summary>
        ''' placa sits at Order 15, between nsuAinfr and the Short members. Its text is stored and
        ''' sent unchanged, with no trimming or case change.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
        Public Property placa() As String
            Get
                Return Me.placaField
            End Get
            Set
                Me.placaField = value
                Me.RaisePropertyChanged("placa")
            End Set
        End Property

        ''' <summary>
        ''' Order 16 begins the run of seven Short members, qtdeSusp through tpSuspensao, which ends
        ''' at Order 22.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
        Public Property qtdeSusp() As Short
            Get
                Return Me.qtdeSuspField
            End Get
            Set
                ' Assigning an Integer such as 40000 here fails with OverflowException during the
                ' conversion to Short, before this setter runs, so the stored value and flag stay
                ' unchanged.
                Me.qtdeSuspField = value
                Me.RaisePropertyChanged("qtdeSusp")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property qtdeSuspSpecified() As Boolean
            Get
                Return Me.qtdeSuspFieldSpecified
            End Get
            Set
                Me.qtdeSuspFieldSpecified = value
                Me.RaisePropertyChanged("qtdeSuspSpecified")
            End Set
        End Property

        ''' <summary>
        ''' tempoSuspenso is a Short with its own flag. It is not computed here from
        ''' dtInicioSuspensao and dtFimSuspensao, so the stored count and the two dates can
        ''' disagree.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)> _
        Public Property tempoSuspenso() As Short
            Get
                Return Me.tempoSuspensoField
            End Get
            Set
                Me.tempoSuspensoField = value
                Me.RaisePropertyChanged("tempoSuspenso")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tempoSuspensoSpecified() As Boolean
            Get
                Return Me.tempoSuspensoFieldSpecified
            End Get
            Set
                Me.tempoSuspensoFieldSpecified = value
                Me.RaisePropertyChanged("tempoSuspensoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Like the other tp members, tpDebito is written as a plain number. With tpDebitoSpecified
        ''' False the element is dropped rather than sent as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)> _
        Public Property tpDebito() As Short
            Get
                Return Me.tpDebitoField
            End Get
            Set
                Me.tpDebitoField = value
                Me.RaisePropertyChanged("tpDebito")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tpDebitoSpecified() As Boolean
            Get
                Return Me.tpDebitoFieldSpecified
            End Get
            Set
                Me.tpDebitoFieldSpecified = value
                Me.RaisePropertyChanged("tpDebitoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)> _
        Public Property tpDevedor() As Short
            Get
                Return Me.tpDevedorField
            End Get
            Set
                Me.tpDevedorField = value
                Me.RaisePropertyChanged("tpDevedor")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tpDevedorSpecified() As Boolean
            Get
                Return Me.tpDevedorFieldSpecified
            End Get
            Set
                Me.tpDevedorFieldSpecified = value
                Me.RaisePropertyChanged("tpDevedorSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)> _
        Public Property tpOrgao() As Short
            Get
                Return Me.tpOrgaoField
            End Get
            Set
                Me.tpOrgaoField = value
                Me.RaisePropertyChanged("tpOrgao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tpOrgaoSpecified() As Boolean
            Get
                Return Me.tpOrgaoFieldSpecified
            End Get
            Set
                Me.tpOrgaoFieldSpecified = value
                Me.RaisePropertyChanged("tpOrgaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)> _
        Public Property tpPrescricao() As Short
            Get
                Return Me.tpPrescricaoField
            End Get
            Set
                Me.tpPrescricaoField = value
                Me.RaisePropertyChanged("tpPrescricao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tpPrescricaoSpecified() As Boolean
            Get
                Return Me.tpPrescricaoFieldSpecified
            End Get
            Set
                Me.tpPrescricaoFieldSpecified = value
                Me.RaisePropertyChanged("tpPrescricaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' tpSuspensao at Order 22 is the last Short, and the final member, vlrMulta, follows at
        ''' 23.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)> _
        Public Property tpSuspensao() As Short
            Get
                Return Me.tpSuspensaoField
            End Get
            Set
                Me.tpSuspensaoField = value
                Me.RaisePropertyChanged("tpSuspensao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tpSuspensaoSpecified() As Boolean
            Get
                Return Me.tpSuspensaoFieldSpecified
            End Get
            Set
                Me.tpSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSuspensaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer writes Double in invariant culture, so a decimal comma never reaches the
        ''' wire, whatever the desktop's regional settings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)> _
        Public Property vlrMulta() As Double
            Get
                ' Returns the Double as stored. When a reply omitted vlrMulta, this is 0.0 and
                ' vlrMultaSpecified is False.
                Return Me.vlrMultaField
            End Get
            Set
                Me.vlrMultaField = value
                Me.RaisePropertyChanged("vlrMulta")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property vlrMultaSpecified() As Boolean
            Get
                Return Me.vlrMultaFieldSpecified
            End Get
            Set
                Me.vlrMultaFieldSpecified = value
                Me.RaisePropertyChanged("vlrMultaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Raised on every assignment, even when the new value equals the old one. A handler that
        ''' writes back into the record triggers the event again.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The name passed must match the property name exactly, or bindings listening for it are
        ''' never refreshed. The event fires after the field is stored, so handlers read the new
        ''' value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. Otherwise handlers run
            ' synchronously in the order they subscribed, and an exception from one propagates out
            ' of the setter with the field already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Audit fields nested in multaDevedorED, under the same namespace. Dates and user numbers
    ''' follow the Specified-flag rule. The four strings are omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://multadevedor.gfi.det.teltalix.com/")> _
    Public Class controlePropriedadesOrg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Element order here runs 0 to 7, independent of the parent's numbering.
        ''' </summary>
        Private ctrDthAtuField As Date

        ''' <summary>
        ''' Pairs with ctrDthAtuField. When False, the update time is left out even if the date was
        ''' assigned.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean

        ''' <summary>
        ''' ctrDthIncField is the second date, at Order 1. It is independent of ctrDthAtuField, and
        ''' nothing checks that one precedes the other.
        ''' </summary>
        Private ctrDthIncField As Date

        Private ctrDthIncFieldSpecified As Boolean

        ''' <summary>
        ''' These strings are passed on as given, with no format check on this side.
        ''' </summary>
        Private ctrNroIpAtuField As String

        ''' <summary>
        ''' This string and the two organisation strings below are omitted when Nothing. The ctrUsu
        ''' members and the two dates are the only members here that need flags.
        ''' </summary>
        Private ctrNroIpIncField As String

        Private ctrOrgAtuField As String

        Private ctrOrgIncField As String

        ''' <summary>
        ''' ctrUsuAtu is sent only when ctrUsuAtuSpecified is True. Without the flag, an unset value
        ''' and a real 0 cannot be told apart.
        ''' </summary>
        Private ctrUsuAtuField As Long

        Private ctrUsuAtuFieldSpecified As Boolean

        ''' <summary>
        ''' Like ctrUsuAtuField, this is a Long. A 0 sent with its flag True is a real value on the
        ''' wire, not an absence.
        ''' </summary>
        Private ctrUsuIncField As Long

        Private ctrUsuIncFieldSpecified As Boolean

        ''' <summary>
        ''' Order 0 in this type. Elements run dates first, then the two address strings, the two
        ''' organisation strings and the two user numbers.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property ctrDthAtu() As Date
            Get
                ' Returns the stored value. For an audit record read from a reply without this
                ' element, it is Date.MinValue with ctrDthAtuSpecified False.
                Return Me.ctrDthAtuField
            End Get
            Set
                ' Stores the date with its Kind unchanged. A Date taken from Now has Kind Local
                ' and is written with the local offset.
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ctrDthIncSpecified() As Boolean
            Get
                Return Me.ctrDthIncFieldSpecified
            End Get
            Set
                Me.ctrDthIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthIncSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property

        ''' <summary>
        ''' ctrNroIpInc at Order 3 follows the update address. The inclusion and update values are
        ''' separate members, and nothing copies one into the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property ctrOrgInc() As String
            Get
                Return Me.ctrOrgIncField
            End Get
            Set
                Me.ctrOrgIncField = value
                Me.RaisePropertyChanged("ctrOrgInc")
            End Set
        End Property

        ''' <summary>
        ''' ctrUsuAtu at Order 6 is a Long, so user numbers up to 9,223,372,036,854,775,807 can be
        ''' carried.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ctrUsuAtuSpecified() As Boolean
            Get
                Return Me.ctrUsuAtuFieldSpecified
            End Get
            Set
                Me.ctrUsuAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuAtuSpecified")
            End Set
        End Property

        ''' <summary>
        ''' ctrUsuInc closes this type at Order 7. Its flag works the same way as the update user's.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ctrUsuIncSpecified() As Boolean
            Get
                ' Becomes True when XmlSerializer reads a ctrUsuInc element from a reply, and
                ' stays False otherwise.
                Return Me.ctrUsuIncFieldSpecified
            End Get
            Set
                Me.ctrUsuIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property

        ''' <summary>
        ''' This event belongs to the audit record alone. Changes inside it do not notify the
        ''' enclosing multaDevedorED.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each setter stores before calling this, so a handler that throws leaves the audit
            ' field already updated.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper carrying one multaDevedorED as arg0. If arg0 is left Nothing, its element is
    ''' omitted and the service receives an empty wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://multadevedor.gfi.det.teltalix.com/")> _
    Public Class listarDividaMulta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The single record carried by this wrapper. The reference is held, not copied, so the
        ''' state of that record at the moment the wrapper is written is what gets sent.
        ''' </summary>
        Private arg0Field As multaDevedorED

        ''' <summary>
        ''' Unqualified form writes arg0 without a namespace inside the wrapper. Order 0 is the only
        ''' position in this type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As multaDevedorED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Notifies bindings that a different record is now wrapped. Edits inside that
                ' record raise only the record's own event, separate from this wrapper's.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raises with Me as sender, so a handler shared across several wrappers can tell which
            ' one changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
