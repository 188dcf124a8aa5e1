' Declares four data classes that XmlSerializer maps to and from XML elements in the namespace
' given by each XmlType attribute: recolhimentoCNHGpnED, renachED, valorCampoED and
' campoAndamentoED. Every private field backs a public property whose setter stores the value
' first and then calls RaisePropertyChanged, so listeners always see the new value. Numeric and
' Date members come paired with XmlIgnore'd Specified flags, which XmlSerializer reads to decide
' whether to write the element and sets to True when it reads the element back. Order attributes
' fix the element sequence inside each class. valorCampoED nests a campoAndamentoED, and all four
' classes carry their own dadosSessao.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnEventoWS
    
    ''' <summary>
    ''' XmlType puts the type's elements in the service namespace, while every member's Unqualified
    ''' form keeps child elements free of a namespace prefix. Serializable also allows field-based
    ''' formatters. DebuggerStepThrough makes the debugger step over these accessors instead of into
    ''' them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/")>  _
    Public Class recolhimentoCNHGpnED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for codigoIndividuo. It is Long, so unlike Integer members elsewhere in
        ''' this file it holds values above 2,147,483,647. Inside the class it is written only
        ''' through the property, so each change raises a notification.
        ''' </summary>
        Private codigoIndividuoField As Long
        
        ''' <summary>
        ''' Gate for the codigoIndividuo element. While False, XmlSerializer leaves the element out
        ''' even if codigoIndividuoField is nonzero. After reading XML, it is True only if the
        ''' element was present.
        ''' </summary>
        Private codigoIndividuoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each class in this file keeps its own dadosSessaoField, and nothing in these classes
        ''' copies or links one instance between objects. It has no Specified companion, so no flag
        ''' here suppresses its element.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Carried as an Integer, not a Date, so XmlSerializer writes a plain integer. No encoding
        ''' of the number is checked or enforced here.
        ''' </summary>
        Private dataDevolucaoField As Integer
        
        ''' <summary>
        ''' Starts False, so a new object sends no dataDevolucao element until a caller sets this
        ''' flag to True.
        ''' </summary>
        Private dataDevolucaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same Integer treatment as dataDevolucaoField. The two values are independent, and no
        ''' ordering between them is checked.
        ''' </summary>
        Private dataRecolhimentoField As Integer
        
        ''' <summary>
        ''' Paired with dataRecolhimentoField in the same way as the other Specified flags.
        ''' XmlSerializer consults it by name, so renaming either member breaks the pairing.
        ''' </summary>
        Private dataRecolhimentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' String members have no Specified flag. XmlSerializer omits the element when the value is
        ''' Nothing, but an empty string still produces an empty element.
        ''' </summary>
        Private indINSSAtivoField As String
        
        Private nomeCondutorField As String
        
        ''' <summary>
        ''' Long, like codigoIndividuoField, so values beyond the Integer range fit.
        ''' </summary>
        Private nroRequerimentoField As Long
        
        ''' <summary>
        ''' Absence and zero can only be told apart through this flag: after deserializing,
        ''' nroRequerimento = 0 with this False means no element was sent.
        ''' </summary>
        Private nroRequerimentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' String with no flag. Nothing omits the element, and any other value, including an empty
        ''' string, is written.
        ''' </summary>
        Private posseAtualField As String
        
        ''' <summary>
        ''' Integer range -2,147,483,648 to 2,147,483,647. A Long above that cannot be assigned
        ''' without an OverflowException on conversion.
        ''' </summary>
        Private samdRecTraField As Integer
        
        Private samdRecTraFieldSpecified As Boolean
        
        ''' <summary>
        ''' Another Integer element with its own flag. It is independent of samdRecTraField, and no
        ''' relation between the two is enforced.
        ''' </summary>
        Private samdValidField As Integer
        
        Private samdValidFieldSpecified As Boolean
        
        ''' <summary>
        ''' Position 10 in the element order. Inserting a new member means renumbering the Order
        ''' values after it, because XmlSerializer requires every ordered member to have a distinct
        ''' Order value.
        ''' </summary>
        Private seqRecolheField As Integer
        
        Private seqRecolheFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte holds only -128 through 127. Converting 200 to SByte, as CSByte(200) does, throws
        ''' OverflowException before the setter runs.
        ''' </summary>
        Private sitFinalField As SByte
        
        Private sitFinalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Also SByte with the -128..127 range. Its default of 0 is indistinguishable from a sent 0
        ''' unless tpDoctoSpecified is checked.
        ''' </summary>
        Private tpDoctoField As SByte
        
        Private tpDoctoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codigoIndividuo() As Long
            Get
                ' Returns the stored value even when codigoIndividuoSpecified is False. A 0 here
                ' can therefore mean either a received zero or no element at all.
                Return Me.codigoIndividuoField
            End Get
            Set
                ' Storing a value leaves codigoIndividuoSpecified untouched. Assigning 5 without
                ' also setting codigoIndividuoSpecified = True sends no codigoIndividuo element.
                Me.codigoIndividuoField = value
                ' Fires after the store, so handlers that read the property see the new value. It
                ' fires even when the value is unchanged, because no comparison is made.
                Me.RaisePropertyChanged("codigoIndividuo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoIndividuoSpecified() As Boolean
            Get
                Return Me.codigoIndividuoFieldSpecified
            End Get
            Set
                ' Setting False suppresses the element without resetting codigoIndividuoField, so
                ' setting True later sends the old value again.
                Me.codigoIndividuoFieldSpecified = value
                ' The flag raises a change under its own name, separate from the value's
                ' notification. A listener watching only codigoIndividuo misses flag changes.
                Me.RaisePropertyChanged("codigoIndividuoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Stores the reference as given. A change made later through that reference raises
                ' nothing on this object, because only assignment goes through this setter.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dataDevolucao() As Integer
            Get
                Return Me.dataDevolucaoField
            End Get
            Set
                ' As with every Specified pair, setting dataDevolucao alone does not put it on the
                ' wire; dataDevolucaoSpecified must also be True.
                Me.dataDevolucaoField = value
                Me.RaisePropertyChanged("dataDevolucao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataDevolucaoSpecified() As Boolean
            Get
                ' XmlSerializer reads this getter when writing and the setter when reading; the
                ' flag itself never appears in the XML because of XmlIgnore.
                Return Me.dataDevolucaoFieldSpecified
            End Get
            Set
                Me.dataDevolucaoFieldSpecified = value
                Me.RaisePropertyChanged("dataDevolucaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dataRecolhimento() As Integer
            Get
                Return Me.dataRecolhimentoField
            End Get
            Set
                ' No range or consistency check happens here; any Integer, including negatives, is
                ' accepted and sent.
                Me.dataRecolhimentoField = value
                Me.RaisePropertyChanged("dataRecolhimento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataRecolhimentoSpecified() As Boolean
            Get
                Return Me.dataRecolhimentoFieldSpecified
            End Get
            Set
                Me.dataRecolhimentoFieldSpecified = value
                Me.RaisePropertyChanged("dataRecolhimentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indINSSAtivo() As String
            Get
                Return Me.indINSSAtivoField
            End Get
            Set
                ' Assigning Nothing removes the element from the next serialization, and the
                ' notification still fires with the property's name.
                Me.indINSSAtivoField = value
                Me.RaisePropertyChanged("indINSSAtivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nomeCondutor() As String
            Get
                Return Me.nomeCondutorField
            End Get
            Set
                ' Any String is accepted without trimming or length checks, and it is written
                ' exactly as stored.
                Me.nomeCondutorField = value
                Me.RaisePropertyChanged("nomeCondutor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroRequerimento() As Long
            Get
                Return Me.nroRequerimentoField
            End Get
            Set
                ' The setter raises its event even if the same number is assigned twice, so
                ' listeners should not treat every notification as a real change.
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
                ' Assigning True while nroRequerimentoField is still 0 sends an element with value
                ' 0.
                Me.nroRequerimentoFieldSpecified = value
                Me.RaisePropertyChanged("nroRequerimentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property posseAtual() As String
            Get
                Return Me.posseAtualField
            End Get
            Set
                ' Unlike the numeric members, setting this property alone is enough to send it, as
                ' long as the value is not Nothing.
                Me.posseAtualField = value
                Me.RaisePropertyChanged("posseAtual")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property samdRecTra() As Integer
            Get
                Return Me.samdRecTraField
            End Get
            Set
                ' Stores without validation; the matching flag is separate and must be set for the
                ' element to be written.
                Me.samdRecTraField = value
                Me.RaisePropertyChanged("samdRecTra")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdRecTraSpecified() As Boolean
            Get
                Return Me.samdRecTraFieldSpecified
            End Get
            Set
                Me.samdRecTraFieldSpecified = value
                Me.RaisePropertyChanged("samdRecTraSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property samdValid() As Integer
            Get
                Return Me.samdValidField
            End Get
            Set
                ' Raises "samdValid"; the string must stay equal to the property name, or binding
                ' listeners keyed on the name stop reacting.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property seqRecolhe() As Integer
            Get
                Return Me.seqRecolheField
            End Get
            Set
                ' Elements are emitted in Order sequence. seqRecolhe is written tenth, after
                ' samdValid, whatever order the properties were assigned in.
                Me.seqRecolheField = value
                Me.RaisePropertyChanged("seqRecolhe")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqRecolheSpecified() As Boolean
            Get
                Return Me.seqRecolheFieldSpecified
            End Get
            Set
                Me.seqRecolheFieldSpecified = value
                Me.RaisePropertyChanged("seqRecolheSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property sitFinal() As SByte
            Get
                Return Me.sitFinalField
            End Get
            Set
                ' The SByte parameter means callers passing an Integer must convert, and values
                ' outside -128..127 fail at that conversion, not here.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property tpDocto() As SByte
            Get
                Return Me.tpDoctoField
            End Get
            Set
                ' Last element in this class's sequence (Order 12); tpDoctoSpecified controls
                ' whether it is written at all.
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
        
        ''' <summary>
        ''' Field-like event. RaiseEvent with no handlers attached does nothing and throws no error,
        ''' so setters work on objects nobody observes, including during deserialization.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived classes can raise notifications for their own properties. Handlers
        ''' run synchronously on the caller's thread, and an exception in one propagates out of the
        ''' setter after the field has already been stored.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/")>  _
    Public Class renachED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Integer backing field, so a Long value above 2,147,483,647 does not fit without
        ''' overflow.
        ''' </summary>
        Private codEventoField As Integer
        
        Private codEventoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer-sized, unlike the Long codigoIndividuoField in recolhimentoCNHGpnED. Moving a
        ''' Long such as 3,000,000,000 into it throws OverflowException on conversion.
        ''' </summary>
        Private codIndivField As Integer
        
        Private codIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long backing field with its own Specified flag; it accepts the full 64-bit range.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private codTpProcessoPenalidadeField As Integer
        
        Private codTpProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Fifth element in this class (Order 4), unlike recolhimentoCNHGpnED where dadosSessao is
        ''' second. Each class keeps its own sequence.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' A real Date, which XmlSerializer writes as an xs:dateTime value. Without
        ''' dataFinalSuspensaoSpecified the default Date would be indistinguishable from a sent one.
        ''' </summary>
        Private dataFinalSuspensaoField As Date
        
        Private dataFinalSuspensaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' No code here checks that dataInicioSuspensaoField precedes dataFinalSuspensaoField; both
        ''' are stored and sent as given.
        ''' </summary>
        Private dataInicioSuspensaoField As Date
        
        Private dataInicioSuspensaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte, range -128..127, paired with emiteCnhFieldSpecified.
        ''' </summary>
        Private emiteCnhField As SByte
        
        Private emiteCnhFieldSpecified As Boolean
        
        ''' <summary>
        ''' String with no flag; Nothing omits it and an empty string sends an empty element.
        ''' </summary>
        Private formRenachField As String
        
        Private nroIntCumprCondutorField As Integer
        
        Private nroIntCumprCondutorFieldSpecified As Boolean
        
        Private samdInscrField As Integer
        
        Private samdInscrFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte holding -128..127; 0 is the default and is only sent when situacaoSpecified is
        ''' True.
        ''' </summary>
        Private situacaoField As SByte
        
        Private situacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short holds -32,768 through 32,767. Converting 40,000 to Short throws OverflowException
        ''' before the setter is reached.
        ''' </summary>
        Private tipoOrigemField As Short
        
        ''' <summary>
        ''' Controls the last element of renachED (Order 12) in the same way as the other flags.
        ''' </summary>
        Private tipoOrigemFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEvento() As Integer
            Get
                Return Me.codEventoField
            End Get
            Set
                ' Setting the value does not set codEventoSpecified. Both must be assigned before
                ' serializing for codEvento to appear.
                Me.codEventoField = value
                Me.RaisePropertyChanged("codEvento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoSpecified() As Boolean
            Get
                ' After deserialization, this is True exactly when a codEvento element was read.
                Return Me.codEventoFieldSpecified
            End Get
            Set
                Me.codEventoFieldSpecified = value
                Me.RaisePropertyChanged("codEventoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codIndiv() As Integer
            Get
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                ' Any 64-bit value is accepted; no range or sign check is made.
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
                ' Toggling this flag back to False keeps codProcessoPenalidadeField, so the number
                ' survives and can be re-sent later.
                Me.codProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codTpProcessoPenalidade() As Integer
            Get
                Return Me.codTpProcessoPenalidadeField
            End Get
            Set
                Me.codTpProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codTpProcessoPenalidade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTpProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codTpProcessoPenalidadeFieldSpecified
            End Get
            Set
                Me.codTpProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codTpProcessoPenalidadeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dataFinalSuspensao() As Date
            Get
                Return Me.dataFinalSuspensaoField
            End Get
            Set
                ' Stores the Date with whatever Kind it carries. XmlSerializer's text output
                ' reflects that Kind, and no conversion happens here.
                Me.dataFinalSuspensaoField = value
                Me.RaisePropertyChanged("dataFinalSuspensao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataFinalSuspensaoSpecified() As Boolean
            Get
                Return Me.dataFinalSuspensaoFieldSpecified
            End Get
            Set
                ' A Date cannot hold Nothing apart from its default, so this flag is the only way
                ' to express "not sent".
                Me.dataFinalSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("dataFinalSuspensaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dataInicioSuspensao() As Date
            Get
                Return Me.dataInicioSuspensaoField
            End Get
            Set
                ' Independent of dataFinalSuspensao; setting one never touches the other or either
                ' flag.
                Me.dataInicioSuspensaoField = value
                Me.RaisePropertyChanged("dataInicioSuspensao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataInicioSuspensaoSpecified() As Boolean
            Get
                Return Me.dataInicioSuspensaoFieldSpecified
            End Get
            Set
                Me.dataInicioSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("dataInicioSuspensaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property emiteCnh() As SByte
            Get
                Return Me.emiteCnhField
            End Get
            Set
                ' Conversion into SByte happens at the call site, so out-of-range values never
                ' reach this line.
                Me.emiteCnhField = value
                Me.RaisePropertyChanged("emiteCnh")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property emiteCnhSpecified() As Boolean
            Get
                Return Me.emiteCnhFieldSpecified
            End Get
            Set
                Me.emiteCnhFieldSpecified = value
                Me.RaisePropertyChanged("emiteCnhSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property formRenach() As String
            Get
                Return Me.formRenachField
            End Get
            Set
                ' Stored unchanged; no format or length rule for formRenach is enforced here.
                Me.formRenachField = value
                Me.RaisePropertyChanged("formRenach")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntCumprCondutor() As Integer
            Get
                Return Me.nroIntCumprCondutorField
            End Get
            Set
                ' Plain Integer store followed by a notification; nroIntCumprCondutorSpecified is
                ' left unchanged.
                Me.nroIntCumprCondutorField = value
                Me.RaisePropertyChanged("nroIntCumprCondutor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCumprCondutorSpecified() As Boolean
            Get
                Return Me.nroIntCumprCondutorFieldSpecified
            End Get
            Set
                Me.nroIntCumprCondutorFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCumprCondutorSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property samdInscr() As Integer
            Get
                Return Me.samdInscrField
            End Get
            Set
                ' Like every setter here, this fires PropertyChanged whether or not the value
                ' changed.
                Me.samdInscrField = value
                Me.RaisePropertyChanged("samdInscr")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdInscrSpecified() As Boolean
            Get
                Return Me.samdInscrFieldSpecified
            End Get
            Set
                Me.samdInscrFieldSpecified = value
                Me.RaisePropertyChanged("samdInscrSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property situacao() As SByte
            Get
                Return Me.situacaoField
            End Get
            Set
                ' A situacao of 0 is only sent when situacaoSpecified is True, because the
                ' serializer cannot otherwise tell it from the default.
                Me.situacaoField = value
                Me.RaisePropertyChanged("situacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property situacaoSpecified() As Boolean
            Get
                Return Me.situacaoFieldSpecified
            End Get
            Set
                Me.situacaoFieldSpecified = value
                Me.RaisePropertyChanged("situacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property tipoOrigem() As Short
            Get
                Return Me.tipoOrigemField
            End Get
            Set
                ' Last element of renachED; its flag decides whether the element is written.
                Me.tipoOrigemField = value
                Me.RaisePropertyChanged("tipoOrigem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoOrigemSpecified() As Boolean
            Get
                Return Me.tipoOrigemFieldSpecified
            End Get
            Set
                Me.tipoOrigemFieldSpecified = value
                Me.RaisePropertyChanged("tipoOrigemSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same field-like event as in recolhimentoCNHGpnED. Each class declares its own, so
        ''' listeners must subscribe to each object separately.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter in renachED, which passes its property name as a literal string.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/")>  _
    Public Class valorCampoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds a nested campoAndamentoED that XmlSerializer writes as a child element with its
        ''' own members. A Nothing value omits the whole child.
        ''' </summary>
        Private campoAndamentoEDField As campoAndamentoED
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Integer with a Specified flag; absence on the wire reads back as 0 with the flag False.
        ''' </summary>
        Private nroIntAndamentoField As Integer
        
        Private nroIntAndamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Also present inside campoAndamentoED. No code here keeps this copy equal to the nested
        ''' object's value; both are written as separate elements.
        ''' </summary>
        Private nroIntCampoAndamentoField As Integer
        
        Private nroIntCampoAndamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer with its own flag, independent of the other nroInt members.
        ''' </summary>
        Private nroIntValorCampoField As Integer
        
        Private nroIntValorCampoFieldSpecified As Boolean
        
        ''' <summary>
        ''' One of three value slots of different types: Date, Long and String. Nothing here
        ''' prevents several from being filled or sent at once.
        ''' </summary>
        Private valorDthField As Date
        
        Private valorDthFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long value slot. It is sent only when valorNumSpecified is True, so a 0 stored here
        ''' stays off the wire by default.
        ''' </summary>
        Private valorNumField As Long
        
        Private valorNumFieldSpecified As Boolean
        
        ''' <summary>
        ''' String value slot with no flag; it is omitted when Nothing and sent otherwise,
        ''' regardless of the Date and Long slots.
        ''' </summary>
        Private valorTxtField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property campoAndamentoED() As campoAndamentoED
            Get
                ' Returns the stored reference itself. Changes made through it alter the nested
                ' object but raise no notification on this valorCampoED.
                Return Me.campoAndamentoEDField
            End Get
            Set
                ' Replacing the nested object raises "campoAndamentoED" here. Changes inside the
                ' nested object raise only its own PropertyChanged, which this class does not
                ' forward.
                Me.campoAndamentoEDField = value
                Me.RaisePropertyChanged("campoAndamentoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntAndamento() As Integer
            Get
                Return Me.nroIntAndamentoField
            End Get
            Set
                ' Setting nroIntAndamento alone does not send it; nroIntAndamentoSpecified must
                ' also be True.
                Me.nroIntAndamentoField = value
                Me.RaisePropertyChanged("nroIntAndamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAndamentoSpecified() As Boolean
            Get
                Return Me.nroIntAndamentoFieldSpecified
            End Get
            Set
                Me.nroIntAndamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAndamentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntCampoAndamento() As Integer
            Get
                Return Me.nroIntCampoAndamentoField
            End Get
            Set
                ' Changing this copy leaves campoAndamentoED.nroIntCampoAndamento as it was.
                Me.nroIntCampoAndamentoField = value
                Me.RaisePropertyChanged("nroIntCampoAndamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCampoAndamentoSpecified() As Boolean
            Get
                Return Me.nroIntCampoAndamentoFieldSpecified
            End Get
            Set
                Me.nroIntCampoAndamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCampoAndamentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntValorCampo() As Integer
            Get
                Return Me.nroIntValorCampoField
            End Get
            Set
                ' Stored without checks and sent only together with its flag.
                Me.nroIntValorCampoField = value
                Me.RaisePropertyChanged("nroIntValorCampo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntValorCampoSpecified() As Boolean
            Get
                Return Me.nroIntValorCampoFieldSpecified
            End Get
            Set
                Me.nroIntValorCampoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntValorCampoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property valorDth() As Date
            Get
                Return Me.valorDthField
            End Get
            Set
                ' A Date value slot; absence is expressed only through valorDthSpecified, since a
                ' Date has no separate empty value.
                Me.valorDthField = value
                Me.RaisePropertyChanged("valorDth")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valorDthSpecified() As Boolean
            Get
                Return Me.valorDthFieldSpecified
            End Get
            Set
                Me.valorDthFieldSpecified = value
                Me.RaisePropertyChanged("valorDthSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property valorNum() As Long
            Get
                Return Me.valorNumField
            End Get
            Set
                ' Accepts the full Long range.
                Me.valorNumField = value
                Me.RaisePropertyChanged("valorNum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valorNumSpecified() As Boolean
            Get
                Return Me.valorNumFieldSpecified
            End Get
            Set
                Me.valorNumFieldSpecified = value
                Me.RaisePropertyChanged("valorNumSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property valorTxt() As String
            Get
                Return Me.valorTxtField
            End Get
            Set
                ' Last element of valorCampoED (Order 7). Assigning Nothing removes it from the
                ' output.
                Me.valorTxtField = value
                Me.RaisePropertyChanged("valorTxt")
            End Set
        End Property
        
        ''' <summary>
        ''' Per-instance event. A listener on a valorCampoED hears nothing from its nested
        ''' campoAndamentoED unless it subscribes there too.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by every setter in valorCampoED after the field is stored, so handlers always
        ''' observe the updated state.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/")>  _
    Public Class campoAndamentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class carries its own dadosSessao separate from the one in any valorCampoED that
        ''' contains it. Both are serialized independently.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' String with no flag; Nothing omits the element.
        ''' </summary>
        Private descricaoField As String
        
        Private nomeField As String
        
        ''' <summary>
        ''' Identifier element with a Specified flag. Within this file it matches only by name the
        ''' member of the same name in valorCampoED.
        ''' </summary>
        Private nroIntCampoAndamentoField As Integer
        
        Private nroIntCampoAndamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte, range -128..127. No code here links it to which value slot of a valorCampoED is
        ''' filled.
        ''' </summary>
        Private tpFormatoField As SByte
        
        Private tpFormatoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns the reference as stored; Nothing means the element is left out when
                ' serializing.
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                ' Stored unchanged and sent whenever it is not Nothing.
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                ' Like descricao, accepted without checks; an empty string still produces an
                ' element.
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntCampoAndamento() As Integer
            Get
                Return Me.nroIntCampoAndamentoField
            End Get
            Set
                ' Setting this leaves nroIntCampoAndamentoSpecified unchanged, so the value stays
                ' unsent until the flag is True.
                Me.nroIntCampoAndamentoField = value
                Me.RaisePropertyChanged("nroIntCampoAndamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCampoAndamentoSpecified() As Boolean
            Get
                Return Me.nroIntCampoAndamentoFieldSpecified
            End Get
            Set
                ' After deserialization this is True only when the element was present in the XML.
                Me.nroIntCampoAndamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCampoAndamentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property tpFormato() As SByte
            Get
                Return Me.tpFormatoField
            End Get
            Set
                ' Conversion to SByte happens before this point, so values outside -128..127 fail
                ' in the caller.
                Me.tpFormatoField = value
                Me.RaisePropertyChanged("tpFormato")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpFormatoSpecified() As Boolean
            Get
                Return Me.tpFormatoFieldSpecified
            End Get
            Set
                ' Last flag of campoAndamentoED; it gates the tpFormato element in the same way as
                ' the other Specified flags.
                Me.tpFormatoFieldSpecified = value
                Me.RaisePropertyChanged("tpFormatoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Field-like event, raised synchronously by RaisePropertyChanged. With no subscribers,
        ''' raising it does nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter in campoAndamentoED, which each pass a literal property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Creates new event arguments on each call, and a handler's exception surfaces in the
            ' setter after the field has already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
