' Two data classes that XmlSerializer maps to and from elements of one XML namespace, with child
' elements written unqualified. Each value-type member is paired with a Boolean "Specified" flag.
' XmlSerializer reads that flag to decide whether to write the element, and sets it when the
' element is present on input, so a caller must set both the value and its flag. Every setter
' stores the new value first and then raises PropertyChanged with the property's name as a string.
' Element sequence on the wire follows the Order numbers on each property.
Namespace GpnEventoWS

    ''' <summary>
    ''' cnhED carries nine elements, Order 0 through 8. Eight are value types with Specified flags.
    ''' dadosSessao is a reference with no flag, so it is omitted simply by leaving it Nothing.
    ''' XmlSerializer requires Order on every serialized member once any member uses it, so a
    ''' property added here needs its own Order value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/")>  _
    Public Class cnhED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Defaults to 0. Because 0 is also a legal value, only codIndividuoFieldSpecified tells
        ''' "absent" apart from "zero". For example, a new cnhED with codIndividuo set to 0 and the
        ''' flag left False writes no codIndividuo element.
        ''' </summary>
        Private codIndividuoField As Integer

        ''' <summary>
        ''' False by default, so a freshly constructed object serializes none of its value-type
        ''' elements until each flag is set True.
        ''' </summary>
        Private codIndividuoFieldSpecified As Boolean

        ''' <summary>
        ''' Holds a sessionED reference that starts as Nothing. The XML element is written only when
        ''' a non-Nothing object is assigned.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' A Date field defaults to midnight 1/1/0001. If dthDevolveCnhSpecified is set True
        ''' without assigning a date, that minimum date is what gets serialized.
        ''' </summary>
        Private dthDevolveCnhField As Date

        Private dthDevolveCnhFieldSpecified As Boolean

        Private dthRecolhimentoField As Date

        Private dthRecolhimentoFieldSpecified As Boolean

        ''' <summary>
        ''' The "Novo" date and sequence fields are stored independently of dthRecolhimento and
        ''' seqRecolhe. Nothing in this class compares or copies one pair into the other.
        ''' </summary>
        Private dthRecolhimentoNovoField As Date

        Private dthRecolhimentoNovoFieldSpecified As Boolean

        Private seqRecolheField As Integer

        Private seqRecolheFieldSpecified As Boolean

        Private seqRecolheNovoField As Integer

        Private seqRecolheNovoFieldSpecified As Boolean

        ''' <summary>
        ''' Short limits the value to -32768 through 32767. A caller converting a larger number must
        ''' handle the overflow before assigning.
        ''' </summary>
        Private situacaoCnhField As Short

        Private situacaoCnhFieldSpecified As Boolean

        ''' <summary>
        ''' SByte is XmlSerializer's mapping for xs:byte and allows only -128 through 127.
        ''' </summary>
        Private tipoDoctoField As SByte

        Private tipoDoctoFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codIndividuo() As Integer
            Get
                ' The getter returns the raw field whatever the flag says. A reader must check
                ' codIndividuoSpecified before treating 0 as a received value.
                Return Me.codIndividuoField
            End Get
            Set
                ' The field is assigned before the event is raised, so handlers reading
                ' codIndividuo see the new value.
                Me.codIndividuoField = value
                ' The name is a literal string. Renaming the property without changing this text
                ' leaves listeners waiting for a name that is never raised.
                Me.RaisePropertyChanged("codIndividuo")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndividuoSpecified() As Boolean
            Get
                ' After deserialization this is True only if the codIndividuo element was present
                ' in the input XML.
                Return Me.codIndividuoFieldSpecified
            End Get
            Set
                ' Setting the flag raises its own notification. Setting a value and its flag
                ' therefore fires two PropertyChanged events, in whichever order the caller
                ' assigns them.
                Me.codIndividuoFieldSpecified = value
                Me.RaisePropertyChanged("codIndividuoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns the stored reference directly, or Nothing if no session object has been
                ' assigned or read from XML.
                Return Me.dadosSessaoField
            End Get
            Set
                ' No flag accompanies this reference-typed member. Assigning Nothing is how a
                ' caller drops the element from the output.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dthDevolveCnh() As Date
            Get
                Return Me.dthDevolveCnhField
            End Get
            Set
                ' The setter does not compare old and new values. Assigning the same date again
                ' still raises PropertyChanged.
                Me.dthDevolveCnhField = value
                Me.RaisePropertyChanged("dthDevolveCnh")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthDevolveCnhSpecified() As Boolean
            Get
                ' Reflects whether dthDevolveCnh is written or was read; the date itself stays at
                ' its default when this is False after deserialization.
                Return Me.dthDevolveCnhFieldSpecified
            End Get
            Set
                Me.dthDevolveCnhFieldSpecified = value
                Me.RaisePropertyChanged("dthDevolveCnhSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dthRecolhimento() As Date
            Get
                Return Me.dthRecolhimentoField
            End Get
            Set
                ' Stored as given. Any Kind or time-of-day component on the Date is kept and
                ' passed to XmlSerializer unchanged.
                Me.dthRecolhimentoField = value
                Me.RaisePropertyChanged("dthRecolhimento")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthRecolhimentoSpecified() As Boolean
            Get
                Return Me.dthRecolhimentoFieldSpecified
            End Get
            Set
                Me.dthRecolhimentoFieldSpecified = value
                Me.RaisePropertyChanged("dthRecolhimentoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthRecolhimentoNovo() As Date
            Get
                Return Me.dthRecolhimentoNovoField
            End Get
            Set
                ' Order 4 places this element directly after dthRecolhimento in the XML. Changing
                ' Order values changes the written sequence.
                Me.dthRecolhimentoNovoField = value
                Me.RaisePropertyChanged("dthRecolhimentoNovo")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthRecolhimentoNovoSpecified() As Boolean
            Get
                Return Me.dthRecolhimentoNovoFieldSpecified
            End Get
            Set
                Me.dthRecolhimentoNovoFieldSpecified = value
                Me.RaisePropertyChanged("dthRecolhimentoNovoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property seqRecolhe() As Integer
            Get
                Return Me.seqRecolheField
            End Get
            Set
                ' Any Integer is accepted. No range or sequence check happens here.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property seqRecolheNovo() As Integer
            Get
                Return Me.seqRecolheNovoField
            End Get
            Set
                ' Independent of seqRecolhe. Setting one does not update or validate the other.
                Me.seqRecolheNovoField = value
                Me.RaisePropertyChanged("seqRecolheNovo")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqRecolheNovoSpecified() As Boolean
            Get
                Return Me.seqRecolheNovoFieldSpecified
            End Get
            Set
                Me.seqRecolheNovoFieldSpecified = value
                Me.RaisePropertyChanged("seqRecolheNovoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property situacaoCnh() As Short
            Get
                Return Me.situacaoCnhField
            End Get
            Set
                ' Stored without checking against any list of allowed codes.
                Me.situacaoCnhField = value
                Me.RaisePropertyChanged("situacaoCnh")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property situacaoCnhSpecified() As Boolean
            Get
                Return Me.situacaoCnhFieldSpecified
            End Get
            Set
                Me.situacaoCnhFieldSpecified = value
                Me.RaisePropertyChanged("situacaoCnhSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property tipoDocto() As SByte
            Get
                Return Me.tipoDoctoField
            End Get
            Set
                ' Assigning from a wider integer type in calling code must fit -128 through 127.
                ' Otherwise the conversion fails before this setter runs.
                Me.tipoDoctoField = value
                Me.RaisePropertyChanged("tipoDocto")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoDoctoSpecified() As Boolean
            Get
                Return Me.tipoDoctoFieldSpecified
            End Get
            Set
                ' As with the other flags, this controls only serialization. It never resets
                ' tipoDocto.
                Me.tipoDoctoFieldSpecified = value
                Me.RaisePropertyChanged("tipoDoctoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Listeners attach here. When no handler is attached, Visual Basic's RaiseEvent does
        ''' nothing, so setters work without subscribers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so derived classes can raise notifications for their own properties using the
        ''' same path as the setters above.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Passes Me as sender and a new PropertyChangedEventArgs carrying the given name on
            ' every call.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<comentários/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/")>  _
    Public Class cumprimentoCondutorED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' cumprimentoCondutorED carries sixteen elements, Order 0 through 15. Ten are value types
        ''' paired with Specified flags. The other six are reference-typed members:
        ''' controlePropriedades, dadosSessao and four strings. Each of these is omitted simply by
        ''' leaving it Nothing.
        ''' </summary>
        Private codGddMotCancCumprField As Short

        ''' <summary>
        ''' Only when this is True is codGddMotCancCumpr written. A Short value of 0 with this flag
        ''' False produces no element.
        ''' </summary>
        Private codGddMotCancCumprFieldSpecified As Boolean

        Private codIndivKgid251Field As Integer

        Private codIndivKgid251FieldSpecified As Boolean

        ''' <summary>
        ''' Long allows values beyond the Integer range used by the other code fields. XmlSerializer
        ''' maps it to xs:long.
        ''' </summary>
        Private codProcessoPenalidadeField As Long

        Private codProcessoPenalidadeFieldSpecified As Boolean

        ''' <summary>
        ''' A controlePropriedadesOrg reference with no Specified flag. Nothing means the element is
        ''' left out.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Like the other Date fields, this defaults to 1/1/0001 until a caller or the deserializer
        ''' assigns it.
        ''' </summary>
        Private dataEventoOrigemField As Date

        Private dataEventoOrigemFieldSpecified As Boolean

        Private dataRecolhimentoField As Date

        Private dataRecolhimentoFieldSpecified As Boolean

        Private dthLiberacaoField As Date

        Private dthLiberacaoFieldSpecified As Boolean

        ''' <summary>
        ''' Strings have no Specified flag. A Nothing value omits the element, and any non-Nothing
        ''' string is written as the element's text.
        ''' </summary>
        Private formRenachKgid161Field As String

        ''' <summary>
        ''' Typed as String, so any text is accepted. This class does not restrict it to particular
        ''' values.
        ''' </summary>
        Private liberaCNHField As String

        Private motivoField As String

        ''' <summary>
        ''' Defaults to 0 and is written only when nroIntCumprCondutorFieldSpecified is True.
        ''' </summary>
        Private nroIntCumprCondutorField As Integer

        Private nroIntCumprCondutorFieldSpecified As Boolean

        Private origemCumprimentoField As Short

        Private origemCumprimentoFieldSpecified As Boolean

        Private seqRecolheKgid553Field As Integer

        Private seqRecolheKgid553FieldSpecified As Boolean

        ''' <summary>
        ''' tpSituacao and tpSituacaoDescricao are stored separately. Nothing here keeps the code
        ''' and its description consistent.
        ''' </summary>
        Private tpSituacaoField As Short

        Private tpSituacaoFieldSpecified As Boolean

        Private tpSituacaoDescricaoField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddMotCancCumpr() As Short
            Get
                ' Returns the stored Short even when the flag is False, in which case it is 0
                ' unless a caller assigned otherwise.
                Return Me.codGddMotCancCumprField
            End Get
            Set
                Me.codGddMotCancCumprField = value
                Me.RaisePropertyChanged("codGddMotCancCumpr")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddMotCancCumprSpecified() As Boolean
            Get
                Return Me.codGddMotCancCumprFieldSpecified
            End Get
            Set
                Me.codGddMotCancCumprFieldSpecified = value
                Me.RaisePropertyChanged("codGddMotCancCumprSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codIndivKgid251() As Integer
            Get
                Return Me.codIndivKgid251Field
            End Get
            Set
                ' Stored and announced exactly as given. No validation of the Integer happens in
                ' this setter.
                Me.codIndivKgid251Field = value
                Me.RaisePropertyChanged("codIndivKgid251")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivKgid251Specified() As Boolean
            Get
                Return Me.codIndivKgid251FieldSpecified
            End Get
            Set
                Me.codIndivKgid251FieldSpecified = value
                Me.RaisePropertyChanged("codIndivKgid251Specified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                ' Order 2 places this element third, after codGddMotCancCumpr and codIndivKgid251.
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
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                ' controlePropriedades at Order 3 precedes dadosSessao at Order 4 in the XML, even
                ' though the field for dadosSessao is declared after it.
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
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
        Public Property dataEventoOrigem() As Date
            Get
                Return Me.dataEventoOrigemField
            End Get
            Set
                ' Setting the date does not set dataEventoOrigemSpecified. The caller must also
                ' set the flag for the date to be serialized.
                Me.dataEventoOrigemField = value
                Me.RaisePropertyChanged("dataEventoOrigem")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataEventoOrigemSpecified() As Boolean
            Get
                Return Me.dataEventoOrigemFieldSpecified
            End Get
            Set
                Me.dataEventoOrigemFieldSpecified = value
                Me.RaisePropertyChanged("dataEventoOrigemSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dataRecolhimento() As Date
            Get
                Return Me.dataRecolhimentoField
            End Get
            Set
                ' Holds the default minimum date until assigned. It is serialized only when
                ' dataRecolhimentoSpecified is True.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dthLiberacao() As Date
            Get
                Return Me.dthLiberacaoField
            End Get
            Set
                ' Each assignment raises PropertyChanged, including repeated assignments of the
                ' same value.
                Me.dthLiberacaoField = value
                Me.RaisePropertyChanged("dthLiberacao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthLiberacaoSpecified() As Boolean
            Get
                Return Me.dthLiberacaoFieldSpecified
            End Get
            Set
                Me.dthLiberacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthLiberacaoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property formRenachKgid161() As String
            Get
                Return Me.formRenachKgid161Field
            End Get
            Set
                ' A Nothing assignment still raises PropertyChanged and removes the element from
                ' the next serialization.
                Me.formRenachKgid161Field = value
                Me.RaisePropertyChanged("formRenachKgid161")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property liberaCNH() As String
            Get
                Return Me.liberaCNHField
            End Get
            Set
                ' The text is kept exactly as assigned, with no trimming or case change.
                Me.liberaCNHField = value
                Me.RaisePropertyChanged("liberaCNH")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property motivo() As String
            Get
                Return Me.motivoField
            End Get
            Set
                ' Stored as given. An assignment of Nothing omits the element from output.
                Me.motivoField = value
                Me.RaisePropertyChanged("motivo")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntCumprCondutor() As Integer
            Get
                Return Me.nroIntCumprCondutorField
            End Get
            Set
                ' Any Integer is accepted, and 0 is distinguishable from "absent" only through
                ' nroIntCumprCondutorSpecified.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property origemCumprimento() As Short
            Get
                Return Me.origemCumprimentoField
            End Get
            Set
                ' The Short range -32768 through 32767 applies. Values are not checked against
                ' allowed origins here.
                Me.origemCumprimentoField = value
                Me.RaisePropertyChanged("origemCumprimento")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property origemCumprimentoSpecified() As Boolean
            Get
                Return Me.origemCumprimentoFieldSpecified
            End Get
            Set
                Me.origemCumprimentoFieldSpecified = value
                Me.RaisePropertyChanged("origemCumprimentoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property seqRecolheKgid553() As Integer
            Get
                Return Me.seqRecolheKgid553Field
            End Get
            Set
                ' Paired with seqRecolheKgid553Specified. Both must be set for the element to
                ' appear.
                Me.seqRecolheKgid553Field = value
                Me.RaisePropertyChanged("seqRecolheKgid553")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqRecolheKgid553Specified() As Boolean
            Get
                Return Me.seqRecolheKgid553FieldSpecified
            End Get
            Set
                Me.seqRecolheKgid553FieldSpecified = value
                Me.RaisePropertyChanged("seqRecolheKgid553Specified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property tpSituacao() As Short
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' Stored independently of tpSituacaoDescricao.
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set
                ' Set by XmlSerializer when the tpSituacao element is read, and read by it when
                ' writing.
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property tpSituacaoDescricao() As String
            Get
                Return Me.tpSituacaoDescricaoField
            End Get
            Set
                ' Order 15 makes this the last element written for this type.
                Me.tpSituacaoDescricaoField = value
                Me.RaisePropertyChanged("tpSituacaoDescricao")
            End Set
        End Property

        ''' <summary>
        ''' Same notification contract as in cnhED: each setter raises this with its property's name
        ''' after storing the value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Runs synchronously on the thread that called the setter, so handlers finish before
            ' the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
