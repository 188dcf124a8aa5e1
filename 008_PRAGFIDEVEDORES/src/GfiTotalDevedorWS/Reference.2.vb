' Defines three XML-serializable data classes whose properties XmlSerializer maps to child
' elements of one XML namespace, for exchange with a web service. listaMaioresDevedores holds one
' maioresDevedoresED in its arg0 element, and maioresDevedoresED holds a sessionED in dadosSessao,
' so a full message nests session data two levels deep. Every property setter first stores the
' value and then raises PropertyChanged with the property's name, so listeners see each assignment
' as it happens. Value-type members that have a companion Specified flag are written only while
' that flag is True, and the flag is never set by assigning the value itself.
Namespace GfiTotalDevedorWS

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://totaldevedor.gfi.det.teltalix.com/")>  _
    Public Class maioresDevedoresED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing storage for one maioresDevedoresED element. Every value-type field in this class
        ''' has a companion Specified flag; only dadosSessao and nome, which are reference types,
        ''' have none. XmlSerializer reads and writes the public properties below, not these fields,
        ''' so the element names come from the property names.
        ''' </summary>
        Private cpfcgcField As Long

        ''' <summary>
        ''' XmlSerializer treats a Boolean member named after another member plus "Specified" as
        ''' that member's presence flag. On write, cpfcgc is emitted only when this is True. On
        ''' read, the flag is set to True when a cpfcgc element is found. Setting cpfcgc = 123 while
        ''' this stays False sends no cpfcgc element at all.
        ''' </summary>
        Private cpfcgcFieldSpecified As Boolean

        ''' <summary>
        ''' Reference to the nested session data, with no Specified flag. When this is Nothing the
        ''' element is left out of the output. When the incoming element is absent, the field stays
        ''' Nothing after reading.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Double fields such as this one are written by XmlSerializer in culture-invariant form. A
        ''' value of 1234.5 is therefore written as "1234.5", whatever decimal separator the
        ''' machine's culture uses.
        ''' </summary>
        Private diariasDevedorField As Double

        Private diariasDevedorFieldSpecified As Boolean

        ''' <summary>
        ''' The element name is taken from the exact spelling diarisCalmetec. Renaming the property
        ''' changes the element the serializer reads and writes, unless an explicit element name is
        ''' supplied in the attribute.
        ''' </summary>
        Private diarisCalmetecField As Double

        Private diarisCalmetecFieldSpecified As Boolean

        Private dividaLeilaoField As Double

        Private dividaLeilaoFieldSpecified As Boolean

        ''' <summary>
        ''' fim and inicio are 32-bit integers. An incoming value outside the Int32 range makes
        ''' deserialization of the whole object throw, not just this field.
        ''' </summary>
        Private fimField As Integer

        Private fimFieldSpecified As Boolean

        Private inicioField As Integer

        Private inicioFieldSpecified As Boolean

        Private multasCalmetecField As Double

        Private multasCalmetecFieldSpecified As Boolean

        Private multasCalmetecPrescritasField As Double

        Private multasCalmetecPrescritasFieldSpecified As Boolean

        Private multasOutrosField As Double

        Private multasOutrosFieldSpecified As Boolean

        Private multasOutrosPrescritasField As Double

        Private multasOutrosPrescritasFieldSpecified As Boolean

        ''' <summary>
        ''' nome has no Specified flag. A Nothing value omits the element on write, and an absent
        ''' element leaves it Nothing on read.
        ''' </summary>
        Private nomeField As String

        Private ordemField As Integer

        Private ordemFieldSpecified As Boolean

        ''' <summary>
        ''' Boolean fields paired with a Specified flag have three states on the wire: absent (flag
        ''' False), false and true. A received false and an absent element both leave this field
        ''' False, so only the flag tells them apart.
        ''' </summary>
        Private parametroDepositoField As Boolean

        Private parametroDepositoFieldSpecified As Boolean

        Private parametroLeilaoField As Boolean

        Private parametroLeilaoFieldSpecified As Boolean

        Private parametroMultaField As Boolean

        Private parametroMultaFieldSpecified As Boolean

        Private parametroQuantidadeField As Integer

        Private parametroQuantidadeFieldSpecified As Boolean

        ''' <summary>
        ''' The three qtdDiaria counts and the three vlrDiaria amounts are independent stored
        ''' values. Nothing in this class multiplies, sums or cross-checks them.
        ''' </summary>
        Private qtdDiariaAte30diasField As Integer

        Private qtdDiariaAte30diasFieldSpecified As Boolean

        Private qtdDiariaAte90diasField As Integer

        Private qtdDiariaAte90diasFieldSpecified As Boolean

        Private qtdDiariaMais90diasField As Integer

        Private qtdDiariaMais90diasFieldSpecified As Boolean

        Private remocaoField As Double

        Private remocaoFieldSpecified As Boolean

        ''' <summary>
        ''' total is stored as given. This class never adds diariasDevedor, the multas amounts,
        ''' dividaLeilao or remocao into it. A caller that changes one of those must also set total
        ''' (and totalSpecified) for the figures to agree.
        ''' </summary>
        Private totalField As Double

        Private totalFieldSpecified As Boolean

        Private vlrDiariaAte30diasField As Double

        Private vlrDiariaAte30diasFieldSpecified As Boolean

        Private vlrDiariaAte90diasField As Double

        Private vlrDiariaAte90diasFieldSpecified As Boolean

        Private vlrDiariaMais90diasField As Double

        Private vlrDiariaMais90diasFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cpfcgc() As Long
            Get
                ' cpfcgc is a Long, so a value that arrives as text loses any leading zeros:
                ' "00123" is read as 123 and written back as "123". Text outside the 64-bit range
                ' fails deserialization.
                Return Me.cpfcgcField
            End Get
            Set
                ' The field is assigned before the notification, so a PropertyChanged handler that
                ' reads cpfcgc already sees the new value. The event fires on every assignment,
                ' even when the value is unchanged.
                Me.cpfcgcField = value
                Me.RaisePropertyChanged("cpfcgc")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfcgcSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag from being written as an element of its own. Its only
                ' role in XML is to decide whether cpfcgc is written.
                Return Me.cpfcgcFieldSpecified
            End Get
            Set
                Me.cpfcgcFieldSpecified = value
                ' The flag raises its own notification under the name cpfcgcSpecified. A listener
                ' watching only cpfcgc is not told when the value is switched in or out of
                ' serialization.
                Me.RaisePropertyChanged("cpfcgcSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Order values fix the sequence of child elements on write. When any member of a
                ' type uses Order, XmlSerializer requires every serialized member of that type to
                ' carry one, so a new property added here needs an Order too.
                Return Me.dadosSessaoField
            End Get
            Set
                ' The reference is stored without copying, so later edits through the caller's
                ' sessionED object are visible here. PropertyChanged fires only when the reference
                ' is reassigned, not when properties inside the session object change.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property diariasDevedor() As Double
            Get
                ' diariasDevedor is written only when diariasDevedorSpecified is True. An incoming
                ' message without it leaves 0 here, the same as an explicit 0; the flag is what
                ' tells the two apart.
                Return Me.diariasDevedorField
            End Get
            Set
                Me.diariasDevedorField = value
                Me.RaisePropertyChanged("diariasDevedor")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property diariasDevedorSpecified() As Boolean
            Get
                Return Me.diariasDevedorFieldSpecified
            End Get
            Set
                Me.diariasDevedorFieldSpecified = value
                Me.RaisePropertyChanged("diariasDevedorSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property diarisCalmetec() As Double
            Get
                Return Me.diarisCalmetecField
            End Get
            Set
                Me.diarisCalmetecField = value
                Me.RaisePropertyChanged("diarisCalmetec")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property diarisCalmetecSpecified() As Boolean
            Get
                Return Me.diarisCalmetecFieldSpecified
            End Get
            Set
                Me.diarisCalmetecFieldSpecified = value
                Me.RaisePropertyChanged("diarisCalmetecSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dividaLeilao() As Double
            Get
                Return Me.dividaLeilaoField
            End Get
            Set
                Me.dividaLeilaoField = value
                Me.RaisePropertyChanged("dividaLeilao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dividaLeilaoSpecified() As Boolean
            Get
                Return Me.dividaLeilaoFieldSpecified
            End Get
            Set
                Me.dividaLeilaoFieldSpecified = value
                Me.RaisePropertyChanged("dividaLeilaoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property fim() As Integer
            Get
                ' fim has Order 5 and inicio has Order 6, so fim is written before inicio.
                ' Incoming XML must follow the same order.
                Return Me.fimField
            End Get
            Set
                Me.fimField = value
                Me.RaisePropertyChanged("fim")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property fimSpecified() As Boolean
            Get
                Return Me.fimFieldSpecified
            End Get
            Set
                Me.fimFieldSpecified = value
                Me.RaisePropertyChanged("fimSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property inicio() As Integer
            Get
                Return Me.inicioField
            End Get
            Set
                ' The setter does not compare inicio with fim. Any pair of values is accepted and
                ' sent as given.
                Me.inicioField = value
                Me.RaisePropertyChanged("inicio")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property inicioSpecified() As Boolean
            Get
                Return Me.inicioFieldSpecified
            End Get
            Set
                Me.inicioFieldSpecified = value
                Me.RaisePropertyChanged("inicioSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property multasCalmetec() As Double
            Get
                ' multasCalmetec, multasCalmetecPrescritas, multasOutros and
                ' multasOutrosPrescritas are four separate amounts, each with its own Specified
                ' flag. Setting one does not mark any of the others for output.
                Return Me.multasCalmetecField
            End Get
            Set
                Me.multasCalmetecField = value
                Me.RaisePropertyChanged("multasCalmetec")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property multasCalmetecSpecified() As Boolean
            Get
                Return Me.multasCalmetecFieldSpecified
            End Get
            Set
                Me.multasCalmetecFieldSpecified = value
                Me.RaisePropertyChanged("multasCalmetecSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property multasCalmetecPrescritas() As Double
            Get
                Return Me.multasCalmetecPrescritasField
            End Get
            Set
                Me.multasCalmetecPrescritasField = value
                Me.RaisePropertyChanged("multasCalmetecPrescritas")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property multasCalmetecPrescritasSpecified() As Boolean
            Get
                Return Me.multasCalmetecPrescritasFieldSpecified
            End Get
            Set
                Me.multasCalmetecPrescritasFieldSpecified = value
                Me.RaisePropertyChanged("multasCalmetecPrescritasSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property multasOutros() As Double
            Get
                Return Me.multasOutrosField
            End Get
            Set
                Me.multasOutrosField = value
                Me.RaisePropertyChanged("multasOutros")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property multasOutrosSpecified() As Boolean
            Get
                Return Me.multasOutrosFieldSpecified
            End Get
            Set
                Me.multasOutrosFieldSpecified = value
                Me.RaisePropertyChanged("multasOutrosSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property multasOutrosPrescritas() As Double
            Get
                Return Me.multasOutrosPrescritasField
            End Get
            Set
                Me.multasOutrosPrescritasField = value
                Me.RaisePropertyChanged("multasOutrosPrescritas")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property multasOutrosPrescritasSpecified() As Boolean
            Get
                Return Me.multasOutrosPrescritasFieldSpecified
            End Get
            Set
                Me.multasOutrosPrescritasFieldSpecified = value
                Me.RaisePropertyChanged("multasOutrosPrescritasSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                ' Assigning Nothing is allowed and removes the nome element from the next
                ' serialization. Listeners still receive a notification for it.
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property ordem() As Integer
            Get
                ' ordem is only written when ordemSpecified is True. Reading a message without an
                ' ordem element leaves 0 here.
                Return Me.ordemField
            End Get
            Set
                Me.ordemField = value
                Me.RaisePropertyChanged("ordem")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ordemSpecified() As Boolean
            Get
                Return Me.ordemFieldSpecified
            End Get
            Set
                Me.ordemFieldSpecified = value
                Me.RaisePropertyChanged("ordemSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property parametroDeposito() As Boolean
            Get
                ' The parametro Booleans are written as the XML boolean text "true" or "false". On
                ' read, XmlSerializer also accepts "1" and "0".
                Return Me.parametroDepositoField
            End Get
            Set
                Me.parametroDepositoField = value
                Me.RaisePropertyChanged("parametroDeposito")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property parametroDepositoSpecified() As Boolean
            Get
                Return Me.parametroDepositoFieldSpecified
            End Get
            Set
                Me.parametroDepositoFieldSpecified = value
                Me.RaisePropertyChanged("parametroDepositoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property parametroLeilao() As Boolean
            Get
                Return Me.parametroLeilaoField
            End Get
            Set
                Me.parametroLeilaoField = value
                Me.RaisePropertyChanged("parametroLeilao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property parametroLeilaoSpecified() As Boolean
            Get
                Return Me.parametroLeilaoFieldSpecified
            End Get
            Set
                Me.parametroLeilaoFieldSpecified = value
                Me.RaisePropertyChanged("parametroLeilaoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property parametroMulta() As Boolean
            Get
                Return Me.parametroMultaField
            End Get
            Set
                Me.parametroMultaField = value
                Me.RaisePropertyChanged("parametroMulta")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property parametroMultaSpecified() As Boolean
            Get
                Return Me.parametroMultaFieldSpecified
            End Get
            Set
                Me.parametroMultaFieldSpecified = value
                Me.RaisePropertyChanged("parametroMultaSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property parametroQuantidade() As Integer
            Get
                ' parametroQuantidade is an Integer, unlike the three parametro flags before it,
                ' and follows the same Specified rule for whether it is written.
                Return Me.parametroQuantidadeField
            End Get
            Set
                Me.parametroQuantidadeField = value
                Me.RaisePropertyChanged("parametroQuantidade")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property parametroQuantidadeSpecified() As Boolean
            Get
                Return Me.parametroQuantidadeFieldSpecified
            End Get
            Set
                Me.parametroQuantidadeFieldSpecified = value
                Me.RaisePropertyChanged("parametroQuantidadeSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property qtdDiariaAte30dias() As Integer
            Get
                ' Counts are stored as Integer with no range check. A negative value is accepted
                ' and sent unchanged.
                Return Me.qtdDiariaAte30diasField
            End Get
            Set
                Me.qtdDiariaAte30diasField = value
                Me.RaisePropertyChanged("qtdDiariaAte30dias")
            End Set
        End Property

        '''<remarks/>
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

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property qtdDiariaAte90dias() As Integer
            Get
                Return Me.qtdDiariaAte90diasField
            End Get
            Set
                Me.qtdDiariaAte90diasField = value
                Me.RaisePropertyChanged("qtdDiariaAte90dias")
            End Set
        End Property

        '''<remarks/>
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

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property qtdDiariaMais90dias() As Integer
            Get
                Return Me.qtdDiariaMais90diasField
            End Get
            Set
                Me.qtdDiariaMais90diasField = value
                Me.RaisePropertyChanged("qtdDiariaMais90dias")
            End Set
        End Property

        '''<remarks/>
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

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property remocao() As Double
            Get
                Return Me.remocaoField
            End Get
            Set
                Me.remocaoField = value
                Me.RaisePropertyChanged("remocao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property remocaoSpecified() As Boolean
            Get
                Return Me.remocaoFieldSpecified
            End Get
            Set
                Me.remocaoFieldSpecified = value
                Me.RaisePropertyChanged("remocaoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property total() As Double
            Get
                ' Returns the stored total exactly as last assigned or read; it is not recomputed.
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
                Me.RaisePropertyChanged("total")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalSpecified() As Boolean
            Get
                Return Me.totalFieldSpecified
            End Get
            Set
                Me.totalFieldSpecified = value
                Me.RaisePropertyChanged("totalSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property vlrDiariaAte30dias() As Double
            Get
                ' The vlrDiaria amounts are Doubles, so decimal fractions such as 0.1 are held as
                ' binary approximations. Sums a caller builds from them can differ in the last
                ' digits from exact decimal arithmetic.
                Return Me.vlrDiariaAte30diasField
            End Get
            Set
                Me.vlrDiariaAte30diasField = value
                Me.RaisePropertyChanged("vlrDiariaAte30dias")
            End Set
        End Property

        '''<remarks/>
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

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property vlrDiariaAte90dias() As Double
            Get
                Return Me.vlrDiariaAte90diasField
            End Get
            Set
                Me.vlrDiariaAte90diasField = value
                Me.RaisePropertyChanged("vlrDiariaAte90dias")
            End Set
        End Property

        '''<remarks/>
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

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property vlrDiariaMais90dias() As Double
            Get
                ' With Order 24 this is the last child element written for a maioresDevedoresED.
                Return Me.vlrDiariaMais90diasField
            End Get
            Set
                Me.vlrDiariaMais90diasField = value
                Me.RaisePropertyChanged("vlrDiariaMais90dias")
            End Set
        End Property

        '''<remarks/>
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
        ''' A plain event. RaiseEvent does nothing when no handler is attached, so setters also run
        ''' on objects that nobody observes, such as ones created by the serializer while reading
        ''' XML.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Called by every setter in this class. Handlers run synchronously on the thread that made
        ''' the assignment, before the setter returns. The method is Protected, so a subclass can
        ''' raise notifications under names of its own.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://totaldevedor.gfi.det.teltalix.com/")>  _
    Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing storage for the session element nested in maioresDevedoresED.dadosSessao. Only
        ''' three value-type members here have Specified flags: SOE_NrDiasPrazoOpe, SOE_PrazoSis and
        ''' SOE_Usuario. SOE_CodOrganizacao, SOE_Matricula, SOE_TipoAutenticacao and
        ''' SOE_VerificaAutorizacao are always written, so a never-assigned instance still sends 0,
        ''' 0, 0 and false for them. Element names come from the property names (SES_..., SOE_...),
        ''' not from these field names.
        ''' </summary>
        Private sES_MensagemField As String

        Private sES_Nro_IPField As String

        ''' <summary>
        ''' Holds arbitrary objects. XmlSerializer writes each item with an xsi:type attribute
        ''' naming its runtime type, so items must be of types the serializer can handle without
        ''' extra type declarations, such as strings and primitive values.
        ''' </summary>
        Private sOE_AcoesField() As Object

        Private sOE_CodOrganizacaoField As Integer

        Private sOE_MatriculaField As Long

        Private sOE_MsgPrazoOpeField As String

        Private sOE_Nome_UsuarioField As String

        Private sOE_NrDiasPrazoOpeField As Integer

        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean

        ''' <summary>
        ''' The Date is written only while SOE_PrazoSisSpecified is True. This keeps the unassigned
        ''' default Date value off the wire.
        ''' </summary>
        Private sOE_PrazoSisField As Date

        Private sOE_PrazoSisFieldSpecified As Boolean

        Private sOE_SetorField As String

        Private sOE_SiglaOrganizacaoField As String

        Private sOE_SistemaField As String

        Private sOE_TicketField As String

        Private sOE_TipoAutenticacaoField As Integer

        Private sOE_UsuarioField As Integer

        Private sOE_UsuarioFieldSpecified As Boolean

        Private sOE_VerificaAutorizacaoField As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SES_Mensagem() As String
            Get
                Return Me.sES_MensagemField
            End Get
            Set
                Me.sES_MensagemField = value
                Me.RaisePropertyChanged("SES_Mensagem")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property SES_Nro_IP() As String
            Get
                Return Me.sES_Nro_IPField
            End Get
            Set
                Me.sES_Nro_IPField = value
                Me.RaisePropertyChanged("SES_Nro_IP")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property SOE_Acoes() As Object()
            Get
                ' The array is unwrapped: each item becomes its own SOE_Acoes element, with no
                ' container element around them. With IsNullable set, a Nothing item is written as
                ' an SOE_Acoes element marked xsi:nil, so it keeps its place in the sequence.
                Return Me.sOE_AcoesField
            End Get
            Set
                ' The array reference is stored as given. Replacing an item inside it raises no
                ' notification; only assigning a new array does.
                Me.sOE_AcoesField = value
                Me.RaisePropertyChanged("SOE_Acoes")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property SOE_CodOrganizacao() As Integer
            Get
                ' SOE_CodOrganizacao has no Specified flag, so it is always serialized. When it
                ' was never assigned, the element carries 0.
                Return Me.sOE_CodOrganizacaoField
            End Get
            Set
                Me.sOE_CodOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_CodOrganizacao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property SOE_Matricula() As Long
            Get
                Return Me.sOE_MatriculaField
            End Get
            Set
                ' SOE_Matricula is a Long with no Specified flag. It is always written, and any
                ' leading zeros in incoming text are lost when parsed.
                Me.sOE_MatriculaField = value
                Me.RaisePropertyChanged("SOE_Matricula")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property SOE_MsgPrazoOpe() As String
            Get
                Return Me.sOE_MsgPrazoOpeField
            End Get
            Set
                Me.sOE_MsgPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_MsgPrazoOpe")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property SOE_Nome_Usuario() As String
            Get
                Return Me.sOE_Nome_UsuarioField
            End Get
            Set
                Me.sOE_Nome_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Nome_Usuario")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property SOE_NrDiasPrazoOpe() As Integer
            Get
                ' SOE_NrDiasPrazoOpe is sent only while SOE_NrDiasPrazoOpeSpecified is True.
                ' Assigning a number alone does not include it.
                Return Me.sOE_NrDiasPrazoOpeField
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpe")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_NrDiasPrazoOpeSpecified() As Boolean
            Get
                Return Me.sOE_NrDiasPrazoOpeFieldSpecified
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeFieldSpecified = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpeSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property SOE_PrazoSis() As Date
            Get
                ' Written as an xs:dateTime value. How the time-zone part appears depends on the
                ' Kind of the stored Date, so values built with different Kinds can be written
                ' differently for the same clock time.
                Return Me.sOE_PrazoSisField
            End Get
            Set
                Me.sOE_PrazoSisField = value
                Me.RaisePropertyChanged("SOE_PrazoSis")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_PrazoSisSpecified() As Boolean
            Get
                Return Me.sOE_PrazoSisFieldSpecified
            End Get
            Set
                Me.sOE_PrazoSisFieldSpecified = value
                Me.RaisePropertyChanged("SOE_PrazoSisSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property SOE_Setor() As String
            Get
                Return Me.sOE_SetorField
            End Get
            Set
                Me.sOE_SetorField = value
                Me.RaisePropertyChanged("SOE_Setor")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property SOE_SiglaOrganizacao() As String
            Get
                Return Me.sOE_SiglaOrganizacaoField
            End Get
            Set
                Me.sOE_SiglaOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_SiglaOrganizacao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property SOE_Sistema() As String
            Get
                Return Me.sOE_SistemaField
            End Get
            Set
                Me.sOE_SistemaField = value
                Me.RaisePropertyChanged("SOE_Sistema")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property SOE_Ticket() As String
            Get
                Return Me.sOE_TicketField
            End Get
            Set
                Me.sOE_TicketField = value
                Me.RaisePropertyChanged("SOE_Ticket")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property SOE_TipoAutenticacao() As Integer
            Get
                ' Always written, like SOE_CodOrganizacao. The Integer is sent as given, and no
                ' set of allowed values is checked here.
                Return Me.sOE_TipoAutenticacaoField
            End Get
            Set
                Me.sOE_TipoAutenticacaoField = value
                Me.RaisePropertyChanged("SOE_TipoAutenticacao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property SOE_Usuario() As Integer
            Get
                ' SOE_Usuario, unlike SOE_Matricula, has a Specified flag. It is omitted unless
                ' SOE_UsuarioSpecified is True.
                Return Me.sOE_UsuarioField
            End Get
            Set
                Me.sOE_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Usuario")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_UsuarioSpecified() As Boolean
            Get
                Return Me.sOE_UsuarioFieldSpecified
            End Get
            Set
                Me.sOE_UsuarioFieldSpecified = value
                Me.RaisePropertyChanged("SOE_UsuarioSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property SOE_VerificaAutorizacao() As Boolean
            Get
                ' Always written as "true" or "false". An incoming message without this element
                ' leaves it False, and nothing marks that it was absent.
                Return Me.sOE_VerificaAutorizacaoField
            End Get
            Set
                Me.sOE_VerificaAutorizacaoField = value
                Me.RaisePropertyChanged("SOE_VerificaAutorizacao")
            End Set
        End Property

        ''' <summary>
        ''' Each class declares its own PropertyChanged. Handlers on a maioresDevedoresED therefore
        ''' hear nothing from the sessionED it holds; listeners must subscribe to each object
        ''' separately.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same pattern as in maioresDevedoresED: the field is set first, then this raises the
        ''' event synchronously with the property name as given.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://totaldevedor.gfi.det.teltalix.com/")>  _
    Public Class listaMaioresDevedores
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds a single maioresDevedoresED, not a collection. It is serialized as the child
        ''' element arg0 of this wrapper.
        ''' </summary>
        Private arg0Field As maioresDevedoresED

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As maioresDevedoresED
            Get
                ' When arg0 is Nothing, the arg0 element is omitted and the wrapper is written
                ' with no children.
                Return Me.arg0Field
            End Get
            Set
                ' The reference is stored without copying. Later changes made through the same
                ' maioresDevedoresED object appear in what this wrapper serializes, but they raise
                ' notifications only on that inner object.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Fires only when arg0 itself is reassigned.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raises PropertyChanged synchronously for this wrapper. The only name it is called with
        ''' here is "arg0".
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
