Namespace GfiTotalDebitoWS
    
    ''' <summary>
    ''' Each Date or numeric element is paired with a Boolean ...Specified flag. XmlSerializer
    ''' writes the element only while its flag is True, and sets the flag to True when the element
    ''' is present in incoming XML. A fresh instance therefore serializes with none of those
    ''' elements, whatever values its fields hold.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://totaldebito.gfi.det.teltalix.com/")>  _
    Public Class totalDebitoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' controlePropriedades and dadosSessao are reference types with no Specified flag. Nothing
        ''' leaves the element out on write and stays Nothing when the element is absent on read.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' Holds the very instance passed to the dadosSessao setter, not a copy. Later changes made
        ''' to that sessionED object through another reference show up here, and this class raises
        ''' no PropertyChanged for them.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' The default is Date.MinValue. When a reply lacks this element, the field keeps that
        ''' default and dtApuracaoSpecified stays False, so check the flag before using the date.
        ''' </summary>
        Private dtApuracaoField As Date
        
        ''' <summary>
        ''' Every ...FieldSpecified is independent of its value field. Assigning a value never sets
        ''' the flag, so callers must set both or the value is not sent.
        ''' </summary>
        Private dtApuracaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer defaults to 0. After a reply without this element, the getter returns 0, just as
        ''' it would for an element that held 0. Only nroIntTotalDebitoSpecified tells the two cases
        ''' apart.
        ''' </summary>
        Private nroIntTotalDebitoField As Integer
        
        ''' <summary>
        ''' False on a new instance. XmlSerializer builds a new object for each reply it reads, so a
        ''' flag set True by local code on another instance never carries into a freshly read one.
        ''' </summary>
        Private nroIntTotalDebitoFieldSpecified As Boolean
        
        ''' <summary>
        ''' No Specified flag here. Nothing omits the element, while an empty string is written as
        ''' an empty element.
        ''' </summary>
        Private otrResponsavelField As String
        
        ''' <summary>
        ''' From here to the end of the field list, each of the 28 value fields is followed by its
        ''' own Boolean flag. Every value starts at its type default of 0 or 0.0.
        ''' </summary>
        Private qtdDiariaAte30diasField As Integer
        
        Private qtdDiariaAte30diasFieldSpecified As Boolean
        
        Private qtdDiariaAte90diasField As Integer
        
        Private qtdDiariaAte90diasFieldSpecified As Boolean
        
        Private qtdDiariaCalmetecField As Integer
        
        Private qtdDiariaCalmetecFieldSpecified As Boolean
        
        Private qtdDiariaDevedorField As Integer
        
        Private qtdDiariaDevedorFieldSpecified As Boolean
        
        Private qtdDiariaMais90diasField As Integer
        
        Private qtdDiariaMais90diasFieldSpecified As Boolean
        
        Private qtdLeilaoVeiculoField As Integer
        
        Private qtdLeilaoVeiculoFieldSpecified As Boolean
        
        Private qtdMultaNaoPrescritaField As Integer
        
        Private qtdMultaNaoPrescritaFieldSpecified As Boolean
        
        Private qtdMultaPrescritaField As Integer
        
        Private qtdMultaPrescritaFieldSpecified As Boolean
        
        Private qtdRemocaoField As Integer
        
        Private qtdRemocaoFieldSpecified As Boolean
        
        Private qtdVeiculoDepositoField As Integer
        
        Private qtdVeiculoDepositoFieldSpecified As Boolean
        
        Private qtdVeiculoMultaField As Integer
        
        Private qtdVeiculoMultaFieldSpecified As Boolean
        
        Private tpDebitoField As Short
        
        Private tpDebitoFieldSpecified As Boolean
        
        Private tpDevedorField As Short
        
        Private tpDevedorFieldSpecified As Boolean
        
        ''' <summary>
        ''' The Double amounts begin here. A Double stores binary fractions, so most decimal amounts
        ''' are held only approximately. For example, 0.1 + 0.2 evaluates to 0.30000000000000004, so
        ''' comparing two amounts with = can give False even when their decimal forms look equal.
        ''' </summary>
        Private vlorLeilaoQuinhaoCrdField As Double
        
        Private vlorLeilaoQuinhaoCrdFieldSpecified As Boolean
        
        Private vlrDiariaAte30diasField As Double
        
        Private vlrDiariaAte30diasFieldSpecified As Boolean
        
        Private vlrDiariaAte90diasField As Double
        
        Private vlrDiariaAte90diasFieldSpecified As Boolean
        
        Private vlrDiariaCalmetecField As Double
        
        Private vlrDiariaCalmetecFieldSpecified As Boolean
        
        Private vlrDiariaDevedorField As Double
        
        Private vlrDiariaDevedorFieldSpecified As Boolean
        
        Private vlrDiariaMais90diasField As Double
        
        Private vlrDiariaMais90diasFieldSpecified As Boolean
        
        Private vlrLeilaoDebitoPropField As Double
        
        Private vlrLeilaoDebitoPropFieldSpecified As Boolean
        
        Private vlrLeilaoQuinthaoCalmetecField As Double
        
        Private vlrLeilaoQuinthaoCalmetecFieldSpecified As Boolean
        
        Private vlrLeilaoRemocaoField As Double
        
        Private vlrLeilaoRemocaoFieldSpecified As Boolean
        
        Private vlrLeilaoRemocaoAdicionalField As Double
        
        Private vlrLeilaoRemocaoAdicionalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored exactly as received or assigned. Nothing in this class derives it from the other
        ''' amounts, so it is not kept consistent with them when they change.
        ''' </summary>
        Private vlrLeilaoTotalDebitoField As Double
        
        Private vlrLeilaoTotalDebitoFieldSpecified As Boolean
        
        Private vlrMultaNaoPrescritaField As Double
        
        Private vlrMultaNaoPrescritaFieldSpecified As Boolean
        
        Private vlrMultaPrescritaField As Double
        
        Private vlrMultaPrescritaFieldSpecified As Boolean
        
        Private vlrRemocaoField As Double
        
        Private vlrRemocaoFieldSpecified As Boolean
        
        Private vlroLeilaoDiariaDevedorField As Double
        
        ''' <summary>
        ''' Like every private field here, it is reached only through its public property.
        ''' XmlSerializer works on public members, so it never touches the field directly.
        ''' </summary>
        Private vlroLeilaoDiariaDevedorFieldSpecified As Boolean
        
        ''' <summary>
        ''' Raised by every setter, Specified flags included, even when the new value equals the old
        ''' one. XmlSerializer fills the object through these setters, so listeners also fire once
        ''' per element while a reply is being read.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The Order values 0 to 32 fix the element sequence the schema expects. Once one member
        ''' carries Order, XmlSerializer requires it on every serialized member, so a new property
        ''' needs its own Order or serialization fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                ' Returns the stored reference itself. A caller that edits the returned
                ' controlePropriedadesOrg changes what this instance will serialize, and no
                ' PropertyChanged is raised for controlePropriedades.
                Return Me.controlePropriedadesField
            End Get
            Set
                ' The field is assigned before the notification is raised, so handlers that read
                ' the property see the new value. If a handler throws, the assignment has already
                ' happened and stays.
                Me.controlePropriedadesField = value
                ' This literal must match the property name exactly, because binding listeners
                ' compare on it. Renaming the property without changing the string stops updates
                ' without any error.
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        ''' <summary>
        ''' Form Unqualified writes and reads this element in no namespace, even though the class is
        ''' bound to the namespace in its XmlType attribute. If a reply's child elements carry that
        ''' namespace, they do not match these members. XmlSerializer then treats them as unknown
        ''' and leaves the members at their defaults.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Nothing on a new instance and after reading a reply that had no dadosSessao
                ' element, so a caller must check for Nothing before reading members of the
                ' result.
                Return Me.dadosSessaoField
            End Get
            Set
                ' Assigning Nothing is accepted. The next serialization then leaves the
                ' dadosSessao element out.
                Me.dadosSessaoField = value
                ' PropertyChangedEventArgs carries only the name, not the old or new value. A
                ' handler must read dadosSessao back to learn what was set.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' With no DataType given, a Date is written as an xs:dateTime value, which carries both
        ''' the date and the time of day.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dtApuracao() As Date
            Get
                ' Date is a value type, so the caller gets its own copy. The stored date changes
                ' only through the setter.
                Return Me.dtApuracaoField
            End Get
            Set
                ' No range or Kind check is made, and the Date is stored as passed. Any conversion
                ' between local time and UTC is left to the caller before assigning.
                Me.dtApuracaoField = value
                ' Setting the date and then dtApuracaoSpecified = True raises two events in that
                ' order. A handler reacting to the first still sees the flag as False if it was
                ' False before.
                Me.RaisePropertyChanged("dtApuracao")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still pairs it with
        ''' dtApuracao by the name pattern member plus "Specified". If either name is renamed, the
        ''' pairing is lost and the element is then always written, default value included.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtApuracaoSpecified() As Boolean
            Get
                Return Me.dtApuracaoFieldSpecified
            End Get
            Set
                ' Changing the flag raises its own notification, separate from the one for
                ' dtApuracao. A listener tracking presence must watch the ...Specified name.
                Me.dtApuracaoFieldSpecified = value
                Me.RaisePropertyChanged("dtApuracaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes Integer values in invariant form. For example, 1500 goes out as
        ''' 1500 with no group separator, whatever the thread culture.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntTotalDebito() As Integer
            Get
                ' Returns 0 on a new instance and when the reply omitted the element.
                Return Me.nroIntTotalDebitoField
            End Get
            Set
                ' Negative numbers are stored as given; the setter validates nothing.
                Me.nroIntTotalDebitoField = value
                Me.RaisePropertyChanged("nroIntTotalDebito")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: setting nroIntTotalDebito = 42 alone sends no element for it. Setting this flag
        ''' to True as well writes an nroIntTotalDebito element holding 42.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTotalDebitoSpecified() As Boolean
            Get
                Return Me.nroIntTotalDebitoFieldSpecified
            End Get
            Set
                ' Setting the flag back to False without touching the value drops the element from
                ' the next serialization. The getter for nroIntTotalDebito keeps returning the old
                ' number.
                Me.nroIntTotalDebitoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTotalDebitoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' On read, a missing otrResponsavel element leaves Nothing, while an empty element yields
        ''' an empty string, so callers can tell an absent value from an empty one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property otrResponsavel() As String
            Get
                ' Returns Nothing on a new instance.
                Return Me.otrResponsavelField
            End Get
            Set
                ' No trimming or length check is done. XmlSerializer escapes characters such as &
                ' and < on write and restores them on read, so the stored text is the plain value.
                Me.otrResponsavelField = value
                Me.RaisePropertyChanged("otrResponsavel")
            End Set
        End Property
        
        ''' <summary>
        ''' Counts are Integer. A reply value outside Int32 range makes deserialization of the whole
        ''' object fail rather than clamp.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property qtdDiariaAte30dias() As Integer
            Get
                ' Returns 0 both for a reply that held 0 and for one that lacked the element. Only
                ' qtdDiariaAte30diasSpecified separates the two.
                Return Me.qtdDiariaAte30diasField
            End Get
            Set
                ' A negative count is stored as given.
                Me.qtdDiariaAte30diasField = value
                Me.RaisePropertyChanged("qtdDiariaAte30dias")
            End Set
        End Property
        
        ''' <summary>
        ''' The count flags are independent of one another, so a request can send any subset of the
        ''' counts. For example, setting only qtdRemocaoSpecified to True sends qtdRemocao alone.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdDiariaAte30diasSpecified() As Boolean
            Get
                Return Me.qtdDiariaAte30diasFieldSpecified
            End Get
            Set
                Me.qtdDiariaAte30diasFieldSpecified = value
                Me.RaisePropertyChanged("qtdDiariaAte30diasSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' When qtdDiariaAte30diasSpecified is False, the output skips Order 5, and this element
        ''' directly follows whichever earlier element was written. The relative order of the rest
        ''' stays fixed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property qtdDiariaAte90dias() As Integer
            Get
                ' If a reply's element text is not a valid integer, such as "abc", Deserialize
                ' throws InvalidOperationException for the whole object instead of leaving this
                ' count at 0.
                Return Me.qtdDiariaAte90diasField
            End Get
            Set
                Me.qtdDiariaAte90diasField = value
                Me.RaisePropertyChanged("qtdDiariaAte90dias")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdDiariaAte90diasSpecified() As Boolean
            Get
                Return Me.qtdDiariaAte90diasFieldSpecified
            End Get
            Set
                Me.qtdDiariaAte90diasFieldSpecified = value
                Me.RaisePropertyChanged("qtdDiariaAte90diasSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The position in the XML comes from Order:=7 alone. Moving this property block elsewhere
        ''' in the class changes nothing on the wire, while changing the number does.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property qtdDiariaCalmetec() As Integer
            Get
                Return Me.qtdDiariaCalmetecField
            End Get
            Set
                Me.qtdDiariaCalmetecField = value
                Me.RaisePropertyChanged("qtdDiariaCalmetec")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdDiariaCalmetecSpecified() As Boolean
            Get
                Return Me.qtdDiariaCalmetecFieldSpecified
            End Get
            Set
                Me.qtdDiariaCalmetecFieldSpecified = value
                Me.RaisePropertyChanged("qtdDiariaCalmetecSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 8 sits between qtdDiariaCalmetec at 7 and qtdDiariaMais90dias at 9. Order takes
        ''' whole numbers only, so a new element placed here needs the later members renumbered.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property qtdDiariaDevedor() As Integer
            Get
                Return Me.qtdDiariaDevedorField
            End Get
            Set
                Me.qtdDiariaDevedorField = value
                Me.RaisePropertyChanged("qtdDiariaDevedor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdDiariaDevedorSpecified() As Boolean
            Get
                Return Me.qtdDiariaDevedorFieldSpecified
            End Get
            Set
                Me.qtdDiariaDevedorFieldSpecified = value
                Me.RaisePropertyChanged("qtdDiariaDevedorSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property qtdDiariaMais90dias() As Integer
            Get
                Return Me.qtdDiariaMais90diasField
            End Get
            Set
                Me.qtdDiariaMais90diasField = value
                Me.RaisePropertyChanged("qtdDiariaMais90dias")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdDiariaMais90diasSpecified() As Boolean
            Get
                Return Me.qtdDiariaMais90diasFieldSpecified
            End Get
            Set
                Me.qtdDiariaMais90diasFieldSpecified = value
                Me.RaisePropertyChanged("qtdDiariaMais90diasSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A count of 0 with its flag True is written as an element holding 0, which differs on the
        ''' wire from leaving the element out with the flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property qtdLeilaoVeiculo() As Integer
            Get
                Return Me.qtdLeilaoVeiculoField
            End Get
            Set
                Me.qtdLeilaoVeiculoField = value
                Me.RaisePropertyChanged("qtdLeilaoVeiculo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdLeilaoVeiculoSpecified() As Boolean
            Get
                Return Me.qtdLeilaoVeiculoFieldSpecified
            End Get
            Set
                Me.qtdLeilaoVeiculoFieldSpecified = value
                Me.RaisePropertyChanged("qtdLeilaoVeiculoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' qtdMultaNaoPrescrita at Order 11 and qtdMultaPrescrita at Order 12 are separate elements
        ''' with separate flags. Specifying one does not send the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property qtdMultaNaoPrescrita() As Integer
            Get
                Return Me.qtdMultaNaoPrescritaField
            End Get
            Set
                Me.qtdMultaNaoPrescritaField = value
                Me.RaisePropertyChanged("qtdMultaNaoPrescrita")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdMultaNaoPrescritaSpecified() As Boolean
            Get
                Return Me.qtdMultaNaoPrescritaFieldSpecified
            End Get
            Set
                Me.qtdMultaNaoPrescritaFieldSpecified = value
                Me.RaisePropertyChanged("qtdMultaNaoPrescritaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property qtdMultaPrescrita() As Integer
            Get
                Return Me.qtdMultaPrescritaField
            End Get
            Set
                Me.qtdMultaPrescritaField = value
                Me.RaisePropertyChanged("qtdMultaPrescrita")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdMultaPrescritaSpecified() As Boolean
            Get
                Return Me.qtdMultaPrescritaFieldSpecified
            End Get
            Set
                Me.qtdMultaPrescritaFieldSpecified = value
                Me.RaisePropertyChanged("qtdMultaPrescritaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This count and vlrRemocao at Order 31 are not linked in code. Setting one does not
        ''' change the other or its flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property qtdRemocao() As Integer
            Get
                Return Me.qtdRemocaoField
            End Get
            Set
                Me.qtdRemocaoField = value
                Me.RaisePropertyChanged("qtdRemocao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdRemocaoSpecified() As Boolean
            Get
                Return Me.qtdRemocaoFieldSpecified
            End Get
            Set
                Me.qtdRemocaoFieldSpecified = value
                Me.RaisePropertyChanged("qtdRemocaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property qtdVeiculoDeposito() As Integer
            Get
                Return Me.qtdVeiculoDepositoField
            End Get
            Set
                Me.qtdVeiculoDepositoField = value
                Me.RaisePropertyChanged("qtdVeiculoDeposito")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdVeiculoDepositoSpecified() As Boolean
            Get
                Return Me.qtdVeiculoDepositoFieldSpecified
            End Get
            Set
                Me.qtdVeiculoDepositoFieldSpecified = value
                Me.RaisePropertyChanged("qtdVeiculoDepositoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 15 is the last Integer count. tpDebito and tpDevedor follow at Orders 16 and 17.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property qtdVeiculoMulta() As Integer
            Get
                Return Me.qtdVeiculoMultaField
            End Get
            Set
                Me.qtdVeiculoMultaField = value
                Me.RaisePropertyChanged("qtdVeiculoMulta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdVeiculoMultaSpecified() As Boolean
            Get
                Return Me.qtdVeiculoMultaFieldSpecified
            End Get
            Set
                Me.qtdVeiculoMultaFieldSpecified = value
                Me.RaisePropertyChanged("qtdVeiculoMultaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' tpDebito and tpDevedor are Short. A reply value outside -32768 to 32767 makes
        ''' deserialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property tpDebito() As Short
            Get
                ' Returns 0 when the element is absent. A reply can also send 0 as a real value,
                ' so read tpDebitoSpecified before relying on the code.
                Return Me.tpDebitoField
            End Get
            Set
                ' Any Short is accepted; it is not checked against a fixed set of codes.
                Me.tpDebitoField = value
                Me.RaisePropertyChanged("tpDebito")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpDebitoSpecified() As Boolean
            Get
                Return Me.tpDebitoFieldSpecified
            End Get
            Set
                Me.tpDebitoFieldSpecified = value
                Me.RaisePropertyChanged("tpDebitoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property tpDevedor() As Short
            Get
                Return Me.tpDevedorField
            End Get
            Set
                ' Like tpDebito, any Short is stored unchecked, and its flag must be set
                ' separately for the value to be sent.
                Me.tpDevedorField = value
                Me.RaisePropertyChanged("tpDevedor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpDevedorSpecified() As Boolean
            Get
                Return Me.tpDevedorFieldSpecified
            End Get
            Set
                Me.tpDevedorFieldSpecified = value
                Me.RaisePropertyChanged("tpDevedorSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 18 begins the Double amounts, which run to Order 32. XmlSerializer writes a Double
        ''' in invariant form with a dot as the decimal separator, such as 1234.5, whatever the
        ''' thread culture.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property vlorLeilaoQuinhaoCrd() As Double
            Get
                Return Me.vlorLeilaoQuinhaoCrdField
            End Get
            Set
                ' The setter accepts NaN and the infinities. XmlSerializer writes them as NaN, INF
                ' and -INF and reads those same forms back.
                Me.vlorLeilaoQuinhaoCrdField = value
                Me.RaisePropertyChanged("vlorLeilaoQuinhaoCrd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlorLeilaoQuinhaoCrdSpecified() As Boolean
            Get
                Return Me.vlorLeilaoQuinhaoCrdFieldSpecified
            End Get
            Set
                Me.vlorLeilaoQuinhaoCrdFieldSpecified = value
                Me.RaisePropertyChanged("vlorLeilaoQuinhaoCrdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' No ElementName is set on any property, so each element takes its property's exact name,
        ''' letter case included. XML names are case sensitive, so a reply element spelled
        ''' vlrdiariaate30dias would not be read into this member.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property vlrDiariaAte30dias() As Double
            Get
                Return Me.vlrDiariaAte30diasField
            End Get
            Set
                Me.vlrDiariaAte30diasField = value
                Me.RaisePropertyChanged("vlrDiariaAte30dias")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrDiariaAte30diasSpecified() As Boolean
            Get
                Return Me.vlrDiariaAte30diasFieldSpecified
            End Get
            Set
                Me.vlrDiariaAte30diasFieldSpecified = value
                Me.RaisePropertyChanged("vlrDiariaAte30diasSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property vlrDiariaAte90dias() As Double
            Get
                Return Me.vlrDiariaAte90diasField
            End Get
            Set
                Me.vlrDiariaAte90diasField = value
                Me.RaisePropertyChanged("vlrDiariaAte90dias")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this flag does not reset or validate vlrDiariaAte90dias. Whatever Double the
        ''' field holds at that moment is what gets written, including 0.0 if nothing was assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrDiariaAte90diasSpecified() As Boolean
            Get
                Return Me.vlrDiariaAte90diasFieldSpecified
            End Get
            Set
                Me.vlrDiariaAte90diasFieldSpecified = value
                Me.RaisePropertyChanged("vlrDiariaAte90diasSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property vlrDiariaCalmetec() As Double
            Get
                Return Me.vlrDiariaCalmetecField
            End Get
            Set
                Me.vlrDiariaCalmetecField = value
                Me.RaisePropertyChanged("vlrDiariaCalmetec")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrDiariaCalmetecSpecified() As Boolean
            Get
                Return Me.vlrDiariaCalmetecFieldSpecified
            End Get
            Set
                Me.vlrDiariaCalmetecFieldSpecified = value
                Me.RaisePropertyChanged("vlrDiariaCalmetecSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' vlrDiariaDevedor at Order 22 and qtdDiariaDevedor at Order 8 are independent members, so
        ''' a reply may carry either one without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property vlrDiariaDevedor() As Double
            Get
                Return Me.vlrDiariaDevedorField
            End Get
            Set
                Me.vlrDiariaDevedorField = value
                Me.RaisePropertyChanged("vlrDiariaDevedor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrDiariaDevedorSpecified() As Boolean
            Get
                Return Me.vlrDiariaDevedorFieldSpecified
            End Get
            Set
                Me.vlrDiariaDevedorFieldSpecified = value
                Me.RaisePropertyChanged("vlrDiariaDevedorSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property vlrDiariaMais90dias() As Double
            Get
                Return Me.vlrDiariaMais90diasField
            End Get
            Set
                Me.vlrDiariaMais90diasField = value
                Me.RaisePropertyChanged("vlrDiariaMais90dias")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrDiariaMais90diasSpecified() As Boolean
            Get
                Return Me.vlrDiariaMais90diasFieldSpecified
            End Get
            Set
                Me.vlrDiariaMais90diasFieldSpecified = value
                Me.RaisePropertyChanged("vlrDiariaMais90diasSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' As with every amount, a reply value that is not a valid number makes Deserialize throw
        ''' InvalidOperationException for the whole object.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property vlrLeilaoDebitoProp() As Double
            Get
                Return Me.vlrLeilaoDebitoPropField
            End Get
            Set
                Me.vlrLeilaoDebitoPropField = value
                Me.RaisePropertyChanged("vlrLeilaoDebitoProp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrLeilaoDebitoPropSpecified() As Boolean
            Get
                Return Me.vlrLeilaoDebitoPropFieldSpecified
            End Get
            Set
                Me.vlrLeilaoDebitoPropFieldSpecified = value
                Me.RaisePropertyChanged("vlrLeilaoDebitoPropSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' With no ElementName given, the element on the wire is named vlrLeilaoQuinthaoCalmetec,
        ''' spelled exactly this way. Renaming the property renames the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property vlrLeilaoQuinthaoCalmetec() As Double
            Get
                Return Me.vlrLeilaoQuinthaoCalmetecField
            End Get
            Set
                Me.vlrLeilaoQuinthaoCalmetecField = value
                Me.RaisePropertyChanged("vlrLeilaoQuinthaoCalmetec")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrLeilaoQuinthaoCalmetecSpecified() As Boolean
            Get
                Return Me.vlrLeilaoQuinthaoCalmetecFieldSpecified
            End Get
            Set
                Me.vlrLeilaoQuinthaoCalmetecFieldSpecified = value
                Me.RaisePropertyChanged("vlrLeilaoQuinthaoCalmetecSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' vlrLeilaoRemocao at Order 26 and vlrLeilaoRemocaoAdicional at Order 27 each have their
        ''' own flag. Sending one does not send the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property vlrLeilaoRemocao() As Double
            Get
                Return Me.vlrLeilaoRemocaoField
            End Get
            Set
                Me.vlrLeilaoRemocaoField = value
                Me.RaisePropertyChanged("vlrLeilaoRemocao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrLeilaoRemocaoSpecified() As Boolean
            Get
                Return Me.vlrLeilaoRemocaoFieldSpecified
            End Get
            Set
                Me.vlrLeilaoRemocaoFieldSpecified = value
                Me.RaisePropertyChanged("vlrLeilaoRemocaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property vlrLeilaoRemocaoAdicional() As Double
            Get
                Return Me.vlrLeilaoRemocaoAdicionalField
            End Get
            Set
                Me.vlrLeilaoRemocaoAdicionalField = value
                Me.RaisePropertyChanged("vlrLeilaoRemocaoAdicional")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrLeilaoRemocaoAdicionalSpecified() As Boolean
            Get
                Return Me.vlrLeilaoRemocaoAdicionalFieldSpecified
            End Get
            Set
                Me.vlrLeilaoRemocaoAdicionalFieldSpecified = value
                Me.RaisePropertyChanged("vlrLeilaoRemocaoAdicionalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 28. This amount is written only as stored. Changing any of the other amounts does
        ''' not update it, and setting it does not change them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property vlrLeilaoTotalDebito() As Double
            Get
                Return Me.vlrLeilaoTotalDebitoField
            End Get
            Set
                Me.vlrLeilaoTotalDebitoField = value
                Me.RaisePropertyChanged("vlrLeilaoTotalDebito")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrLeilaoTotalDebitoSpecified() As Boolean
            Get
                Return Me.vlrLeilaoTotalDebitoFieldSpecified
            End Get
            Set
                Me.vlrLeilaoTotalDebitoFieldSpecified = value
                Me.RaisePropertyChanged("vlrLeilaoTotalDebitoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' vlrMultaNaoPrescrita at Order 29 and vlrMultaPrescrita at Order 30 are independent
        ''' amounts with independent flags.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property vlrMultaNaoPrescrita() As Double
            Get
                Return Me.vlrMultaNaoPrescritaField
            End Get
            Set
                Me.vlrMultaNaoPrescritaField = value
                Me.RaisePropertyChanged("vlrMultaNaoPrescrita")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrMultaNaoPrescritaSpecified() As Boolean
            Get
                Return Me.vlrMultaNaoPrescritaFieldSpecified
            End Get
            Set
                Me.vlrMultaNaoPrescritaFieldSpecified = value
                Me.RaisePropertyChanged("vlrMultaNaoPrescritaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property vlrMultaPrescrita() As Double
            Get
                Return Me.vlrMultaPrescritaField
            End Get
            Set
                Me.vlrMultaPrescritaField = value
                Me.RaisePropertyChanged("vlrMultaPrescrita")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrMultaPrescritaSpecified() As Boolean
            Get
                Return Me.vlrMultaPrescritaFieldSpecified
            End Get
            Set
                Me.vlrMultaPrescritaFieldSpecified = value
                Me.RaisePropertyChanged("vlrMultaPrescritaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 31. vlrRemocao and the count qtdRemocao are read and written separately, and no
        ''' code here relates one to the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property vlrRemocao() As Double
            Get
                Return Me.vlrRemocaoField
            End Get
            Set
                Me.vlrRemocaoField = value
                Me.RaisePropertyChanged("vlrRemocao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrRemocaoSpecified() As Boolean
            Get
                Return Me.vlrRemocaoFieldSpecified
            End Get
            Set
                Me.vlrRemocaoFieldSpecified = value
                Me.RaisePropertyChanged("vlrRemocaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 32 is the highest number in use, so a property appended after this one needs Order
        ''' 33 to be written last.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property vlroLeilaoDiariaDevedor() As Double
            Get
                Return Me.vlroLeilaoDiariaDevedorField
            End Get
            Set
                ' No rounding is applied here. XmlSerializer writes the Double with as many digits
                ' as it needs to read back the same value.
                Me.vlroLeilaoDiariaDevedorField = value
                Me.RaisePropertyChanged("vlroLeilaoDiariaDevedor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlroLeilaoDiariaDevedorSpecified() As Boolean
            Get
                Return Me.vlroLeilaoDiariaDevedorFieldSpecified
            End Get
            Set
                ' Once this flag is True, the amount at Order 32 is written after every other
                ' element whose value or flag puts it in the output.
                Me.vlroLeilaoDiariaDevedorFieldSpecified = value
                Me.RaisePropertyChanged("vlroLeilaoDiariaDevedorSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Protected, so derived types can raise notifications under other names. Handlers run
        ''' synchronously on the thread that calls the setter. Setting properties from a service
        ''' callback thread therefore runs Windows Forms binding handlers on that thread, not the UI
        ''' thread.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed. A
            ' new PropertyChangedEventArgs is built on each call, and an exception thrown by a
            ' handler propagates out of the setter that called this.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
