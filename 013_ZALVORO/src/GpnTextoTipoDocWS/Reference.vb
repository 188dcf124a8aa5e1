' Defines the XML data shapes exchanged with a SOAP-style service, mapped by XmlSerializer to
' elements in one shared XML type namespace. The altera class is the request wrapper: its single
' arg0 holds a textoTipoDocED. That object nests a textoED, which in turn nests a
' controlePropriedadesOrg, so a serialized request is a tree of these types. alteraResponse
' carries no data, so a reply only needs to be an empty element. Each value-type property is
' paired with an XmlIgnore'd *Specified flag that decides whether its element is written. Each
' setter raises PropertyChanged for UI binding or change tracking.
Namespace GpnTextoTipoDocWS
    
    ''' <summary>
    ''' Holds one text record with 14 serialized elements in a fixed order (Order 0 to 13). Eight of
    ''' them are value types with *Specified companions. The remaining six are strings or nested
    ''' objects, whose presence in the XML depends only on whether the reference is Nothing.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://textotipodoc.gpn.det.teltalix.com/")>  _
    Public Class textoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Boolean backing field that defaults to False. Because of that default, its paired
        ''' Specified flag is the only way to tell "sent as false" apart from "not sent".
        ''' </summary>
        Private associadoField As Boolean
        
        ''' <summary>
        ''' Backing field for associadoSpecified. XmlSerializer matches it to associado by the
        ''' naming convention and sets it to True when the element is read.
        ''' </summary>
        Private associadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short backing field, limited to -32768..32767. An incoming element such as 40000 cannot
        ''' fit, and XmlSerializer fails the whole deserialization instead of truncating.
        ''' </summary>
        Private codGddTipoTextoField As Short
        
        Private codGddTipoTextoFieldSpecified As Boolean
        
        ''' <summary>
        ''' A reference field with no Specified flag. When it is Nothing the element is simply left
        ''' out of the XML, and when it is set the whole nested object is written in its own element
        ''' order.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' For strings, Nothing omits the element, while an empty string still writes an empty
        ''' element. Receivers can therefore see these two cases as different.
        ''' </summary>
        Private descricaoField As String
        
        ''' <summary>
        ''' Date defaults to Date.MinValue. Without dthFinalVigenciaSpecified set to True, that
        ''' default or any assigned date is not transmitted.
        ''' </summary>
        Private dthFinalVigenciaField As Date
        
        Private dthFinalVigenciaFieldSpecified As Boolean
        
        Private dthInicioVigenciaField As Date
        
        Private dthInicioVigenciaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Has no Specified companion, so presence in the XML depends on whether the string is
        ''' Nothing.
        ''' </summary>
        Private indAtivoField As String
        
        Private nroIntTextoField As Integer
        
        Private nroIntTextoFieldSpecified As Boolean
        
        Private nroIntTextoTipoDocField As Integer
        
        Private nroIntTextoTipoDocFieldSpecified As Boolean
        
        Private nroIntTipoDocField As Integer
        
        Private nroIntTipoDocFieldSpecified As Boolean
        
        Private siglaField As String
        
        Private textoField As String
        
        Private vigenteField As Boolean
        
        Private vigenteFieldSpecified As Boolean
        
        ''' <summary>
        ''' Once any member carries an Order, XmlSerializer requires an Order on every serialized
        ''' member of the type. Adding a property therefore needs an explicit Order, and reordering
        ''' changes the element sequence on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property associado() As Boolean
            Get
                Return Me.associadoField
            End Get
            Set
                Me.associadoField = value
                ' The event fires after the field is stored, so a handler reading associado sees
                ' the new value. It fires on every assignment, even when the value is unchanged.
                Me.RaisePropertyChanged("associado")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself; it only controls the associado element.
        ''' For example, associado = True with associadoSpecified = False writes no associado
        ''' element, and the receiver reads its default False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property associadoSpecified() As Boolean
            Get
                Return Me.associadoFieldSpecified
            End Get
            Set
                Me.associadoFieldSpecified = value
                Me.RaisePropertyChanged("associadoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a short integer element only when codGddTipoTextoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddTipoTexto() As Short
            Get
                Return Me.codGddTipoTextoField
            End Get
            Set
                Me.codGddTipoTextoField = value
                Me.RaisePropertyChanged("codGddTipoTexto")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting codGddTipoTexto does not turn this flag on, so callers must set both for a value
        ''' such as 0 or 5 to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoTextoSpecified() As Boolean
            Get
                Return Me.codGddTipoTextoFieldSpecified
            End Get
            Set
                Me.codGddTipoTextoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoTextoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Nests a controlePropriedadesOrg. Replacing the reference raises PropertyChanged here,
        ''' but changes made inside the nested object raise only that object's own event.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
        ''' Holds a sessionED reference. It is serialized as a nested element at position 3 whenever
        ''' it is not Nothing.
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
        ''' Sent as element 4 when it is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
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
        ''' Element 5. For example, if dthFinalVigencia is assigned a date but
        ''' dthFinalVigenciaSpecified stays False, the outgoing XML contains no dthFinalVigencia
        ''' element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthFinalVigencia() As Date
            Get
                Return Me.dthFinalVigenciaField
            End Get
            Set
                Me.dthFinalVigenciaField = value
                Me.RaisePropertyChanged("dthFinalVigencia")
            End Set
        End Property
        
        ''' <summary>
        ''' When the dthFinalVigencia element is missing on read, this flag stays False and the
        ''' property keeps Date.MinValue. Callers can test the flag instead of comparing dates.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFinalVigenciaSpecified() As Boolean
            Get
                Return Me.dthFinalVigenciaFieldSpecified
            End Get
            Set
                Me.dthFinalVigenciaFieldSpecified = value
                Me.RaisePropertyChanged("dthFinalVigenciaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Element 6; it follows the same presence rule as dthFinalVigencia through its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthInicioVigencia() As Date
            Get
                Return Me.dthInicioVigenciaField
            End Get
            Set
                Me.dthInicioVigenciaField = value
                Me.RaisePropertyChanged("dthInicioVigencia")
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of dthFinalVigenciaSpecified. Each date can be sent or omitted separately.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInicioVigenciaSpecified() As Boolean
            Get
                Return Me.dthInicioVigenciaFieldSpecified
            End Get
            Set
                Me.dthInicioVigenciaFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioVigenciaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Element 7, a string whose presence depends only on whether it is Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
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
        ''' Integer element 8. Its default 0 is indistinguishable from a real 0 unless
        ''' nroIntTextoSpecified is checked.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntTexto() As Integer
            Get
                Return Me.nroIntTextoField
            End Get
            Set
                Me.nroIntTextoField = value
                Me.RaisePropertyChanged("nroIntTexto")
            End Set
        End Property
        
        ''' <summary>
        ''' Controls whether nroIntTexto is written; XmlSerializer sets it to True when the element
        ''' arrives.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTextoSpecified() As Boolean
            Get
                Return Me.nroIntTextoFieldSpecified
            End Get
            Set
                Me.nroIntTextoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTextoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Element 9. textoTipoDocED also has a field with this name, but the two are separate
        ''' storage and are not kept in step.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntTextoTipoDoc() As Integer
            Get
                Return Me.nroIntTextoTipoDocField
            End Get
            Set
                Me.nroIntTextoTipoDocField = value
                Me.RaisePropertyChanged("nroIntTextoTipoDoc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTextoTipoDocSpecified() As Boolean
            Get
                Return Me.nroIntTextoTipoDocFieldSpecified
            End Get
            Set
                Me.nroIntTextoTipoDocFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTextoTipoDocSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Element 10, an Integer sent only under its Specified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntTipoDoc() As Integer
            Get
                Return Me.nroIntTipoDocField
            End Get
            Set
                Me.nroIntTipoDocField = value
                Me.RaisePropertyChanged("nroIntTipoDoc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoDocSpecified() As Boolean
            Get
                Return Me.nroIntTipoDocFieldSpecified
            End Get
            Set
                Me.nroIntTipoDocFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDocSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Element 11, a string omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property sigla() As String
            Get
                Return Me.siglaField
            End Get
            Set
                Me.siglaField = value
                Me.RaisePropertyChanged("sigla")
            End Set
        End Property
        
        ''' <summary>
        ''' Element 12, a string; an empty string is still written as an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property texto() As String
            Get
                Return Me.textoField
            End Get
            Set
                Me.textoField = value
                Me.RaisePropertyChanged("texto")
            End Set
        End Property
        
        ''' <summary>
        ''' Element 13, the last in the sequence. Like associado, it needs vigenteSpecified to
        ''' distinguish a sent False from an absent value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property vigente() As Boolean
            Get
                Return Me.vigenteField
            End Get
            Set
                Me.vigenteField = value
                Me.RaisePropertyChanged("vigente")
            End Set
        End Property
        
        ''' <summary>
        ''' Controls the vigente element. With it False, setting vigente to True has no effect on
        ''' the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vigenteSpecified() As Boolean
            Get
                Return Me.vigenteFieldSpecified
            End Get
            Set
                Me.vigenteFieldSpecified = value
                Me.RaisePropertyChanged("vigenteSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every setter in this class with the property's own name, which lets binding
        ''' code refresh a single field.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared helper for all setters. In VB, RaiseEvent does nothing when no handler is
        ''' attached, so objects created and filled before any subscription run without error.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Groups eight elements (Order 0 to 7) pairing Atu and Inc values. The four Date and Long
    ''' members carry Specified flags; the four String members do not.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://textotipodoc.gpn.det.teltalix.com/")>  _
    Public Class controlePropriedadesOrg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Date backing field; it is written only when ctrDthAtuSpecified is True.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' String with no Specified flag; Nothing omits the element.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' Long (64-bit) backing field, so values above the Integer range still fit. Its default 0
        ''' is only sent when ctrUsuAtuSpecified is True.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Element order here starts again at 0, because Order is scoped to each type and does not
        ''' run across the nesting.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        ''' <summary>
        ''' Same convention as the other flags: it is set by XmlSerializer on read and must be set
        ''' by callers on write.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Element 1, with its own independent flag, ctrDthIncSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Element 2, a string sent when it is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Element 4, a string sent when it is not Nothing.
        ''' </summary>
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
        
        ''' <summary>
        ''' Element 6. For example, assigning 123 while ctrUsuAtuSpecified is False sends nothing
        ''' for this member.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Element 7, the last in this type; it pairs with ctrUsuIncSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Raised by each setter of this class; it is independent of the PropertyChanged event of
        ''' any textoED that holds this object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no properties, so it serializes to an empty element, and its PropertyChanged event has
    ''' no setter that raises it.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://textotipodoc.gpn.det.teltalix.com/")>  _
    Public Class alteraResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper with one element, arg0. The operation's input is carried entirely by the
    ''' textoTipoDocED placed there.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://textotipodoc.gpn.det.teltalix.com/")>  _
    Public Class altera
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' When it is Nothing, the wrapper serializes with no arg0 child.
        ''' </summary>
        Private arg0Field As textoTipoDocED
        
        ''' <summary>
        ''' Order 0 is required because the element is ordered, even though this is the only member.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As textoTipoDocED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Links a textoED and a tipoDocumentoED through nine ordered elements (0 to 8), six of them
    ''' value types with Specified flags. Several fields share names with textoED members but are
    ''' stored separately.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://textotipodoc.gpn.det.teltalix.com/")>  _
    Public Class textoTipoDocED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Placed at Order 0 here but at Order 3 in textoED, so the same-named element appears at
        ''' different positions in the two types.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Date element 1, sent only when dthFinalVigenciaSpecified is True.
        ''' </summary>
        Private dthFinalVigenciaField As Date
        
        Private dthFinalVigenciaFieldSpecified As Boolean
        
        Private dthInicioVigenciaField As Date
        
        Private dthInicioVigenciaFieldSpecified As Boolean
        
        Private nroIntTextoField As Integer
        
        Private nroIntTextoFieldSpecified As Boolean
        
        Private nroIntTextoTipoDocField As Integer
        
        Private nroIntTextoTipoDocFieldSpecified As Boolean
        
        Private nroIntTipoDocField As Integer
        
        Private nroIntTipoDocFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short backing field for element 6, limited to -32768..32767 and sent only under
        ''' ordemTextoSpecified.
        ''' </summary>
        Private ordemTextoField As Short
        
        Private ordemTextoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nests a full textoED, which may carry its own dadosSessao and controlePropriedades. A
        ''' single request can therefore contain two dadosSessao elements at different depths.
        ''' </summary>
        Private textoEDField As textoED
        
        Private tipoDocumentoEDField As tipoDocumentoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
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
        ''' Element 1. Setting this does not touch textoED.dthFinalVigencia, so a caller must fill
        ''' both if both are expected.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dthFinalVigencia() As Date
            Get
                Return Me.dthFinalVigenciaField
            End Get
            Set
                Me.dthFinalVigenciaField = value
                Me.RaisePropertyChanged("dthFinalVigencia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFinalVigenciaSpecified() As Boolean
            Get
                Return Me.dthFinalVigenciaFieldSpecified
            End Get
            Set
                Me.dthFinalVigenciaFieldSpecified = value
                Me.RaisePropertyChanged("dthFinalVigenciaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dthInicioVigencia() As Date
            Get
                Return Me.dthInicioVigenciaField
            End Get
            Set
                Me.dthInicioVigenciaField = value
                Me.RaisePropertyChanged("dthInicioVigencia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInicioVigenciaSpecified() As Boolean
            Get
                Return Me.dthInicioVigenciaFieldSpecified
            End Get
            Set
                Me.dthInicioVigenciaFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioVigenciaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Element 3, an Integer gated by nroIntTextoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntTexto() As Integer
            Get
                Return Me.nroIntTextoField
            End Get
            Set
                Me.nroIntTextoField = value
                Me.RaisePropertyChanged("nroIntTexto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTextoSpecified() As Boolean
            Get
                Return Me.nroIntTextoFieldSpecified
            End Get
            Set
                Me.nroIntTextoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTextoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntTextoTipoDoc() As Integer
            Get
                Return Me.nroIntTextoTipoDocField
            End Get
            Set
                Me.nroIntTextoTipoDocField = value
                Me.RaisePropertyChanged("nroIntTextoTipoDoc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTextoTipoDocSpecified() As Boolean
            Get
                Return Me.nroIntTextoTipoDocFieldSpecified
            End Get
            Set
                Me.nroIntTextoTipoDocFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTextoTipoDocSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntTipoDoc() As Integer
            Get
                Return Me.nroIntTipoDocField
            End Get
            Set
                Me.nroIntTipoDocField = value
                Me.RaisePropertyChanged("nroIntTipoDoc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoDocSpecified() As Boolean
            Get
                Return Me.nroIntTipoDocFieldSpecified
            End Get
            Set
                Me.nroIntTipoDocFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDocSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as element 6 when ordemTextoSpecified is True; a default 0 alone is not sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ordemTexto() As Short
            Get
                Return Me.ordemTextoField
            End Get
            Set
                Me.ordemTextoField = value
                Me.RaisePropertyChanged("ordemTexto")
            End Set
        End Property
        
        ''' <summary>
        ''' It must be set to True alongside ordemTexto for the order value to reach the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ordemTextoSpecified() As Boolean
            Get
                Return Me.ordemTextoFieldSpecified
            End Get
            Set
                Me.ordemTextoFieldSpecified = value
                Me.RaisePropertyChanged("ordemTextoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The property shares its name with its type, textoED, which VB allows. Inside this class,
        ''' references to textoED resolve to the property unless qualified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property textoED() As textoED
            Get
                Return Me.textoEDField
            End Get
            Set
                Me.textoEDField = value
                Me.RaisePropertyChanged("textoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Element 8, the last in the sequence. It is omitted when Nothing and has no Specified
        ''' flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property tipoDocumentoED() As tipoDocumentoED
            Get
                Return Me.tipoDocumentoEDField
            End Get
            Set
                Me.tipoDocumentoEDField = value
                Me.RaisePropertyChanged("tipoDocumentoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by each setter here. Changes inside the nested textoED or tipoDocumentoED are
        ''' reported only through those objects' own events.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same pattern as the other classes. Each class keeps its own copy because they all
        ''' inherit Object directly rather than sharing a base type.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
