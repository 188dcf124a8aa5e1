' Holds one impediment-and-release record as properties that XmlSerializer writes and reads as
' child elements in the fixed sequence given by each Order value, with element names left
' unqualified inside the type's namespace. Each value-type property has a Boolean XxxSpecified
' companion. The serializer writes the element only when that flag is True, and sets the flag when
' it reads the element. Strings and the two nested objects have no flag and are left out when they
' are Nothing. Every setter stores into its private field and then calls RaisePropertyChanged, so
' listeners see each assignment. Assigning a value never raises its flag, so callers must set both
' before sending.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnEventoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.servico.example/")>  _
    Partial Public Class impedimentoGidHabED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for codEvento. It starts at 0, and after a read 0 can mean either an
        ''' explicit zero or an absent element; only codEventoSpecified tells them apart.
        ''' </summary>
        Private codEventoField As Integer
        
        ''' <summary>
        ''' Every Specified flag starts as False. A new instance therefore writes none of the
        ''' value-type elements until code, or a deserialized element, raises the matching flag.
        ''' </summary>
        Private codEventoFieldSpecified As Boolean
        
        Private codIndivField As Integer
        
        Private codIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' Declared as Long, unlike the Integer codes around it, so it maps to a 64-bit schema
        ''' value and can hold numbers beyond Integer's range.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Starts at numeric zero of codigoResultEnum. XmlSerializer writes enums by member name,
        ''' so if zero is not a named member it cannot write this value; keeping the flag False
        ''' leaves the element out.
        ''' </summary>
        Private codigoResultEnumField As codigoResultEnum
        
        Private codigoResultEnumFieldSpecified As Boolean
        
        Private complementoMotivoLiberacaoField As Short
        
        Private complementoMotivoLiberacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference type with no flag: Nothing leaves the element out on write, and an absent
        ''' element leaves it Nothing after a read.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Held as a plain Integer, not a Date; nothing here converts or checks it, so callers must
        ''' supply whatever encoding the other side expects.
        ''' </summary>
        Private dataFimPenaField As Integer
        
        Private dataFimPenaFieldSpecified As Boolean
        
        Private dataInicioPenaField As Integer
        
        Private dataInicioPenaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written as an XML dateTime. If the flag is raised without assigning a value, the default
        ''' Date.MinValue is sent.
        ''' </summary>
        Private dataRecolhimentoField As Date
        
        Private dataRecolhimentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' For this and the other strings, Nothing leaves the element out entirely. An empty string
        ''' is still written, as an empty element.
        ''' </summary>
        Private doctoImpedimentoField As String
        
        Private doctoLiberacaoField As String
        
        Private dthEventoOrigemField As Date
        
        Private dthEventoOrigemFieldSpecified As Boolean
        
        Private motivoImpedimentoField As String
        
        Private motivoLiberacaoField As String
        
        Private nroIntAndamentoField As Integer
        
        Private nroIntAndamentoFieldSpecified As Boolean
        
        Private origemCumprimentoField As origemCumprimentoCondutorEnum
        
        Private origemCumprimentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested object written as its own sub-element. Nothing here keeps it consistent with
        ''' codProcessoPenalidade; the two are set independently.
        ''' </summary>
        Private processoPenalidadeEDField As processoPenalidadeED
        
        Private samdInfracaoField As Integer
        
        Private samdInfracaoFieldSpecified As Boolean
        
        Private seqImpedField As Integer
        
        Private seqImpedFieldSpecified As Boolean
        
        Private seqRecolheField As Integer
        
        Private seqRecolheFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short code that sits beside tipoOrigemEnum; no member links the two, so both can be sent
        ''' with values that disagree.
        ''' </summary>
        Private tipoOrigemField As Short
        
        Private tipoOrigemFieldSpecified As Boolean
        
        Private tipoOrigemEnumField As tipoOrigemEnum
        
        Private tipoOrigemEnumFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codEvento() As Integer
            Get
                ' Returns the field whatever the flag says, so a property read after deserializing
                ' a message without this element yields 0.
                Return Me.codEventoField
            End Get
            Set
                ' Store first, then notify, so a handler that reads codEvento back during the
                ' event already sees the new value.
                Me.codEventoField = value
                ' Raised on every assignment, including one that writes the same value again;
                ' listeners must tolerate repeats.
                Me.RaisePropertyChanged("codEvento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag from becoming an element of its own. The serializer
                ' pairs it with codEvento only through the exact name plus the "Specified" suffix,
                ' so renaming either one silently breaks the pairing.
                Return Me.codEventoFieldSpecified
            End Get
            Set
                ' Setting True with codEvento still at 0 sends an explicit zero; setting False
                ' drops the element even when a value was assigned.
                Me.codEventoFieldSpecified = value
                ' The event carries the flag's own name, so listeners can tell a value change from
                ' a presence change.
                Me.RaisePropertyChanged("codEventoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                ' Same read rule as the Integer codes: 0 is returned when the element was absent,
                ' and codProcessoPenalidadeSpecified must be checked.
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codigoResultEnum() As codigoResultEnum
            Get
                Return Me.codigoResultEnumField
            End Get
            Set
                ' Any numeric value fits the enum field here, including one with no named member;
                ' the failure shows only when the serializer tries to write it.
                Me.codigoResultEnumField = value
                Me.RaisePropertyChanged("codigoResultEnum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoResultEnumSpecified() As Boolean
            Get
                Return Me.codigoResultEnumFieldSpecified
            End Get
            Set
                ' Raise this only after codigoResultEnum holds a named member, so the write does
                ' not fail.
                Me.codigoResultEnumFieldSpecified = value
                Me.RaisePropertyChanged("codigoResultEnumSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property complementoMotivoLiberacao() As Short
            Get
                Return Me.complementoMotivoLiberacaoField
            End Get
            Set
                ' Short maps to a 16-bit schema value; a larger number received in the message
                ' fails during deserialization rather than reaching this setter.
                Me.complementoMotivoLiberacaoField = value
                Me.RaisePropertyChanged("complementoMotivoLiberacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property complementoMotivoLiberacaoSpecified() As Boolean
            Get
                Return Me.complementoMotivoLiberacaoFieldSpecified
            End Get
            Set
                Me.complementoMotivoLiberacaoFieldSpecified = value
                Me.RaisePropertyChanged("complementoMotivoLiberacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Replaces the reference without copying, so later changes made through the
                ' caller's object also show up here and in what gets serialized.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dataFimPena() As Integer
            Get
                Return Me.dataFimPenaField
            End Get
            Set
                ' No check against dataInicioPena: an end before a start is accepted as given.
                Me.dataFimPenaField = value
                Me.RaisePropertyChanged("dataFimPena")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataFimPenaSpecified() As Boolean
            Get
                Return Me.dataFimPenaFieldSpecified
            End Get
            Set
                Me.dataFimPenaFieldSpecified = value
                Me.RaisePropertyChanged("dataFimPenaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dataInicioPena() As Integer
            Get
                Return Me.dataInicioPenaField
            End Get
            Set
                Me.dataInicioPenaField = value
                Me.RaisePropertyChanged("dataInicioPena")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataInicioPenaSpecified() As Boolean
            Get
                Return Me.dataInicioPenaFieldSpecified
            End Get
            Set
                Me.dataInicioPenaFieldSpecified = value
                Me.RaisePropertyChanged("dataInicioPenaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dataRecolhimento() As Date
            Get
                Return Me.dataRecolhimentoField
            End Get
            Set
                ' The Date is kept as passed, Kind included, and the serializer writes that Kind
                ' into the dateTime text, for example with or without an offset.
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=9, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property doctoImpedimento() As String
            Get
                Return Me.doctoImpedimentoField
            End Get
            Set
                ' Whitespace and length are not trimmed or limited here; the string is sent
                ' exactly as stored.
                Me.doctoImpedimentoField = value
                Me.RaisePropertyChanged("doctoImpedimento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property doctoLiberacao() As String
            Get
                Return Me.doctoLiberacaoField
            End Get
            Set
                Me.doctoLiberacaoField = value
                Me.RaisePropertyChanged("doctoLiberacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dthEventoOrigem() As Date
            Get
                Return Me.dthEventoOrigemField
            End Get
            Set
                ' Independent of dataRecolhimento and its flag; each Date has its own Specified
                ' flag and must be raised separately.
                Me.dthEventoOrigemField = value
                Me.RaisePropertyChanged("dthEventoOrigem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEventoOrigemSpecified() As Boolean
            Get
                Return Me.dthEventoOrigemFieldSpecified
            End Get
            Set
                Me.dthEventoOrigemFieldSpecified = value
                Me.RaisePropertyChanged("dthEventoOrigemSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property motivoImpedimento() As String
            Get
                Return Me.motivoImpedimentoField
            End Get
            Set
                Me.motivoImpedimentoField = value
                Me.RaisePropertyChanged("motivoImpedimento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property motivoLiberacao() As String
            Get
                Return Me.motivoLiberacaoField
            End Get
            Set
                ' Pairs loosely with complementoMotivoLiberacao and doctoLiberacao, but each is
                ' stored and flagged on its own with no cross-checks.
                Me.motivoLiberacaoField = value
                Me.RaisePropertyChanged("motivoLiberacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=15, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property origemCumprimento() As origemCumprimentoCondutorEnum
            Get
                Return Me.origemCumprimentoField
            End Get
            Set
                ' Unlike the other enum, this one's element name differs from its type name;
                ' renaming the property renames the element, since no explicit name is given.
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=16, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property processoPenalidadeED() As processoPenalidadeED
            Get
                Return Me.processoPenalidadeEDField
            End Get
            Set
                ' Any replacement, including Nothing, raises the event; setting Nothing removes
                ' the whole sub-element from the next write.
                Me.processoPenalidadeEDField = value
                Me.RaisePropertyChanged("processoPenalidadeED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property samdInfracao() As Integer
            Get
                Return Me.samdInfracaoField
            End Get
            Set
                ' Value and flag behave like the other Integer pairs: assigning here does not make
                ' the element appear.
                Me.samdInfracaoField = value
                Me.RaisePropertyChanged("samdInfracao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdInfracaoSpecified() As Boolean
            Get
                Return Me.samdInfracaoFieldSpecified
            End Get
            Set
                Me.samdInfracaoFieldSpecified = value
                Me.RaisePropertyChanged("samdInfracaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property seqImped() As Integer
            Get
                Return Me.seqImpedField
            End Get
            Set
                ' Sequence numbers are not generated or validated here; any Integer, negative
                ' included, is stored.
                Me.seqImpedField = value
                Me.RaisePropertyChanged("seqImped")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqImpedSpecified() As Boolean
            Get
                Return Me.seqImpedFieldSpecified
            End Get
            Set
                Me.seqImpedFieldSpecified = value
                Me.RaisePropertyChanged("seqImpedSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=19, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property seqRecolhe() As Integer
            Get
                Return Me.seqRecolheField
            End Get
            Set
                ' Same contract as seqImped: the caller supplies the number and must raise
                ' seqRecolheSpecified for it to be sent.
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=20, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tipoOrigem() As Short
            Get
                Return Me.tipoOrigemField
            End Get
            Set
                ' Assigning here does not update tipoOrigemEnum or its flag, and the reverse holds
                ' too.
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=21, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tipoOrigemEnum() As tipoOrigemEnum
            Get
                Return Me.tipoOrigemEnumField
            End Get
            Set
                ' As with codigoResultEnum, keep the flag False until a named member is stored, or
                ' writing the message fails.
                Me.tipoOrigemEnumField = value
                Me.RaisePropertyChanged("tipoOrigemEnum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoOrigemEnumSpecified() As Boolean
            Get
                Return Me.tipoOrigemEnumFieldSpecified
            End Get
            Set
                ' This is the last flag in element order. Its event is raised like all the others,
                ' so a listener cannot use a final event as a signal that the whole object is
                ' populated.
                Me.tipoOrigemEnumFieldSpecified = value
                Me.RaisePropertyChanged("tipoOrigemEnumSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing until a handler is added. XmlSerializer ignores events, so attached handlers
        ''' never affect the XML produced.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived types can announce their own properties. The name is passed through
        ''' without checking, so a misspelled name reaches listeners unchanged.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. Handlers otherwise run
            ' synchronously inside the setter, so an exception in one escapes the setter after the
            ' field has already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
