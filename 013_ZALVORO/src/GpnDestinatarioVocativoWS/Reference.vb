' Defines XML-serializable classes that carry one record type, destinatarioVocativoED, and the
' envelopes around it, all bound to a single XML namespace through XmlTypeAttribute. Each envelope
' holds one destinatarioVocativoED under an element named arg0 or return, and lista adds a second
' argument, propriedadesLista, which carries two integers and an array of ordem sort entries.
' Every class follows one pattern: a private backing field per property, a setter that stores the
' value and then raises PropertyChanged with the property name as a string literal, and a
' per-class RaisePropertyChanged helper. XmlSerializer writes and reads the elements in the
' sequence fixed by each property's Order value, and a value-type member paired with a Specified
' flag is emitted only when that flag is True. No setter validates its input; whatever is assigned
' is stored and serialized as is.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnDestinatarioVocativoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://destinatariovocativo.gpn.det.teltalix.com/")>  _
    Partial Public Class destinatarioVocativoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nested object written first (Order 0); when it is Nothing, XmlSerializer leaves the
        ''' element out, because IsNullable is not set on its attribute.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' Written second as the dadosSessao element; a Nothing value is omitted the same way as
        ''' the field above.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' The string members destinatario, indAtivo, vocativo and vocativoDestFormatado have no
        ''' Specified flag: a Nothing value drops the element, while an empty string still writes an
        ''' empty element.
        ''' </summary>
        Private destinatarioField As String
        
        Private indAtivoField As String
        
        ''' <summary>
        ''' Integer that defaults to 0 and is written only when the flag in the next field is True,
        ''' so a record built in code with just this number assigned serializes without it.
        ''' </summary>
        Private nroIntDestinatarioVocativoField As Integer
        
        ''' <summary>
        ''' XmlSerializer sets this to True on read when the element is present and leaves it False
        ''' otherwise, which is the only way a caller can tell a sent 0 from a missing value.
        ''' </summary>
        Private nroIntDestinatarioVocativoFieldSpecified As Boolean
        
        Private vocativoField As String
        
        Private vocativoDestFormatadoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                ' The event fires on every assignment, including one that stores the value already
                ' held, and it fires after the field is updated, so handlers read the new value.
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
        Public Property destinatario() As String
            Get
                Return Me.destinatarioField
            End Get
            Set
                Me.destinatarioField = value
                ' The literal passed to RaisePropertyChanged must match the property name exactly;
                ' renaming the property without editing this string leaves listeners bound to the
                ' old name.
                Me.RaisePropertyChanged("destinatario")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntDestinatarioVocativo() As Integer
            Get
                Return Me.nroIntDestinatarioVocativoField
            End Get
            Set
                Me.nroIntDestinatarioVocativoField = value
                ' Assigning a number here does not touch nroIntDestinatarioVocativoSpecified; for
                ' example, setting 42 while the flag stays False writes no element at all, so
                ' callers must set both.
                Me.RaisePropertyChanged("nroIntDestinatarioVocativo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDestinatarioVocativoSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML itself; the serializer reads this
                ' getter while writing to decide whether the number element appears.
                Return Me.nroIntDestinatarioVocativoFieldSpecified
            End Get
            Set
                Me.nroIntDestinatarioVocativoFieldSpecified = value
                ' The flag raises its own change notification under the Specified name, so binders
                ' see a flag change separately from a value change.
                Me.RaisePropertyChanged("nroIntDestinatarioVocativoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property vocativo() As String
            Get
                Return Me.vocativoField
            End Get
            Set
                Me.vocativoField = value
                Me.RaisePropertyChanged("vocativo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property vocativoDestFormatado() As String
            Get
                Return Me.vocativoDestFormatadoField
            End Get
            Set
                Me.vocativoDestFormatadoField = value
                Me.RaisePropertyChanged("vocativoDestFormatado")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event because every class here inherits only from Object;
        ''' there is no shared base that supplies it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise the event for a name of its choosing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work with no
            ' subscribers; handlers run synchronously inside the property assignment, and an
            ' exception thrown by one propagates out of the setter after the field has already
            ' changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://destinatariovocativo.gpn.det.teltalix.com/")>  _
    Partial Public Class controlePropriedadesOrg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The two Date members and the two Long members here each have a Specified companion; the
        ''' four String members have none and follow the rule that Nothing omits the element.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        ''' <summary>
        ''' Date defaults to Date.MinValue, so leaving this flag False keeps an unassigned ctrDthAtu
        ''' off the wire instead of sending that minimum.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' ctrNroIpAtu and ctrNroIpInc are plain strings; nothing here parses or checks their
        ''' format.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' Long is written as a 64-bit XML integer, so values beyond the Integer range survive a
        ''' round trip.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same scheme as ctrUsuAtu: the number and its flag are separate fields, and only the flag
        ''' decides whether the number is sent.
        ''' </summary>
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                ' Raised after the store, as in destinatarioVocativoED; a handler that assigns
                ' ctrDthAtu again re-enters this setter and raises a second event.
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
                ' During deserialization the serializer creates the instance itself, so no
                ' handlers are attached yet and the events raised by this and every other setter
                ' go nowhere.
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthInc() As Date
            Get
                ' Order 1 places ctrDthInc right after ctrDthAtu; the Specified properties carry
                ' no Order, because XmlIgnore removes them from the element sequence.
                Return Me.ctrDthIncField
            End Get
            Set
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
                Me.ctrDthIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthIncSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrNroIpAtu() As String
            Get
                ' Order numbers on this class run 0 through 7 across the eight serialized
                ' properties; XmlSerializer requires an Order on every serialized member once any
                ' member has one, so a new property here needs one too.
                Return Me.ctrNroIpAtuField
            End Get
            Set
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
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrOrgInc() As String
            Get
                Return Me.ctrOrgIncField
            End Get
            Set
                Me.ctrOrgIncField = value
                Me.RaisePropertyChanged("ctrOrgInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                ' With ctrUsuAtu set to 7 and ctrUsuAtuSpecified True, the element is written with
                ' 7; with the flag False it is absent, and a reader gets 0 with its flag False.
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
                Me.ctrUsuAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuAtuSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                ' The raise uses the name ctrUsuInc, not the field name, so listeners key on the
                ' public property.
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
                Me.ctrUsuIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://destinatariovocativo.gpn.det.teltalix.com/")>  _
    Partial Public Class alteraResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The attribute gives no element name, so the element takes the property name return; the
        ''' brackets only escape the VB keyword and do not reach the XML.
        ''' </summary>
        Private returnField As destinatarioVocativoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As destinatarioVocativoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The string literal is return without brackets, matching the name reflection
                ' reports for the property.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://destinatariovocativo.gpn.det.teltalix.com/")>  _
    Partial Public Class altera
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The envelope's only member; when arg0 is Nothing the envelope is written with no child
        ''' elements.
        ''' </summary>
        Private arg0Field As destinatarioVocativoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As destinatarioVocativoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Replacing arg0 raises an event on the envelope, but changes made later inside
                ' the held record raise only on that record, so a listener here does not see them.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://destinatariovocativo.gpn.det.teltalix.com/")>  _
    Partial Public Class consultaSimplesResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same shape as alteraResponse: one destinatarioVocativoED written under the element name
        ''' return.
        ''' </summary>
        Private returnField As destinatarioVocativoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As destinatarioVocativoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The event name is the literal return, as in the other envelopes that use the
                ' escaped property.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://destinatariovocativo.gpn.det.teltalix.com/")>  _
    Partial Public Class consultaSimples
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the single record under arg0; the class has the same member layout as altera, only
        ''' its type name differs.
        ''' </summary>
        Private arg0Field As destinatarioVocativoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As destinatarioVocativoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' The setter stores the reference it is given, so the caller and the envelope
                ' share one record instance.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://destinatariovocativo.gpn.det.teltalix.com/")>  _
    Partial Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Boolean with no Specified flag is always written, so an entry never assigned is sent
        ''' as False.
        ''' </summary>
        Private crescenteField As Boolean
        
        ''' <summary>
        ''' Plain string with no check that it names any property; Nothing drops the element, and
        ''' the entry then carries only crescente.
        ''' </summary>
        Private propriedadeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property crescente() As Boolean
            Get
                Return Me.crescenteField
            End Get
            Set
                Me.crescenteField = value
                Me.RaisePropertyChanged("crescente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property propriedade() As String
            Get
                ' Read back as written; nothing here trims or changes case.
                Return Me.propriedadeField
            End Get
            Set
                Me.propriedadeField = value
                Me.RaisePropertyChanged("propriedade")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://destinatariovocativo.gpn.det.teltalix.com/")>  _
    Partial Public Class propriedadesLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written as zero or more sibling ordenacao elements with no wrapping element; a Nothing
        ''' array writes none, and IsNullable True makes a Nothing entry inside the array appear as
        ''' an element marked xsi:nil.
        ''' </summary>
        Private ordenacaoField() As ordem
        
        ''' <summary>
        ''' primeiro and quantidade have no Specified flag, so both are always written; an instance
        ''' never assigned sends 0 for each.
        ''' </summary>
        Private primeiroField As Integer
        
        Private quantidadeField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                ' The array order is the order in which entries are written; nothing here sorts or
                ' removes duplicate entries.
                Return Me.ordenacaoField
            End Get
            Set
                ' Stores the caller's array reference; changing an element of that array later
                ' raises no event, since only assigning a new array goes through this setter.
                Me.ordenacaoField = value
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property primeiro() As Integer
            Get
                Return Me.primeiroField
            End Get
            Set
                Me.primeiroField = value
                ' No range check: negative numbers are stored and sent as given.
                Me.RaisePropertyChanged("primeiro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property quantidade() As Integer
            Get
                Return Me.quantidadeField
            End Get
            Set
                Me.quantidadeField = value
                ' Raised after the store like every other setter, so a handler reading quantidade
                ' sees the new number.
                Me.RaisePropertyChanged("quantidade")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://destinatariovocativo.gpn.det.teltalix.com/")>  _
    Partial Public Class lista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' arg0 holds the record at Order 0 and arg1 the settings at Order 1; either may be
        ''' Nothing, in which case only its own element is left out.
        ''' </summary>
        Private arg0Field As destinatarioVocativoED
        
        ''' <summary>
        ''' Declared as propriedadesLista, whose ordenacao array and two integers make up this
        ''' second argument.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As destinatarioVocativoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raised with the literal arg0, the same literal altera and consultaSimples use
                ' for their own arg0 property.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                ' Assigning a new propriedadesLista raises this event; changing primeiro or
                ' quantidade on the held object raises only on that object.
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each instance raises only its own events; a lista does not forward PropertyChanged
            ' from arg0 or arg1.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://destinatariovocativo.gpn.det.teltalix.com/")>  _
    Partial Public Class incluiResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same return element as the other two response envelopes; a Nothing value writes the
        ''' envelope with no child element.
        ''' </summary>
        Private returnField As destinatarioVocativoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As destinatarioVocativoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The literal return again, kept identical across the three classes that escape
                ' the property name.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised synchronously inside the setter, after the new record reference is stored.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
