' Declares four data classes whose public properties map one-to-one onto XML child elements in a
' single service namespace, so XmlSerializer can turn instances into request or response payloads
' and back. Each class keeps its values in private fields and raises PropertyChanged from every
' setter, which lets bound UI or other listeners react to edits. Value-type properties come paired
' with a Boolean companion flag, and XmlSerializer writes or reads that element only according to
' the flag. Several classes also carry a dadosSessao reference, so session data travels inside
' each payload object instead of separately.
Namespace GpnAlteraDataEventoWS
    ''' <summary>
    ''' Attributes on the class put its XML type in the alteradataevento namespace, and
    ''' DebuggerStepThrough makes the debugger step over these accessors. The class holds one value
    ''' in three typed slots (valorDth as a date, valorNum as a Long, valorTxt as a string) plus
    ''' integer keys and two nested objects. Nothing here stops more than one value slot from being
    ''' filled; each one is written if it is set and its flag allows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://alteradataevento.gpn.det.teltalix.com/")> _
    Public Class valorCampoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Reference-typed members have no companion flag: XmlSerializer leaves the element out
        ''' when the field is Nothing and writes it, with its own children, when an instance is
        ''' assigned.
        ''' </summary>
        Private campoAndamentoEDField As campoAndamentoED

        ''' <summary>
        ''' Holds the same sessionED type that renachED, recolhimentoCNHGpnED and origemMedidaAdmED
        ''' also carry, so one session object can be assigned to several payloads; the reference is
        ''' stored as given, not copied, by this setter.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' An Integer can't be Nothing, so its presence in the XML is tracked by
        ''' nroIntAndamentoFieldSpecified; until that is True, a stored 0 and a value that was never
        ''' set look the same to the serializer.
        ''' </summary>
        Private nroIntAndamentoField As Integer

        ''' <summary>
        ''' Starts False, so a new instance writes none of its value-type elements until their flags
        ''' are raised.
        ''' </summary>
        Private nroIntAndamentoFieldSpecified As Boolean

        Private nroIntCampoAndamentoField As Integer

        Private nroIntCampoAndamentoFieldSpecified As Boolean

        Private nroIntValorCampoField As Integer

        Private nroIntValorCampoFieldSpecified As Boolean

        Private valorDthField As Date

        Private valorDthFieldSpecified As Boolean

        Private valorNumField As Long

        Private valorNumFieldSpecified As Boolean

        Private valorTxtField As String

        ''' <summary>
        ''' Order fixes the element's place in the output sequence (0 is first), and Unqualified
        ''' writes the child element without a namespace prefix; reordering these numbers changes
        ''' the XML layout the service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property campoAndamentoED() As campoAndamentoED
            Get
                Return Me.campoAndamentoEDField
            End Get
            Set(ByVal value As campoAndamentoED)
                ' The field is assigned before the event fires, so a handler that reads
                ' campoAndamentoED back sees the new object; the event fires even when the same
                ' reference is assigned again.
                Me.campoAndamentoEDField = value
                Me.RaisePropertyChanged("campoAndamentoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property nroIntAndamento() As Integer
            Get
                ' Returns the stored value whatever the flag says, so reading 0 here does not tell
                ' whether the element was present in the incoming XML.
                Return Me.nroIntAndamentoField
            End Get
            Set(ByVal value As Integer)
                ' Setting the number alone does not raise nroIntAndamentoSpecified. For example,
                ' assigning 42 and leaving the flag False still produces XML with no
                ' nroIntAndamento element; the caller must also set the flag to True.
                Me.nroIntAndamentoField = value
                Me.RaisePropertyChanged("nroIntAndamento")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; XmlSerializer instead pairs it by its
        ''' name, the property name plus Specified, with nroIntAndamento, writing that element only
        ''' when the flag is True and setting the flag to True when it reads the element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntAndamentoSpecified() As Boolean
            Get
                Return Me.nroIntAndamentoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Changing the flag raises its own notification under its own name, separate from
                ' the one for the value, so a listener watching only nroIntAndamento will not see
                ' presence switch on or off.
                Me.nroIntAndamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAndamentoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property nroIntCampoAndamento() As Integer
            Get
                Return Me.nroIntCampoAndamentoField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntCampoAndamentoField = value
                Me.RaisePropertyChanged("nroIntCampoAndamento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntCampoAndamentoSpecified() As Boolean
            Get
                Return Me.nroIntCampoAndamentoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntCampoAndamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCampoAndamentoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same value-plus-flag pair as the other integers; its Order of 4 places it after
        ''' nroIntCampoAndamento and before the three value slots.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property nroIntValorCampo() As Integer
            Get
                Return Me.nroIntValorCampoField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntValorCampoField = value
                Me.RaisePropertyChanged("nroIntValorCampo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntValorCampoSpecified() As Boolean
            Get
                Return Me.nroIntValorCampoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntValorCampoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntValorCampoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A Date left at its default is Date.MinValue; because valorDthSpecified starts False,
        ''' that default is not written unless the caller turns the flag on.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property valorDth() As Date
            Get
                Return Me.valorDthField
            End Get
            Set(ByVal value As Date)
                ' No range or time-zone handling is applied to the assigned date; the serializer
                ' formats whatever Date value is stored.
                Me.valorDthField = value
                Me.RaisePropertyChanged("valorDth")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property valorDthSpecified() As Boolean
            Get
                Return Me.valorDthFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.valorDthFieldSpecified = value
                Me.RaisePropertyChanged("valorDthSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Long holds 64-bit values, so numbers beyond the Integer range, such as 3,000,000,000,
        ''' fit here without overflow.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property valorNum() As Long
            Get
                Return Me.valorNumField
            End Get
            Set(ByVal value As Long)
                Me.valorNumField = value
                Me.RaisePropertyChanged("valorNum")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property valorNumSpecified() As Boolean
            Get
                Return Me.valorNumFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.valorNumFieldSpecified = value
                Me.RaisePropertyChanged("valorNumSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Strings have no flag: Nothing leaves the element out, while an empty string produces an
        ''' empty element, so the two reach the service differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property valorTxt() As String
            Get
                Return Me.valorTxtField
            End Get
            Set(ByVal value As String)
                Me.valorTxtField = value
                Me.RaisePropertyChanged("valorTxt")
            End Set
        End Property

        ''' <summary>
        ''' Declared to satisfy INotifyPropertyChanged; it is raised only through
        ''' RaisePropertyChanged from the setters, not when fields change during construction.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
            Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raises the event synchronously on the caller's thread. With no handler attached, VB's
        ''' RaiseEvent does nothing, and an exception from a handler leaves the setter with the
        ''' field already changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Groups identifying codes, penalty-process keys, a start and end date pair, small status
    ''' codes and a form string into one payload with 13 ordered elements. Every value-type member
    ''' has a flag, while formRenach and dadosSessao are present or absent depending on whether they
    ''' are Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://alteradataevento.gpn.det.teltalix.com/")> _
    Public Class renachED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Starts at 0 with its flag False, which marks codEvento as absent rather than as a real 0
        ''' when written out.
        ''' </summary>
        Private codEventoField As Integer

        Private codEventoFieldSpecified As Boolean

        Private codIndivField As Integer

        Private codIndivFieldSpecified As Boolean

        ''' <summary>
        ''' codProcessoPenalidade is a Long while codTpProcessoPenalidade is an Integer, so the two
        ''' keys have different ranges despite their matching names.
        ''' </summary>
        Private codProcessoPenalidadeField As Long

        Private codProcessoPenalidadeFieldSpecified As Boolean

        Private codTpProcessoPenalidadeField As Integer

        Private codTpProcessoPenalidadeFieldSpecified As Boolean

        Private dadosSessaoField As sessionED

        Private dataFinalSuspensaoField As Date

        Private dataFinalSuspensaoFieldSpecified As Boolean

        Private dataInicioSuspensaoField As Date

        Private dataInicioSuspensaoFieldSpecified As Boolean

        ''' <summary>
        ''' SByte limits emiteCnh to −128 through 127, and assigning a wider value from an Integer
        ''' in VB with a checked conversion throws OverflowException, so a 200, for example, cannot
        ''' be stored.
        ''' </summary>
        Private emiteCnhField As SByte

        Private emiteCnhFieldSpecified As Boolean

        ''' <summary>
        ''' One of the two reference members in this class without a flag; its presence in the XML
        ''' depends only on whether it is Nothing.
        ''' </summary>
        Private formRenachField As String

        Private nroIntCumprCondutorField As Integer

        Private nroIntCumprCondutorFieldSpecified As Boolean

        Private samdInscrField As Integer

        Private samdInscrFieldSpecified As Boolean

        Private situacaoField As SByte

        Private situacaoFieldSpecified As Boolean

        ''' <summary>
        ''' Short gives tipoOrigem a range of −32,768 through 32,767.
        ''' </summary>
        Private tipoOrigemField As Short

        Private tipoOrigemFieldSpecified As Boolean

        ''' <summary>
        ''' Orders run 0 through 12 across the class and follow the alphabetical member names, not
        ''' how the values relate to one another.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property codEvento() As Integer
            Get
                Return Me.codEventoField
            End Get
            Set(ByVal value As Integer)
                ' As with every setter here, assigning the value does not set codEventoSpecified,
                ' so a caller filling this object must set both.
                Me.codEventoField = value
                Me.RaisePropertyChanged("codEvento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codEventoSpecified() As Boolean
            Get
                Return Me.codEventoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codEventoFieldSpecified = value
                Me.RaisePropertyChanged("codEventoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' codIndiv is an Integer, while recolhimentoCNHGpnED stores codigoIndividuo as a Long;
        ''' copying a value above 2,147,483,647 from the Long side into this property with CInt
        ''' would throw OverflowException.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property codIndiv() As Integer
            Get
                Return Me.codIndivField
            End Get
            Set(ByVal value As Integer)
                Me.codIndivField = value
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codIndivSpecified() As Boolean
            Get
                Return Me.codIndivFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codIndivFieldSpecified = value
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The 64-bit field lets penalty process codes exceed the Integer range, and its flag works
        ''' like the others.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set(ByVal value As Long)
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codProcessoPenalidadeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property codTpProcessoPenalidade() As Integer
            Get
                Return Me.codTpProcessoPenalidadeField
            End Get
            Set(ByVal value As Integer)
                Me.codTpProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codTpProcessoPenalidade")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codTpProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codTpProcessoPenalidadeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codTpProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codTpProcessoPenalidadeSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Sits at Order 4, between the penalty-type code and the suspension dates, so the session
        ''' block appears in the middle of this element sequence rather than at its start.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' dataFinalSuspensao comes before dataInicioSuspensao in the XML because of the
        ''' alphabetical ordering; nothing here checks that the end date is not earlier than the
        ''' start date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property dataFinalSuspensao() As Date
            Get
                Return Me.dataFinalSuspensaoField
            End Get
            Set(ByVal value As Date)
                Me.dataFinalSuspensaoField = value
                Me.RaisePropertyChanged("dataFinalSuspensao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dataFinalSuspensaoSpecified() As Boolean
            Get
                Return Me.dataFinalSuspensaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Each date has its own flag, so one can be sent without the other; for example, a
                ' start date with only dataInicioSuspensaoSpecified True produces XML with just
                ' that date element.
                Me.dataFinalSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("dataFinalSuspensaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property dataInicioSuspensao() As Date
            Get
                Return Me.dataInicioSuspensaoField
            End Get
            Set(ByVal value As Date)
                Me.dataInicioSuspensaoField = value
                Me.RaisePropertyChanged("dataInicioSuspensao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dataInicioSuspensaoSpecified() As Boolean
            Get
                Return Me.dataInicioSuspensaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dataInicioSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("dataInicioSuspensaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Kept as a number, not a Boolean, so whatever SByte code the service uses is stored and
        ''' returned unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property emiteCnh() As SByte
            Get
                Return Me.emiteCnhField
            End Get
            Set(ByVal value As SByte)
                Me.emiteCnhField = value
                Me.RaisePropertyChanged("emiteCnh")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property emiteCnhSpecified() As Boolean
            Get
                Return Me.emiteCnhFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.emiteCnhFieldSpecified = value
                Me.RaisePropertyChanged("emiteCnhSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The string is passed through as given; no length or format check happens before
        ''' serialization.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property formRenach() As String
            Get
                Return Me.formRenachField
            End Get
            Set(ByVal value As String)
                Me.formRenachField = value
                Me.RaisePropertyChanged("formRenach")
            End Set
        End Property

        ''' <summary>
        ''' Order 9 follows formRenach; like the other integers it needs its flag set to appear in
        ''' the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property nroIntCumprCondutor() As Integer
            Get
                Return Me.nroIntCumprCondutorField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntCumprCondutorField = value
                Me.RaisePropertyChanged("nroIntCumprCondutor")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntCumprCondutorSpecified() As Boolean
            Get
                Return Me.nroIntCumprCondutorFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntCumprCondutorFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCumprCondutorSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Integer field paired with samdInscrSpecified; it is stored as a plain number, not as a
        ''' Date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property samdInscr() As Integer
            Get
                Return Me.samdInscrField
            End Get
            Set(ByVal value As Integer)
                Me.samdInscrField = value
                Me.RaisePropertyChanged("samdInscr")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property samdInscrSpecified() As Boolean
            Get
                Return Me.samdInscrFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.samdInscrFieldSpecified = value
                Me.RaisePropertyChanged("samdInscrSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Another SByte code with the same −128 to 127 range as emiteCnh and its own independent
        ''' flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property situacao() As SByte
            Get
                Return Me.situacaoField
            End Get
            Set(ByVal value As SByte)
                Me.situacaoField = value
                Me.RaisePropertyChanged("situacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property situacaoSpecified() As Boolean
            Get
                Return Me.situacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.situacaoFieldSpecified = value
                Me.RaisePropertyChanged("situacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The last element (Order 12); its flag decides whether the class's XML ends with this
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property tipoOrigem() As Short
            Get
                Return Me.tipoOrigemField
            End Get
            Set(ByVal value As Short)
                Me.tipoOrigemField = value
                Me.RaisePropertyChanged("tipoOrigem")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tipoOrigemSpecified() As Boolean
            Get
                Return Me.tipoOrigemFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tipoOrigemFieldSpecified = value
                Me.RaisePropertyChanged("tipoOrigemSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
            Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same synchronous, no-op-without-handlers behavior as the other classes'
        ''' RaisePropertyChanged; each class declares its own copy because the four types share no
        ''' base class beyond Object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds 13 ordered elements: a Long individual code, the shared session object, two Integer
    ''' date fields, three flagless strings and several numeric counters and codes. The three
    ''' strings and dadosSessao are written when they are not Nothing; each other member needs its
    ''' flag set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://alteradataevento.gpn.det.teltalix.com/")> _
    Public Class recolhimentoCNHGpnED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A Long, unlike the Integer codIndiv in renachED, so this class can hold individual codes
        ''' up to 9,223,372,036,854,775,807.
        ''' </summary>
        Private codigoIndividuoField As Long

        Private codigoIndividuoFieldSpecified As Boolean

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Stored as an Integer, not as a Date, so no date parsing or validation happens here; the
        ''' number goes into the XML exactly as assigned.
        ''' </summary>
        Private dataDevolucaoField As Integer

        Private dataDevolucaoFieldSpecified As Boolean

        ''' <summary>
        ''' Paired with dataRecolhimentoSpecified; because a 0 stays hidden while the flag is False,
        ''' it can't be confused with a real value on output.
        ''' </summary>
        Private dataRecolhimentoField As Integer

        Private dataRecolhimentoFieldSpecified As Boolean

        ''' <summary>
        ''' String indicator with no flag; Nothing omits it, and any text, including an empty
        ''' string, is sent as is.
        ''' </summary>
        Private indINSSAtivoField As String

        ''' <summary>
        ''' Carries a personal name as free text; it is serialized as given, with no trimming or
        ''' length limit applied here.
        ''' </summary>
        Private nomeCondutorField As String

        ''' <summary>
        ''' Long with its own flag, so a request number is written only when
        ''' nroRequerimentoSpecified is True.
        ''' </summary>
        Private nroRequerimentoField As Long

        Private nroRequerimentoFieldSpecified As Boolean

        ''' <summary>
        ''' Third flagless string in this class, written as its own element at Order 7 between
        ''' nroRequerimento and samdRecTra.
        ''' </summary>
        Private posseAtualField As String

        Private samdRecTraField As Integer

        Private samdRecTraFieldSpecified As Boolean

        Private samdValidField As Integer

        Private samdValidFieldSpecified As Boolean

        Private seqRecolheField As Integer

        Private seqRecolheFieldSpecified As Boolean

        Private sitFinalField As SByte

        Private sitFinalFieldSpecified As Boolean

        Private tpDoctoField As SByte

        Private tpDoctoFieldSpecified As Boolean

        ''' <summary>
        ''' Order 0 makes codigoIndividuo the first child element of this type, ahead of dadosSessao
        ''' at Order 1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property codigoIndividuo() As Long
            Get
                Return Me.codigoIndividuoField
            End Get
            Set(ByVal value As Long)
                Me.codigoIndividuoField = value
                Me.RaisePropertyChanged("codigoIndividuo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codigoIndividuoSpecified() As Boolean
            Get
                Return Me.codigoIndividuoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codigoIndividuoFieldSpecified = value
                Me.RaisePropertyChanged("codigoIndividuoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property dataDevolucao() As Integer
            Get
                Return Me.dataDevolucaoField
            End Get
            Set(ByVal value As Integer)
                ' Any Integer is accepted, including negative values; the setter only stores and
                ' notifies.
                Me.dataDevolucaoField = value
                Me.RaisePropertyChanged("dataDevolucao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dataDevolucaoSpecified() As Boolean
            Get
                Return Me.dataDevolucaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dataDevolucaoFieldSpecified = value
                Me.RaisePropertyChanged("dataDevolucaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property dataRecolhimento() As Integer
            Get
                Return Me.dataRecolhimentoField
            End Get
            Set(ByVal value As Integer)
                Me.dataRecolhimentoField = value
                Me.RaisePropertyChanged("dataRecolhimento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dataRecolhimentoSpecified() As Boolean
            Get
                Return Me.dataRecolhimentoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dataRecolhimentoFieldSpecified = value
                Me.RaisePropertyChanged("dataRecolhimentoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property indINSSAtivo() As String
            Get
                Return Me.indINSSAtivoField
            End Get
            Set(ByVal value As String)
                Me.indINSSAtivoField = value
                Me.RaisePropertyChanged("indINSSAtivo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property nomeCondutor() As String
            Get
                Return Me.nomeCondutorField
            End Get
            Set(ByVal value As String)
                Me.nomeCondutorField = value
                Me.RaisePropertyChanged("nomeCondutor")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property nroRequerimento() As Long
            Get
                Return Me.nroRequerimentoField
            End Get
            Set(ByVal value As Long)
                Me.nroRequerimentoField = value
                Me.RaisePropertyChanged("nroRequerimento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroRequerimentoSpecified() As Boolean
            Get
                Return Me.nroRequerimentoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroRequerimentoFieldSpecified = value
                Me.RaisePropertyChanged("nroRequerimentoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property posseAtual() As String
            Get
                Return Me.posseAtualField
            End Get
            Set(ByVal value As String)
                Me.posseAtualField = value
                Me.RaisePropertyChanged("posseAtual")
            End Set
        End Property

        ''' <summary>
        ''' samdRecTra and samdValid are Integers stored side by side, each with its own flag, so
        ''' either can be sent without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property samdRecTra() As Integer
            Get
                Return Me.samdRecTraField
            End Get
            Set(ByVal value As Integer)
                Me.samdRecTraField = value
                Me.RaisePropertyChanged("samdRecTra")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property samdRecTraSpecified() As Boolean
            Get
                Return Me.samdRecTraFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.samdRecTraFieldSpecified = value
                Me.RaisePropertyChanged("samdRecTraSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property samdValid() As Integer
            Get
                Return Me.samdValidField
            End Get
            Set(ByVal value As Integer)
                Me.samdValidField = value
                Me.RaisePropertyChanged("samdValid")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property samdValidSpecified() As Boolean
            Get
                Return Me.samdValidFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.samdValidFieldSpecified = value
                Me.RaisePropertyChanged("samdValidSpecified")
            End Set
        End Property

        ''' <summary>
        ''' seqRecolhe is an Integer with a flag; nothing here increments it or checks that it is
        ''' unique.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property seqRecolhe() As Integer
            Get
                Return Me.seqRecolheField
            End Get
            Set(ByVal value As Integer)
                Me.seqRecolheField = value
                Me.RaisePropertyChanged("seqRecolhe")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property seqRecolheSpecified() As Boolean
            Get
                Return Me.seqRecolheFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.seqRecolheFieldSpecified = value
                Me.RaisePropertyChanged("seqRecolheSpecified")
            End Set
        End Property

        ''' <summary>
        ''' sitFinal is an SByte code limited to −128 through 127, like the status codes in
        ''' renachED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property sitFinal() As SByte
            Get
                Return Me.sitFinalField
            End Get
            Set(ByVal value As SByte)
                Me.sitFinalField = value
                Me.RaisePropertyChanged("sitFinal")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property sitFinalSpecified() As Boolean
            Get
                Return Me.sitFinalFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.sitFinalFieldSpecified = value
                Me.RaisePropertyChanged("sitFinalSpecified")
            End Set
        End Property

        ''' <summary>
        ''' tpDocto is the last element (Order 12) and is also an SByte code with its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property tpDocto() As SByte
            Get
                Return Me.tpDoctoField
            End Get
            Set(ByVal value As SByte)
                Me.tpDoctoField = value
                Me.RaisePropertyChanged("tpDocto")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tpDoctoSpecified() As Boolean
            Get
                Return Me.tpDoctoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tpDoctoFieldSpecified = value
                Me.RaisePropertyChanged("tpDoctoSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
            Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same pattern as the other classes: the field is already set when listeners run, and an
        ''' exception from a handler propagates out of the setter that called this.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds a small record of five ordered elements: an object of type controlePropriedadesOrg,
    ''' the session object, two strings and one integer key with a flag. Only nroIntOrigemMedAdm
    ''' depends on a flag; the other four are written whenever they are not Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://alteradataevento.gpn.det.teltalix.com/")> _
    Public Class origemMedidaAdmED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Unlike the other classes, this one starts with a nested controlePropriedadesOrg object
        ''' at Order 0; it is stored by reference and left out of the XML when Nothing.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' descricao is free text with no flag, so Nothing and an empty string produce different
        ''' XML.
        ''' </summary>
        Private descricaoField As String

        ''' <summary>
        ''' indAtivo is a string, not a Boolean, so whatever text the service uses for this
        ''' indicator passes through unchanged.
        ''' </summary>
        Private indAtivoField As String

        Private nroIntOrigemMedAdmField As Integer

        Private nroIntOrigemMedAdmFieldSpecified As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set(ByVal value As controlePropriedadesOrg)
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set(ByVal value As String)
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set(ByVal value As String)
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property

        ''' <summary>
        ''' The only value-type member of this class, so it is the only one whose presence depends
        ''' on a Specified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property nroIntOrigemMedAdm() As Integer
            Get
                Return Me.nroIntOrigemMedAdmField
            End Get
            Set(ByVal value As Integer)
                ' Storing a key leaves nroIntOrigemMedAdmSpecified as it was; a new object with a
                ' key of 7 but the flag still False sends no key element.
                Me.nroIntOrigemMedAdmField = value
                Me.RaisePropertyChanged("nroIntOrigemMedAdm")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntOrigemMedAdmSpecified() As Boolean
            Get
                Return Me.nroIntOrigemMedAdmFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntOrigemMedAdmFieldSpecified = value
                Me.RaisePropertyChanged("nroIntOrigemMedAdmSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
            Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raises PropertyChanged with the property name passed by each setter; those names are
        ''' literal strings, so renaming a property without changing its string would make listeners
        ''' receive the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
