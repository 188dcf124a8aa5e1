' Holds one flat record of 66 values that XmlSerializer maps to unqualified child elements,
' written in the sequence set by each Order argument from 0 to 65. Every numeric value has a
' companion Boolean ...Specified property marked XmlIgnore. The serializer writes that number only
' when its flag is True, and sets the flag to True when it reads the element. String and object
' values have no flag and are left out when they are Nothing. Each setter stores its value and
' then calls RaisePropertyChanged, so listeners get the property name after every assignment.
' Setting a number and setting its flag are two separate calls, and a number reaches the XML only
' when both are made.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnCnhWS
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://cnh.gpn.det.teltalix.com/")>  _
    Partial Public Class recRecolhimentoCnhCobolED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for arquivamento. Like every Long in this class it starts at 0, so an
        ''' unread or unassigned value looks the same as a real 0 unless arquivamentoFieldSpecified
        ''' is also checked.
        ''' </summary>
        Private arquivamentoField As Long
        
        ''' <summary>
        ''' Starts False, so a new object writes no arquivamento element even after
        ''' arquivamentoField changes. Only the arquivamentoSpecified setter, or the serializer
        ''' finding the element while reading, turns it True.
        ''' </summary>
        Private arquivamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stores cancelRecolGpn as a signed 64-bit value, from -9223372036854775808 to
        ''' 9223372036854775807, which the serializer writes as plain decimal digits.
        ''' </summary>
        Private cancelRecolGpnField As Long
        
        Private cancelRecolGpnFieldSpecified As Boolean
        
        ''' <summary>
        ''' String members such as clienteDevField have no companion flag. Nothing makes the
        ''' serializer omit the element, and any string that is not Nothing produces one.
        ''' </summary>
        Private clienteDevField As String
        
        Private clienteRecField As String
        
        ''' <summary>
        ''' cnhField and cnhFieldSpecified together describe one optional number. Code that reads
        ''' cnh after deserialization should check cnhSpecified first, because a missing element
        ''' leaves cnhField at 0.
        ''' </summary>
        Private cnhField As Long
        
        Private cnhFieldSpecified As Boolean
        
        Private cnhArquivadaField As Long
        
        Private cnhArquivadaFieldSpecified As Boolean
        
        Private codApreenField As Long
        
        Private codApreenFieldSpecified As Boolean
        
        Private codIndivField As Long
        
        Private codIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' cpfField is a Long, so it keeps only the numeric value. Text such as 00123 converted to
        ''' this type is stored and written as 123.
        ''' </summary>
        Private cpfField As Long
        
        Private cpfFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the sessionED value that the serializer writes as a nested element at Order 9.
        ''' When it is Nothing, no element is emitted and none is required on reading.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private docsAnexosField As String
        
        Private funcaoTransacaoField As String
        
        Private homologacaoResultField As Long
        
        Private homologacaoResultFieldSpecified As Boolean
        
        Private identidadeField As String
        
        Private indNovoField As Long
        
        Private indNovoFieldSpecified As Boolean
        
        Private indRecolGpnField As Long
        
        Private indRecolGpnFieldSpecified As Boolean
        
        Private indRecolheField As Long
        
        Private indRecolheFieldSpecified As Boolean
        
        ''' <summary>
        ''' indTrocaPosseField is a 32-bit Integer, unlike the Long members around it. With Option
        ''' Strict Off, a Long above 2147483647 assigned through indTrocaPosse compiles but throws
        ''' OverflowException at run time unless the project turns integer overflow checks off.
        ''' </summary>
        Private indTrocaPosseField As Integer
        
        Private indTrocaPosseFieldSpecified As Boolean
        
        Private jobField As String
        
        Private motivoField As String
        
        Private motivoRetField As String
        
        Private nomeField As String
        
        Private nomeTransacaoField As String
        
        Private nroDoctoField As String
        
        Private nroFormCnhField As Long
        
        Private nroFormCnhFieldSpecified As Boolean
        
        Private nroFormCnh9Field As Long
        
        Private nroFormCnh9FieldSpecified As Boolean
        
        Private nroRequerimentoField As Long
        
        Private nroRequerimentoFieldSpecified As Boolean
        
        Private operDevField As Long
        
        Private operDevFieldSpecified As Boolean
        
        Private operRecField As Long
        
        Private operRecFieldSpecified As Boolean
        
        Private orgaoDoctoField As String
        
        Private origemProtField As String
        
        Private pendenciaField As Long
        
        Private pendenciaFieldSpecified As Boolean
        
        Private podArqField As Long
        
        Private podArqFieldSpecified As Boolean
        
        Private posseAtualField As String
        
        Private programaField As String
        
        Private protocoloField As String
        
        Private qtdOcorField As Long
        
        Private qtdOcorFieldSpecified As Boolean
        
        Private registroField As Long
        
        Private registroFieldSpecified As Boolean
        
        ''' <summary>
        ''' The eight samd...Field members are all 32-bit Integers, each with its own Specified
        ''' flag. The class applies no format or range rule to them, so any Integer is stored and
        ''' serialized exactly as given.
        ''' </summary>
        Private samdDevField As Integer
        
        Private samdDevFieldSpecified As Boolean
        
        Private samdDoctoField As Integer
        
        Private samdDoctoFieldSpecified As Boolean
        
        Private samdEmissaoField As Integer
        
        Private samdEmissaoFieldSpecified As Boolean
        
        Private samdRecField As Integer
        
        Private samdRecFieldSpecified As Boolean
        
        Private samdRecolAntField As Integer
        
        Private samdRecolAntFieldSpecified As Boolean
        
        Private samdRecolNovField As Integer
        
        Private samdRecolNovFieldSpecified As Boolean
        
        Private samdRecolhField As Integer
        
        Private samdRecolhFieldSpecified As Boolean
        
        Private samdRectoField As Integer
        
        Private samdRectoFieldSpecified As Boolean
        
        ''' <summary>
        ''' seqArquivadaField is an Integer while the other seq...Field members are Long. A sequence
        ''' value above 2147483647 therefore fits in seqRecolhField but not in this field.
        ''' </summary>
        Private seqArquivadaField As Integer
        
        Private seqArquivadaFieldSpecified As Boolean
        
        Private seqRecolAntField As Long
        
        Private seqRecolAntFieldSpecified As Boolean
        
        Private seqRecolNovField As Long
        
        Private seqRecolNovFieldSpecified As Boolean
        
        Private seqRecolhField As Long
        
        Private seqRecolhFieldSpecified As Boolean
        
        Private seqRecolhCField As Long
        
        Private seqRecolhCFieldSpecified As Boolean
        
        Private seqUniPenaField As Long
        
        Private seqUniPenaFieldSpecified As Boolean
        
        Private sistemaField As String
        
        Private sitCnhPendField As Long
        
        Private sitCnhPendFieldSpecified As Boolean
        
        Private sitFinalField As Long
        
        Private sitFinalFieldSpecified As Boolean
        
        Private subsRecolGpnField As Long
        
        Private subsRecolGpnFieldSpecified As Boolean
        
        Private tipoMotField As Long
        
        Private tipoMotFieldSpecified As Boolean
        
        Private tipoProtocolField As Long
        
        Private tipoProtocolFieldSpecified As Boolean
        
        Private tpCnhField As Long
        
        Private tpCnhFieldSpecified As Boolean
        
        ''' <summary>
        ''' tpDoctoField is the only Short in the class, with a range of -32768 to 32767. Under
        ''' Option Strict Off, assigning 40000 from an Integer compiles and then throws
        ''' OverflowException when the narrowing conversion runs.
        ''' </summary>
        Private tpDoctoField As Short
        
        Private tpDoctoFieldSpecified As Boolean
        
        Private tpDoctoRecField As Long
        
        Private tpDoctoRecFieldSpecified As Boolean
        
        Private tpRecolhField As Integer
        
        Private tpRecolhFieldSpecified As Boolean
        
        Private tpRegistroField As Long
        
        Private tpRegistroFieldSpecified As Boolean
        
        ''' <summary>
        ''' ufDominioField and ufIdentField are plain strings with no length rule here. Whatever is
        ''' assigned is written verbatim, and the serializer escapes XML-reserved characters such as
        ''' &lt; and &amp;.
        ''' </summary>
        Private ufDominioField As String
        
        Private ufIdentField As String
        
        ''' <summary>
        ''' versaoLayoutField is the last serialized value, written after ufIdent at Order 65. Like
        ''' the other strings, it is omitted when it is Nothing.
        ''' </summary>
        Private versaoLayoutField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arquivamento() As Long
            Get
                ' Returns the stored number whether or not arquivamentoSpecified is True. Through
                ' this getter alone, a caller cannot tell a missing element from an explicit 0.
                Return Me.arquivamentoField
            End Get
            Set
                ' Stores the value without range checks and leaves arquivamentoSpecified
                ' untouched. Assigning 7 here still produces no element until that flag is also
                ' set to True.
                Me.arquivamentoField = value
                ' Runs after the store on every assignment, including one that repeats the current
                ' value. Listeners may therefore see several notifications for an arquivamento
                ' that never changed.
                Me.RaisePropertyChanged("arquivamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property arquivamentoSpecified() As Boolean
            Get
                ' XmlSerializer reads this getter while writing to decide whether the arquivamento
                ' element is emitted. False suppresses the element whatever number is stored.
                Return Me.arquivamentoFieldSpecified
            End Get
            Set
                ' While reading, the serializer assigns True here when it meets an arquivamento
                ' element. A deserialized object therefore reports which optional numbers were
                ' actually present.
                Me.arquivamentoFieldSpecified = value
                ' The flag raises its own notification under the name arquivamentoSpecified,
                ' separate from the arquivamento notification. Setting both the value and the flag
                ' produces two events.
                Me.RaisePropertyChanged("arquivamentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cancelRecolGpn() As Long
            Get
                ' Order 1 places cancelRecolGpn directly after arquivamento in the written XML.
                ' Changing any Order argument changes the element sequence of every serialized
                ' record.
                Return Me.cancelRecolGpnField
            End Get
            Set
                ' Negative numbers are accepted too. The class imposes no sign rule, so -1 is
                ' stored and, once its flag is set, written as -1.
                Me.cancelRecolGpnField = value
                Me.RaisePropertyChanged("cancelRecolGpn")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cancelRecolGpnSpecified() As Boolean
            Get
                Return Me.cancelRecolGpnFieldSpecified
            End Get
            Set
                ' Setting cancelRecolGpnSpecified back to False after a value was set makes the
                ' serializer drop the element again, while the stored number stays as it was.
                Me.cancelRecolGpnFieldSpecified = value
                Me.RaisePropertyChanged("cancelRecolGpnSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property clienteDev() As String
            Get
                ' Returns the reference held in clienteDevField. After deserialization it is
                ' Nothing when the element was absent from the input.
                Return Me.clienteDevField
            End Get
            Set
                ' Any string, including Nothing, is accepted without checks. Assigning Nothing is
                ' the only way to remove clienteDev from the output, since strings have no
                ' Specified flag.
                Me.clienteDevField = value
                Me.RaisePropertyChanged("clienteDev")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property clienteRec() As String
            Get
                Return Me.clienteRecField
            End Get
            Set
                ' clienteRec follows clienteDev at Order 3. Both are unqualified, so they are
                ' written as child elements with no namespace of their own.
                Me.clienteRecField = value
                Me.RaisePropertyChanged("clienteRec")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property cnh() As Long
            Get
                ' A new object returns 0 here, and so does an object read from XML that had no cnh
                ' element. Only cnhSpecified separates the two cases.
                Return Me.cnhField
            End Get
            Set
                Me.cnhField = value
                Me.RaisePropertyChanged("cnh")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhSpecified() As Boolean
            Get
                Return Me.cnhFieldSpecified
            End Get
            Set
                ' To write cnh, assign the number and set cnhSpecified to True. Either order
                ' works, because the flag is consulted only when serialization actually runs.
                Me.cnhFieldSpecified = value
                Me.RaisePropertyChanged("cnhSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property cnhArquivada() As Long
            Get
                Return Me.cnhArquivadaField
            End Get
            Set
                ' cnhArquivada is independent of cnh. Assigning one changes neither the other's
                ' value nor its flag, and each appears in the XML only under its own flag.
                Me.cnhArquivadaField = value
                Me.RaisePropertyChanged("cnhArquivada")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhArquivadaSpecified() As Boolean
            Get
                Return Me.cnhArquivadaFieldSpecified
            End Get
            Set
                Me.cnhArquivadaFieldSpecified = value
                Me.RaisePropertyChanged("cnhArquivadaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property codApreen() As Long
            Get
                Return Me.codApreenField
            End Get
            Set
                ' codApreen follows the same optional-number rule. With codApreen = 12 and
                ' codApreenSpecified = False, the output has no codApreen element at all.
                Me.codApreenField = value
                Me.RaisePropertyChanged("codApreen")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codApreenSpecified() As Boolean
            Get
                Return Me.codApreenFieldSpecified
            End Get
            Set
                Me.codApreenFieldSpecified = value
                Me.RaisePropertyChanged("codApreenSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property codIndiv() As Long
            Get
                Return Me.codIndivField
            End Get
            Set
                ' codIndiv accepts the full Long range without validation. Any rule about which
                ' codes are allowed must be enforced by callers, since this setter only stores and
                ' notifies.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property cpf() As Long
            Get
                Return Me.cpfField
            End Get
            Set
                ' A cpf of 0 with cpfSpecified True is written as an element containing 0. With
                ' the flag False nothing is written, so the flag, not the value, decides presence.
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
                Me.cpfFieldSpecified = value
                Me.RaisePropertyChanged("cpfSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns the sessionED value last assigned, or the one the serializer created
                ' while reading. Changes made inside that object do not raise this class's
                ' PropertyChanged event.
                Return Me.dadosSessaoField
            End Get
            Set
                ' Replacing dadosSessao raises one notification. Since there is no Specified flag
                ' for it, Nothing is the only way to leave this element out.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property docsAnexos() As String
            Get
                Return Me.docsAnexosField
            End Get
            Set
                ' docsAnexos is written as the text content of one element at Order 10. No
                ' splitting or joining is done here, whatever the string contains.
                Me.docsAnexosField = value
                Me.RaisePropertyChanged("docsAnexos")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property funcaoTransacao() As String
            Get
                Return Me.funcaoTransacaoField
            End Get
            Set
                ' funcaoTransacao is stored and serialized as given. The class does not compare it
                ' with nomeTransacao or any other member.
                Me.funcaoTransacaoField = value
                Me.RaisePropertyChanged("funcaoTransacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property homologacaoResult() As Long
            Get
                Return Me.homologacaoResultField
            End Get
            Set
                ' homologacaoResult is written only when homologacaoResultSpecified is True. A
                ' reader of a response should check that flag before treating 0 as a result.
                Me.homologacaoResultField = value
                Me.RaisePropertyChanged("homologacaoResult")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property homologacaoResultSpecified() As Boolean
            Get
                Return Me.homologacaoResultFieldSpecified
            End Get
            Set
                Me.homologacaoResultFieldSpecified = value
                Me.RaisePropertyChanged("homologacaoResultSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property identidade() As String
            Get
                Return Me.identidadeField
            End Get
            Set
                ' identidade is text, so leading zeros and non-digit characters survive a round
                ' trip through XML unchanged.
                Me.identidadeField = value
                Me.RaisePropertyChanged("identidade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property indNovo() As Long
            Get
                Return Me.indNovoField
            End Get
            Set
                ' indNovo, like the other ind... members, is a Long, except indTrocaPosse, which
                ' is an Integer. Values are not limited to 0 and 1 by this class.
                Me.indNovoField = value
                Me.RaisePropertyChanged("indNovo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indNovoSpecified() As Boolean
            Get
                Return Me.indNovoFieldSpecified
            End Get
            Set
                Me.indNovoFieldSpecified = value
                Me.RaisePropertyChanged("indNovoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property indRecolGpn() As Long
            Get
                Return Me.indRecolGpnField
            End Get
            Set
                ' indRecolGpn and indRecolhe are separate members with separate flags. Setting one
                ' has no effect on whether the other is written.
                Me.indRecolGpnField = value
                Me.RaisePropertyChanged("indRecolGpn")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indRecolGpnSpecified() As Boolean
            Get
                Return Me.indRecolGpnFieldSpecified
            End Get
            Set
                Me.indRecolGpnFieldSpecified = value
                Me.RaisePropertyChanged("indRecolGpnSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property indRecolhe() As Long
            Get
                Return Me.indRecolheField
            End Get
            Set
                ' Assigning indRecolhe raises exactly one notification, named indRecolhe. The
                ' matching indRecolheSpecified notification comes only from that property's own
                ' setter.
                Me.indRecolheField = value
                Me.RaisePropertyChanged("indRecolhe")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indRecolheSpecified() As Boolean
            Get
                Return Me.indRecolheFieldSpecified
            End Get
            Set
                Me.indRecolheFieldSpecified = value
                Me.RaisePropertyChanged("indRecolheSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property indTrocaPosse() As Integer
            Get
                Return Me.indTrocaPosseField
            End Get
            Set
                ' Receives a 32-bit Integer. Assignments from Long expressions are narrowed
                ' implicitly because Option Strict is Off.
                Me.indTrocaPosseField = value
                Me.RaisePropertyChanged("indTrocaPosse")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indTrocaPosseSpecified() As Boolean
            Get
                Return Me.indTrocaPosseFieldSpecified
            End Get
            Set
                Me.indTrocaPosseFieldSpecified = value
                Me.RaisePropertyChanged("indTrocaPosseSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property job() As String
            Get
                Return Me.jobField
            End Get
            Set
                ' job is written at Order 18, between indTrocaPosse and motivo. Nothing is an
                ' allowed value and simply omits the element.
                Me.jobField = value
                Me.RaisePropertyChanged("job")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property motivo() As String
            Get
                Return Me.motivoField
            End Get
            Set
                ' motivo and motivoRet are two independent strings at Orders 19 and 20. Setting
                ' one never fills in the other.
                Me.motivoField = value
                Me.RaisePropertyChanged("motivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property motivoRet() As String
            Get
                Return Me.motivoRetField
            End Get
            Set
                Me.motivoRetField = value
                Me.RaisePropertyChanged("motivoRet")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                ' nome is stored verbatim. Surrounding spaces are kept, and no trimming or case
                ' change happens in this class.
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property nomeTransacao() As String
            Get
                Return Me.nomeTransacaoField
            End Get
            Set
                ' nomeTransacao sits at Order 22. Like every string here it has no presence flag,
                ' so assign Nothing to omit it.
                Me.nomeTransacaoField = value
                Me.RaisePropertyChanged("nomeTransacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property nroDocto() As String
            Get
                Return Me.nroDoctoField
            End Get
            Set
                ' nroDocto is text rather than a number, unlike nroFormCnh and nroRequerimento, so
                ' leading zeros and letters are kept exactly as assigned.
                Me.nroDoctoField = value
                Me.RaisePropertyChanged("nroDocto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property nroFormCnh() As Long
            Get
                Return Me.nroFormCnhField
            End Get
            Set
                ' nroFormCnh and nroFormCnh9 are two separate Long values with separate flags.
                ' Writing both needs four assignments: two values and two flags.
                Me.nroFormCnhField = value
                Me.RaisePropertyChanged("nroFormCnh")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroFormCnhSpecified() As Boolean
            Get
                Return Me.nroFormCnhFieldSpecified
            End Get
            Set
                Me.nroFormCnhFieldSpecified = value
                Me.RaisePropertyChanged("nroFormCnhSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property nroFormCnh9() As Long
            Get
                Return Me.nroFormCnh9Field
            End Get
            Set
                ' nroFormCnh9 follows nroFormCnh at Order 25 and has its own presence flag,
                ' independent of nroFormCnhSpecified.
                Me.nroFormCnh9Field = value
                Me.RaisePropertyChanged("nroFormCnh9")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroFormCnh9Specified() As Boolean
            Get
                Return Me.nroFormCnh9FieldSpecified
            End Get
            Set
                Me.nroFormCnh9FieldSpecified = value
                Me.RaisePropertyChanged("nroFormCnh9Specified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property nroRequerimento() As Long
            Get
                Return Me.nroRequerimentoField
            End Get
            Set
                ' nroRequerimento is a Long, so a value such as 2024000001 fits even though it
                ' exceeds the Integer maximum of 2147483647.
                Me.nroRequerimentoField = value
                Me.RaisePropertyChanged("nroRequerimento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroRequerimentoSpecified() As Boolean
            Get
                Return Me.nroRequerimentoFieldSpecified
            End Get
            Set
                Me.nroRequerimentoFieldSpecified = value
                Me.RaisePropertyChanged("nroRequerimentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property operDev() As Long
            Get
                Return Me.operDevField
            End Get
            Set
                ' operDev and operRec are independent Long members. The class keeps no relation
                ' between them and never copies one into the other.
                Me.operDevField = value
                Me.RaisePropertyChanged("operDev")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property operDevSpecified() As Boolean
            Get
                Return Me.operDevFieldSpecified
            End Get
            Set
                Me.operDevFieldSpecified = value
                Me.RaisePropertyChanged("operDevSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property operRec() As Long
            Get
                Return Me.operRecField
            End Get
            Set
                ' operRec is written at Order 28 only when operRecSpecified is True, even if
                ' operRec holds a nonzero number.
                Me.operRecField = value
                Me.RaisePropertyChanged("operRec")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property operRecSpecified() As Boolean
            Get
                Return Me.operRecFieldSpecified
            End Get
            Set
                Me.operRecFieldSpecified = value
                Me.RaisePropertyChanged("operRecSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property orgaoDocto() As String
            Get
                Return Me.orgaoDoctoField
            End Get
            Set
                ' orgaoDocto is free text with no validation. The serializer escapes special
                ' characters, so text containing & is still written as well-formed XML.
                Me.orgaoDoctoField = value
                Me.RaisePropertyChanged("orgaoDocto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property origemProt() As String
            Get
                Return Me.origemProtField
            End Get
            Set
                ' origemProt is written at Order 30, just before pendencia. Nothing omits it.
                Me.origemProtField = value
                Me.RaisePropertyChanged("origemProt")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property pendencia() As Long
            Get
                Return Me.pendenciaField
            End Get
            Set
                ' pendencia defaults to 0 with its flag False, so a new object sends no pendencia
                ' element.
                Me.pendenciaField = value
                Me.RaisePropertyChanged("pendencia")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property pendenciaSpecified() As Boolean
            Get
                Return Me.pendenciaFieldSpecified
            End Get
            Set
                Me.pendenciaFieldSpecified = value
                Me.RaisePropertyChanged("pendenciaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property podArq() As Long
            Get
                Return Me.podArqField
            End Get
            Set
                ' podArq follows the common pattern: store, notify, and leave podArqSpecified for
                ' the caller to set.
                Me.podArqField = value
                Me.RaisePropertyChanged("podArq")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property podArqSpecified() As Boolean
            Get
                Return Me.podArqFieldSpecified
            End Get
            Set
                Me.podArqFieldSpecified = value
                Me.RaisePropertyChanged("podArqSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property posseAtual() As String
            Get
                Return Me.posseAtualField
            End Get
            Set
                ' posseAtual is a string while indTrocaPosse is an Integer. The class applies no
                ' rule linking the two.
                Me.posseAtualField = value
                Me.RaisePropertyChanged("posseAtual")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property programa() As String
            Get
                Return Me.programaField
            End Get
            Set
                ' programa is stored and written unchanged at Order 34. No default value is
                ' supplied, so it starts as Nothing and is omitted.
                Me.programaField = value
                Me.RaisePropertyChanged("programa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property protocolo() As String
            Get
                Return Me.protocoloField
            End Get
            Set
                ' protocolo is text at Order 35, whereas tipoProtocol is a numeric member with its
                ' own flag at Order 57.
                Me.protocoloField = value
                Me.RaisePropertyChanged("protocolo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property qtdOcor() As Long
            Get
                Return Me.qtdOcorField
            End Get
            Set
                ' qtdOcor is stored as given. Nothing in this class ties its value to any other
                ' member or collection.
                Me.qtdOcorField = value
                Me.RaisePropertyChanged("qtdOcor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdOcorSpecified() As Boolean
            Get
                Return Me.qtdOcorFieldSpecified
            End Get
            Set
                Me.qtdOcorFieldSpecified = value
                Me.RaisePropertyChanged("qtdOcorSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property registro() As Long
            Get
                Return Me.registroField
            End Get
            Set
                ' registro is a Long with its own flag. tpRegistro is a separate member at Order
                ' 62, and neither one is derived from the other.
                Me.registroField = value
                Me.RaisePropertyChanged("registro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property registroSpecified() As Boolean
            Get
                Return Me.registroFieldSpecified
            End Get
            Set
                Me.registroFieldSpecified = value
                Me.RaisePropertyChanged("registroSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property samdDev() As Integer
            Get
                Return Me.samdDevField
            End Get
            Set
                ' samdDev holds any 32-bit value. Like every samd... member, it is written only
                ' when its own Specified flag is True.
                Me.samdDevField = value
                Me.RaisePropertyChanged("samdDev")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdDevSpecified() As Boolean
            Get
                Return Me.samdDevFieldSpecified
            End Get
            Set
                Me.samdDevFieldSpecified = value
                Me.RaisePropertyChanged("samdDevSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
        Public Property samdDocto() As Integer
            Get
                Return Me.samdDoctoField
            End Get
            Set
                ' samdDocto is independent of samdDev and samdEmissao. Each samd... member must be
                ' flagged on its own before it is written.
                Me.samdDoctoField = value
                Me.RaisePropertyChanged("samdDocto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdDoctoSpecified() As Boolean
            Get
                Return Me.samdDoctoFieldSpecified
            End Get
            Set
                Me.samdDoctoFieldSpecified = value
                Me.RaisePropertyChanged("samdDoctoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property samdEmissao() As Integer
            Get
                Return Me.samdEmissaoField
            End Get
            Set
                ' samdEmissao starts at 0 with its flag False. Reading XML without this element
                ' leaves both unchanged.
                Me.samdEmissaoField = value
                Me.RaisePropertyChanged("samdEmissao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdEmissaoSpecified() As Boolean
            Get
                Return Me.samdEmissaoFieldSpecified
            End Get
            Set
                Me.samdEmissaoFieldSpecified = value
                Me.RaisePropertyChanged("samdEmissaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
        Public Property samdRec() As Integer
            Get
                Return Me.samdRecField
            End Get
            Set
                ' samdRec is written at Order 41. Assigning it also notifies listeners, whether or
                ' not samdRecSpecified is set.
                Me.samdRecField = value
                Me.RaisePropertyChanged("samdRec")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdRecSpecified() As Boolean
            Get
                Return Me.samdRecFieldSpecified
            End Get
            Set
                Me.samdRecFieldSpecified = value
                Me.RaisePropertyChanged("samdRecSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
        Public Property samdRecolAnt() As Integer
            Get
                Return Me.samdRecolAntField
            End Get
            Set
                ' samdRecolAnt and samdRecolNov sit next to each other at Orders 42 and 43.
                ' Neither setter reads or adjusts the other.
                Me.samdRecolAntField = value
                Me.RaisePropertyChanged("samdRecolAnt")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdRecolAntSpecified() As Boolean
            Get
                Return Me.samdRecolAntFieldSpecified
            End Get
            Set
                Me.samdRecolAntFieldSpecified = value
                Me.RaisePropertyChanged("samdRecolAntSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)>  _
        Public Property samdRecolNov() As Integer
            Get
                Return Me.samdRecolNovField
            End Get
            Set
                ' samdRecolNov accepts negative Integers as well. No lower bound is enforced here.
                Me.samdRecolNovField = value
                Me.RaisePropertyChanged("samdRecolNov")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdRecolNovSpecified() As Boolean
            Get
                Return Me.samdRecolNovFieldSpecified
            End Get
            Set
                Me.samdRecolNovFieldSpecified = value
                Me.RaisePropertyChanged("samdRecolNovSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=44)>  _
        Public Property samdRecolh() As Integer
            Get
                Return Me.samdRecolhField
            End Get
            Set
                ' samdRecolh is written at Order 44 when samdRecolhSpecified is True. An explicit
                ' 0 is then written as 0.
                Me.samdRecolhField = value
                Me.RaisePropertyChanged("samdRecolh")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdRecolhSpecified() As Boolean
            Get
                Return Me.samdRecolhFieldSpecified
            End Get
            Set
                Me.samdRecolhFieldSpecified = value
                Me.RaisePropertyChanged("samdRecolhSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)>  _
        Public Property samdRecto() As Integer
            Get
                Return Me.samdRectoField
            End Get
            Set
                ' samdRecto is the last samd... member, at Order 45, and follows the same flag
                ' rule as the other seven.
                Me.samdRectoField = value
                Me.RaisePropertyChanged("samdRecto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdRectoSpecified() As Boolean
            Get
                Return Me.samdRectoFieldSpecified
            End Get
            Set
                Me.samdRectoFieldSpecified = value
                Me.RaisePropertyChanged("samdRectoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)>  _
        Public Property seqArquivada() As Integer
            Get
                Return Me.seqArquivadaField
            End Get
            Set
                ' Receives an Integer, so this member's range is smaller than that of the Long
                ' seq... members that follow it.
                Me.seqArquivadaField = value
                Me.RaisePropertyChanged("seqArquivada")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqArquivadaSpecified() As Boolean
            Get
                Return Me.seqArquivadaFieldSpecified
            End Get
            Set
                Me.seqArquivadaFieldSpecified = value
                Me.RaisePropertyChanged("seqArquivadaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=47)>  _
        Public Property seqRecolAnt() As Long
            Get
                Return Me.seqRecolAntField
            End Get
            Set
                ' seqRecolAnt, seqRecolNov, seqRecolh and seqRecolhC are four independent Long
                ' members. None is computed from another in this class.
                Me.seqRecolAntField = value
                Me.RaisePropertyChanged("seqRecolAnt")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqRecolAntSpecified() As Boolean
            Get
                Return Me.seqRecolAntFieldSpecified
            End Get
            Set
                Me.seqRecolAntFieldSpecified = value
                Me.RaisePropertyChanged("seqRecolAntSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=48)>  _
        Public Property seqRecolNov() As Long
            Get
                Return Me.seqRecolNovField
            End Get
            Set
                ' seqRecolNov is written at Order 48 only with seqRecolNovSpecified True. A
                ' deserialized object sets that flag when the element was present.
                Me.seqRecolNovField = value
                Me.RaisePropertyChanged("seqRecolNov")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqRecolNovSpecified() As Boolean
            Get
                Return Me.seqRecolNovFieldSpecified
            End Get
            Set
                Me.seqRecolNovFieldSpecified = value
                Me.RaisePropertyChanged("seqRecolNovSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=49)>  _
        Public Property seqRecolh() As Long
            Get
                Return Me.seqRecolhField
            End Get
            Set
                ' seqRecolh and seqRecolhC differ only in name and Order, 49 and 50. Each needs
                ' its own flag set before it is written.
                Me.seqRecolhField = value
                Me.RaisePropertyChanged("seqRecolh")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqRecolhSpecified() As Boolean
            Get
                Return Me.seqRecolhFieldSpecified
            End Get
            Set
                Me.seqRecolhFieldSpecified = value
                Me.RaisePropertyChanged("seqRecolhSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=50)>  _
        Public Property seqRecolhC() As Long
            Get
                Return Me.seqRecolhCField
            End Get
            Set
                ' seqRecolhC is stored without any check against seqRecolh, so the two may hold
                ' unrelated values.
                Me.seqRecolhCField = value
                Me.RaisePropertyChanged("seqRecolhC")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqRecolhCSpecified() As Boolean
            Get
                Return Me.seqRecolhCFieldSpecified
            End Get
            Set
                Me.seqRecolhCFieldSpecified = value
                Me.RaisePropertyChanged("seqRecolhCSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=51)>  _
        Public Property seqUniPena() As Long
            Get
                Return Me.seqUniPenaField
            End Get
            Set
                ' seqUniPena is a Long with the usual flag. Its stored value survives even while
                ' seqUniPenaSpecified is False, ready to be written once the flag is set.
                Me.seqUniPenaField = value
                Me.RaisePropertyChanged("seqUniPena")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqUniPenaSpecified() As Boolean
            Get
                Return Me.seqUniPenaFieldSpecified
            End Get
            Set
                Me.seqUniPenaFieldSpecified = value
                Me.RaisePropertyChanged("seqUniPenaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=52)>  _
        Public Property sistema() As String
            Get
                Return Me.sistemaField
            End Get
            Set
                ' sistema is a plain string at Order 52. Nothing keeps it out of the XML, and any
                ' other string is written as given.
                Me.sistemaField = value
                Me.RaisePropertyChanged("sistema")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=53)>  _
        Public Property sitCnhPend() As Long
            Get
                Return Me.sitCnhPendField
            End Get
            Set
                ' sitCnhPend and sitFinal are separate Long members at Orders 53 and 54, each with
                ' its own presence flag.
                Me.sitCnhPendField = value
                Me.RaisePropertyChanged("sitCnhPend")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property sitCnhPendSpecified() As Boolean
            Get
                Return Me.sitCnhPendFieldSpecified
            End Get
            Set
                Me.sitCnhPendFieldSpecified = value
                Me.RaisePropertyChanged("sitCnhPendSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=54)>  _
        Public Property sitFinal() As Long
            Get
                Return Me.sitFinalField
            End Get
            Set
                ' sitFinal is stored without validation. Whatever code the caller assigns is
                ' written once sitFinalSpecified is True.
                Me.sitFinalField = value
                Me.RaisePropertyChanged("sitFinal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property sitFinalSpecified() As Boolean
            Get
                Return Me.sitFinalFieldSpecified
            End Get
            Set
                Me.sitFinalFieldSpecified = value
                Me.RaisePropertyChanged("sitFinalSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=55)>  _
        Public Property subsRecolGpn() As Long
            Get
                Return Me.subsRecolGpnField
            End Get
            Set
                ' subsRecolGpn is independent of cancelRecolGpn and indRecolGpn. Each of the three
                ' has its own value and flag.
                Me.subsRecolGpnField = value
                Me.RaisePropertyChanged("subsRecolGpn")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property subsRecolGpnSpecified() As Boolean
            Get
                Return Me.subsRecolGpnFieldSpecified
            End Get
            Set
                Me.subsRecolGpnFieldSpecified = value
                Me.RaisePropertyChanged("subsRecolGpnSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=56)>  _
        Public Property tipoMot() As Long
            Get
                Return Me.tipoMotField
            End Get
            Set
                ' tipoMot is a Long written at Order 56. The motivo strings are separate and are
                ' not derived from it.
                Me.tipoMotField = value
                Me.RaisePropertyChanged("tipoMot")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoMotSpecified() As Boolean
            Get
                Return Me.tipoMotFieldSpecified
            End Get
            Set
                Me.tipoMotFieldSpecified = value
                Me.RaisePropertyChanged("tipoMotSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=57)>  _
        Public Property tipoProtocol() As Long
            Get
                Return Me.tipoProtocolField
            End Get
            Set
                ' tipoProtocol is a numeric member, while protocolo is text. The class does not
                ' check that the two agree.
                Me.tipoProtocolField = value
                Me.RaisePropertyChanged("tipoProtocol")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoProtocolSpecified() As Boolean
            Get
                Return Me.tipoProtocolFieldSpecified
            End Get
            Set
                Me.tipoProtocolFieldSpecified = value
                Me.RaisePropertyChanged("tipoProtocolSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=58)>  _
        Public Property tpCnh() As Long
            Get
                Return Me.tpCnhField
            End Get
            Set
                ' tpCnh is a Long with the standard flag. A new object leaves it out of the XML
                ' until tpCnhSpecified is set.
                Me.tpCnhField = value
                Me.RaisePropertyChanged("tpCnh")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpCnhSpecified() As Boolean
            Get
                Return Me.tpCnhFieldSpecified
            End Get
            Set
                Me.tpCnhFieldSpecified = value
                Me.RaisePropertyChanged("tpCnhSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=59)>  _
        Public Property tpDocto() As Short
            Get
                Return Me.tpDoctoField
            End Get
            Set
                ' Receives a Short, so this setter takes only -32768 to 32767. Larger values must
                ' fail at the conversion before the store can happen.
                Me.tpDoctoField = value
                Me.RaisePropertyChanged("tpDocto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpDoctoSpecified() As Boolean
            Get
                Return Me.tpDoctoFieldSpecified
            End Get
            Set
                Me.tpDoctoFieldSpecified = value
                Me.RaisePropertyChanged("tpDoctoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=60)>  _
        Public Property tpDoctoRec() As Long
            Get
                Return Me.tpDoctoRecField
            End Get
            Set
                ' tpDoctoRec is a Long while tpDocto is a Short. Copying tpDoctoRec into tpDocto
                ' narrows the value and can overflow.
                Me.tpDoctoRecField = value
                Me.RaisePropertyChanged("tpDoctoRec")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpDoctoRecSpecified() As Boolean
            Get
                Return Me.tpDoctoRecFieldSpecified
            End Get
            Set
                Me.tpDoctoRecFieldSpecified = value
                Me.RaisePropertyChanged("tpDoctoRecSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=61)>  _
        Public Property tpRecolh() As Integer
            Get
                Return Me.tpRecolhField
            End Get
            Set
                ' tpRecolh is a 32-bit Integer written at Order 61 when tpRecolhSpecified is True.
                Me.tpRecolhField = value
                Me.RaisePropertyChanged("tpRecolh")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpRecolhSpecified() As Boolean
            Get
                Return Me.tpRecolhFieldSpecified
            End Get
            Set
                Me.tpRecolhFieldSpecified = value
                Me.RaisePropertyChanged("tpRecolhSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=62)>  _
        Public Property tpRegistro() As Long
            Get
                Return Me.tpRegistroField
            End Get
            Set
                ' tpRegistro is independent of registro. Setting either one leaves the other's
                ' value and flag as they were.
                Me.tpRegistroField = value
                Me.RaisePropertyChanged("tpRegistro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpRegistroSpecified() As Boolean
            Get
                Return Me.tpRegistroFieldSpecified
            End Get
            Set
                Me.tpRegistroFieldSpecified = value
                Me.RaisePropertyChanged("tpRegistroSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=63)>  _
        Public Property ufDominio() As String
            Get
                Return Me.ufDominioField
            End Get
            Set
                ' ufDominio is stored verbatim, with no length or case rule. Nothing omits it from
                ' the XML.
                Me.ufDominioField = value
                Me.RaisePropertyChanged("ufDominio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=64)>  _
        Public Property ufIdent() As String
            Get
                Return Me.ufIdentField
            End Get
            Set
                ' ufIdent is written at Order 64 and is unrelated to ufDominio in this class. Each
                ' must be assigned separately.
                Me.ufIdentField = value
                Me.RaisePropertyChanged("ufIdent")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=65)>  _
        Public Property versaoLayout() As String
            Get
                Return Me.versaoLayoutField
            End Get
            Set
                ' versaoLayout is written last. Like the other strings, it has no presence flag,
                ' so assign Nothing to omit it.
                Me.versaoLayoutField = value
                Me.RaisePropertyChanged("versaoLayout")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared to satisfy INotifyPropertyChanged. Handlers run synchronously, in the order
        ''' they were attached, on the thread that made the assignment.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by every setter in this class after the new value is stored. Being Protected, it
        ''' can also be called by derived classes for their own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is always Me. The name is passed through as given, with no check that a
            ' property of that name exists, and with no handlers attached RaiseEvent does nothing.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
