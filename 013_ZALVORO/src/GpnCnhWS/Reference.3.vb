' Defines four data classes whose public properties XmlSerializer maps one-to-one onto XML
' elements, so objects of these types can be written to and read from the messages of a SOAP-style
' service. Each property keeps its value in a private backing field, and each setter stores the
' value first and then raises PropertyChanged with the property's name, so bound controls or other
' listeners see every write. Value-type properties are paired with a Boolean ...Specified property
' that XmlSerializer consults when writing and sets when reading. A caller must therefore set both
' the value and its flag for that element to appear in the output. The Order numbers fix the
' sequence of child elements, and every class carries a dadosSessao element of type sessionED.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnCnhWS
    
    ''' <summary>
    ''' XmlType puts the type in the service's XML namespace, while the Unqualified form on each
    ''' property writes the child elements without it. Because some members carry Order,
    ''' XmlSerializer requires every serialized member of the class to carry one, so a new element
    ''' property must be given a unique Order value or the type will fail to serialize.
    ''' DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://cnh.gpn.det.teltalix.com/")>  _
    Public Class valorCampoED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' There is no ...Specified companion for this field, so whatever it holds is exactly what
        ''' the serializer considers when writing the campoAndamentoED element.
        ''' </summary>
        Private campoAndamentoEDField As campoAndamentoED
        
        ''' <summary>
        ''' This is the same sessionED type that all four classes carry. Like campoAndamentoED it
        ''' has no Specified flag, so its presence in the XML depends on the object itself.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Starts at 0, so an unset value and a real 0 look the same here. Only
        ''' nroIntAndamentoFieldSpecified tells them apart.
        ''' </summary>
        Private nroIntAndamentoField As Integer
        
        ''' <summary>
        ''' Defaults to False. While it stays False, XmlSerializer leaves out the nroIntAndamento
        ''' element on write, and when it reads that element it sets this flag to True.
        ''' </summary>
        Private nroIntAndamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Follows the same value-plus-flag scheme as nroIntAndamentoField. The Integer range
        ''' limits what the element can hold, and out-of-range text in the XML makes deserialization
        ''' fail.
        ''' </summary>
        Private nroIntCampoAndamentoField As Integer
        
        Private nroIntCampoAndamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Paired with nroIntValorCampoFieldSpecified below. Setting this value alone does not make
        ''' it appear in the XML.
        ''' </summary>
        Private nroIntValorCampoField As Integer
        
        Private nroIntValorCampoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds a Date, which XmlSerializer writes as an xs:dateTime value. Until assigned it is
        ''' Date's default value, which is sent only if valorDthFieldSpecified is True.
        ''' </summary>
        Private valorDthField As Date
        
        Private valorDthFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is a 64-bit Long, unlike the Integer identifiers around it, so it accepts values
        ''' larger than Integer.MaxValue in both directions.
        ''' </summary>
        Private valorNumField As Long
        
        Private valorNumFieldSpecified As Boolean
        
        ''' <summary>
        ''' As a String it needs no Specified flag. When it is Nothing the element is omitted, while
        ''' an empty string is written as an empty element.
        ''' </summary>
        Private valorTxtField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property campoAndamentoED() As campoAndamentoED
            Get
                ' Returns the stored field directly, without any lazy creation or defaulting.
                Return Me.campoAndamentoEDField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads
                ' campoAndamentoED back sees the new value.
                Me.campoAndamentoEDField = value
                ' There is no comparison with the old value, so assigning the same value again
                ' still raises PropertyChanged. XmlSerializer also goes through this setter while
                ' reading, but a freshly created object normally has no subscribers yet.
                Me.RaisePropertyChanged("campoAndamentoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Only this instance's own field is returned, even though the same sessionED type
                ' appears in the other classes.
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' The event name is a string literal that must match the property name exactly.
                ' Renaming the property without changing this string leaves listeners keyed on the
                ' old name.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntAndamento() As Integer
            Get
                ' Returns the stored number whether or not nroIntAndamentoSpecified is True.
                ' Readers should check the flag when 0 could also mean "absent".
                Return Me.nroIntAndamentoField
            End Get
            Set
                ' For example, setting nroIntAndamento = 5 while nroIntAndamentoSpecified is still
                ' False stores 5 and raises the event, but the serializer still omits the element.
                ' The flag must be set to True separately.
                Me.nroIntAndamentoField = value
                Me.RaisePropertyChanged("nroIntAndamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAndamentoSpecified() As Boolean
            Get
                ' Because of XmlIgnore this Boolean never becomes an XML element itself. It only
                ' steers whether nroIntAndamento is written.
                Return Me.nroIntAndamentoFieldSpecified
            End Get
            Set
                Me.nroIntAndamentoFieldSpecified = value
                ' Raises its own notification, separate from the value's. Setting both value and
                ' flag therefore produces two PropertyChanged events.
                Me.RaisePropertyChanged("nroIntAndamentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntCampoAndamento() As Integer
            Get
                ' Like the other Integer values, this returns 0 until assigned or read from XML.
                Return Me.nroIntCampoAndamentoField
            End Get
            Set
                Me.nroIntCampoAndamentoField = value
                ' Writing this property leaves nroIntCampoAndamentoSpecified unchanged. The flag
                ' has to be managed by the caller or by the serializer on read.
                Me.RaisePropertyChanged("nroIntCampoAndamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCampoAndamentoSpecified() As Boolean
            Get
                ' XmlSerializer sets this to True when the nroIntCampoAndamento element is present
                ' in incoming XML. Otherwise it stays at whatever the object was created with,
                ' which is False.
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
                ' Order 4 places this element after nroIntCampoAndamento and before valorDth in
                ' the output sequence.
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
                ' XmlSerializer consults this flag when it writes nroIntValorCampo and sets it
                ' when it reads that element.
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
                ' When valorDthSpecified is False this returns either Date's default or an earlier
                ' assignment that will not be serialized.
                Return Me.valorDthField
            End Get
            Set
                ' The assigned Date is stored unchanged, with no conversion of its Kind. How it is
                ' rendered in XML follows XmlSerializer's own dateTime formatting.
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
                ' Set this to True alongside valorDth, or the date is dropped from the outgoing
                ' XML.
                Me.valorDthFieldSpecified = value
                Me.RaisePropertyChanged("valorDthSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property valorNum() As Long
            Get
                ' Returns the stored Long. A value that came from XML must have fitted in 64 bits,
                ' or reading would have failed before this point.
                Return Me.valorNumField
            End Get
            Set
                Me.valorNumField = value
                Me.RaisePropertyChanged("valorNum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valorNumSpecified() As Boolean
            Get
                ' For example, valorNum = 0 with this flag True writes a valorNum element
                ' containing 0, whereas with the flag False nothing is written.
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
                ' Order 7 makes this the last element of valorCampoED. A Nothing value is simply
                ' left out.
                Return Me.valorTxtField
            End Get
            Set
                ' Strings are stored as given, with no trimming or length check before the
                ' notification is raised.
                Me.valorTxtField = value
                Me.RaisePropertyChanged("valorTxt")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own PropertyChanged event. Listeners must subscribe per
        ''' instance, since there is no shared base class across these types.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that a derived class can raise notifications for properties it adds. The
        ''' only caller shown is each setter of this class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. Handlers run synchronously on
            ' the thread that ran the setter, so a slow or throwing handler delays or aborts that
            ' assignment.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://cnh.gpn.det.teltalix.com/")>  _
    Public Class renachED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts at 0 and is sent only when codEventoFieldSpecified is True, following the same
        ''' pairing as the other value types here.
        ''' </summary>
        Private codEventoField As Integer
        
        ''' <summary>
        ''' Defaults to False, so a new renachED sends no codEvento element until this flag is
        ''' raised.
        ''' </summary>
        Private codEventoFieldSpecified As Boolean
        
        Private codIndivField As Integer
        
        Private codIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is a Long, giving it a 64-bit range, while the neighbouring
        ''' codTpProcessoPenalidadeField is only an Integer.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private codTpProcessoPenalidadeField As Integer
        
        Private codTpProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Here dadosSessao sits at Order 4 rather than 1, because each class numbers its elements
        ''' in its own declared sequence.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Holds the end date, which is element Order 5, ahead of the start date at Order 6. The
        ''' XML sequence follows those numbers, not the meaning of the fields.
        ''' </summary>
        Private dataFinalSuspensaoField As Date
        
        Private dataFinalSuspensaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing in the class relates this value to dataFinalSuspensaoField. Each date is stored,
        ''' flagged and serialized independently.
        ''' </summary>
        Private dataInicioSuspensaoField As Date
        
        Private dataInicioSuspensaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' As an SByte it holds only -128 through 127, and an incoming value outside that range
        ''' makes deserialization fail.
        ''' </summary>
        Private emiteCnhField As SByte
        
        Private emiteCnhFieldSpecified As Boolean
        
        ''' <summary>
        ''' As a String it needs no Specified flag. Nothing is checked about its content or length.
        ''' </summary>
        Private formRenachField As String
        
        Private nroIntCumprCondutorField As Integer
        
        Private nroIntCumprCondutorFieldSpecified As Boolean
        
        Private samdInscrField As Integer
        
        Private samdInscrFieldSpecified As Boolean
        
        ''' <summary>
        ''' Another SByte with the same -128 to 127 range as emiteCnhField, paired with
        ''' situacaoFieldSpecified.
        ''' </summary>
        Private situacaoField As SByte
        
        Private situacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' As a Short it is limited to -32768 through 32767.
        ''' </summary>
        Private tipoOrigemField As Short
        
        Private tipoOrigemFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEvento() As Integer
            Get
                ' Returns 0 until a value is assigned or read, whatever codEventoSpecified says.
                Return Me.codEventoField
            End Get
            Set
                Me.codEventoField = value
                ' The event fires even when the same code is assigned twice, because no
                ' old-versus-new comparison is made.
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
                ' Order 1 places this element immediately after codEvento.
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
                ' Only stores the flag and notifies. It does not reset codIndiv when set to False,
                ' so the old number remains readable but is not sent.
                Me.codIndivFieldSpecified = value
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                ' Returns the 64-bit value as stored, with no narrowing.
                Return Me.codProcessoPenalidadeField
            End Get
            Set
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
                ' No range or existence check is made here. Any Integer is accepted and will be
                ' written if its flag is True.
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
                ' Replaces the whole sessionED held by this object. Any change made inside that
                ' sessionED object raises no event from renachED.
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
                ' Assigning a date does not set dataFinalSuspensaoSpecified. A caller sending a
                ' suspension window sets both dates and both flags, which raises four events.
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
                Me.dataFinalSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("dataFinalSuspensaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dataInicioSuspensao() As Date
            Get
                ' With dataInicioSuspensaoSpecified False, this returns a value that the
                ' serializer will not send.
                Return Me.dataInicioSuspensaoField
            End Get
            Set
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
                ' When reading XML, XmlSerializer sets this to True when the dataInicioSuspensao
                ' element is present.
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
                ' The SByte parameter type forces callers to convert wider numbers explicitly,
                ' where a value outside -128 to 127 overflows.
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
                ' Must be True for emiteCnh to appear in the output. Leaving it False sends no
                ' emiteCnh element at all, rather than a 0.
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
                ' Stored as given. Assigning Nothing drops the element on the next serialization.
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
                ' Order 9 follows formRenach. Setting this value alone leaves
                ' nroIntCumprCondutorSpecified at its previous state.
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
                ' Accepts any Integer and stores it unchanged before notifying.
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
                ' A narrow SByte like emiteCnh, with its own situacaoSpecified flag.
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
                ' Stores the Short and notifies. This is the last ordered element of renachED, at
                ' Order 12.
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
                ' When this stays False, tipoOrigem is omitted even when it holds a nonzero value.
                Me.tipoOrigemFieldSpecified = value
                Me.RaisePropertyChanged("tipoOrigemSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared separately from the other classes' events, so there is one independent
        ''' PropertyChanged per renachED instance.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Creates a new PropertyChangedEventArgs each time it is raised, carrying only the
            ' property name and no old or new value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://cnh.gpn.det.teltalix.com/")>  _
    Public Class recolhimentoCNHGpnED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This is a 64-bit Long, paired with codigoIndividuoFieldSpecified like the other value
        ''' types.
        ''' </summary>
        Private codigoIndividuoField As Long
        
        Private codigoIndividuoFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Held as an Integer, not a Date. The serializer writes it as a plain integer, and no date
        ''' conversion takes place in this class.
        ''' </summary>
        Private dataDevolucaoField As Integer
        
        Private dataDevolucaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Like dataDevolucaoField, this is an Integer with its own Specified flag. Any
        ''' interpretation of the number lies outside this class.
        ''' </summary>
        Private dataRecolhimentoField As Integer
        
        Private dataRecolhimentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' As a String it has no Specified flag, and Nothing means the element is omitted.
        ''' </summary>
        Private indINSSAtivoField As String
        
        Private nomeCondutorField As String
        
        ''' <summary>
        ''' A 64-bit value that is sent only when nroRequerimentoFieldSpecified is True.
        ''' </summary>
        Private nroRequerimentoField As Long
        
        Private nroRequerimentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' A String with no flag, so an empty string and Nothing produce different XML: an empty
        ''' element versus no element.
        ''' </summary>
        Private posseAtualField As String
        
        Private samdRecTraField As Integer
        
        Private samdRecTraFieldSpecified As Boolean
        
        Private samdValidField As Integer
        
        Private samdValidFieldSpecified As Boolean
        
        Private seqRecolheField As Integer
        
        Private seqRecolheFieldSpecified As Boolean
        
        ''' <summary>
        ''' An SByte limited to -128 through 127, sent only with sitFinalFieldSpecified True.
        ''' </summary>
        Private sitFinalField As SByte
        
        Private sitFinalFieldSpecified As Boolean
        
        Private tpDoctoField As SByte
        
        Private tpDoctoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codigoIndividuo() As Long
            Get
                Return Me.codigoIndividuoField
            End Get
            Set
                ' Stores the Long without touching codigoIndividuoSpecified, so a caller sets both
                ' when sending.
                Me.codigoIndividuoField = value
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
                ' For example, assigning 0 here with dataDevolucaoSpecified True writes an element
                ' containing 0. With the flag False, no element is written.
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
                ' Raises a separate notification named "dataRecolhimentoSpecified", distinct from
                ' the one raised for the value.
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
                ' Any string, including an empty one, is accepted and stored before the event is
                ' raised.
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
                ' Stored as given. Setting Nothing removes posseAtual from the next serialized
                ' output.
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
                ' Stores the number unchanged. The XML is affected only when samdValidSpecified is
                ' also True.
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
                ' Order 10 places this element after samdValid and before sitFinal.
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
                ' This is the last ordered element of the class, at Order 12. Its SByte type
                ' bounds what can be assigned or read.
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
        ''' Each recolhimentoCNHGpnED instance has its own subscriber list. Nothing is shared with
        ''' the other classes here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event fires synchronously, so any handler runs before the setter returns to its
            ' caller.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://cnh.gpn.det.teltalix.com/")>  _
    Public Class origemMedidaAdmED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Uses the controlePropriedadesOrg type, which no other class here has. There is no
        ''' Specified companion, so the field's own state decides what is serialized.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' A String with no flag, so it is omitted when Nothing.
        ''' </summary>
        Private descricaoField As String
        
        ''' <summary>
        ''' Also a String rather than a Boolean. The class itself places no limit on what text it
        ''' may contain.
        ''' </summary>
        Private indAtivoField As String
        
        ''' <summary>
        ''' The only value type in this class, and so the only member that needs a Specified
        ''' companion.
        ''' </summary>
        Private nroIntOrigemMedAdmField As Integer
        
        Private nroIntOrigemMedAdmFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                ' Replaces the held controlePropriedadesOrg and notifies. Changes made inside that
                ' object raise nothing from here.
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                ' Stores any text unchanged, with no check against a fixed set of values.
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntOrigemMedAdm() As Integer
            Get
                Return Me.nroIntOrigemMedAdmField
            End Get
            Set
                ' Does not set nroIntOrigemMedAdmSpecified. Without that flag the number is kept
                ' in memory but not sent.
                Me.nroIntOrigemMedAdmField = value
                Me.RaisePropertyChanged("nroIntOrigemMedAdm")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntOrigemMedAdmSpecified() As Boolean
            Get
                Return Me.nroIntOrigemMedAdmFieldSpecified
            End Get
            Set
                ' XmlSerializer sets this to True when the element is read, and a caller sets it
                ' before sending a value.
                Me.nroIntOrigemMedAdmFieldSpecified = value
                Me.RaisePropertyChanged("nroIntOrigemMedAdmSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same single-event pattern as the other three classes, declared again here for
        ''' origemMedidaAdmED instances only.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Called from every setter in this class right after the field assignment, so
            ' listeners always see the stored value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
