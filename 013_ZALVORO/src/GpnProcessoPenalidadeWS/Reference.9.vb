' Defines four XML-serializable data objects, recolhimentoCNHGpnED, renachED, valorCampoED and
' campoAndamentoED, which XmlSerializer reads and writes under the service's XML namespace. Each
' object keeps its state in private fields behind public properties. Every setter stores the value
' and then raises PropertyChanged with the property's name, so bound views or listeners see every
' assignment. Elements are written as unqualified children in ascending Order value. Each
' value-typed element is paired with an XmlIgnore'd Boolean ...Specified property that decides
' whether the element is written and records whether it was read, while String and object elements
' are simply left out when Nothing.
Option Strict On
Option Explicit On


Namespace GpnProcessoPenalidadeWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Partial Public Class recolhimentoCNHGpnED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the Long written as codigoIndividuo. It starts at 0 and stays 0 when the element
        ''' is absent from incoming XML, so only codigoIndividuoFieldSpecified can tell a sent zero
        ''' from an unsent value.
        ''' </summary>
        Private codigoIndividuoField As Long
        
        ''' <summary>
        ''' False on a new object, so XmlSerializer leaves out the codigoIndividuo element even
        ''' after a value has been assigned, until a caller sets codigoIndividuoSpecified to True.
        ''' On reading, the serializer sets it to True when the element is present.
        ''' </summary>
        Private codigoIndividuoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Has no Specified partner. XmlSerializer writes no dadosSessao element while this is
        ''' Nothing, and it leaves the field Nothing when the element is absent on read.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Is typed Integer, so it goes over the wire as a plain xs:int number. No date parsing or
        ''' formatting happens here; any encoding the service expects must already be in the number
        ''' the caller assigns.
        ''' </summary>
        Private dataDevolucaoField As Integer
        
        Private dataDevolucaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Uses the same Integer representation as dataDevolucaoField. Each of the two has its own
        ''' Specified flag, so either can be sent without the other.
        ''' </summary>
        Private dataRecolhimentoField As Integer
        
        Private dataRecolhimentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Is a String with no Specified flag, so Nothing means the element is omitted. An empty
        ''' string is still written, as an empty element.
        ''' </summary>
        Private indINSSAtivoField As String
        
        Private nomeCondutorField As String
        
        ''' <summary>
        ''' Is a Long, unlike the Integer fields around it, so it carries the full 64-bit range.
        ''' Absence on read leaves it at 0, with nroRequerimentoFieldSpecified False.
        ''' </summary>
        Private nroRequerimentoField As Long
        
        Private nroRequerimentoFieldSpecified As Boolean
        
        Private posseAtualField As String
        
        ''' <summary>
        ''' samdRecTraField and samdValidField are separate Integer elements at Order 8 and 9. Each
        ''' needs its own Specified flag set to True before it is written.
        ''' </summary>
        Private samdRecTraField As Integer
        
        Private samdRecTraFieldSpecified As Boolean
        
        Private samdValidField As Integer
        
        Private samdValidFieldSpecified As Boolean
        
        ''' <summary>
        ''' Is written at Order 10 only when seqRecolheFieldSpecified is True. Otherwise the element
        ''' is skipped entirely, rather than being sent as 0.
        ''' </summary>
        Private seqRecolheField As Integer
        
        Private seqRecolheFieldSpecified As Boolean
        
        ''' <summary>
        ''' Is an SByte, mapped to xs:byte with range -128 to 127. An incoming value outside that
        ''' range makes deserialization throw instead of being truncated.
        ''' </summary>
        Private sitFinalField As SByte
        
        Private sitFinalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Is also an SByte, and the last element in sequence at Order 12, so on output it follows
        ''' sitFinal.
        ''' </summary>
        Private tpDoctoField As SByte
        
        Private tpDoctoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codigoIndividuo() As Long
            Get
                ' Returns the stored value whatever the Specified flag says. A 0 read here may
                ' mean either "sent as 0" or "never sent".
                Return Me.codigoIndividuoField
            End Get
            Set
                ' Assigning the value does not set codigoIndividuoSpecified. For example, setting
                ' 12345 while the flag is False produces no element, and after
                ' codigoIndividuoSpecified = True the output holds codigoIndividuo with 12345.
                Me.codigoIndividuoField = value
                ' Is raised after the field is written, so a handler that reads the property sees
                ' the new value. It fires even when the same value is assigned again.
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
                ' Toggling the flag raises a separate notification named
                ' "codigoIndividuoSpecified", and listeners of the value property get nothing from
                ' it.
                Me.codigoIndividuoFieldSpecified = value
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
                ' Stores whatever is passed, including Nothing. Nothing here drops the dadosSessao
                ' element from the next serialized output.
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
                ' Writes the Integer as given. For example, dataDevolucao = 5 with
                ' dataDevolucaoSpecified left False writes nothing, and once the flag is True the
                ' output contains dataDevolucao with the text 5.
                Me.dataDevolucaoField = value
                Me.RaisePropertyChanged("dataDevolucao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataDevolucaoSpecified() As Boolean
            Get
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
                ' Takes any Integer without range checks. Validation of the value, if any, happens
                ' wherever this object is consumed.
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
                ' Takes any string, including Nothing, which makes the serializer omit the
                ' element.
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
                ' Leaves nroRequerimentoSpecified untouched. Callers that build a request must set
                ' both properties, while deserialization sets both on its own.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property samdRecTra() As Integer
            Get
                Return Me.samdRecTraField
            End Get
            Set
                ' Only the value changes here. The samdRecTraSpecified flag keeps its previous
                ' state, so an object reused for a second request keeps sending or omitting the
                ' element as before.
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
                ' Returns the raw SByte. Widening it to Integer in calling code keeps negative
                ' values negative.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property tpDocto() As SByte
            Get
                ' Is the highest Order in this class. A new serialized property must also get an
                ' Order value, because XmlSerializer refuses a type where only some members
                ' declare one.
                Return Me.tpDoctoField
            End Get
            Set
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
        ''' Is the INotifyPropertyChanged event that bindings attach to. In VB, RaiseEvent with no
        ''' subscribers does nothing, so setters work without any listener.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Runs synchronously on the setter's thread and builds new event args on every call.
            ' If a handler throws, the exception reaches the setter's caller after the field has
            ' already been updated.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Partial Public Class renachED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Is an Integer written at Order 0, the first element of this type, and only when
        ''' codEventoFieldSpecified is True.
        ''' </summary>
        Private codEventoField As Integer
        
        Private codEventoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Is typed Integer here, while recolhimentoCNHGpnED holds codigoIndividuo as a Long.
        ''' Values above Integer.MaxValue fit there but not here.
        ''' </summary>
        Private codIndivField As Integer
        
        Private codIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' Is a Long. It defaults to 0, which is indistinguishable from an absent element unless
        ''' codProcessoPenalidadeFieldSpecified is checked.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Is an Integer paired with codProcessoPenalidadeField in sequence but stored
        ''' independently. Nothing here requires both to be set together.
        ''' </summary>
        Private codTpProcessoPenalidadeField As Integer
        
        Private codTpProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Sits at Order 4 in this type, between the numeric codes and the suspension dates. Output
        ''' follows that position, not the field's place in the class.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Is a Date, written by XmlSerializer as xs:dateTime. The offset written depends on the
        ''' value's DateTimeKind: Utc adds Z, Local adds the machine's offset, and Unspecified adds
        ''' none.
        ''' </summary>
        Private dataFinalSuspensaoField As Date
        
        Private dataFinalSuspensaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Is independent of dataFinalSuspensaoField. Each has its own Specified flag, and nothing
        ''' checks that the start comes before the end.
        ''' </summary>
        Private dataInicioSuspensaoField As Date
        
        Private dataInicioSuspensaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Is an SByte in xs:byte range. It is sent only when emiteCnhFieldSpecified is True.
        ''' </summary>
        Private emiteCnhField As SByte
        
        Private emiteCnhFieldSpecified As Boolean
        
        ''' <summary>
        ''' Is a String with no Specified flag. Nothing omits the element, and an empty string
        ''' writes an empty one.
        ''' </summary>
        Private formRenachField As String
        
        Private nroIntCumprCondutorField As Integer
        
        Private nroIntCumprCondutorFieldSpecified As Boolean
        
        Private samdInscrField As Integer
        
        Private samdInscrFieldSpecified As Boolean
        
        ''' <summary>
        ''' Is an SByte at Order 11. Out-of-range incoming text fails deserialization instead of
        ''' wrapping.
        ''' </summary>
        Private situacaoField As SByte
        
        Private situacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Is a Short, xs:short, with range -32768 to 32767. It is the last element in sequence for
        ''' this type.
        ''' </summary>
        Private tipoOrigemField As Short
        
        Private tipoOrigemFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEvento() As Integer
            Get
                ' Returns 0 for a new object or when codEvento was absent from the XML.
                Return Me.codEventoField
            End Get
            Set
                ' For example, codEvento = 7 with codEventoSpecified True writes codEvento
                ' containing 7 as the first child element, and with the flag False no codEvento
                ' element appears.
                Me.codEventoField = value
                Me.RaisePropertyChanged("codEvento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoSpecified() As Boolean
            Get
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
                ' Any Long is accepted. Listeners are told through the "codProcessoPenalidade"
                ' name, which must keep matching the property name for bindings to resolve it.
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
                ' Stores the Date exactly as given, including its Kind. A value built with an
                ' Unspecified Kind is sent without an offset.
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
                ' Must be True for dataFinalSuspensao to appear in output. Otherwise Date's
                ' default value stays in memory and nothing is sent.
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
                ' Neither this setter nor dataFinalSuspensao's compares the two dates, so any
                ' order between them is kept as set.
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
                ' Is raised as "emiteCnh". A listener watching "emiteCnhSpecified" is not notified
                ' by this assignment.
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
                ' Holds the string as given, so whitespace or casing survive into the XML text
                ' unchanged.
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
                ' Raises "samdInscr". Bound code relying on the string must be updated if the
                ' property is renamed, because the name is not checked against the property.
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
                ' Has no range check of its own. The SByte type already limits assignments to -128
                ' to 127.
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
                ' Writes a Short. For example, assigning 300 works here, whereas a SByte property
                ' such as situacao could not hold it.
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
        ''' Is a separate event from those of the other classes. A listener on a renachED hears
        ''' nothing from a nested sessionED's changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Behaves like the other RaisePropertyChanged methods: it is synchronous, creates new
            ' event args per call, and lets handler exceptions propagate to the setter's caller.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Partial Public Class valorCampoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds a nested campoAndamentoED written as a child element with its own children. While
        ''' this is Nothing the element is omitted.
        ''' </summary>
        Private campoAndamentoEDField As campoAndamentoED
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Is an Integer sent only when nroIntAndamentoFieldSpecified is True. Otherwise it stays
        ''' at 0 after deserialization of XML that lacks it.
        ''' </summary>
        Private nroIntAndamentoField As Integer
        
        Private nroIntAndamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The nested campoAndamentoED has its own nroIntCampoAndamento. The two are stored
        ''' separately, and nothing here keeps them equal.
        ''' </summary>
        Private nroIntCampoAndamentoField As Integer
        
        Private nroIntCampoAndamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Is an Integer at Order 4, sent only with its Specified flag True.
        ''' </summary>
        Private nroIntValorCampoField As Integer
        
        Private nroIntValorCampoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The three value fields, a Date, a Long and a String, are each serialized on their own
        ''' terms. A caller may send any combination, including all three or none.
        ''' </summary>
        Private valorDthField As Date
        
        Private valorDthFieldSpecified As Boolean
        
        ''' <summary>
        ''' Is a Long at Order 6. Absence on read leaves it 0 with valorNumFieldSpecified False.
        ''' </summary>
        Private valorNumField As Long
        
        Private valorNumFieldSpecified As Boolean
        
        ''' <summary>
        ''' Is a String with no Specified flag. Nothing omits the element, so a text value is sent
        ''' just by being non-Nothing.
        ''' </summary>
        Private valorTxtField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property campoAndamentoED() As campoAndamentoED
            Get
                ' Returns the nested object itself. Reads and writes through it change the
                ' instance held here.
                Return Me.campoAndamentoEDField
            End Get
            Set
                ' Notifies "campoAndamentoED" only when the whole nested object is replaced. Edits
                ' inside it raise the nested object's own PropertyChanged, not this one.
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
                ' Replacing or clearing the session object affects only this instance's output at
                ' Order 1.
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
                ' Setting this does not touch campoAndamentoED.nroIntCampoAndamento, and vice
                ' versa.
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
                ' For example, assigning a Date while valorDthSpecified is False keeps it only in
                ' memory, and setting the flag to True puts it into the XML as xs:dateTime.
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
                ' Accepts the full Long range. A value is sent only once valorNumSpecified is
                ' True.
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
                ' Nothing omits the element, while an empty string still writes one. The two are
                ' therefore not equivalent on the wire.
                Me.valorTxtField = value
                Me.RaisePropertyChanged("valorTxt")
            End Set
        End Property
        
        ''' <summary>
        ''' Only subscribers of this valorCampoED instance are raised here. Nested objects raise
        ''' their own events.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A handler runs inline inside the setter. A slow handler therefore slows every
            ' property assignment on this object.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Partial Public Class campoAndamentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Is at Order 0 in this type, so the session element is written before descricao and nome.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' descricaoField and nomeField are Strings with no Specified flags, each omitted when
        ''' Nothing.
        ''' </summary>
        Private descricaoField As String
        
        Private nomeField As String
        
        ''' <summary>
        ''' Is an Integer sent only when nroIntCampoAndamentoFieldSpecified is True. When this
        ''' object sits inside a valorCampoED, it is a separate copy of the number from the outer
        ''' one.
        ''' </summary>
        Private nroIntCampoAndamentoField As Integer
        
        Private nroIntCampoAndamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Is an SByte in xs:byte range, written last at Order 4 and only with its Specified flag
        ''' set.
        ''' </summary>
        Private tpFormatoField As SByte
        
        Private tpFormatoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Notifies "dadosSessao" on every assignment, including assigning the same
                ' reference again.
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
                ' Leaves nroIntCampoAndamentoSpecified unchanged. Callers building a request set
                ' both.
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
        Public Property tpFormato() As SByte
            Get
                Return Me.tpFormatoField
            End Get
            Set
                ' Accepts any SByte. Out-of-range text arriving in XML fails deserialization
                ' instead of reaching this setter.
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
                Me.tpFormatoFieldSpecified = value
                Me.RaisePropertyChanged("tpFormatoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged for this type alone. A valorCampoED holding this
        ''' object does not forward its notifications.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Follows the same pattern as the other classes: the event is raised synchronously
            ' with new args, and handler exceptions surface in the setter's caller after the field
            ' has changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
