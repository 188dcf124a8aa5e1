' Defines two XML data classes in the web service's XML namespace: cnhRecolhidaArq3ED, a record of
' strings, numbers and two nested controlePropriedades objects plus a sessionED reference, and
' controlePropriedades, a small set of dates, strings and numbers. An XmlSerializer reads and
' writes their public properties as unqualified child elements, in the sequence fixed by each
' Order value. Each value-typed property is paired with an XmlIgnore Boolean named with the
' Specified suffix, which decides whether the element is written and records whether it was read.
' Every setter stores the value and then raises PropertyChanged with the property's name, so
' listeners and bindings see each assignment.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace HabRecRecolhimentoCnhWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Public Class cnhRecolhidaArq3ED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference-typed backing fields start as Nothing and value-typed ones start at zero until
        ''' a setter or the deserializer fills them.
        ''' </summary>
        Private beneficiosField As String
        
        Private cnhAtualRetField As String
        
        ''' <summary>
        ''' A Long can never be Nothing, so a zero here cannot by itself show whether the value was
        ''' supplied; the paired flag below carries that information.
        ''' </summary>
        Private codIndivField As Long
        
        ''' <summary>
        ''' Starts False, so a newly built instance leaves codIndiv out of its XML until a caller
        ''' sets codIndivSpecified to True.
        ''' </summary>
        Private codIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds one controlePropriedades object, independent of controlePropriedadesField below
        ''' even though both share a type; assigning one never changes the other.
        ''' </summary>
        Private controleField As controlePropriedades
        
        Private controlePropriedadesField As controlePropriedades
        
        ''' <summary>
        ''' A sessionED reference; it needs no Specified flag because a Nothing reference alone
        ''' makes the serializer skip the element.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Strings carry no Specified flag either: Nothing means the element is left out of the
        ''' written XML.
        ''' </summary>
        Private nomeField As String
        
        Private nroDoctoField As String
        
        ''' <summary>
        ''' Maps to a 64-bit xs:long element; an incoming number outside the Long range makes
        ''' deserialization throw instead of truncating.
        ''' </summary>
        Private nroFormCnhField As Long
        
        Private nroFormCnhFieldSpecified As Boolean
        
        Private orgaoDoctoField As String
        
        Private posseAtualField As String
        
        Private processosField As String
        
        Private registroField As Long
        
        Private registroFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer fields map to 32-bit xs:int; the four samd values and seqRecolh, seqTexto and
        ''' totListOrig each have their own flag, so they can be sent or omitted one at a time.
        ''' </summary>
        Private samdDoctoField As Integer
        
        Private samdDoctoFieldSpecified As Boolean
        
        Private samdEmissaoField As Integer
        
        Private samdEmissaoFieldSpecified As Boolean
        
        Private samdRecField As Integer
        
        Private samdRecFieldSpecified As Boolean
        
        Private samdValidField As Integer
        
        Private samdValidFieldSpecified As Boolean
        
        Private seqRecolhField As Integer
        
        Private seqRecolhFieldSpecified As Boolean
        
        Private seqTextoField As Integer
        
        Private seqTextoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short maps to xs:short, so an incoming value must lie between -32768 and 32767; tpDocto
        ''' and tpRegistro below follow the same rule.
        ''' </summary>
        Private sitFinalField As Short
        
        Private sitFinalFieldSpecified As Boolean
        
        Private totListOrigField As Integer
        
        Private totListOrigFieldSpecified As Boolean
        
        Private tpDoctoField As Short
        
        Private tpDoctoFieldSpecified As Boolean
        
        Private tpRegistroField As Short
        
        ''' <summary>
        ''' Thirteen value-typed members in this class have such flags, and each must be set on its
        ''' own; no setter touches another member's flag.
        ''' </summary>
        Private tpRegistroFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property beneficios() As String
            Get
                ' Order 0 puts this element first; the Order values 0 to 22 across the class fix
                ' the element sequence, so renumbering or inserting a property changes the XML
                ' produced.
                Return Me.beneficiosField
            End Get
            Set
                Me.beneficiosField = value
                ' The field is assigned before the event is raised, so a handler that reads the
                ' property back sees the new value.
                Me.RaisePropertyChanged("beneficios")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cnhAtualRet() As String
            Get
                Return Me.cnhAtualRetField
            End Get
            Set
                Me.cnhAtualRetField = value
                Me.RaisePropertyChanged("cnhAtualRet")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codIndiv() As Long
            Get
                ' Returns the stored number whatever the flag says; a caller that reads 0 must
                ' check codIndivSpecified to tell an absent element from a transmitted zero.
                Return Me.codIndivField
            End Get
            Set
                ' Assigning a value does not turn on codIndivSpecified: codIndiv = 42 with the
                ' flag still False produces no codIndiv element at all.
                Me.codIndivField = value
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML; the serializer pairs it with
                ' codIndiv by the Specified suffix, reads it when writing and sets it True when
                ' the element is present on reading.
                Return Me.codIndivFieldSpecified
            End Get
            Set
                Me.codIndivFieldSpecified = value
                ' Flag changes are announced under their own name, so a listener watching only
                ' "codIndiv" is not told when the element is switched on or off.
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property controle() As controlePropriedades
            Get
                ' Returns the stored reference itself, so changes made through it alter this
                ' record's controle element but raise events only on the nested object, not here.
                Return Me.controleField
            End Get
            Set
                ' Replacing the object raises "controle" on this record; handlers attached to the
                ' old nested object's own PropertyChanged stay attached to that old object.
                Me.controleField = value
                Me.RaisePropertyChanged("controle")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property controlePropriedades() As controlePropriedades
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                ' Written as its own element at Order 4, after controle at Order 3; if the same
                ' instance is assigned to both, its contents appear twice in the XML.
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Assigning Nothing drops the dadosSessao element from the next serialization.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                ' No comparison with the old value is made, so assigning the same text again still
                ' raises PropertyChanged.
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroDocto() As String
            Get
                Return Me.nroDoctoField
            End Get
            Set
                Me.nroDoctoField = value
                Me.RaisePropertyChanged("nroDocto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroFormCnh() As Long
            Get
                ' Returns 0 for a record read from XML lacking this element; nroFormCnhSpecified
                ' then stays False.
                Return Me.nroFormCnhField
            End Get
            Set
                ' As with every value-typed member here, callers must also set nroFormCnhSpecified
                ' to True for the number to be sent.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property orgaoDocto() As String
            Get
                Return Me.orgaoDoctoField
            End Get
            Set
                Me.orgaoDoctoField = value
                Me.RaisePropertyChanged("orgaoDocto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property posseAtual() As String
            Get
                Return Me.posseAtualField
            End Get
            Set
                Me.posseAtualField = value
                Me.RaisePropertyChanged("posseAtual")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property processos() As String
            Get
                Return Me.processosField
            End Get
            Set
                Me.processosField = value
                Me.RaisePropertyChanged("processos")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property registro() As Long
            Get
                ' The Long value at Order 12; read it together with registroSpecified.
                Return Me.registroField
            End Get
            Set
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
                ' Setting the flag to False suppresses the element even when registro holds a
                ' non-zero number.
                Me.registroFieldSpecified = value
                Me.RaisePropertyChanged("registroSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property samdDocto() As Integer
            Get
                ' Worked case: XML containing a samdDocto element with 0 gives samdDocto = 0 and
                ' samdDoctoSpecified = True, while XML lacking the element gives 0 and False.
                Return Me.samdDoctoField
            End Get
            Set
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
                ' Flags are plain stored Booleans; nothing here derives them from the value, so
                ' they stay whatever was last assigned.
                Me.samdDoctoFieldSpecified = value
                Me.RaisePropertyChanged("samdDoctoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property samdEmissao() As Integer
            Get
                Return Me.samdEmissaoField
            End Get
            Set
                ' Integer value at Order 14; only emitted when samdEmissaoSpecified is True.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property samdRec() As Integer
            Get
                Return Me.samdRecField
            End Get
            Set
                ' Integer value at Order 15; like the others, its setter leaves samdRecSpecified
                ' unchanged.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property samdValid() As Integer
            Get
                Return Me.samdValidField
            End Get
            Set
                ' Integer value at Order 16, emitted only together with a True samdValidSpecified.
                Me.samdValidField = value
                Me.RaisePropertyChanged("samdValid")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdValidSpecified() As Boolean
            Get
                Return Me.samdValidFieldSpecified
            End Get
            Set
                Me.samdValidFieldSpecified = value
                Me.RaisePropertyChanged("samdValidSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property seqRecolh() As Integer
            Get
                ' Integer at Order 17; a copied record keeps whatever flag state the source had
                ' only if seqRecolhSpecified is copied too.
                Return Me.seqRecolhField
            End Get
            Set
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property seqTexto() As Integer
            Get
                Return Me.seqTextoField
            End Get
            Set
                ' Integer at Order 18, paired with seqTextoSpecified.
                Me.seqTextoField = value
                Me.RaisePropertyChanged("seqTexto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqTextoSpecified() As Boolean
            Get
                Return Me.seqTextoFieldSpecified
            End Get
            Set
                Me.seqTextoFieldSpecified = value
                Me.RaisePropertyChanged("seqTextoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property sitFinal() As Short
            Get
                ' Short at Order 19, read back as 0 with sitFinalSpecified False when the element
                ' is missing.
                Return Me.sitFinalField
            End Get
            Set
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property totListOrig() As Integer
            Get
                ' Integer at Order 20; the name alone does not tie it to any count kept in this
                ' class, and nothing here checks it.
                Return Me.totListOrigField
            End Get
            Set
                Me.totListOrigField = value
                Me.RaisePropertyChanged("totListOrig")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totListOrigSpecified() As Boolean
            Get
                Return Me.totListOrigFieldSpecified
            End Get
            Set
                Me.totListOrigFieldSpecified = value
                Me.RaisePropertyChanged("totListOrigSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property tpDocto() As Short
            Get
                Return Me.tpDoctoField
            End Get
            Set
                ' Short at Order 21, sent only when tpDoctoSpecified is True.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property tpRegistro() As Short
            Get
                Return Me.tpRegistroField
            End Get
            Set
                ' Short at Order 22, the last element in the sequence.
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
        
        ''' <summary>
        ''' RaiseEvent in Visual Basic does nothing when no handler is attached, so setters work the
        ''' same on records nobody listens to.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived class can announce its own properties through the same event;
        ''' bindings match the name string to a property, so a mistyped name notifies nothing
        ''' useful.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Passes Me as sender so one handler can serve many records, with a new
            ' PropertyChangedEventArgs for each call.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/")>  _
    Public Class controlePropriedades
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Date defaults to Date.MinValue; with ctrDthAtuSpecified False that default is never
        ''' written.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Second timestamp, with its own flag, so either date can be sent without the other.
        ''' </summary>
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Plain strings with no flag: Nothing omits the element, any other value is written as
        ''' text.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        ''' <summary>
        ''' Long values at Orders 4 and 5, each gated by its own Specified flag below.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                ' Written as xs:dateTime; the Kind of the stored Date decides whether a time-zone
                ' offset or a trailing Z appears in the text.
                Return Me.ctrDthAtuField
            End Get
            Set
                ' Stores the Date as given; no conversion to local or universal time happens here.
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                ' Must be set True alongside ctrDthAtu for the date to be sent.
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                ' Date at Order 1, handled exactly like ctrDthAtu.
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthIncSpecified() As Boolean
            Get
                Return Me.ctrDthIncFieldSpecified
            End Get
            Set
                ' Gates ctrDthInc in the same way as ctrDthAtuSpecified gates ctrDthAtu.
                Me.ctrDthIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthIncSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                ' String at Order 2; stored as given, with no format check.
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                ' String at Order 3; stored as given, like ctrNroIpAtu.
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                ' Long at Order 4; a value outside the Long range in incoming XML makes
                ' deserialization throw.
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuAtuSpecified() As Boolean
            Get
                Return Me.ctrUsuAtuFieldSpecified
            End Get
            Set
                ' Turns the ctrUsuAtu element on or off for serialization.
                Me.ctrUsuAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuAtuSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                ' Long at Order 5, the last element of this class.
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuIncSpecified() As Boolean
            Get
                Return Me.ctrUsuIncFieldSpecified
            End Get
            Set
                ' Gates ctrUsuInc, and is set True by the deserializer when that element is read.
                Me.ctrUsuIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This class has its own event, separate from the record's; a handler on a
        ''' cnhRecolhidaArq3ED hears nothing when a nested controlePropriedades property changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same pattern as the record class: called after every store, with the property or flag
        ''' name as given.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised synchronously on the caller's thread, so handlers run before the setter
            ' returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
