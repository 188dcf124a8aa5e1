Namespace GpnEmailWS

    ''' <summary>
    ''' Reply record for a field-value check. Each value-type member has a companion Specified flag.
    ''' The XML serializer writes the element only when the flag is True and sets the flag to True
    ''' when the element arrives. A False flag therefore means the value was absent, not that it was
    ''' zero.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.9149"),
     System.Diagnostics.DebuggerStepThrough(),
     System.Xml.Serialization.XmlType([Namespace]:="http://email.gpn.example/"),
     System.ComponentModel.DesignerCategory("code")>
    Public Class valorCampoED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' campoAndamentoED and dadosSessao are reference types, so an absent element leaves them
        ''' as Nothing; check before use.
        ''' </summary>
        Private campoAndamentoEDField As campoAndamentoED
        ''' <summary>
        ''' Backing store for dadosSessao. The setter stores whatever it is given, Nothing included.
        ''' Because the attribute does not set IsNullable, the serializer writes no dadosSessao
        ''' element for Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        ''' <summary>
        ''' A new instance starts at 0, the same value an absent element leaves behind. The flag
        ''' below is the only way to tell the two apart.
        ''' </summary>
        Private nroIntAndamentoField As Integer
        ''' <summary>
        ''' Setting a value without also setting its Specified flag leaves that value out of
        ''' outgoing XML.
        ''' </summary>
        Private nroIntAndamentoFieldSpecified As Boolean
        ''' <summary>
        ''' Same value-and-flag pair as nroIntAndamento. It is written at Order 3 only while
        ''' nroIntCampoAndamentoFieldSpecified is True.
        ''' </summary>
        Private nroIntCampoAndamentoField As Integer
        Private nroIntCampoAndamentoFieldSpecified As Boolean
        ''' <summary>
        ''' Pair for nroIntValorCampo at Order 4. Example: a reply carrying a nroIntValorCampo
        ''' element with 0 gives 0 with the flag True, while a reply without the element gives 0
        ''' with the flag False.
        ''' </summary>
        Private nroIntValorCampoField As Integer
        Private nroIntValorCampoFieldSpecified As Boolean
        ''' <summary>
        ''' Holds Date.MinValue until it is set or read from a reply. When its flag is True, the
        ''' serializer writes it as xs:dateTime text.
        ''' </summary>
        Private valorDthField As Date
        Private valorDthFieldSpecified As Boolean
        ''' <summary>
        ''' The Long range is -9223372036854775808 to 9223372036854775807. A number outside that
        ''' range in a reply fails the reading of this record.
        ''' </summary>
        Private valorNumField As Long
        Private valorNumFieldSpecified As Boolean
        ''' <summary>
        ''' valorTxt is a string and has no flag. Nothing means the element was absent or is left
        ''' out when writing.
        ''' </summary>
        Private valorTxtField As String

        ''' <summary>
        ''' Order fixes the element sequence the schema expects. Renumbering or reordering makes the
        ''' serializer reject or skip elements in replies. Unqualified means child elements carry no
        ''' namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property campoAndamentoED() As campoAndamentoED
            Get
                ' Returns the stored reference directly. Nothing is created on demand, so a record
                ' read from a reply without this element returns Nothing on every call.
                Return Me.campoAndamentoEDField
            End Get
            Set(value As campoAndamentoED)
                ' The field is assigned before the event is raised, so a handler that reads
                ' campoAndamentoED back already sees the new value.
                Me.campoAndamentoEDField = value
                ' No equality check comes before the event, so assigning the same object again
                ' still notifies listeners.
                Me.RaisePropertyChanged("campoAndamentoED")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 places dadosSessao right after campoAndamentoED. Each XmlElement member of this
        ''' class carries an Order, because the serializer refuses a type that gives Order to some
        ''' elements and not to others.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' Order 2. Example: a caller that sets nroIntAndamento = 7 must also set
        ''' nroIntAndamentoSpecified = True, because this setter never touches the flag and 7 would
        ''' otherwise stay out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>
        Public Property nroIntAndamento() As Integer
            Get
                Return Me.nroIntAndamentoField
            End Get
            Set(value As Integer)
                ' Any Integer is accepted here, negatives included. No range check is done before
                ' storing.
                Me.nroIntAndamentoField = value
                Me.RaisePropertyChanged("nroIntAndamento")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The flag only decides whether
        ''' nroIntAndamento is written and shows whether it was received.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnore()>
        Public Property nroIntAndamentoSpecified() As Boolean
            Get
                Return Me.nroIntAndamentoFieldSpecified
            End Get
            Set(value As Boolean)
                ' The serializer calls this setter with True when it reads the matching element,
                ' so the event raised here reports that arrival to listeners.
                Me.nroIntAndamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAndamentoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>
        Public Property nroIntCampoAndamento() As Integer
            Get
                Return Me.nroIntCampoAndamentoField
            End Get
            Set(value As Integer)
                Me.nroIntCampoAndamentoField = value
                Me.RaisePropertyChanged("nroIntCampoAndamento")
            End Set
        End Property

        ''' <summary>
        ''' The serializer links this flag to nroIntCampoAndamento only by name: the member name
        ''' followed by Specified. Renaming either property alone breaks the link, and the number is
        ''' then written every time.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnore()>
        Public Property nroIntCampoAndamentoSpecified() As Boolean
            Get
                Return Me.nroIntCampoAndamentoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntCampoAndamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCampoAndamentoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 4 sits between nroIntCampoAndamento and valorDth. Changing it moves where this
        ''' element is written and where it is looked for when reading.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>
        Public Property nroIntValorCampo() As Integer
            Get
                Return Me.nroIntValorCampoField
            End Get
            Set(value As Integer)
                Me.nroIntValorCampoField = value
                Me.RaisePropertyChanged("nroIntValorCampo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property nroIntValorCampoSpecified() As Boolean
            Get
                Return Me.nroIntValorCampoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntValorCampoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntValorCampoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Date is a value type. A missing element leaves the default date, and valorDthSpecified
        ''' stays False, so test the flag before trusting the date.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>
        Public Property valorDth() As Date
            Get
                ' Returns the stored Date as it is. No time-zone conversion happens in this
                ' getter.
                Return Me.valorDthField
            End Get
            Set(value As Date)
                Me.valorDthField = value
                Me.RaisePropertyChanged("valorDth")
            End Set
        End Property

        ''' <summary>
        ''' True only after a reply carried valorDth or a caller set it. A request built with a date
        ''' but with this flag False sends no date at all.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnore()>
        Public Property valorDthSpecified() As Boolean
            Get
                Return Me.valorDthFieldSpecified
            End Get
            Set(value As Boolean)
                Me.valorDthFieldSpecified = value
                Me.RaisePropertyChanged("valorDthSpecified")
            End Set
        End Property

        ''' <summary>
        ''' valorNum is 64-bit and holds numbers that do not fit in the Integer members of this
        ''' record.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>
        Public Property valorNum() As Long
            Get
                ' Returns 0 both for a received 0 and for an absent element. valorNumSpecified
                ' tells the two apart.
                Return Me.valorNumField
            End Get
            Set(value As Long)
                Me.valorNumField = value
                Me.RaisePropertyChanged("valorNum")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property valorNumSpecified() As Boolean
            Get
                Return Me.valorNumFieldSpecified
            End Get
            Set(value As Boolean)
                Me.valorNumFieldSpecified = value
                Me.RaisePropertyChanged("valorNumSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 7 makes valorTxt the last element of the record. An empty string is still written
        ''' as an empty element while Nothing writes none, so the outgoing XML differs between the
        ''' two.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>
        Public Property valorTxt() As String
            Get
                ' Returns Nothing when valorTxt was absent, so a caller must check before using
                ' members such as Length.
                Return Me.valorTxtField
            End Get
            Set(value As String)
                ' The text is stored without trimming and without any length check.
                Me.valorTxtField = value
                Me.RaisePropertyChanged("valorTxt")
            End Set
        End Property

        ''' <summary>
        ''' Every setter raises PropertyChanged, including the Specified flags. Bound controls
        ''' therefore refresh on each assignment, including while a reply is being read.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The name passed must match the property name exactly, or listeners bound to that
        ''' property miss the change.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In VB, RaiseEvent does nothing when no handler is attached, so no null check is
            ' needed. Handlers run synchronously on the caller's thread, so an exception from one
            ' leaves the calling setter, and it leaves deserialization too if a reply is being
            ' read.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Driver-record reply for a process. It follows the same Specified and Order rules as
    ''' valorCampoED.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.9149"),
     System.Xml.Serialization.XmlType([Namespace]:="http://email.gpn.example/"),
     System.ComponentModel.DesignerCategory("code"),
     System.Diagnostics.DebuggerStepThrough()>
    Public Class renachED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' codEvento and codIndiv are Integer here. A number beyond the Integer range in a reply
        ''' fails deserialization of the record.
        ''' </summary>
        Private codEventoField As Integer
        ''' <summary>
        ''' Flag for codEvento. Without it, a codEvento of 0 and a missing codEvento look the same.
        ''' </summary>
        Private codEventoFieldSpecified As Boolean
        ''' <summary>
        ''' Same Integer limit as codEvento. Example: a codIndiv of 3000000000 exceeds the maximum
        ''' of 2147483647, so reading it fails here. recolhimentoCNHGpnED.codigoIndividuo, being a
        ''' Long, would accept the same number.
        ''' </summary>
        Private codIndivField As Integer
        Private codIndivFieldSpecified As Boolean
        ''' <summary>
        ''' codProcessoPenalidade is Long, unlike the other codes in this record.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        Private codProcessoPenalidadeFieldSpecified As Boolean
        ''' <summary>
        ''' codTpProcessoPenalidade stays Integer even though the process code before it is Long.
        ''' The two cannot be assumed to share a range.
        ''' </summary>
        Private codTpProcessoPenalidadeField As Integer
        Private codTpProcessoPenalidadeFieldSpecified As Boolean
        ''' <summary>
        ''' Here dadosSessao sits at Order 4, in the middle of the record, whereas valorCampoED
        ''' places it second. Each class keeps its own element sequence.
        ''' </summary>
        Private dadosSessaoField As sessionED
        ''' <summary>
        ''' Holds Date.MinValue until a value is set or read.
        ''' </summary>
        Private dataFinalSuspensaoField As Date
        Private dataFinalSuspensaoFieldSpecified As Boolean
        ''' <summary>
        ''' dataInicioSuspensao is written after dataFinalSuspensao only because of the Order
        ''' values. Nothing here checks that the start comes before the end.
        ''' </summary>
        Private dataInicioSuspensaoField As Date
        Private dataInicioSuspensaoFieldSpecified As Boolean
        ''' <summary>
        ''' SByte holds only -128 to 127. A larger number in the reply fails deserialization of the
        ''' whole record.
        ''' </summary>
        Private emiteCnhField As SByte
        Private emiteCnhFieldSpecified As Boolean
        ''' <summary>
        ''' formRenach is a string with no flag. Nothing means it was absent.
        ''' </summary>
        Private formRenachField As String
        ''' <summary>
        ''' nroIntCumprCondutor pair, written at Order 9 just after formRenach.
        ''' </summary>
        Private nroIntCumprCondutorField As Integer
        Private nroIntCumprCondutorFieldSpecified As Boolean
        Private samdInscrField As Integer
        Private samdInscrFieldSpecified As Boolean
        ''' <summary>
        ''' A new instance holds 0 with the flag False. See the situacao property for its range.
        ''' </summary>
        Private situacaoField As SByte
        Private situacaoFieldSpecified As Boolean
        ''' <summary>
        ''' tipoOrigem pair at Order 12, the last element of this record.
        ''' </summary>
        Private tipoOrigemField As Short
        Private tipoOrigemFieldSpecified As Boolean

        ''' <summary>
        ''' Order 0 makes codEvento the first child element. The setter leaves codEventoSpecified
        ''' unchanged, so a caller sending codEvento = 12 must also set codEventoSpecified = True.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property codEvento() As Integer
            Get
                Return Me.codEventoField
            End Get
            Set(value As Integer)
                Me.codEventoField = value
                Me.RaisePropertyChanged("codEvento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property codEventoSpecified() As Boolean
            Get
                Return Me.codEventoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.codEventoFieldSpecified = value
                Me.RaisePropertyChanged("codEventoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>
        Public Property codIndiv() As Integer
            Get
                Return Me.codIndivField
            End Get
            Set(value As Integer)
                Me.codIndivField = value
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property codIndivSpecified() As Boolean
            Get
                Return Me.codIndivFieldSpecified
            End Get
            Set(value As Boolean)
                Me.codIndivFieldSpecified = value
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 2. A Long accepts values up to 9223372036854775807, so a process code too large
        ''' for codEvento or codIndiv still fits here.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set(value As Long)
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property codProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codProcessoPenalidadeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.codProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>
        Public Property codTpProcessoPenalidade() As Integer
            Get
                Return Me.codTpProcessoPenalidadeField
            End Get
            Set(value As Integer)
                Me.codTpProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codTpProcessoPenalidade")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property codTpProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codTpProcessoPenalidadeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.codTpProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codTpProcessoPenalidadeSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' Both suspension dates default to the earliest date when absent. Their Specified flags,
        ''' not the date value, show whether they were sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>
        Public Property dataFinalSuspensao() As Date
            Get
                Return Me.dataFinalSuspensaoField
            End Get
            Set(value As Date)
                Me.dataFinalSuspensaoField = value
                Me.RaisePropertyChanged("dataFinalSuspensao")
            End Set
        End Property

        ''' <summary>
        ''' Example: a reply with dataFinalSuspensao but no dataInicioSuspensao gives these results.
        ''' dataFinalSuspensaoSpecified is True, dataInicioSuspensaoSpecified is False, and
        ''' dataInicioSuspensao is Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnore()>
        Public Property dataFinalSuspensaoSpecified() As Boolean
            Get
                Return Me.dataFinalSuspensaoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.dataFinalSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("dataFinalSuspensaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>
        Public Property dataInicioSuspensao() As Date
            Get
                Return Me.dataInicioSuspensaoField
            End Get
            Set(value As Date)
                Me.dataInicioSuspensaoField = value
                Me.RaisePropertyChanged("dataInicioSuspensao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property dataInicioSuspensaoSpecified() As Boolean
            Get
                Return Me.dataInicioSuspensaoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.dataInicioSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("dataInicioSuspensaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 7. While emiteCnhSpecified is False, a 0 here is only the default and not a value
        ''' taken from the reply.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>
        Public Property emiteCnh() As SByte
            Get
                Return Me.emiteCnhField
            End Get
            Set(value As SByte)
                Me.emiteCnhField = value
                Me.RaisePropertyChanged("emiteCnh")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property emiteCnhSpecified() As Boolean
            Get
                Return Me.emiteCnhFieldSpecified
            End Get
            Set(value As Boolean)
                Me.emiteCnhFieldSpecified = value
                Me.RaisePropertyChanged("emiteCnhSpecified")
            End Set
        End Property

        ''' <summary>
        ''' formRenach is text at Order 8. Nothing writes no element, while an empty string writes
        ''' an empty one.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>
        Public Property formRenach() As String
            Get
                Return Me.formRenachField
            End Get
            Set(value As String)
                Me.formRenachField = value
                Me.RaisePropertyChanged("formRenach")
            End Set
        End Property

        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>
        Public Property nroIntCumprCondutor() As Integer
            Get
                Return Me.nroIntCumprCondutorField
            End Get
            Set(value As Integer)
                Me.nroIntCumprCondutorField = value
                Me.RaisePropertyChanged("nroIntCumprCondutor")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property nroIntCumprCondutorSpecified() As Boolean
            Get
                Return Me.nroIntCumprCondutorFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntCumprCondutorFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCumprCondutorSpecified")
            End Set
        End Property

        ''' <summary>
        ''' samdInscr is a plain Integer. Any meaning of its digits is left to callers.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>
        Public Property samdInscr() As Integer
            Get
                Return Me.samdInscrField
            End Get
            Set(value As Integer)
                Me.samdInscrField = value
                Me.RaisePropertyChanged("samdInscr")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property samdInscrSpecified() As Boolean
            Get
                Return Me.samdInscrFieldSpecified
            End Get
            Set(value As Boolean)
                Me.samdInscrFieldSpecified = value
                Me.RaisePropertyChanged("samdInscrSpecified")
            End Set
        End Property

        ''' <summary>
        ''' situacao is an SByte, with the same -128 to 127 limit as emiteCnh.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>
        Public Property situacao() As SByte
            Get
                Return Me.situacaoField
            End Get
            Set(value As SByte)
                Me.situacaoField = value
                Me.RaisePropertyChanged("situacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property situacaoSpecified() As Boolean
            Get
                Return Me.situacaoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.situacaoFieldSpecified = value
                Me.RaisePropertyChanged("situacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' tipoOrigem is a Short, so it holds -32768 to 32767.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>
        Public Property tipoOrigem() As Short
            Get
                Return Me.tipoOrigemField
            End Get
            Set(value As Short)
                Me.tipoOrigemField = value
                Me.RaisePropertyChanged("tipoOrigem")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property tipoOrigemSpecified() As Boolean
            Get
                Return Me.tipoOrigemFieldSpecified
            End Get
            Set(value As Boolean)
                Me.tipoOrigemFieldSpecified = value
                Me.RaisePropertyChanged("tipoOrigemSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Attached handlers receive the record as sender and the property name in
        ''' PropertyChangedEventArgs.PropertyName.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Nothing is raised when no handler is attached. A handler that throws stops the
            ' calling setter after its field has already changed, so the new value stays stored.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Licence-seizure reply for an individual. It follows the same Specified and Order rules as
    ''' the records above.
    ''' </summary>
    <System.Serializable(),
     System.ComponentModel.DesignerCategory("code"),
     System.Diagnostics.DebuggerStepThrough(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.9149"),
     System.Xml.Serialization.XmlType([Namespace]:="http://email.gpn.example/")>
    Public Class recolhimentoCNHGpnED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' codigoIndividuo is Long here, while renachED carries codIndiv as Integer. A code above
        ''' the Integer range fits here but not there.
        ''' </summary>
        Private codigoIndividuoField As Long
        ''' <summary>
        ''' Flag for codigoIndividuo. When sending, set it together with the value, since the setter
        ''' below does not set it.
        ''' </summary>
        Private codigoIndividuoFieldSpecified As Boolean
        ''' <summary>
        ''' Session element at Order 1, right after codigoIndividuo.
        ''' </summary>
        Private dadosSessaoField As sessionED
        ''' <summary>
        ''' dataDevolucao and dataRecolhimento are integers, not dates. Turning them into dates is
        ''' up to callers, and a 0 with its flag False means the element was absent.
        ''' </summary>
        Private dataDevolucaoField As Integer
        Private dataDevolucaoFieldSpecified As Boolean
        ''' <summary>
        ''' dataRecolhimento follows dataDevolucao at Order 3. Both are plain Integers, and nothing
        ''' here checks how one relates to the other.
        ''' </summary>
        Private dataRecolhimentoField As Integer
        Private dataRecolhimentoFieldSpecified As Boolean
        ''' <summary>
        ''' indINSSAtivo, nomeCondutor and posseAtual are strings without flags. Compare their text,
        ''' and treat Nothing as absent.
        ''' </summary>
        Private indINSSAtivoField As String
        ''' <summary>
        ''' nomeCondutor holds the text exactly as received, with no trimming or case change.
        ''' </summary>
        Private nomeCondutorField As String
        ''' <summary>
        ''' nroRequerimento pair. Its flag works like the others, so 0 with the flag False means the
        ''' element was absent.
        ''' </summary>
        Private nroRequerimentoField As Long
        Private nroRequerimentoFieldSpecified As Boolean
        Private posseAtualField As String
        ''' <summary>
        ''' samdRecTra, samdValid and seqRecolhe are Integer pairs, written in that sequence at
        ''' Orders 8, 9 and 10.
        ''' </summary>
        Private samdRecTraField As Integer
        Private samdRecTraFieldSpecified As Boolean
        Private samdValidField As Integer
        Private samdValidFieldSpecified As Boolean
        Private seqRecolheField As Integer
        Private seqRecolheFieldSpecified As Boolean
        ''' <summary>
        ''' sitFinal and tpDocto close the record at Orders 11 and 12.
        ''' </summary>
        Private sitFinalField As SByte
        Private sitFinalFieldSpecified As Boolean
        Private tpDoctoField As SByte
        Private tpDoctoFieldSpecified As Boolean

        ''' <summary>
        ''' The person code comes first here, at Order 0, while renachED places codIndiv second.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property codigoIndividuo() As Long
            Get
                Return Me.codigoIndividuoField
            End Get
            Set(value As Long)
                Me.codigoIndividuoField = value
                Me.RaisePropertyChanged("codigoIndividuo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property codigoIndividuoSpecified() As Boolean
            Get
                Return Me.codigoIndividuoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.codigoIndividuoFieldSpecified = value
                Me.RaisePropertyChanged("codigoIndividuoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' Order 2. The value is kept as an Integer with no date parsing, so the digits the reply
        ''' carries arrive unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>
        Public Property dataDevolucao() As Integer
            Get
                Return Me.dataDevolucaoField
            End Get
            Set(value As Integer)
                Me.dataDevolucaoField = value
                Me.RaisePropertyChanged("dataDevolucao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property dataDevolucaoSpecified() As Boolean
            Get
                Return Me.dataDevolucaoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.dataDevolucaoFieldSpecified = value
                Me.RaisePropertyChanged("dataDevolucaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>
        Public Property dataRecolhimento() As Integer
            Get
                Return Me.dataRecolhimentoField
            End Get
            Set(value As Integer)
                Me.dataRecolhimentoField = value
                Me.RaisePropertyChanged("dataRecolhimento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property dataRecolhimentoSpecified() As Boolean
            Get
                Return Me.dataRecolhimentoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.dataRecolhimentoFieldSpecified = value
                Me.RaisePropertyChanged("dataRecolhimentoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' indINSSAtivo is written at Order 4, between the two integer dates and nomeCondutor.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>
        Public Property indINSSAtivo() As String
            Get
                Return Me.indINSSAtivoField
            End Get
            Set(value As String)
                Me.indINSSAtivoField = value
                Me.RaisePropertyChanged("indINSSAtivo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>
        Public Property nomeCondutor() As String
            Get
                Return Me.nomeCondutorField
            End Get
            Set(value As String)
                Me.nomeCondutorField = value
                Me.RaisePropertyChanged("nomeCondutor")
            End Set
        End Property

        ''' <summary>
        ''' nroRequerimento is Long.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>
        Public Property nroRequerimento() As Long
            Get
                Return Me.nroRequerimentoField
            End Get
            Set(value As Long)
                Me.nroRequerimentoField = value
                Me.RaisePropertyChanged("nroRequerimento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property nroRequerimentoSpecified() As Boolean
            Get
                Return Me.nroRequerimentoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroRequerimentoFieldSpecified = value
                Me.RaisePropertyChanged("nroRequerimentoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' posseAtual at Order 7 sits between nroRequerimento and the samd numbers.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>
        Public Property posseAtual() As String
            Get
                Return Me.posseAtualField
            End Get
            Set(value As String)
                Me.posseAtualField = value
                Me.RaisePropertyChanged("posseAtual")
            End Set
        End Property

        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>
        Public Property samdRecTra() As Integer
            Get
                Return Me.samdRecTraField
            End Get
            Set(value As Integer)
                Me.samdRecTraField = value
                Me.RaisePropertyChanged("samdRecTra")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property samdRecTraSpecified() As Boolean
            Get
                Return Me.samdRecTraFieldSpecified
            End Get
            Set(value As Boolean)
                Me.samdRecTraFieldSpecified = value
                Me.RaisePropertyChanged("samdRecTraSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>
        Public Property samdValid() As Integer
            Get
                Return Me.samdValidField
            End Get
            Set(value As Integer)
                Me.samdValidField = value
                Me.RaisePropertyChanged("samdValid")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property samdValidSpecified() As Boolean
            Get
                Return Me.samdValidFieldSpecified
            End Get
            Set(value As Boolean)
                Me.samdValidFieldSpecified = value
                Me.RaisePropertyChanged("samdValidSpecified")
            End Set
        End Property

        ''' <summary>
        ''' seqRecolhe is at Order 10. Like the other Integer members, its setter leaves
        ''' seqRecolheSpecified as it was.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>
        Public Property seqRecolhe() As Integer
            Get
                Return Me.seqRecolheField
            End Get
            Set(value As Integer)
                Me.seqRecolheField = value
                Me.RaisePropertyChanged("seqRecolhe")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property seqRecolheSpecified() As Boolean
            Get
                Return Me.seqRecolheFieldSpecified
            End Get
            Set(value As Boolean)
                Me.seqRecolheFieldSpecified = value
                Me.RaisePropertyChanged("seqRecolheSpecified")
            End Set
        End Property

        ''' <summary>
        ''' sitFinal and tpDocto are SByte, limited to -128 to 127.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>
        Public Property sitFinal() As SByte
            Get
                Return Me.sitFinalField
            End Get
            Set(value As SByte)
                Me.sitFinalField = value
                Me.RaisePropertyChanged("sitFinal")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property sitFinalSpecified() As Boolean
            Get
                Return Me.sitFinalFieldSpecified
            End Get
            Set(value As Boolean)
                Me.sitFinalFieldSpecified = value
                Me.RaisePropertyChanged("sitFinalSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>
        Public Property tpDocto() As SByte
            Get
                Return Me.tpDoctoField
            End Get
            Set(value As SByte)
                Me.tpDoctoField = value
                Me.RaisePropertyChanged("tpDocto")
            End Set
        End Property

        ''' <summary>
        ''' Flag for tpDocto, the last flag in the record. The serializer finds it by name, so
        ''' renaming it without also renaming tpDocto breaks the link.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnore()>
        Public Property tpDoctoSpecified() As Boolean
            Get
                Return Me.tpDoctoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.tpDoctoFieldSpecified = value
                Me.RaisePropertyChanged("tpDoctoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' As in the other records, every setter, flags included, raises PropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised after the field has changed. With no handler attached, nothing happens.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Administrative-measure origin record. Only nroIntOrigemMedAdm has a Specified flag; the
    ''' other members are reference types.
    ''' </summary>
    <System.Serializable(),
     System.Diagnostics.DebuggerStepThrough(),
     System.Xml.Serialization.XmlType([Namespace]:="http://email.gpn.example/"),
     System.ComponentModel.DesignerCategory("code"),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.9149")>
    Public Class origemMedidaAdmED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This member is named controlePropriedades but is of type controlePropriedadesOrg, which
        ''' is not the controlePropriedades class the calls send.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        ''' <summary>
        ''' Session element at Order 1.
        ''' </summary>
        Private dadosSessaoField As sessionED
        ''' <summary>
        ''' descricao is free text with no flag. Nothing writes no element.
        ''' </summary>
        Private descricaoField As String
        ''' <summary>
        ''' indAtivo is a string, not a Boolean, so callers must compare its text. Nothing means the
        ''' element was absent.
        ''' </summary>
        Private indAtivoField As String
        ''' <summary>
        ''' A new instance starts at 0 with the flag False.
        ''' </summary>
        Private nroIntOrigemMedAdmField As Integer
        Private nroIntOrigemMedAdmFieldSpecified As Boolean

        ''' <summary>
        ''' Order 0 makes this object the first element. The element name comes from the property
        ''' name, controlePropriedades, not from the type controlePropriedadesOrg.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set(value As controlePropriedadesOrg)
                Me.controlePropriedadesField = value
                ' The event carries the property name, controlePropriedades, not the type name.
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set(value As String)
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        ''' <summary>
        ''' Example: a reply with an empty indAtivo element gives an empty string, while a reply
        ''' without the element leaves Nothing. Tests on this value should handle both.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set(value As String)
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property

        ''' <summary>
        ''' nroIntOrigemMedAdm reads 0 when absent. Check nroIntOrigemMedAdmSpecified to tell an
        ''' absent number from a real 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>
        Public Property nroIntOrigemMedAdm() As Integer
            Get
                Return Me.nroIntOrigemMedAdmField
            End Get
            Set(value As Integer)
                Me.nroIntOrigemMedAdmField = value
                Me.RaisePropertyChanged("nroIntOrigemMedAdm")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()>
        Public Property nroIntOrigemMedAdmSpecified() As Boolean
            Get
                Return Me.nroIntOrigemMedAdmFieldSpecified
            End Get
            Set(value As Boolean)
                ' The serializer sets this to True when the element arrives. A caller building
                ' this record must set it as well, or the number is left out.
                Me.nroIntOrigemMedAdmFieldSpecified = value
                Me.RaisePropertyChanged("nroIntOrigemMedAdmSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same notifying pattern as the other records: the field is already assigned when
            ' handlers run.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
