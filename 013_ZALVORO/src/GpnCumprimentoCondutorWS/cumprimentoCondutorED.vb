Namespace GpnCumprimentoCondutorWS
    
    ''' <summary>
    ''' Driver-compliance record. An Integer, Short, Long or Date cannot be Nothing, so each
    ''' value-type member has a companion Specified flag. XmlSerializer writes the element only when
    ''' that flag is True, and it sets the flag to True when it reads the element.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/")>  _
    Public Class cumprimentoCondutorED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Defaults to 0 with its Specified flag False, so an untouched record sends no
        ''' codGddMotCancCumpr element.
        ''' </summary>
        Private codGddMotCancCumprField As Short
        
        ''' <summary>
        ''' The value and this flag are separate fields. Setting only the flag to True while the
        ''' value is still 0 sends the element with content 0. Setting only the value sends nothing.
        ''' </summary>
        Private codGddMotCancCumprFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer accepts -2,147,483,648 to 2,147,483,647. An incoming value outside that range
        ''' makes deserialization fail, just as it does for the Short members.
        ''' </summary>
        Private codIndivKgid251Field As Integer
        
        ''' <summary>
        ''' This flag starts False. It must be set to True alongside codIndivKgid251, or that
        ''' element is left out of the request.
        ''' </summary>
        Private codIndivKgid251FieldSpecified As Boolean
        
        ''' <summary>
        ''' Like the other numeric fields, this defaults to 0. A genuine 0 can be told apart from an
        ''' absent element only through its Specified flag.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        ''' <summary>
        ''' This is paired with codProcessoPenalidade by name through its public Specified property.
        ''' The field name itself plays no part in the pairing.
        ''' </summary>
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-type members have no Specified flag; a Nothing value simply leaves the element
        ''' out.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' Only replacing the whole sessionED through the dadosSessao setter raises PropertyChanged
        ''' here. Changing members inside the held object raises nothing on this record.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Date members default to Date.MinValue when absent. Only the Specified flag shows whether
        ''' a date actually arrived.
        ''' </summary>
        Private dataEventoOrigemField As Date
        
        ''' <summary>
        ''' When copying a date into another record, copy this flag as well. Otherwise the target
        ''' keeps Date.MinValue with False and silently drops the date.
        ''' </summary>
        Private dataEventoOrigemFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is handled exactly like dataEventoOrigem: it is written only when
        ''' dataRecolhimentoSpecified is True.
        ''' </summary>
        Private dataRecolhimentoField As Date
        
        ''' <summary>
        ''' This starts False, so a record built in code never sends dataRecolhimento until this
        ''' flag is set.
        ''' </summary>
        Private dataRecolhimentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This has the same Date.MinValue default and Kind-dependent output as the other Date
        ''' members.
        ''' </summary>
        Private dthLiberacaoField As Date
        
        ''' <summary>
        ''' A value of False leaves dthLiberacao out even if a real date has been assigned.
        ''' </summary>
        Private dthLiberacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The string is stored as given, with no trimming, length check or validation in this
        ''' class.
        ''' </summary>
        Private formRenachKgid161Field As String
        
        ''' <summary>
        ''' This is free text for the serializer. Any content is accepted and written as escaped
        ''' element text.
        ''' </summary>
        Private liberaCNHField As String
        
        ''' <summary>
        ''' This is a reference-type member, so it has no Specified flag. Nothing means the element
        ''' is absent.
        ''' </summary>
        Private motivoField As String
        
        ''' <summary>
        ''' This defaults to 0. Deserializing a message without this element leaves 0 here and False
        ''' in the flag.
        ''' </summary>
        Private nroIntCumprCondutorField As Integer
        
        ''' <summary>
        ''' Check this flag before trusting nroIntCumprCondutor read from a response.
        ''' </summary>
        Private nroIntCumprCondutorFieldSpecified As Boolean
        
        ''' <summary>
        ''' As a Short, any value above 32,767 sent by the other side fails deserialization instead
        ''' of being truncated.
        ''' </summary>
        Private origemCumprimentoField As Short
        
        ''' <summary>
        ''' If the flag stays False, origemCumprimento is omitted even when it holds a nonzero
        ''' value.
        ''' </summary>
        Private origemCumprimentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is an Integer with the same range limits and default of 0 as codIndivKgid251.
        ''' </summary>
        Private seqRecolheKgid553Field As Integer
        
        ''' <summary>
        ''' This pairs with seqRecolheKgid553 and must be set to True for the value to be written.
        ''' </summary>
        Private seqRecolheKgid553FieldSpecified As Boolean
        
        ''' <summary>
        ''' This is a Short code. Its Specified flag, not a value of 0, shows whether the element
        ''' was present.
        ''' </summary>
        Private tpSituacaoField As Short
        
        ''' <summary>
        ''' Assigning tpSituacao without this flag sends neither the code nor its Specified state.
        ''' </summary>
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This has no Specified flag. Nothing omits the element, and an empty string sends an
        ''' empty element.
        ''' </summary>
        Private tpSituacaoDescricaoField As String
        
        ''' <summary>
        ''' Setting the value does not set codGddMotCancCumprSpecified. Both must be assigned, or
        ''' the element is not sent. An incoming value outside Short's range of -32768 to 32767
        ''' makes deserialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddMotCancCumpr() As Short
            Get
                ' The getter returns the stored field without consulting the flag. An absent
                ' element therefore reads as 0.
                Return Me.codGddMotCancCumprField
            End Get
            Set
                ' The field is stored before the event is raised, so handlers that read the
                ' property see the new value.
                Me.codGddMotCancCumprField = value
                ' There is no comparison with the old value, so assigning the same number again
                ' still raises PropertyChanged.
                Me.RaisePropertyChanged("codGddMotCancCumpr")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself off the wire. XmlSerializer pairs it with
        ''' codGddMotCancCumpr by the Specified suffix, so renaming either member breaks the
        ''' pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddMotCancCumprSpecified() As Boolean
            Get
                ' This returns only the flag's state. It is independent of whether
                ' codGddMotCancCumpr holds 0 or any other value.
                Return Me.codGddMotCancCumprFieldSpecified
            End Get
            Set
                ' XmlSerializer calls this setter when it reads the element, so deserialization
                ' also raises PropertyChanged.
                Me.codGddMotCancCumprFieldSpecified = value
                ' The event name must match the public property name exactly for listeners that
                ' compare names, including the Specified suffix.
                Me.RaisePropertyChanged("codGddMotCancCumprSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer requires an Order on every serialized member once any member has one. A
        ''' new element added without an Order makes building the serializer throw.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codIndivKgid251() As Integer
            Get
                ' When codIndivKgid251Specified is False, this returns 0 after deserialization.
                Return Me.codIndivKgid251Field
            End Get
            Set
                Me.codIndivKgid251Field = value
                Me.RaisePropertyChanged("codIndivKgid251")
            End Set
        End Property
        
        ''' <summary>
        ''' Without XmlIgnore, this flag would itself be serialized as an element and would also
        ''' need an Order.
        ''' </summary>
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
        
        ''' <summary>
        ''' Long holds values beyond Integer's limit of 2,147,483,647. The other numeric codes in
        ''' this record are Integer or Short.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                ' Long covers the full 64-bit range, so values above 2,147,483,647 pass through
                ' unchanged.
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag follows the same pairing rule. Renaming codProcessoPenalidade means renaming
        ''' this property to match.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 3 places this element after the three numeric codes. A Nothing value drops the
        ''' element entirely rather than sending an empty one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                ' The getter returns the held object itself, so callers that modify it change this
                ' record's contents without any notification.
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        ''' <summary>
        ''' Like controlePropriedades, a Nothing here omits the element. The nested object's own
        ''' attributes decide how its contents are written.
        ''' </summary>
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
        
        ''' <summary>
        ''' Written as xs:dateTime. Whether an offset appears depends on the Date's Kind: Utc adds
        ''' Z, Local adds the local offset, and Unspecified adds none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dataEventoOrigem() As Date
            Get
                ' With the flag False, this returns Date.MinValue, which should not be read as a
                ' real date.
                Return Me.dataEventoOrigemField
            End Get
            Set
                Me.dataEventoOrigemField = value
                Me.RaisePropertyChanged("dataEventoOrigem")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning both the date and this flag raises two separate PropertyChanged events, one
        ''' for each name.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dataRecolhimento() As Date
            Get
                ' The value is returned as stored, so its Kind is kept and decides the offset
                ' written on output.
                Return Me.dataRecolhimentoField
            End Get
            Set
                Me.dataRecolhimentoField = value
                Me.RaisePropertyChanged("dataRecolhimento")
            End Set
        End Property
        
        ''' <summary>
        ''' This is set by XmlSerializer when dataRecolhimento is present in the incoming XML.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dthLiberacao() As Date
            Get
                ' The getter returns the stored Date. It is meaningful only when
                ' dthLiberacaoSpecified is True.
                Return Me.dthLiberacaoField
            End Get
            Set
                Me.dthLiberacaoField = value
                Me.RaisePropertyChanged("dthLiberacao")
            End Set
        End Property
        
        ''' <summary>
        ''' The flag is kept out of the XML and only controls whether dthLiberacao is written.
        ''' </summary>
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
        
        ''' <summary>
        ''' A Nothing string leaves the element out, while an empty string is sent as an empty
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property formRenachKgid161() As String
            Get
                ' A Nothing value here and an empty string produce different XML, so callers
                ' should not mix them up.
                Return Me.formRenachKgid161Field
            End Get
            Set
                Me.formRenachKgid161Field = value
                Me.RaisePropertyChanged("formRenachKgid161")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 9 keeps liberaCNH between formRenachKgid161 and motivo in the written sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property liberaCNH() As String
            Get
                Return Me.liberaCNHField
            End Get
            Set
                Me.liberaCNHField = value
                Me.RaisePropertyChanged("liberaCNH")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 10 places this element after liberaCNH and before nroIntCumprCondutor.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property motivo() As String
            Get
                Return Me.motivoField
            End Get
            Set
                Me.motivoField = value
                Me.RaisePropertyChanged("motivo")
            End Set
        End Property
        
        ''' <summary>
        ''' This Integer is written only when nroIntCumprCondutorSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntCumprCondutor() As Integer
            Get
                Return Me.nroIntCumprCondutorField
            End Get
            Set
                Me.nroIntCumprCondutorField = value
                Me.RaisePropertyChanged("nroIntCumprCondutor")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Order 12 follows nroIntCumprCondutor. The flag, not the value, decides whether this
        ''' element appears.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property origemCumprimento() As Short
            Get
                Return Me.origemCumprimentoField
            End Get
            Set
                Me.origemCumprimentoField = value
                Me.RaisePropertyChanged("origemCumprimento")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Order 13 places this element before the two status members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property seqRecolheKgid553() As Integer
            Get
                Return Me.seqRecolheKgid553Field
            End Get
            Set
                Me.seqRecolheKgid553Field = value
                Me.RaisePropertyChanged("seqRecolheKgid553")
            End Set
        End Property
        
        ''' <summary>
        ''' Deserialization sets this to True only when seqRecolheKgid553 appears in the input.
        ''' </summary>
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
        
        ''' <summary>
        ''' tpSituacao and tpSituacaoDescricao are separate elements, and setting one does not
        ''' update the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property tpSituacao() As Short
            Get
                ' A value of 0 here may mean the element was absent. Check tpSituacaoSpecified
                ' before using it.
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        ''' <summary>
        ''' As with the other flags, it is kept out of the XML and decides whether tpSituacao is
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order runs from 0 to 15 over the serialized members. The Specified flags take no Order
        ''' because XmlIgnore keeps them out of the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property tpSituacaoDescricao() As String
            Get
                ' This may be Nothing when the element was absent, so callers must handle a
                ' Nothing result.
                Return Me.tpSituacaoDescricaoField
            End Get
            Set
                Me.tpSituacaoDescricaoField = value
                Me.RaisePropertyChanged("tpSituacaoDescricao")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers receive this record as the sender and the changed property's name as a literal
        ''' string.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This runs on every property set. With no handler attached, RaiseEvent does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is created on every call. Names are passed as string
            ' literals, so a property rename must also update its string.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
