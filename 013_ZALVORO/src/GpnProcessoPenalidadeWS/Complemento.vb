Option Strict Off
Option Explicit On

' Generated types this service's client needs and the other pieces of the folder lack, written
' from the operations' signatures (client methods, known types and callers), in the style of the
' sibling files.
Namespace GpnProcessoPenalidadeWS
    
    ''' <summary>
    ''' Event record exchanged with the service. The XmlInclude entry lets XmlSerializer accept an
    ''' eventoFluxoPenalidadeED wherever an eventoED is declared, and it writes that element with an
    ''' xsi:type attribute. Without the entry, serializing such an instance throws
    ''' InvalidOperationException, so each new subclass needs its own XmlInclude here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(eventoFluxoPenalidadeED))>  _
    Public Class eventoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing value for codEtapa. As an Integer it starts at 0 and can never be Nothing. A
        ''' stored 0 therefore does not show whether a stage code was sent or received. Only
        ''' codEtapaFieldSpecified, the next field, answers that.
        ''' </summary>
        Private codEtapaField As Integer
        
        ''' <summary>
        ''' This flag starts False on every new instance. It changes only through codEtapaSpecified,
        ''' either from caller code or from the serializer while it reads a reply. Nothing links it
        ''' to codEtapaField, so writing a stage code into the object never sets it.
        ''' </summary>
        Private codEtapaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backing value for codEvento. It follows the same pattern as codEtapaField: the Integer
        ''' default 0 until something is assigned, with presence tracked by the flag that follows.
        ''' The subclass keeps a separate codigoEventoField, so these two codes are stored apart.
        ''' </summary>
        Private codEventoField As Integer
        
        Private codEventoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds whatever controlePropriedadesOrg value a caller or the serializer assigns. It is
        ''' written as the controlePropriedades element with Order 2, after both code elements, and
        ''' this class applies no check to it.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' Session data for this record, written as dadosSessao with Order 3. etapaED,
        ''' rgpnProcVincCassacaoED and historicoProcessoED have their own fields of types from the
        ''' same family. The session given to an event is therefore not copied to its stage unless a
        ''' caller assigns it to both.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Backing value for dataGeracaoRelatorioTransient. Like the other Date fields in these
        ''' records, it holds Date.MinValue until assigned. Whether it reaches the message depends
        ''' only on the flag below, never on the stored date.
        ''' </summary>
        Private dataGeracaoRelatorioTransientField As Date
        
        ''' <summary>
        ''' Presence flag for dataGeracaoRelatorioTransient. When a reply contains that element, the
        ''' serializer sets this to True through the public property, so code can test it after the
        ''' call returns.
        ''' </summary>
        Private dataGeracaoRelatorioTransientFieldSpecified As Boolean
        
        ''' <summary>
        ''' Description text, Nothing until assigned. String has no companion flag, so absent and
        ''' present are told apart only by Nothing versus a string value.
        ''' </summary>
        Private descricaoField As String
        
        ''' <summary>
        ''' Event timestamp behind dthEvento. Each eventoED and each historicoProcessoED has its own
        ''' dthEvento. A history line and the event it references can therefore carry different
        ''' dates, and nothing here keeps them equal.
        ''' </summary>
        Private dthEventoField As Date
        
        ''' <summary>
        ''' Presence flag for dthEvento. For example, a caller that assigns Now to dthEvento but
        ''' leaves this flag False sends a message with no dthEvento element at all.
        ''' </summary>
        Private dthEventoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The stage this event refers to; it starts as Nothing. When set, the whole etapaED is
        ''' written inline, together with its own eventoFluxoPenalidadeLista array. The size of a
        ''' message therefore grows with every event listed in that stage.
        ''' </summary>
        Private etapaEDField As etapaED
        
        ''' <summary>
        ''' Text behind indAtivo. Any string, including an empty one, is stored and sent exactly as
        ''' given.
        ''' </summary>
        Private indAtivoField As String
        
        ''' <summary>
        ''' Text behind indExecAutomatica. Like indAtivo, it has no presence flag and no value
        ''' check, so Nothing is the only way to leave it out of a message.
        ''' </summary>
        Private indExecAutomaticaField As String
        
        ''' <summary>
        ''' The Order values fix the sequence of child elements on the wire. XmlSerializer requires
        ''' Order on either all or none of a type's serialized members, so a new property must get
        ''' the next number. Renumbering changes the message layout. Unqualified means the child
        ''' element is written without a namespace, even though the type itself has one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEtapa() As Integer
            Get
                ' Plain read of the backing field, with nothing computed. Before any assignment or
                ' reply, it returns the Integer default 0.
                Return Me.codEtapaField
            End Get
            Set
                ' The field is written before the notification is raised. A PropertyChanged
                ' handler that reads codEtapa therefore already sees the new value.
                Me.codEtapaField = value
                ' XmlSerializer fills a reply object through these public setters, so this call
                ' also runs during deserialization. At that point the serializer has just created
                ' the object and no handler can be attached yet, so those notifications reach
                ' nobody.
                Me.RaisePropertyChanged("codEtapa")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag from being written as its own element. XmlSerializer pairs it
        ''' with codEtapa by name: codEtapa is written only while the flag is True, and reading a
        ''' message sets the flag to True when the element is present. Setting codEtapa alone leaves
        ''' the flag False, so the value is silently left out. This is how an absent code differs
        ''' from an explicit 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEtapaSpecified() As Boolean
            Get
                ' Reports whether codEtapa will be written on the next send, or whether the last
                ' message read into this object contained a codEtapa element.
                Return Me.codEtapaFieldSpecified
            End Get
            Set
                ' Setting this back to False drops codEtapa from the next message without clearing
                ' the stored code. The code stays readable through codEtapa.
                Me.codEtapaFieldSpecified = value
                ' This is raised under the flag's own name. Code that sets codEtapa and then
                ' codEtapaSpecified therefore produces two separate notifications, in that order.
                Me.RaisePropertyChanged("codEtapaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places codEvento directly after codEtapa. It uses its own presence flag,
        ''' codEventoSpecified, under the same absent-versus-zero rule.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codEvento() As Integer
            Get
                Return Me.codEventoField
            End Get
            Set
                Me.codEventoField = value
                Me.RaisePropertyChanged("codEvento")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for codEvento, paired by name. For example, codEvento = 15 with this flag
        ''' left False sends no codEvento element.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 2 places controlePropriedades after the two code elements. XmlIgnore members take
        ''' no Order number, so the Specified flags do not consume positions. That is why the
        ''' numbering runs 0, 1, 2 without gaps.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                ' Stores the assigned value as given. No check on its contents is made anywhere in
                ' this class.
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3, after controlePropriedades. The same element name appears in etapaED with Order
        ''' 2, because numbering is counted separately in each type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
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
        ''' The name suggests transient, but this is a normal ordered element. It is sent whenever
        ''' dataGeracaoRelatorioTransientSpecified is True, and nothing in this class excludes it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dataGeracaoRelatorioTransient() As Date
            Get
                ' Returns the stored date even while the flag is False. A caller that skips
                ' dataGeracaoRelatorioTransientSpecified may act on Date.MinValue as if it were a
                ' real date.
                Return Me.dataGeracaoRelatorioTransientField
            End Get
            Set
                Me.dataGeracaoRelatorioTransientField = value
                Me.RaisePropertyChanged("dataGeracaoRelatorioTransient")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag is paired with dataGeracaoRelatorioTransient by its full name. Both names,
        ''' including the Transient part, must stay identical for the pairing to hold.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataGeracaoRelatorioTransientSpecified() As Boolean
            Get
                Return Me.dataGeracaoRelatorioTransientFieldSpecified
            End Get
            Set
                Me.dataGeracaoRelatorioTransientFieldSpecified = value
                Me.RaisePropertyChanged("dataGeracaoRelatorioTransientSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Strings have no Specified flag. A Nothing value is omitted from the message, and an
        ''' empty string is written as an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property descricao() As String
            Get
                ' Returns Nothing when the reply had no descricao element, and an empty string
                ' when the reply had an empty one.
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        ''' <summary>
        ''' A Date cannot be Nothing, so it defaults to Date.MinValue. Only dthEventoSpecified
        ''' decides whether the value is sent. After reading a message without this element, the
        ''' value stays MinValue and the flag stays False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthEvento() As Date
            Get
                Return Me.dthEventoField
            End Get
            Set
                ' The assigned Date keeps its Kind. XmlSerializer writes Date values in
                ' xs:dateTime form, and the Kind affects whether a time-zone suffix is appended to
                ' the text.
                Me.dthEventoField = value
                Me.RaisePropertyChanged("dthEvento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEventoSpecified() As Boolean
            Get
                Return Me.dthEventoFieldSpecified
            End Get
            Set
                Me.dthEventoFieldSpecified = value
                Me.RaisePropertyChanged("dthEventoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' etapaED holds a list of eventoFluxoPenalidadeED, and each of those inherits this etapaED
        ''' property. If an event points back to the stage that lists it, the graph has a cycle, and
        ''' XmlSerializer throws InvalidOperationException when it detects the circular reference.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property etapaED() As etapaED
            Get
                ' Returns the stored etapaED reference itself. Edits made through the returned
                ' object change this event's stage in place, and they raise etapaED's own
                ' PropertyChanged, not this record's.
                Return Me.etapaEDField
            End Get
            Set
                ' Only a whole new stage object assigned here produces the etapaED notification on
                ' the event.
                Me.etapaEDField = value
                Me.RaisePropertyChanged("etapaED")
            End Set
        End Property
        
        ''' <summary>
        ''' The value is passed through unchanged. No value set is enforced here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 9 is the last base element. In an eventoFluxoPenalidadeED, this element is
        ''' followed directly by the subclass's codGddResultOper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indExecAutomatica() As String
            Get
                Return Me.indExecAutomaticaField
            End Get
            Set
                Me.indExecAutomaticaField = value
                Me.RaisePropertyChanged("indExecAutomatica")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the single event declared for both eventoED and eventoFluxoPenalidadeED. It
        ''' passes Me as the sender, so one handler attached to many records can tell them apart by
        ''' the sender argument.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raised on every setter call, even when the new value equals the old one. Handlers run
        ''' synchronously on the setting thread, and with no subscribers the call does nothing. The
        ''' name passed must match the property name exactly, or bound screens will not refresh.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built on every call, whether or not anyone
            ' listens. The propertyName string is handed on unchanged, with no check that it names
            ' a real property.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Workflow stage record. It has the same Specified and Order rules as eventoED, with its own
    ''' numbering starting at 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class etapaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stage code of this stage record. It is stored apart from eventoED.codEtapa, so an
        ''' event's codEtapa and the codEtapa of its etapaED can hold different numbers.
        ''' </summary>
        Private codEtapaField As Integer
        
        Private codEtapaFieldSpecified As Boolean
        
        ''' <summary>
        ''' In etapaED this is Order 1, not 2, because only one code element comes before it in this
        ''' type.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' The events in this stage, held as an array. A Nothing array and an array of length 0
        ''' both produce no eventoFluxoPenalidadeLista elements, so the receiver cannot tell the two
        ''' apart.
        ''' </summary>
        Private eventoFluxoPenalidadeListaField() As eventoFluxoPenalidadeED
        
        Private indAtivoField As String
        
        ''' <summary>
        ''' Numbering in etapaED runs from 0 to 5 and does not depend on eventoED's own 0 to 9
        ''' sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEtapa() As Integer
            Get
                Return Me.codEtapaField
            End Get
            Set
                Me.codEtapaField = value
                Me.RaisePropertyChanged("codEtapa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEtapaSpecified() As Boolean
            Get
                Return Me.codEtapaFieldSpecified
            End Get
            Set
                Me.codEtapaFieldSpecified = value
                Me.RaisePropertyChanged("codEtapaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        ''' <summary>
        ''' This is XmlElement with no XmlArray wrapper, so each array item appears as a repeated
        ''' sibling element named eventoFluxoPenalidadeLista, directly between descricao and
        ''' indAtivo. IsNullable makes a Nothing entry in the array appear as an element with
        ''' xsi:nil="true" rather than being dropped. Replacing the array raises a change
        ''' notification, but changing an item in place does not.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("eventoFluxoPenalidadeLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4, IsNullable:=true)>  _
        Public Property eventoFluxoPenalidadeLista() As eventoFluxoPenalidadeED()
            Get
                ' Returns the stored array reference, not a copy. The caller and this record share
                ' the same array and the same items.
                Return Me.eventoFluxoPenalidadeListaField
            End Get
            Set
                ' Example: an array of three events whose middle entry is Nothing is written as
                ' three eventoFluxoPenalidadeLista elements, with the second marked nil. Reading
                ' that message back gives an array of length 3 with Nothing at index 1.
                Me.eventoFluxoPenalidadeListaField = value
                Me.RaisePropertyChanged("eventoFluxoPenalidadeLista")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 5 puts indAtivo after every array item. In the message, it therefore follows the
        ''' last eventoFluxoPenalidadeLista element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        ''' <summary>
        ''' etapaED has its own event, separate from eventoED's. A handler on an event record hears
        ''' nothing when that event's stage changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' This works like eventoED.RaisePropertyChanged: one new argument object per setter
            ' call, with the name passed as given.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Subclass of eventoED. XmlSerializer writes all base-class elements first and then these, so
    ''' Order restarts at 0 and only ranks elements within this class. It has no event of its own:
    ''' its setters call the inherited RaisePropertyChanged, so listeners attach to the base
    ''' PropertyChanged event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class eventoFluxoPenalidadeED
        Inherits eventoED
        
        ''' <summary>
        ''' On the wire, an eventoFluxoPenalidadeED carries up to seventeen child elements. First
        ''' come the ten inherited ones, from codEtapa to indExecAutomatica, then this
        ''' codGddResultOper and the six after it. Where it stands in place of a declared eventoED,
        ''' an xsi:type attribute names the subclass.
        ''' </summary>
        Private codGddResultOperField As Short
        
        ''' <summary>
        ''' Presence flag for codGddResultOper. It is False until set, so a received 0 and an absent
        ''' element can be told apart only by this flag.
        ''' </summary>
        Private codGddResultOperFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backing value for codigoEtapaRota. It is an Integer with its own presence flag,
        ''' unrelated to the inherited codEtapa.
        ''' </summary>
        Private codigoEtapaRotaField As Integer
        
        Private codigoEtapaRotaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored separately from the inherited codEventoField. For example, an object can carry
        ''' codEvento = 10 and codigoEvento = 20, and both are sent when their flags are True.
        ''' </summary>
        Private codigoEventoField As Integer
        
        Private codigoEventoFieldSpecified As Boolean
        
        Private codigoEventoRotaField As Integer
        
        Private codigoEventoRotaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stage description carried directly on the event. It is not read from or written to the
        ''' etapaED property, so the two descriptions can differ.
        ''' </summary>
        Private descricaoEtapaField As String
        
        ''' <summary>
        ''' Text behind descricaoEtapaRota. It has no flag, so Nothing leaves it out of the message.
        ''' </summary>
        Private descricaoEtapaRotaField As String
        
        ''' <summary>
        ''' Text behind descricaoEventoRota. It is the last field of the subclass, matching the last
        ''' Order number.
        ''' </summary>
        Private descricaoEventoRotaField As String
        
        ''' <summary>
        ''' A Short only holds -32768 to 32767. Reading a larger number from a message fails the
        ''' whole deserialization instead of truncating the value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddResultOper() As Short
            Get
                ' Returns the stored Short. Reading it into an Integer widens the value without
                ' loss.
                Return Me.codGddResultOperField
            End Get
            Set
                ' With Option Strict Off, assigning an Integer such as 40000 here compiles. It
                ' then throws OverflowException at run time, because 40000 is above 32767.
                Me.codGddResultOperField = value
                Me.RaisePropertyChanged("codGddResultOper")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddResultOperSpecified() As Boolean
            Get
                Return Me.codGddResultOperFieldSpecified
            End Get
            Set
                Me.codGddResultOperFieldSpecified = value
                Me.RaisePropertyChanged("codGddResultOperSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 within the subclass block, written right after codGddResultOper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codigoEtapaRota() As Integer
            Get
                Return Me.codigoEtapaRotaField
            End Get
            Set
                Me.codigoEtapaRotaField = value
                Me.RaisePropertyChanged("codigoEtapaRota")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for codigoEtapaRota. It is independent of the inherited codEtapaSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoEtapaRotaSpecified() As Boolean
            Get
                Return Me.codigoEtapaRotaFieldSpecified
            End Get
            Set
                Me.codigoEtapaRotaFieldSpecified = value
                Me.RaisePropertyChanged("codigoEtapaRotaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This element is separate from the inherited codEvento. Setting one never updates the
        ''' other, and each has its own Specified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codigoEvento() As Integer
            Get
                Return Me.codigoEventoField
            End Get
            Set
                ' The inherited codEvento and its flag are left untouched when this is set.
                Me.codigoEventoField = value
                Me.RaisePropertyChanged("codigoEvento")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with codigoEvento, not with the inherited codEvento. Setting codEventoSpecified
        ''' to True does not change this flag.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoEventoSpecified() As Boolean
            Get
                Return Me.codigoEventoFieldSpecified
            End Get
            Set
                Me.codigoEventoFieldSpecified = value
                Me.RaisePropertyChanged("codigoEventoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3, followed by the three description strings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codigoEventoRota() As Integer
            Get
                Return Me.codigoEventoRotaField
            End Get
            Set
                Me.codigoEventoRotaField = value
                Me.RaisePropertyChanged("codigoEventoRota")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for codigoEventoRota. Leaving it False omits the route event code even if
        ''' a value was assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoEventoRotaSpecified() As Boolean
            Get
                Return Me.codigoEventoRotaFieldSpecified
            End Get
            Set
                Me.codigoEventoRotaFieldSpecified = value
                Me.RaisePropertyChanged("codigoEventoRotaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string with no flag. Order 4 starts the run of three description elements that
        ''' closes the type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property descricaoEtapa() As String
            Get
                Return Me.descricaoEtapaField
            End Get
            Set
                Me.descricaoEtapaField = value
                Me.RaisePropertyChanged("descricaoEtapa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property descricaoEtapaRota() As String
            Get
                Return Me.descricaoEtapaRotaField
            End Get
            Set
                Me.descricaoEtapaRotaField = value
                Me.RaisePropertyChanged("descricaoEtapaRota")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6 of the subclass and the last element of the whole type, after every base
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property descricaoEventoRota() As String
            Get
                Return Me.descricaoEventoRotaField
            End Get
            Set
                Me.descricaoEventoRotaField = value
                Me.RaisePropertyChanged("descricaoEventoRota")
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Partial Public Class rgpnProcVincCassacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' One revocation process linked to an infraction, received inside
        ''' rgpnInfracaoED.listaProcVincCassacao. Elements are read and written in Order 0 to 15.
        ''' Once one element of a type has an Order, XmlSerializer requires an Order on all of them,
        ''' so a new property needs one too.
        ''' </summary>
        Private abreviaturaField As String
        
        ''' <summary>
        ''' Text behind clientePosse. Nothing until assigned or received, and then left out of the
        ''' message.
        ''' </summary>
        Private clientePosseField As String
        
        ''' <summary>
        ''' Formatted process code kept beside the numeric codProcessoVinc. Nothing here derives one
        ''' from the other, so they can disagree when only one is assigned.
        ''' </summary>
        Private codProcessoFormatadoField As String
        
        ''' <summary>
        ''' Long is a value type and cannot be Nothing. Whether the element is present is carried
        ''' separately by codProcessoVincSpecified.
        ''' </summary>
        Private codProcessoVincField As Long
        
        ''' <summary>
        ''' Stays False unless set by code or by the serializer finding the element. While False,
        ''' codProcessoVinc is left out of the XML whatever its value.
        ''' </summary>
        Private codProcessoVincFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short, range -32768 to 32767. A larger number in the XML makes deserialization fail
        ''' instead of being cut down.
        ''' </summary>
        Private codServField As Short
        
        ''' <summary>
        ''' Presence flag for codServ. It starts False, so a received 0 and a missing element are
        ''' told apart only here.
        ''' </summary>
        Private codServFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written as controlePropriedades with Order 5 in this type, after the four code elements.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' Session data, written as dadosSessao with Order 6.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Text behind descrLocal. It has no flag, and Nothing omits the element.
        ''' </summary>
        Private descrLocalField As String
        
        ''' <summary>
        ''' Without the element this keeps the Date default (year 1, January 1). Check
        ''' dthImpedimentoSpecified before treating it as a real date.
        ''' </summary>
        Private dthImpedimentoField As Date
        
        ''' <summary>
        ''' Presence flag for dthImpedimento. Reading a reply with that element sets it to True
        ''' through the property setter.
        ''' </summary>
        Private dthImpedimentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backing value for dthInstauracao. It holds Date.MinValue until assigned or received.
        ''' </summary>
        Private dthInstauracaoField As Date
        
        ''' <summary>
        ''' Presence flag for dthInstauracao. While False, the date is not written, whatever it
        ''' holds.
        ''' </summary>
        Private dthInstauracaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backing value for dthLibImpedimento. It is a separate date from dthImpedimento, and no
        ''' rule here keeps the two in any order.
        ''' </summary>
        Private dthLibImpedimentoField As Date
        
        ''' <summary>
        ''' Presence flag for dthLibImpedimento. It is independent of dthImpedimentoFieldSpecified,
        ''' so either date can be present without the other.
        ''' </summary>
        Private dthLibImpedimentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Text behind motivoLibImpedimento. It is stored independently of dthLibImpedimento, so a
        ''' reason can arrive without a date and the reverse.
        ''' </summary>
        Private motivoLibImpedimentoField As String
        
        ''' <summary>
        ''' Backing value for nroReq. As a Long it covers roughly plus or minus 9.2 quintillion, so
        ''' any Integer-sized number fits without loss.
        ''' </summary>
        Private nroReqField As Long
        
        ''' <summary>
        ''' Presence flag for nroReq. It starts False on every new instance.
        ''' </summary>
        Private nroReqFieldSpecified As Boolean
        
        ''' <summary>
        ''' Formatted request number kept beside the numeric nroReq. The two are stored separately
        ''' and nothing here keeps them in step.
        ''' </summary>
        Private nroRequerimentoFormatadoField As String
        
        ''' <summary>
        ''' Text behind setorPosse. It is the last string element, written with Order 14.
        ''' </summary>
        Private setorPosseField As String
        
        ''' <summary>
        ''' Backing value for situacaoVinc. It is a Short, like codServField, with the same -32768
        ''' to 32767 range.
        ''' </summary>
        Private situacaoVincField As Short
        
        ''' <summary>
        ''' Presence flag for situacaoVinc. It is the last field and pairs with the last ordered
        ''' element.
        ''' </summary>
        Private situacaoVincFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property abreviatura() As String
            Get
                ' Returns Nothing when the reply had no abreviatura element.
                Return Me.abreviaturaField
            End Get
            Set
                Me.abreviaturaField = value
                ' This notification, like every setter's, fires even when the same text is
                ' assigned again.
                Me.RaisePropertyChanged("abreviatura")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property clientePosse() As String
            Get
                Return Me.clientePosseField
            End Get
            Set
                Me.clientePosseField = value
                ' The same single notification applies here, named clientePosse.
                Me.RaisePropertyChanged("clientePosse")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codProcessoFormatado() As String
            Get
                Return Me.codProcessoFormatadoField
            End Get
            Set
                Me.codProcessoFormatadoField = value
                Me.RaisePropertyChanged("codProcessoFormatado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codProcessoVinc() As Long
            Get
                ' Returns the stored Long even while codProcessoVincSpecified is False. In that
                ' state the value is 0 unless code assigned one.
                Return Me.codProcessoVincField
            End Get
            Set
                ' Only the value changes here. To send it, codProcessoVincSpecified must also be
                ' set to True, otherwise the element is still left out.
                Me.codProcessoVincField = value
                Me.RaisePropertyChanged("codProcessoVinc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codProcessoVincSpecified() As Boolean
            Get
                Return Me.codProcessoVincFieldSpecified
            End Get
            Set
                ' XmlIgnore keeps this flag out of the XML itself. XmlSerializer finds it by the
                ' name pattern "<property>Specified", so renaming either property breaks the
                ' pairing.
                Me.codProcessoVincFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoVincSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codServ() As Short
            Get
                ' Returns the stored Short. For an object built by the serializer, this is 0
                ' unless the reply carried codServ.
                Return Me.codServField
            End Get
            Set
                ' With Option Strict Off, an Integer above 32767 assigned here compiles but throws
                ' OverflowException when the setter runs.
                Me.codServField = value
                Me.RaisePropertyChanged("codServ")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codServSpecified() As Boolean
            Get
                Return Me.codServFieldSpecified
            End Get
            Set
                ' Set to True by the serializer when codServ is present in the reply. Code
                ' building a request must set it itself.
                Me.codServFieldSpecified = value
                Me.RaisePropertyChanged("codServSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                ' Stores the value as given. This class keeps no link between it and any other
                ' record.
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Stores the assigned session data as given.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property descrLocal() As String
            Get
                Return Me.descrLocalField
            End Get
            Set
                Me.descrLocalField = value
                Me.RaisePropertyChanged("descrLocal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dthImpedimento() As Date
            Get
                ' Returns the stored date, which is Date.MinValue when the reply lacked the
                ' element and no code assigned one.
                Return Me.dthImpedimentoField
            End Get
            Set
                ' Setting a date does not mark it as present. dthImpedimentoSpecified decides
                ' whether it is written.
                Me.dthImpedimentoField = value
                Me.RaisePropertyChanged("dthImpedimento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthImpedimentoSpecified() As Boolean
            Get
                Return Me.dthImpedimentoFieldSpecified
            End Get
            Set
                ' A received False means the element was absent, not that the date was cleared.
                ' dthImpedimento then holds the default date, not a value from the service.
                Me.dthImpedimentoFieldSpecified = value
                Me.RaisePropertyChanged("dthImpedimentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property dthInstauracao() As Date
            Get
                ' Returns Date.MinValue unless a date was assigned or received. Check
                ' dthInstauracaoSpecified before using it.
                Return Me.dthInstauracaoField
            End Get
            Set
                ' Changing the date leaves dthInstauracaoSpecified as it was.
                Me.dthInstauracaoField = value
                Me.RaisePropertyChanged("dthInstauracao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInstauracaoSpecified() As Boolean
            Get
                Return Me.dthInstauracaoFieldSpecified
            End Get
            Set
                ' Example: a reply that carries dthInstauracao but not dthLibImpedimento leaves
                ' this flag True and dthLibImpedimentoSpecified False.
                Me.dthInstauracaoFieldSpecified = value
                Me.RaisePropertyChanged("dthInstauracaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property dthLibImpedimento() As Date
            Get
                Return Me.dthLibImpedimentoField
            End Get
            Set
                ' Setting this date leaves dthImpedimento and its flag untouched.
                Me.dthLibImpedimentoField = value
                Me.RaisePropertyChanged("dthLibImpedimento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthLibImpedimentoSpecified() As Boolean
            Get
                Return Me.dthLibImpedimentoFieldSpecified
            End Get
            Set
                ' Only this flag decides whether dthLibImpedimento is written, whatever date the
                ' field holds.
                Me.dthLibImpedimentoFieldSpecified = value
                Me.RaisePropertyChanged("dthLibImpedimentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property motivoLibImpedimento() As String
            Get
                Return Me.motivoLibImpedimentoField
            End Get
            Set
                ' Stored as given, Nothing included. Nothing omits the element on sending.
                Me.motivoLibImpedimentoField = value
                Me.RaisePropertyChanged("motivoLibImpedimento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroReq() As Long
            Get
                ' Returns the Long as stored. A 0 here is meaningful only when nroReqSpecified is
                ' True.
                Return Me.nroReqField
            End Get
            Set
                ' As with the other numeric fields, 0 here is ambiguous without nroReqSpecified.
                ' An absent element and a received zero can only be told apart by the flag.
                Me.nroReqField = value
                Me.RaisePropertyChanged("nroReq")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroReqSpecified() As Boolean
            Get
                Return Me.nroReqFieldSpecified
            End Get
            Set
                ' Set to True by the serializer when the reply includes nroReq. Code building a
                ' request must set it explicitly.
                Me.nroReqFieldSpecified = value
                Me.RaisePropertyChanged("nroReqSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroRequerimentoFormatado() As String
            Get
                Return Me.nroRequerimentoFormatadoField
            End Get
            Set
                ' Stored with no link to nroReq. Assigning one does not update the other.
                Me.nroRequerimentoFormatadoField = value
                Me.RaisePropertyChanged("nroRequerimentoFormatado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property setorPosse() As String
            Get
                Return Me.setorPosseField
            End Get
            Set
                ' Stored as given, Nothing included.
                Me.setorPosseField = value
                Me.RaisePropertyChanged("setorPosse")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property situacaoVinc() As Short
            Get
                ' Returns the stored Short, 0 when never assigned or received.
                Return Me.situacaoVincField
            End Get
            Set
                ' Short, like codServ. Its Specified flag must be True for the value to be sent.
                Me.situacaoVincField = value
                Me.RaisePropertyChanged("situacaoVinc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property situacaoVincSpecified() As Boolean
            Get
                Return Me.situacaoVincFieldSpecified
            End Get
            Set
                ' Only this flag decides whether situacaoVinc reaches the message.
                Me.situacaoVincFieldSpecified = value
                Me.RaisePropertyChanged("situacaoVincSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same notification contract as the other types here: one event per setter call, named
        ''' after the property.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This works like the RaisePropertyChanged of the other records: a new argument object per
        ''' setter call, with the property name passed through unchanged.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request message for listaDetalhesProcVinculadosCassacao. The values travel as arg0 inside a
    ''' listaDetalhesProcVinculadosCassacao wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaDetalhesProcVinculadosCassacao", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaDetalhesProcVinculadosCassacao1
        
        ''' <summary>
        ''' Form Unqualified writes arg0 without a namespace inside the namespaced wrapper element.
        ''' Order 0 is the only body position, because the request has a single member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        ''' <summary>
        ''' The typed client method builds this message with this constructor and then assigns arg0
        ''' directly.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor that stores the given processoPenalidadeED as arg0 in one step.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of listaDetalhesProcVinculadosCassacao. The result arrives in a return element inside
    ''' listaDetalhesProcVinculadosCassacaoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaDetalhesProcVinculadosCassacaoResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaDetalhesProcVinculadosCassacaoResponse1
        
        ''' <summary>
        ''' Because this is an XmlElement array with no wrapping array element, each entry becomes
        ''' its own return element. For example, a result of two linked processes arrives as two
        ''' return elements side by side inside the response wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As rgpnProcVincCassacaoED
        
        ''' <summary>
        ''' The class name ends in 1, but only WrapperName decides the element name on the wire, so
        ''' the suffix never appears in a message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As rgpnProcVincCassacaoED)
            MyBase.New
            ' Stores the given array reference itself, so later changes to that array show through
            ' [return].
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of pesquisaProcessoPenalidade. The result arrives in a return element inside
    ''' pesquisaProcessoPenalidadeResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaProcessoPenalidadeResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaProcessoPenalidadeResponse1
        
        ''' <summary>
        ''' Single reference result. Code reading it should allow for Nothing before using its
        ''' members.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As processoPenalidadePesquisaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given processoPenalidadePesquisaED as [return].
        ''' </summary>
        Public Sub New(ByVal [return] As processoPenalidadePesquisaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of consultaAcaoBotao. The result arrives in a return element inside
    ''' consultaAcaoBotaoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaAcaoBotaoResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaAcaoBotaoResponse1
        
        ''' <summary>
        ''' The result type, acaoBotaoJulgamentoED, differs from the acaoBotao result types used by
        ''' the habilitaBotao replies. Each operation's reply has to be read as its own type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As acaoBotaoJulgamentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As acaoBotaoJulgamentoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for consultaSePossuiProcessos. The values travel as arg0 inside a
    ''' consultaSePossuiProcessos wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSePossuiProcessos", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSePossuiProcessos1
        
        ''' <summary>
        ''' Same request shape as listaDetalhesProcVinculadosCassacao1: one processoPenalidadeED
        ''' sent as arg0, under a different wrapper name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of consultaSePossuiProcessos. The result arrives in a return element inside
    ''' consultaSePossuiProcessosResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSePossuiProcessosResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSePossuiProcessosResponse1
        
        ''' <summary>
        ''' An Integer result with no Specified companion. If the reply lacks the return element,
        ''' the field keeps 0, so a 0 and a missing answer look the same.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given Integer. No range check applies.
        ''' </summary>
        Public Sub New(ByVal [return] As Integer)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of executa2ViaRequerimentoAntecipadoCetran. The result arrives in a return element inside
    ''' executa2ViaRequerimentoAntecipadoCetranResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executa2ViaRequerimentoAntecipadoCetranResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class executa2ViaRequerimentoAntecipadoCetranResponse1
        
        ''' <summary>
        ''' The reply carries a pdfED. executaEmissao, executaSegundaViaImposicao and
        ''' executaSegundaViaInstauracao also return a pdfED, each under its own wrapper name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pdfED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As pdfED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of executaEmissao. The result arrives in a return element inside executaEmissaoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executaEmissaoResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class executaEmissaoResponse1
        
        ''' <summary>
        ''' Same single pdfED result as the other document-producing replies. Only the wrapper
        ''' element name tells them apart.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pdfED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As pdfED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of executaSegundaViaImposicao. The result arrives in a return element inside
    ''' executaSegundaViaImposicaoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executaSegundaViaImposicaoResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class executaSegundaViaImposicaoResponse1
        
        ''' <summary>
        ''' Wrapper executaSegundaViaImposicaoResponse, with one pdfED result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pdfED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As pdfED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of executaSegundaViaInstauracao. The result arrives in a return element inside
    ''' executaSegundaViaInstauracaoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executaSegundaViaInstauracaoResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class executaSegundaViaInstauracaoResponse1
        
        ''' <summary>
        ''' Wrapper executaSegundaViaInstauracaoResponse, with one pdfED result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pdfED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As pdfED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of habilitaBotaoEmissao. The result arrives in a return element inside
    ''' habilitaBotaoEmissaoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="habilitaBotaoEmissaoResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class habilitaBotaoEmissaoResponse1
        
        ''' <summary>
        ''' The result type is acaoBotaoEmissaoED. The term-of-acknowledgement variant below uses
        ''' acaoBotaoEmissaoTermoCienciaED instead.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As acaoBotaoEmissaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As acaoBotaoEmissaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for habilitaBotaoEmissaoTermoCiencia. The values travel as arg0 inside a
    ''' habilitaBotaoEmissaoTermoCiencia wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="habilitaBotaoEmissaoTermoCiencia", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class habilitaBotaoEmissaoTermoCiencia1
        
        ''' <summary>
        ''' Request wrapper with one processoPenalidadeED as arg0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of habilitaBotaoEmissaoTermoCiencia. The result arrives in a return element inside
    ''' habilitaBotaoEmissaoTermoCienciaResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="habilitaBotaoEmissaoTermoCienciaResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class habilitaBotaoEmissaoTermoCienciaResponse1
        
        ''' <summary>
        ''' The result type is acaoBotaoEmissaoTermoCienciaED, distinct from the plain emission
        ''' result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As acaoBotaoEmissaoTermoCienciaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As acaoBotaoEmissaoTermoCienciaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of habilitaBotaoRequerimentoAntecipado. The result arrives in a return element inside
    ''' habilitaBotaoRequerimentoAntecipadoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="habilitaBotaoRequerimentoAntecipadoResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class habilitaBotaoRequerimentoAntecipadoResponse1
        
        ''' <summary>
        ''' The result type is acaoBotaoRequerimentoED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As acaoBotaoRequerimentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As acaoBotaoRequerimentoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for incluiAndamentoEventosManuais. The values travel as arg0 inside a
    ''' incluiAndamentoEventosManuais wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiAndamentoEventosManuais", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiAndamentoEventosManuais1
        
        ''' <summary>
        ''' This request carries an andamentoProcessoED as arg0, not the processoPenalidadeED most
        ''' other requests use.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As andamentoProcessoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As andamentoProcessoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of incluiAndamentoEventosManuais. The result arrives in a return element inside
    ''' incluiAndamentoEventosManuaisResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiAndamentoEventosManuaisResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiAndamentoEventosManuaisResponse1
        
        ''' <summary>
        ''' The reply's result type is the same as the request's argument type, andamentoProcessoED.
        ''' The object read back is nevertheless a new instance built from the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As andamentoProcessoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As andamentoProcessoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of listaProcessosCassacaoIndividuo. The result arrives in a return element inside
    ''' listaProcessosCassacaoIndividuoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaProcessosCassacaoIndividuoResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaProcessosCassacaoIndividuoResponse1
        
        ''' <summary>
        ''' Array of processoPenalidadeED, with one return element per process in the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As processoPenalidadeED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for listaValorCampoPorIntAndamento. The values travel as arg0 inside a
    ''' listaValorCampoPorIntAndamento wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaValorCampoPorIntAndamento", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaValorCampoPorIntAndamento1
        
        ''' <summary>
        ''' Request wrapper with one andamentoProcessoED as arg0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As andamentoProcessoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As andamentoProcessoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of listaValorCampoPorIntAndamento. The result arrives in a return element inside
    ''' listaValorCampoPorIntAndamentoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaValorCampoPorIntAndamentoResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaValorCampoPorIntAndamentoResponse1
        
        ''' <summary>
        ''' Array of valorCampoED, with one return element per value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As valorCampoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As valorCampoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply of pesquisaProcessoPorCondutor. The result arrives in a return element inside
    ''' pesquisaProcessoPorCondutorResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaProcessoPorCondutorResponse", WrapperNamespace:="http://processopenalidade.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaProcessoPorCondutorResponse1
        
        ''' <summary>
        ''' Same result type as pesquisaProcessoPenalidadeResponse1, under a different wrapper name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As processoPenalidadePesquisaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As processoPenalidadePesquisaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Contract of the service with the operations its callers use. Every operation is SOAP 1.1
    ''' document/literal wrapped with an empty SOAPAction.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/", ConfigurationName:="GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl")>  _
    Public Interface GpnProcessoPenalidadeRNImpl
        
        ''' <summary>
        ''' XmlSerializerFormat makes WCF use XmlSerializer instead of DataContractSerializer for
        ''' this operation. That is why the XmlElement, Order and Specified conventions in these
        ''' types take effect. Action "" leaves the SOAPAction header empty, and ReplyAction "*"
        ''' accepts a reply with any action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaSimples(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.consultaSimples1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnProcessoPenalidadeWS.consultaSimplesResponse1
        
        ''' <summary>
        ''' IsOneWay is not set, so this is still request-reply. The caller blocks until the reply
        ''' or a fault arrives, even though the typed client method returns nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function confirmaTermoCiencia(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.confirmaTermoCiencia1) As ZALVORO.GpnProcessoPenalidadeWS.confirmaTermoCienciaResponse1
        
        ''' <summary>
        ''' The request and reply types are the listaDetalhesProcVinculadosCassacao1 and
        ''' listaDetalhesProcVinculadosCassacaoResponse1 classes above. The reply's return array
        ''' becomes the typed method's result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaDetalhesProcVinculadosCassacao(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.listaDetalhesProcVinculadosCassacao1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnProcessoPenalidadeWS.listaDetalhesProcVinculadosCassacaoResponse1
        
        ''' <summary>
        ''' Here the request class ends in Request and the reply class in Response1. These .NET
        ''' names do not affect the XML, which is set by each class's wrapper settings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function pesquisaProcessoPenalidade(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.pesquisaProcessoPenalidadeRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnProcessoPenalidadeWS.pesquisaProcessoPenalidadeResponse1
        
        ''' <summary>
        ''' Like confirmaTermoCiencia, this has a reply message that the typed client wraps in a
        ''' Sub.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function cancelaTermoCiencia(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.cancelaTermoCiencia1) As ZALVORO.GpnProcessoPenalidadeWS.cancelaTermoCienciaResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaAcaoBotao(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.consultaAcaoBotaoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnProcessoPenalidadeWS.consultaAcaoBotaoResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaAndamentoEventoManual(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.consultaAndamentoEventoManual1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnProcessoPenalidadeWS.consultaAndamentoEventoManualResponse1
        
        ''' <summary>
        ''' The reply class here is consultaSePossuiProcessoAtivoNoGpnResponse, without the 1 suffix
        ''' most replies carry. The typed method returns its return member as an array.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaSePossuiProcessoAtivoNoGpn(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.consultaSePossuiProcessoAtivoNoGpn1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnProcessoPenalidadeWS.consultaSePossuiProcessoAtivoNoGpnResponse
        
        ''' <summary>
        ''' The reply carries a single Integer, not a list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaSePossuiProcessos(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.consultaSePossuiProcessos1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnProcessoPenalidadeWS.consultaSePossuiProcessosResponse1
        
        ''' <summary>
        ''' Cetran and Jari second copies are separate operations with separate request and reply
        ''' classes, although both typed methods take a processoPenalidadeED and return a pdfED.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function executa2ViaRequerimentoAntecipadoCetran(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.executa2ViaRequerimentoAntecipadoCetranRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnProcessoPenalidadeWS.executa2ViaRequerimentoAntecipadoCetranResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function executa2ViaRequerimentoAntecipadoJari(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.executa2ViaRequerimentoAntecipadoJari1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnProcessoPenalidadeWS.executa2ViaRequerimentoAntecipadoJariResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function executaEmissao(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.executaEmissaoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnProcessoPenalidadeWS.executaEmissaoResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function executaEmissaoRequerimentoAntecipado(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.executaEmissaoRequerimentoAntecipado1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnProcessoPenalidadeWS.executaEmissaoRequerimentoAntecipadoResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function executaSegundaViaImposicao(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.executaSegundaViaImposicaoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnProcessoPenalidadeWS.executaSegundaViaImposicaoResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function executaSegundaViaInstauracao(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.executaSegundaViaInstauracaoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnProcessoPenalidadeWS.executaSegundaViaInstauracaoResponse1
        
        ''' <summary>
        ''' habilitaBotaoEmissao, habilitaBotaoEmissaoPostal and habilitaBotaoEmissaoTermoCiencia
        ''' are three independent operations, each with its own result type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function habilitaBotaoEmissao(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.habilitaBotaoEmissaoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnProcessoPenalidadeWS.habilitaBotaoEmissaoResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function habilitaBotaoEmissaoPostal(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.habilitaBotaoEmissaoPostal1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnProcessoPenalidadeWS.habilitaBotaoEmissaoPostalResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function habilitaBotaoEmissaoTermoCiencia(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.habilitaBotaoEmissaoTermoCiencia1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnProcessoPenalidadeWS.habilitaBotaoEmissaoTermoCienciaResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function habilitaBotaoRequerimentoAntecipado(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.habilitaBotaoRequerimentoAntecipadoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnProcessoPenalidadeWS.habilitaBotaoRequerimentoAntecipadoResponse1
        
        ''' <summary>
        ''' Takes and returns andamentoProcessoED.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function incluiAndamentoEventosManuais(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.incluiAndamentoEventosManuais1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnProcessoPenalidadeWS.incluiAndamentoEventosManuaisResponse1
        
        ''' <summary>
        ''' The reply class is listaHistoricoProcessoResponse, and its return member is read as an
        ''' array of historicoProcessoED.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaHistoricoProcesso(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.listaHistoricoProcesso1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnProcessoPenalidadeWS.listaHistoricoProcessoResponse
        
        ''' <summary>
        ''' The request carries two arguments, arg0 and arg1, as do pesquisaProcessoPenalidade and
        ''' pesquisaProcessoPorCondutor.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaProcessoArquivamento(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.listaProcessoArquivamentoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnProcessoPenalidadeWS.listaProcessoArquivamentoResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaProcessosCassacaoIndividuo(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.listaProcessosCassacaoIndividuoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnProcessoPenalidadeWS.listaProcessosCassacaoIndividuoResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaValorCampoPorIntAndamento(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.listaValorCampoPorIntAndamento1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnProcessoPenalidadeWS.listaValorCampoPorIntAndamentoResponse1
        
        ''' <summary>
        ''' Same two-argument shape as pesquisaProcessoPenalidade, with a
        ''' processoPenalidadePesquisaED and a propriedadesLista.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function pesquisaProcessoPorCondutor(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.pesquisaProcessoPorCondutorRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnProcessoPenalidadeWS.pesquisaProcessoPorCondutorResponse1
        
    End Interface

    ''' <summary>
    ''' Client of GpnProcessoPenalidadeRNImpl. Build it with a binding and an address; each call opens
    ''' the channel on first use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GpnProcessoPenalidadeRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl)
        Implements ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl
        
        ''' <summary>
        ''' With no arguments, ClientBase looks in the application configuration for a client
        ''' endpoint whose contract matches the ConfigurationName on the interface. It fails if that
        ''' lookup cannot pick a single endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' endpointConfigurationName selects a configured endpoint by its name attribute, for use
        ''' when more than one endpoint serves this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The string address replaces the address in the named configuration entry. The binding
        ''' and behaviours still come from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes an EndpointAddress, which can also carry identity
        ''' and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Binding and address are given in code, so no configuration entry is read.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeWS_GpnProcessoPenalidadeRNImpl_consultaSimples(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.consultaSimples1) As ZALVORO.GpnProcessoPenalidadeWS.consultaSimplesResponse1 Implements ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl.consultaSimples
            ' MyBase.Channel returns the channel that ClientBase creates and keeps for this client
            ' instance. A service fault surfaces here as a FaultException, and transport trouble
            ' as a CommunicationException or TimeoutException. A client whose channel has faulted
            ' must be aborted and replaced, since further calls on it throw.
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        ''' <summary>
        ''' Convenience method: the caller passes a plain processoPenalidadeED, and this method
        ''' builds the request message, sends it and returns only the result member.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeED) As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeED
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeWS.consultaSimples1 = New ZALVORO.GpnProcessoPenalidadeWS.consultaSimples1()
            inputMessage.arg0 = arg0
            ' The CType to the interface routes the call to the Implements method above, which
            ' forwards to the channel. The typed method and the message-level method therefore
            ' share one path to the service.
            Dim retVal As ZALVORO.GpnProcessoPenalidadeWS.consultaSimplesResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl).consultaSimples(inputMessage)
            ' Returns just the return member. The response wrapper object is dropped here.
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeWS_GpnProcessoPenalidadeRNImpl_confirmaTermoCiencia(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.confirmaTermoCiencia1) As ZALVORO.GpnProcessoPenalidadeWS.confirmaTermoCienciaResponse1 Implements ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl.confirmaTermoCiencia
            ' Forwards the request message unchanged. It is the message-level path behind the Sub
            ' below.
            Return MyBase.Channel.confirmaTermoCiencia(request)
        End Function
        
        ''' <summary>
        ''' Returns nothing to the caller, but it still sends the request and waits for the reply. A
        ''' service error therefore still comes back as an exception from this call.
        ''' </summary>
        Public Sub confirmaTermoCiencia(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeED)
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeWS.confirmaTermoCiencia1 = New ZALVORO.GpnProcessoPenalidadeWS.confirmaTermoCiencia1()
            inputMessage.arg0 = arg0
            ' The reply is assigned here and not used further. The call's effect for the caller is
            ' only that it completed or threw.
            Dim retVal As ZALVORO.GpnProcessoPenalidadeWS.confirmaTermoCienciaResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl).confirmaTermoCiencia(inputMessage)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeWS_GpnProcessoPenalidadeRNImpl_listaDetalhesProcVinculadosCassacao(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.listaDetalhesProcVinculadosCassacao1) As ZALVORO.GpnProcessoPenalidadeWS.listaDetalhesProcVinculadosCassacaoResponse1 Implements ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl.listaDetalhesProcVinculadosCassacao
            Return MyBase.Channel.listaDetalhesProcVinculadosCassacao(request)
        End Function
        
        ''' <summary>
        ''' Returns an array of rgpnProcVincCassacaoED built from the repeated return elements. Code
        ''' using it should check for Nothing and for length 0 before indexing.
        ''' </summary>
        Public Function listaDetalhesProcVinculadosCassacao(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeED) As ZALVORO.GpnProcessoPenalidadeWS.rgpnProcVincCassacaoED()
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeWS.listaDetalhesProcVinculadosCassacao1 = New ZALVORO.GpnProcessoPenalidadeWS.listaDetalhesProcVinculadosCassacao1()
            inputMessage.arg0 = arg0
            ' Goes through the interface like every other typed method, then through the channel.
            Dim retVal As ZALVORO.GpnProcessoPenalidadeWS.listaDetalhesProcVinculadosCassacaoResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl).listaDetalhesProcVinculadosCassacao(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeWS_GpnProcessoPenalidadeRNImpl_pesquisaProcessoPenalidade(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.pesquisaProcessoPenalidadeRequest) As ZALVORO.GpnProcessoPenalidadeWS.pesquisaProcessoPenalidadeResponse1 Implements ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl.pesquisaProcessoPenalidade
            Return MyBase.Channel.pesquisaProcessoPenalidade(request)
        End Function
        
        ''' <summary>
        ''' Takes two inputs. arg0 carries the search record and arg1 the propriedadesLista, and
        ''' both are placed on the same request message.
        ''' </summary>
        Public Function pesquisaProcessoPenalidade(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadePesquisaED, ByVal arg1 As ZALVORO.GpnProcessoPenalidadeWS.propriedadesLista) As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadePesquisaED
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeWS.pesquisaProcessoPenalidadeRequest = New ZALVORO.GpnProcessoPenalidadeWS.pesquisaProcessoPenalidadeRequest()
            inputMessage.arg0 = arg0
            ' arg1 is set after arg0. Each is its own member of the request, so the order of
            ' assignment does not change the message.
            inputMessage.arg1 = arg1
            Dim retVal As ZALVORO.GpnProcessoPenalidadeWS.pesquisaProcessoPenalidadeResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl).pesquisaProcessoPenalidade(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeWS_GpnProcessoPenalidadeRNImpl_cancelaTermoCiencia(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.cancelaTermoCiencia1) As ZALVORO.GpnProcessoPenalidadeWS.cancelaTermoCienciaResponse1 Implements ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl.cancelaTermoCiencia
            Return MyBase.Channel.cancelaTermoCiencia(request)
        End Function
        
        ''' <summary>
        ''' Takes an andamentoProcessoED, while confirmaTermoCiencia takes a processoPenalidadeED.
        ''' The two calls need different input objects.
        ''' </summary>
        Public Sub cancelaTermoCiencia(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeWS.andamentoProcessoED)
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeWS.cancelaTermoCiencia1 = New ZALVORO.GpnProcessoPenalidadeWS.cancelaTermoCiencia1()
            inputMessage.arg0 = arg0
            Dim retVal As ZALVORO.GpnProcessoPenalidadeWS.cancelaTermoCienciaResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl).cancelaTermoCiencia(inputMessage)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeWS_GpnProcessoPenalidadeRNImpl_consultaAcaoBotao(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.consultaAcaoBotaoRequest) As ZALVORO.GpnProcessoPenalidadeWS.consultaAcaoBotaoResponse1 Implements ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl.consultaAcaoBotao
            Return MyBase.Channel.consultaAcaoBotao(request)
        End Function
        
        ''' <summary>
        ''' Returns the acaoBotaoJulgamentoED read from the reply, or Nothing if the reply held
        ''' none.
        ''' </summary>
        Public Function consultaAcaoBotao(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeED) As ZALVORO.GpnProcessoPenalidadeWS.acaoBotaoJulgamentoED
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeWS.consultaAcaoBotaoRequest = New ZALVORO.GpnProcessoPenalidadeWS.consultaAcaoBotaoRequest()
            inputMessage.arg0 = arg0
            Dim retVal As ZALVORO.GpnProcessoPenalidadeWS.consultaAcaoBotaoResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl).consultaAcaoBotao(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeWS_GpnProcessoPenalidadeRNImpl_consultaAndamentoEventoManual(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.consultaAndamentoEventoManual1) As ZALVORO.GpnProcessoPenalidadeWS.consultaAndamentoEventoManualResponse1 Implements ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl.consultaAndamentoEventoManual
            Return MyBase.Channel.consultaAndamentoEventoManual(request)
        End Function
        
        ''' <summary>
        ''' The argument and result share a type, but the result is a new object deserialized from
        ''' the reply. Changes made by the service appear only on the returned object, and arg0
        ''' stays as the caller left it.
        ''' </summary>
        Public Function consultaAndamentoEventoManual(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeWS.andamentoProcessoED) As ZALVORO.GpnProcessoPenalidadeWS.andamentoProcessoED
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeWS.consultaAndamentoEventoManual1 = New ZALVORO.GpnProcessoPenalidadeWS.consultaAndamentoEventoManual1()
            inputMessage.arg0 = arg0
            Dim retVal As ZALVORO.GpnProcessoPenalidadeWS.consultaAndamentoEventoManualResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl).consultaAndamentoEventoManual(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeWS_GpnProcessoPenalidadeRNImpl_consultaSePossuiProcessoAtivoNoGpn(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.consultaSePossuiProcessoAtivoNoGpn1) As ZALVORO.GpnProcessoPenalidadeWS.consultaSePossuiProcessoAtivoNoGpnResponse Implements ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl.consultaSePossuiProcessoAtivoNoGpn
            Return MyBase.Channel.consultaSePossuiProcessoAtivoNoGpn(request)
        End Function
        
        ''' <summary>
        ''' Returns an array of processoPenalidadeED, which may hold no entries. Test for Nothing
        ''' and for length 0 before reading items.
        ''' </summary>
        Public Function consultaSePossuiProcessoAtivoNoGpn(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeED) As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeED()
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeWS.consultaSePossuiProcessoAtivoNoGpn1 = New ZALVORO.GpnProcessoPenalidadeWS.consultaSePossuiProcessoAtivoNoGpn1()
            inputMessage.arg0 = arg0
            Dim retVal As ZALVORO.GpnProcessoPenalidadeWS.consultaSePossuiProcessoAtivoNoGpnResponse = CType(Me,ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl).consultaSePossuiProcessoAtivoNoGpn(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeWS_GpnProcessoPenalidadeRNImpl_consultaSePossuiProcessos(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.consultaSePossuiProcessos1) As ZALVORO.GpnProcessoPenalidadeWS.consultaSePossuiProcessosResponse1 Implements ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl.consultaSePossuiProcessos
            Return MyBase.Channel.consultaSePossuiProcessos(request)
        End Function
        
        ''' <summary>
        ''' Returns the Integer from the reply. As the response class has no Specified flag, a
        ''' missing return element reaches the caller as 0.
        ''' </summary>
        Public Function consultaSePossuiProcessos(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeED) As Integer
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeWS.consultaSePossuiProcessos1 = New ZALVORO.GpnProcessoPenalidadeWS.consultaSePossuiProcessos1()
            inputMessage.arg0 = arg0
            Dim retVal As ZALVORO.GpnProcessoPenalidadeWS.consultaSePossuiProcessosResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl).consultaSePossuiProcessos(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeWS_GpnProcessoPenalidadeRNImpl_executa2ViaRequerimentoAntecipadoCetran(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.executa2ViaRequerimentoAntecipadoCetranRequest) As ZALVORO.GpnProcessoPenalidadeWS.executa2ViaRequerimentoAntecipadoCetranResponse1 Implements ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl.executa2ViaRequerimentoAntecipadoCetran
            Return MyBase.Channel.executa2ViaRequerimentoAntecipadoCetran(request)
        End Function
        
        ''' <summary>
        ''' Returns the pdfED from the Cetran second-copy operation, or Nothing if the reply carried
        ''' none.
        ''' </summary>
        Public Function executa2ViaRequerimentoAntecipadoCetran(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeED) As ZALVORO.GpnProcessoPenalidadeWS.pdfED
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeWS.executa2ViaRequerimentoAntecipadoCetranRequest = New ZALVORO.GpnProcessoPenalidadeWS.executa2ViaRequerimentoAntecipadoCetranRequest()
            inputMessage.arg0 = arg0
            Dim retVal As ZALVORO.GpnProcessoPenalidadeWS.executa2ViaRequerimentoAntecipadoCetranResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl).executa2ViaRequerimentoAntecipadoCetran(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeWS_GpnProcessoPenalidadeRNImpl_executa2ViaRequerimentoAntecipadoJari(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.executa2ViaRequerimentoAntecipadoJari1) As ZALVORO.GpnProcessoPenalidadeWS.executa2ViaRequerimentoAntecipadoJariResponse1 Implements ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl.executa2ViaRequerimentoAntecipadoJari
            Return MyBase.Channel.executa2ViaRequerimentoAntecipadoJari(request)
        End Function
        
        ''' <summary>
        ''' Same input and output types as the Cetran variant, but it calls the separate Jari
        ''' operation.
        ''' </summary>
        Public Function executa2ViaRequerimentoAntecipadoJari(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeED) As ZALVORO.GpnProcessoPenalidadeWS.pdfED
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeWS.executa2ViaRequerimentoAntecipadoJari1 = New ZALVORO.GpnProcessoPenalidadeWS.executa2ViaRequerimentoAntecipadoJari1()
            inputMessage.arg0 = arg0
            Dim retVal As ZALVORO.GpnProcessoPenalidadeWS.executa2ViaRequerimentoAntecipadoJariResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl).executa2ViaRequerimentoAntecipadoJari(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeWS_GpnProcessoPenalidadeRNImpl_executaEmissao(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.executaEmissaoRequest) As ZALVORO.GpnProcessoPenalidadeWS.executaEmissaoResponse1 Implements ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl.executaEmissao
            Return MyBase.Channel.executaEmissao(request)
        End Function
        
        ''' <summary>
        ''' Returns the pdfED produced by executaEmissao.
        ''' </summary>
        Public Function executaEmissao(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeED) As ZALVORO.GpnProcessoPenalidadeWS.pdfED
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeWS.executaEmissaoRequest = New ZALVORO.GpnProcessoPenalidadeWS.executaEmissaoRequest()
            inputMessage.arg0 = arg0
            Dim retVal As ZALVORO.GpnProcessoPenalidadeWS.executaEmissaoResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl).executaEmissao(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeWS_GpnProcessoPenalidadeRNImpl_executaEmissaoRequerimentoAntecipado(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.executaEmissaoRequerimentoAntecipado1) As ZALVORO.GpnProcessoPenalidadeWS.executaEmissaoRequerimentoAntecipadoResponse1 Implements ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl.executaEmissaoRequerimentoAntecipado
            Return MyBase.Channel.executaEmissaoRequerimentoAntecipado(request)
        End Function
        
        ''' <summary>
        ''' Returns the pdfED produced by executaEmissaoRequerimentoAntecipado.
        ''' </summary>
        Public Function executaEmissaoRequerimentoAntecipado(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeED) As ZALVORO.GpnProcessoPenalidadeWS.pdfED
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeWS.executaEmissaoRequerimentoAntecipado1 = New ZALVORO.GpnProcessoPenalidadeWS.executaEmissaoRequerimentoAntecipado1()
            inputMessage.arg0 = arg0
            Dim retVal As ZALVORO.GpnProcessoPenalidadeWS.executaEmissaoRequerimentoAntecipadoResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl).executaEmissaoRequerimentoAntecipado(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeWS_GpnProcessoPenalidadeRNImpl_executaSegundaViaImposicao(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.executaSegundaViaImposicaoRequest) As ZALVORO.GpnProcessoPenalidadeWS.executaSegundaViaImposicaoResponse1 Implements ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl.executaSegundaViaImposicao
            Return MyBase.Channel.executaSegundaViaImposicao(request)
        End Function
        
        ''' <summary>
        ''' Returns the pdfED produced by executaSegundaViaImposicao.
        ''' </summary>
        Public Function executaSegundaViaImposicao(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeED) As ZALVORO.GpnProcessoPenalidadeWS.pdfED
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeWS.executaSegundaViaImposicaoRequest = New ZALVORO.GpnProcessoPenalidadeWS.executaSegundaViaImposicaoRequest()
            inputMessage.arg0 = arg0
            Dim retVal As ZALVORO.GpnProcessoPenalidadeWS.executaSegundaViaImposicaoResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl).executaSegundaViaImposicao(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeWS_GpnProcessoPenalidadeRNImpl_executaSegundaViaInstauracao(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.executaSegundaViaInstauracaoRequest) As ZALVORO.GpnProcessoPenalidadeWS.executaSegundaViaInstauracaoResponse1 Implements ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl.executaSegundaViaInstauracao
            Return MyBase.Channel.executaSegundaViaInstauracao(request)
        End Function
        
        ''' <summary>
        ''' Returns the pdfED produced by executaSegundaViaInstauracao.
        ''' </summary>
        Public Function executaSegundaViaInstauracao(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeED) As ZALVORO.GpnProcessoPenalidadeWS.pdfED
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeWS.executaSegundaViaInstauracaoRequest = New ZALVORO.GpnProcessoPenalidadeWS.executaSegundaViaInstauracaoRequest()
            inputMessage.arg0 = arg0
            Dim retVal As ZALVORO.GpnProcessoPenalidadeWS.executaSegundaViaInstauracaoResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl).executaSegundaViaInstauracao(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeWS_GpnProcessoPenalidadeRNImpl_habilitaBotaoEmissao(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.habilitaBotaoEmissaoRequest) As ZALVORO.GpnProcessoPenalidadeWS.habilitaBotaoEmissaoResponse1 Implements ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl.habilitaBotaoEmissao
            Return MyBase.Channel.habilitaBotaoEmissao(request)
        End Function
        
        ''' <summary>
        ''' Returns an acaoBotaoEmissaoED for the given process.
        ''' </summary>
        Public Function habilitaBotaoEmissao(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeED) As ZALVORO.GpnProcessoPenalidadeWS.acaoBotaoEmissaoED
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeWS.habilitaBotaoEmissaoRequest = New ZALVORO.GpnProcessoPenalidadeWS.habilitaBotaoEmissaoRequest()
            inputMessage.arg0 = arg0
            Dim retVal As ZALVORO.GpnProcessoPenalidadeWS.habilitaBotaoEmissaoResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl).habilitaBotaoEmissao(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeWS_GpnProcessoPenalidadeRNImpl_habilitaBotaoEmissaoPostal(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.habilitaBotaoEmissaoPostal1) As ZALVORO.GpnProcessoPenalidadeWS.habilitaBotaoEmissaoPostalResponse1 Implements ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl.habilitaBotaoEmissaoPostal
            Return MyBase.Channel.habilitaBotaoEmissaoPostal(request)
        End Function
        
        ''' <summary>
        ''' Returns an acaoBotaoEmissaoPostalED, which is a different result type from the plain
        ''' emission check.
        ''' </summary>
        Public Function habilitaBotaoEmissaoPostal(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeED) As ZALVORO.GpnProcessoPenalidadeWS.acaoBotaoEmissaoPostalED
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeWS.habilitaBotaoEmissaoPostal1 = New ZALVORO.GpnProcessoPenalidadeWS.habilitaBotaoEmissaoPostal1()
            inputMessage.arg0 = arg0
            Dim retVal As ZALVORO.GpnProcessoPenalidadeWS.habilitaBotaoEmissaoPostalResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl).habilitaBotaoEmissaoPostal(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeWS_GpnProcessoPenalidadeRNImpl_habilitaBotaoEmissaoTermoCiencia(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.habilitaBotaoEmissaoTermoCiencia1) As ZALVORO.GpnProcessoPenalidadeWS.habilitaBotaoEmissaoTermoCienciaResponse1 Implements ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl.habilitaBotaoEmissaoTermoCiencia
            Return MyBase.Channel.habilitaBotaoEmissaoTermoCiencia(request)
        End Function
        
        ''' <summary>
        ''' Returns an acaoBotaoEmissaoTermoCienciaED for the given process.
        ''' </summary>
        Public Function habilitaBotaoEmissaoTermoCiencia(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeED) As ZALVORO.GpnProcessoPenalidadeWS.acaoBotaoEmissaoTermoCienciaED
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeWS.habilitaBotaoEmissaoTermoCiencia1 = New ZALVORO.GpnProcessoPenalidadeWS.habilitaBotaoEmissaoTermoCiencia1()
            inputMessage.arg0 = arg0
            Dim retVal As ZALVORO.GpnProcessoPenalidadeWS.habilitaBotaoEmissaoTermoCienciaResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl).habilitaBotaoEmissaoTermoCiencia(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeWS_GpnProcessoPenalidadeRNImpl_habilitaBotaoRequerimentoAntecipado(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.habilitaBotaoRequerimentoAntecipadoRequest) As ZALVORO.GpnProcessoPenalidadeWS.habilitaBotaoRequerimentoAntecipadoResponse1 Implements ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl.habilitaBotaoRequerimentoAntecipado
            Return MyBase.Channel.habilitaBotaoRequerimentoAntecipado(request)
        End Function
        
        ''' <summary>
        ''' Returns an acaoBotaoRequerimentoED for the given process.
        ''' </summary>
        Public Function habilitaBotaoRequerimentoAntecipado(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeED) As ZALVORO.GpnProcessoPenalidadeWS.acaoBotaoRequerimentoED
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeWS.habilitaBotaoRequerimentoAntecipadoRequest = New ZALVORO.GpnProcessoPenalidadeWS.habilitaBotaoRequerimentoAntecipadoRequest()
            inputMessage.arg0 = arg0
            Dim retVal As ZALVORO.GpnProcessoPenalidadeWS.habilitaBotaoRequerimentoAntecipadoResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl).habilitaBotaoRequerimentoAntecipado(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeWS_GpnProcessoPenalidadeRNImpl_incluiAndamentoEventosManuais(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.incluiAndamentoEventosManuais1) As ZALVORO.GpnProcessoPenalidadeWS.incluiAndamentoEventosManuaisResponse1 Implements ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl.incluiAndamentoEventosManuais
            Return MyBase.Channel.incluiAndamentoEventosManuais(request)
        End Function
        
        ''' <summary>
        ''' Sends an andamentoProcessoED and returns the andamentoProcessoED from the reply as a
        ''' separate object. Callers that need the service's version must use the return value.
        ''' </summary>
        Public Function incluiAndamentoEventosManuais(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeWS.andamentoProcessoED) As ZALVORO.GpnProcessoPenalidadeWS.andamentoProcessoED
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeWS.incluiAndamentoEventosManuais1 = New ZALVORO.GpnProcessoPenalidadeWS.incluiAndamentoEventosManuais1()
            inputMessage.arg0 = arg0
            Dim retVal As ZALVORO.GpnProcessoPenalidadeWS.incluiAndamentoEventosManuaisResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl).incluiAndamentoEventosManuais(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeWS_GpnProcessoPenalidadeRNImpl_listaHistoricoProcesso(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.listaHistoricoProcesso1) As ZALVORO.GpnProcessoPenalidadeWS.listaHistoricoProcessoResponse Implements ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl.listaHistoricoProcesso
            Return MyBase.Channel.listaHistoricoProcesso(request)
        End Function
        
        ''' <summary>
        ''' Returns the history lines as an array of historicoProcessoED. Each line's eventoED may
        ''' be the base type or an eventoFluxoPenalidadeED.
        ''' </summary>
        Public Function listaHistoricoProcesso(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeED) As ZALVORO.GpnProcessoPenalidadeWS.historicoProcessoED()
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeWS.listaHistoricoProcesso1 = New ZALVORO.GpnProcessoPenalidadeWS.listaHistoricoProcesso1()
            inputMessage.arg0 = arg0
            Dim retVal As ZALVORO.GpnProcessoPenalidadeWS.listaHistoricoProcessoResponse = CType(Me,ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl).listaHistoricoProcesso(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeWS_GpnProcessoPenalidadeRNImpl_listaProcessoArquivamento(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.listaProcessoArquivamentoRequest) As ZALVORO.GpnProcessoPenalidadeWS.listaProcessoArquivamentoResponse Implements ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl.listaProcessoArquivamento
            Return MyBase.Channel.listaProcessoArquivamento(request)
        End Function
        
        ''' <summary>
        ''' Two inputs: a processoArquivamentoED filter and a propriedadesLista. The result is an
        ''' array of processoArquivamentoED.
        ''' </summary>
        Public Function listaProcessoArquivamento(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeWS.processoArquivamentoED, ByVal arg1 As ZALVORO.GpnProcessoPenalidadeWS.propriedadesLista) As ZALVORO.GpnProcessoPenalidadeWS.processoArquivamentoED()
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeWS.listaProcessoArquivamentoRequest = New ZALVORO.GpnProcessoPenalidadeWS.listaProcessoArquivamentoRequest()
            inputMessage.arg0 = arg0
            inputMessage.arg1 = arg1
            Dim retVal As ZALVORO.GpnProcessoPenalidadeWS.listaProcessoArquivamentoResponse = CType(Me,ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl).listaProcessoArquivamento(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeWS_GpnProcessoPenalidadeRNImpl_listaProcessosCassacaoIndividuo(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.listaProcessosCassacaoIndividuoRequest) As ZALVORO.GpnProcessoPenalidadeWS.listaProcessosCassacaoIndividuoResponse1 Implements ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl.listaProcessosCassacaoIndividuo
            Return MyBase.Channel.listaProcessosCassacaoIndividuo(request)
        End Function
        
        ''' <summary>
        ''' Returns an array of processoPenalidadeED from the reply's repeated return elements.
        ''' </summary>
        Public Function listaProcessosCassacaoIndividuo(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeED) As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadeED()
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeWS.listaProcessosCassacaoIndividuoRequest = New ZALVORO.GpnProcessoPenalidadeWS.listaProcessosCassacaoIndividuoRequest()
            inputMessage.arg0 = arg0
            Dim retVal As ZALVORO.GpnProcessoPenalidadeWS.listaProcessosCassacaoIndividuoResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl).listaProcessosCassacaoIndividuo(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeWS_GpnProcessoPenalidadeRNImpl_listaValorCampoPorIntAndamento(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.listaValorCampoPorIntAndamento1) As ZALVORO.GpnProcessoPenalidadeWS.listaValorCampoPorIntAndamentoResponse1 Implements ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl.listaValorCampoPorIntAndamento
            Return MyBase.Channel.listaValorCampoPorIntAndamento(request)
        End Function
        
        ''' <summary>
        ''' Sends an andamentoProcessoED and returns an array of valorCampoED.
        ''' </summary>
        Public Function listaValorCampoPorIntAndamento(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeWS.andamentoProcessoED) As ZALVORO.GpnProcessoPenalidadeWS.valorCampoED()
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeWS.listaValorCampoPorIntAndamento1 = New ZALVORO.GpnProcessoPenalidadeWS.listaValorCampoPorIntAndamento1()
            inputMessage.arg0 = arg0
            Dim retVal As ZALVORO.GpnProcessoPenalidadeWS.listaValorCampoPorIntAndamentoResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl).listaValorCampoPorIntAndamento(inputMessage)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnProcessoPenalidadeWS_GpnProcessoPenalidadeRNImpl_pesquisaProcessoPorCondutor(ByVal request As ZALVORO.GpnProcessoPenalidadeWS.pesquisaProcessoPorCondutorRequest) As ZALVORO.GpnProcessoPenalidadeWS.pesquisaProcessoPorCondutorResponse1 Implements ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl.pesquisaProcessoPorCondutor
            Return MyBase.Channel.pesquisaProcessoPorCondutor(request)
        End Function
        
        ''' <summary>
        ''' Two inputs, as in pesquisaProcessoPenalidade, and a single processoPenalidadePesquisaED
        ''' as the result.
        ''' </summary>
        Public Function pesquisaProcessoPorCondutor(ByVal arg0 As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadePesquisaED, ByVal arg1 As ZALVORO.GpnProcessoPenalidadeWS.propriedadesLista) As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadePesquisaED
            Dim inputMessage As ZALVORO.GpnProcessoPenalidadeWS.pesquisaProcessoPorCondutorRequest = New ZALVORO.GpnProcessoPenalidadeWS.pesquisaProcessoPorCondutorRequest()
            inputMessage.arg0 = arg0
            inputMessage.arg1 = arg1
            Dim retVal As ZALVORO.GpnProcessoPenalidadeWS.pesquisaProcessoPorCondutorResponse1 = CType(Me,ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImpl).pesquisaProcessoPorCondutor(inputMessage)
            Return retVal.[return]
        End Function
        
    End Class

    ''' <summary>
    ''' One line of a process's history: the event, when it happened, its reason, the GPD protocol
    ''' it refers to and who recorded it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class historicoProcessoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Written as controlePropriedades with Order 0. In this type it comes first, ahead of the
        ''' date.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        ''' <summary>
        ''' Date of the history line. It holds Date.MinValue until assigned or received.
        ''' </summary>
        Private dthEventoField As Date
        
        ''' <summary>
        ''' Presence flag for dthEvento on the history line. It is independent of the
        ''' dthEventoSpecified of the eventoED this line holds.
        ''' </summary>
        Private dthEventoFieldSpecified As Boolean

        ''' <summary>
        ''' Because of the XmlInclude on eventoED, a reply can fill this with an
        ''' eventoFluxoPenalidadeED. Test with TypeOf before casting to the subclass.
        ''' </summary>
        Private eventoEDField As eventoED

        ''' <summary>
        ''' Reason text for the history line. It has no flag, so Nothing omits the element.
        ''' </summary>
        Private motivoField As String

        ''' <summary>
        ''' Protocol number as a Long. Like the other numeric fields, its 0 default is meaningful
        ''' only when nroProtocoloGPDFieldSpecified is True.
        ''' </summary>
        Private nroProtocoloGPDField As Long
        
        ''' <summary>
        ''' Presence flag for nroProtocoloGPD. It starts False.
        ''' </summary>
        Private nroProtocoloGPDFieldSpecified As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 places dthEvento after controlePropriedades and before eventoED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dthEvento() As Date
            Get
                Return Me.dthEventoField
            End Get
            Set
                Me.dthEventoField = value
                Me.RaisePropertyChanged("dthEvento")
            End Set
        End Property

        ''' <summary>
        ''' Paired by name with dthEvento in this class. It is unrelated to the flag of the same
        ''' name in eventoED.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEventoSpecified() As Boolean
            Get
                Return Me.dthEventoFieldSpecified
            End Get
            Set
                Me.dthEventoFieldSpecified = value
                Me.RaisePropertyChanged("dthEventoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The declared type is eventoED, so a subclass instance here is written with an xsi:type
        ''' attribute. Reading it back gives the same subclass.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property eventoED() As eventoED
            Get
                Return Me.eventoEDField
            End Get
            Set
                ' Only replacing the whole event raises this notification. Edits inside the held
                ' event raise that event's own PropertyChanged.
                Me.eventoEDField = value
                Me.RaisePropertyChanged("eventoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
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
        ''' Order 4, the last element of a history line.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroProtocoloGPD() As Long
            Get
                Return Me.nroProtocoloGPDField
            End Get
            Set
                Me.nroProtocoloGPDField = value
                Me.RaisePropertyChanged("nroProtocoloGPD")
            End Set
        End Property

        ''' <summary>
        ''' Set to True by the serializer when the reply includes nroProtocoloGPD. Code building a
        ''' request must set it explicitly.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroProtocoloGPDSpecified() As Boolean
            Get
                Return Me.nroProtocoloGPDFieldSpecified
            End Get
            Set
                Me.nroProtocoloGPDFieldSpecified = value
                Me.RaisePropertyChanged("nroProtocoloGPDSpecified")
            End Set
        End Property

        ''' <summary>
        ''' This event belongs to the history line alone and is separate from the event of the
        ''' eventoED it holds.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new argument object is created per setter call, with the name passed through
            ' unchanged.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace

Namespace GpnProcessoPenalidadeWS
    
    ''' <summary>
    ''' How a case was opened (processoPenalidadeED.tipoInstauracao, sent as a number): by the
    ''' automatic routine, by hand, or from the Farol panel.
    ''' </summary>
    Public Enum tipoInstauracaoProcessoEnum
        ''' <summary>
        ''' No member has the value 0. A variable of this enum type that was never assigned holds 0,
        ''' which matches no name, and Enum.IsDefined returns False for it.
        ''' </summary>
        Automatica = 1
        ''' <summary>
        ''' Value 2. Comparing a received number against the named members only works if the number
        ''' is one of 1, 2 or 3.
        ''' </summary>
        Manual = 2
        ''' <summary>
        ''' Value 3, the highest defined. A cast from a larger number such as 4 still succeeds in VB
        ''' but yields a value with no name.
        ''' </summary>
        Farol = 3
    End Enum
End Namespace
