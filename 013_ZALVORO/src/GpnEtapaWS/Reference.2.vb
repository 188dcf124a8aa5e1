' Defines four data classes, documentoExternoED, tipoDocumentoExternoED, varaED and
' autoridadeOrgaoED, that XmlSerializer turns into XML elements and reads back from them. A
' documentoExternoED holds a tipoDocumentoExternoED and a varaED, and a varaED holds arrays of
' autoridadeOrgaoED and setorRespOrgaoED, so serializing one document writes that whole nested
' structure. Each class keeps its values in private fields behind properties whose XmlElement
' attributes fix the element order. Value-typed members each have a companion Boolean Specified
' property that decides whether their element is written at all. Every setter stores its value and
' then raises PropertyChanged.
Option Strict On
Option Explicit On


Namespace GpnEtapaWS
    
    ''' <summary>
    ''' The XmlType attribute puts this type's element content in the service's XML namespace. Form
    ''' Unqualified on each property writes the child elements without a namespace prefix.
    ''' DebuggerStepThrough makes the debugger step over these accessors instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://etapa.gpn.det.teltalix.com/")>  _
    Public Class documentoExternoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Short can never be Nothing, so this field starts at 0. On the wire, a real 0 and an
        ''' absent value are told apart only by codGddTipoProtocoloFieldSpecified.
        ''' </summary>
        Private codGddTipoProtocoloField As Short
        
        ''' <summary>
        ''' This flag is False in a new instance, so codGddTipoProtocolo is left out of outgoing XML
        ''' until a caller sets codGddTipoProtocoloSpecified to True. When XmlSerializer reads a
        ''' codGddTipoProtocolo element, it sets this flag to True.
        ''' </summary>
        Private codGddTipoProtocoloFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed fields like this one have no Specified flag. XmlSerializer omits the
        ''' element while the value is Nothing, and the value stays Nothing when the element is
        ''' absent on reading.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoFatoField As String
        
        Private descricaoOrigemField As String
        
        ''' <summary>
        ''' An unset Date holds Date.MinValue, and that is what a reader gets when
        ''' dtImposicaoSpecified is False. Check the flag rather than comparing against that
        ''' default.
        ''' </summary>
        Private dtImposicaoField As Date
        
        Private dtImposicaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This field pairs with dthDocFieldSpecified the same way dtImposicaoField pairs with its
        ''' flag. Neither flag is set automatically when a date is assigned.
        ''' </summary>
        Private dthDocField As Date
        
        Private dthDocFieldSpecified As Boolean
        
        Private dthNovaDocField As Date
        
        Private dthNovaDocFieldSpecified As Boolean
        
        Private nomeDoctoField As String
        
        Private nroDocField As String
        
        ''' <summary>
        ''' A 0 here never reaches the XML on its own, because the element is written only while
        ''' nroIntDocExternoFieldSpecified is True.
        ''' </summary>
        Private nroIntDocExternoField As Integer
        
        Private nroIntDocExternoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The nested tipoDocumentoExternoED carries its own nroIntTpDocExterno. The two values are
        ''' stored separately, and nothing in this class keeps them equal.
        ''' </summary>
        Private nroIntTpDocExternoField As Integer
        
        Private nroIntTpDocExternoFieldSpecified As Boolean
        
        ''' <summary>
        ''' varaED and autoridadeOrgaoED also carry a nroIntVara. Each copy is independent, so the
        ''' one written here can differ from the one inside varaED.
        ''' </summary>
        Private nroIntVaraField As Integer
        
        Private nroIntVaraFieldSpecified As Boolean
        
        Private nroProcessoField As String
        
        ''' <summary>
        ''' A Long is 64 bits, so this field holds protocol numbers beyond Integer's range of about
        ''' 2.1 billion. Like the other value fields, it is sent only when its flag is True.
        ''' </summary>
        Private nroProtocoloField As Long
        
        Private nroProtocoloFieldSpecified As Boolean
        
        ''' <summary>
        ''' The nested object is written as a child element containing its own ordered elements.
        ''' While it is Nothing, the element is omitted entirely.
        ''' </summary>
        Private tipoDocumentoExternoEDField As tipoDocumentoExternoED
        
        Private tpDoctoEfeitoSuspensivoField As Short
        
        Private tpDoctoEfeitoSuspensivoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This field holds the largest nested structure in this document. A varaED brings its own
        ''' nested tipoOrgaoOficialED and two arrays into the serialized output.
        ''' </summary>
        Private varaEDField As varaED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTipoProtocolo() As Short
            Get
                ' Reading a property only returns the stored value. No getter in these classes
                ' raises PropertyChanged or has any other side effect.
                Return Me.codGddTipoProtocoloField
            End Get
            Set
                ' There is no equality check before the store, so assigning the value the property
                ' already holds still raises the notification below.
                Me.codGddTipoProtocoloField = value
                ' The event is raised after the store, so a handler that reads codGddTipoProtocolo
                ' sees the new value. The string must match the property name exactly, or
                ' listeners filtering on that name miss the change.
                Me.RaisePropertyChanged("codGddTipoProtocolo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoProtocoloSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML itself. XmlSerializer finds it by the
                ' naming pattern of element name plus Specified and uses it to decide whether to
                ' write codGddTipoProtocolo.
                Return Me.codGddTipoProtocoloFieldSpecified
            End Get
            Set
                ' For example, setting codGddTipoProtocolo to 5 while this flag stays False sends
                ' no codGddTipoProtocolo element. Setting the flag to True sends the value 5.
                Me.codGddTipoProtocoloFieldSpecified = value
                ' A change to the flag raises its own notification under the Specified name,
                ' separate from the notification for the value.
                Me.RaisePropertyChanged("codGddTipoProtocoloSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Nothing is accepted here; it only drops the dadosSessao element from the written
                ' XML.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property descricaoFato() As String
            Get
                Return Me.descricaoFatoField
            End Get
            Set
                ' Strings are stored exactly as given. An empty string is still written as an
                ' empty descricaoFato element, whereas Nothing leaves the element out.
                Me.descricaoFatoField = value
                Me.RaisePropertyChanged("descricaoFato")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property descricaoOrigem() As String
            Get
                Return Me.descricaoOrigemField
            End Get
            Set
                ' The same Nothing-versus-empty rule applies to descricaoOrigem; there is no
                ' trimming or validation before the store.
                Me.descricaoOrigemField = value
                Me.RaisePropertyChanged("descricaoOrigem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dtImposicao() As Date
            Get
                Return Me.dtImposicaoField
            End Get
            Set
                ' Assigning the date does not set dtImposicaoSpecified. Callers must set both, in
                ' either order, before serializing, or the date is silently left out.
                Me.dtImposicaoField = value
                Me.RaisePropertyChanged("dtImposicao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtImposicaoSpecified() As Boolean
            Get
                ' After deserialization, this is True only if the incoming XML contained a
                ' dtImposicao element.
                Return Me.dtImposicaoFieldSpecified
            End Get
            Set
                Me.dtImposicaoFieldSpecified = value
                Me.RaisePropertyChanged("dtImposicaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthDoc() As Date
            Get
                Return Me.dthDocField
            End Get
            Set
                ' Order 5 places dthDoc after dtImposicao and before dthNovaDoc in the written
                ' XML. Renumbering these values changes the element sequence.
                Me.dthDocField = value
                Me.RaisePropertyChanged("dthDoc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthDocSpecified() As Boolean
            Get
                ' This flag is checked at write time, not at assignment, so it can be set before
                ' or after dthDoc itself.
                Return Me.dthDocFieldSpecified
            End Get
            Set
                Me.dthDocFieldSpecified = value
                Me.RaisePropertyChanged("dthDocSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthNovaDoc() As Date
            Get
                Return Me.dthNovaDocField
            End Get
            Set
                ' XmlSerializer writes Date values as xs:dateTime text. Only the flag below
                ' decides whether that text appears.
                Me.dthNovaDocField = value
                Me.RaisePropertyChanged("dthNovaDoc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthNovaDocSpecified() As Boolean
            Get
                Return Me.dthNovaDocFieldSpecified
            End Get
            Set
                ' Clearing this flag after a date was set suppresses the dthNovaDoc element on the
                ' next serialization, while the stored date is kept.
                Me.dthNovaDocFieldSpecified = value
                Me.RaisePropertyChanged("dthNovaDocSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nomeDocto() As String
            Get
                Return Me.nomeDoctoField
            End Get
            Set
                ' nomeDocto has no Specified flag. Its presence in the XML depends only on whether
                ' the string is Nothing.
                Me.nomeDoctoField = value
                Me.RaisePropertyChanged("nomeDocto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroDoc() As String
            Get
                Return Me.nroDocField
            End Get
            Set
                ' nroDoc is held as text, so any formatting characters it contains go out exactly
                ' as assigned.
                Me.nroDocField = value
                Me.RaisePropertyChanged("nroDoc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntDocExterno() As Integer
            Get
                Return Me.nroIntDocExternoField
            End Get
            Set
                ' The Specified properties carry no Order and write no element, so
                ' nroIntDocExterno takes Order 9 directly after nroDoc at 8.
                Me.nroIntDocExternoField = value
                Me.RaisePropertyChanged("nroIntDocExterno")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocExternoSpecified() As Boolean
            Get
                Return Me.nroIntDocExternoFieldSpecified
            End Get
            Set
                ' Set this flag to True whenever nroIntDocExterno is meaningful. Otherwise the
                ' number stays only in memory.
                Me.nroIntDocExternoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocExternoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntTpDocExterno() As Integer
            Get
                Return Me.nroIntTpDocExternoField
            End Get
            Set
                ' This assignment changes only the document's own number, not the one inside
                ' tipoDocumentoExternoED.
                Me.nroIntTpDocExternoField = value
                Me.RaisePropertyChanged("nroIntTpDocExterno")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpDocExternoSpecified() As Boolean
            Get
                Return Me.nroIntTpDocExternoFieldSpecified
            End Get
            Set
                ' The flag is False in a new instance, so a 0 in nroIntTpDocExterno is left out of
                ' the XML by default.
                Me.nroIntTpDocExternoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpDocExternoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntVara() As Integer
            Get
                Return Me.nroIntVaraField
            End Get
            Set
                ' Assigning this does not update varaED.nroIntVara. Keeping the two consistent is
                ' left to the caller.
                Me.nroIntVaraField = value
                Me.RaisePropertyChanged("nroIntVara")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntVaraSpecified() As Boolean
            Get
                Return Me.nroIntVaraFieldSpecified
            End Get
            Set
                Me.nroIntVaraFieldSpecified = value
                Me.RaisePropertyChanged("nroIntVaraSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroProcesso() As String
            Get
                Return Me.nroProcessoField
            End Get
            Set
                ' nroProcesso is a reference-typed String, so Nothing omits it and an empty string
                ' writes an empty element.
                Me.nroProcessoField = value
                Me.RaisePropertyChanged("nroProcesso")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroProtocolo() As Long
            Get
                Return Me.nroProtocoloField
            End Get
            Set
                ' Values up to Long.MaxValue are accepted without checks, and no range is enforced
                ' here.
                Me.nroProtocoloField = value
                Me.RaisePropertyChanged("nroProtocolo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroProtocoloSpecified() As Boolean
            Get
                Return Me.nroProtocoloFieldSpecified
            End Get
            Set
                ' Until this is True, a nroProtocolo of any value, including 0, produces no
                ' element.
                Me.nroProtocoloFieldSpecified = value
                Me.RaisePropertyChanged("nroProtocoloSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property tipoDocumentoExternoED() As tipoDocumentoExternoED
            Get
                ' The property shares its type's name. The element name comes from the property,
                ' so the child element is also named tipoDocumentoExternoED.
                Return Me.tipoDocumentoExternoEDField
            End Get
            Set
                ' Replacing the nested object raises one notification for this property. Edits
                ' made later inside that object raise events on that object only.
                Me.tipoDocumentoExternoEDField = value
                Me.RaisePropertyChanged("tipoDocumentoExternoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property tpDoctoEfeitoSuspensivo() As Short
            Get
                Return Me.tpDoctoEfeitoSuspensivoField
            End Get
            Set
                ' tpDoctoEfeitoSuspensivo is a Short like codGddTipoProtocolo, so it accepts
                ' values from -32768 to 32767.
                Me.tpDoctoEfeitoSuspensivoField = value
                Me.RaisePropertyChanged("tpDoctoEfeitoSuspensivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpDoctoEfeitoSuspensivoSpecified() As Boolean
            Get
                Return Me.tpDoctoEfeitoSuspensivoFieldSpecified
            End Get
            Set
                ' This is the last value-type flag in this class; varaED, at Order 16, has no
                ' flag.
                Me.tpDoctoEfeitoSuspensivoFieldSpecified = value
                Me.RaisePropertyChanged("tpDoctoEfeitoSuspensivoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property varaED() As varaED
            Get
                Return Me.varaEDField
            End Get
            Set
                ' Assigning a different varaED does not touch nroIntVara here. A handler for this
                ' notification sees only the name varaED.
                Me.varaEDField = value
                Me.RaisePropertyChanged("varaED")
            End Set
        End Property
        
        ''' <summary>
        ''' A freshly created instance has no subscribers, so the notifications raised while
        ''' XmlSerializer fills it through the setters go nowhere.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The method is Protected, so derived classes can raise notifications. RaiseEvent does
        ''' nothing when no handler is attached, so no Nothing check is needed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously on the setter's thread, and the assignment completes only
            ' after every handler has returned.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://etapa.gpn.det.teltalix.com/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class tipoDocumentoExternoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This field is written first, as Order 0 of this type. It is omitted while Nothing.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' The indicator is held as a String rather than a Boolean, and no set of allowed values is
        ''' enforced here.
        ''' </summary>
        Private indAtivoField As String
        
        ''' <summary>
        ''' This number is independent of documentoExternoED.nroIntTpDocExterno, even when both
        ''' describe the same document.
        ''' </summary>
        Private nroIntTpDocExternoField As Integer
        
        ''' <summary>
        ''' As in the other classes, this flag alone decides whether nroIntTpDocExterno is written.
        ''' </summary>
        Private nroIntTpDocExternoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                ' There is no validation before the store. An object with every member Nothing is
                ' written as an empty element.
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
                ' descricao follows the same rule as the other strings: Nothing omits the element,
                ' and an empty string writes an empty one.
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
                ' Any text is accepted, and the change is announced under the name indAtivo.
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntTpDocExterno() As Integer
            Get
                Return Me.nroIntTpDocExternoField
            End Get
            Set
                ' Assigning the number does not set nroIntTpDocExternoSpecified, so both must be
                ' set for it to be sent.
                Me.nroIntTpDocExternoField = value
                Me.RaisePropertyChanged("nroIntTpDocExterno")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpDocExternoSpecified() As Boolean
            Get
                Return Me.nroIntTpDocExternoFieldSpecified
            End Get
            Set
                ' On reading, this becomes True only when the element is present in the incoming
                ' XML.
                Me.nroIntTpDocExternoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpDocExternoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event, so subscribing to a documentoExternoED does not
        ''' deliver notifications from its nested tipoDocumentoExternoED.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' This is the same single RaiseEvent call as in the other classes, passing the
            ' instance as sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://etapa.gpn.det.teltalix.com/")>  _
    Public Class varaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Held as an Integer, so a written value never carries leading zeros. It is sent only
        ''' while cepFieldSpecified is True.
        ''' </summary>
        Private cepField As Integer
        
        Private cepFieldSpecified As Boolean
        
        ''' <summary>
        ''' codMunicipio is numeric, while nomeMunicipio below is a separate string. The two values
        ''' are not kept in step.
        ''' </summary>
        Private codMunicipioField As Integer
        
        Private codMunicipioFieldSpecified As Boolean
        
        Private complementoField As String
        
        ''' <summary>
        ''' The varaED has its own controlePropriedades, separate from the one in
        ''' tipoDocumentoExternoED.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descSetorField As String
        
        Private descricaoField As String
        
        Private emailContatoField As String
        
        Private indAtivoField As String
        
        ''' <summary>
        ''' This array is written as repeated elements with no wrapper. A Nothing array writes none
        ''' of them.
        ''' </summary>
        Private listaAutoridadeOrgaoField() As autoridadeOrgaoED
        
        ''' <summary>
        ''' This array behaves like listaAutoridadeOrgaoField; its items are setorRespOrgaoED
        ''' objects.
        ''' </summary>
        Private listaSetorRespOrgaoField() As setorRespOrgaoED
        
        Private logradouroField As String
        
        Private nomeMunicipioField As String
        
        ''' <summary>
        ''' This number is stored separately from the nested tipoOrgaoOficialED, and nothing here
        ''' links the two.
        ''' </summary>
        Private nroIntTipoOrgaoOficialField As Integer
        
        Private nroIntTipoOrgaoOficialFieldSpecified As Boolean
        
        Private nroIntVaraField As Integer
        
        Private nroIntVaraFieldSpecified As Boolean
        
        Private numeroField As Integer
        
        Private numeroFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Long holds the phone value as a number. It is written only while
        ''' telefoneFieldSpecified is True.
        ''' </summary>
        Private telefoneField As Long
        
        Private telefoneFieldSpecified As Boolean
        
        Private tipoOrgaoOficialEDField As tipoOrgaoOficialED
        
        ''' <summary>
        ''' uf is the last element, at Order 18. It is an unconstrained String.
        ''' </summary>
        Private ufField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cep() As Integer
            Get
                Return Me.cepField
            End Get
            Set
                ' For example, cep set to 12345 with cepSpecified True writes a cep element
                ' containing 12345. With the flag False, no cep element is written.
                Me.cepField = value
                Me.RaisePropertyChanged("cep")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cepSpecified() As Boolean
            Get
                Return Me.cepFieldSpecified
            End Get
            Set
                ' XmlSerializer sets this to True on reading whenever a cep element is present.
                Me.cepFieldSpecified = value
                Me.RaisePropertyChanged("cepSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codMunicipio() As Integer
            Get
                Return Me.codMunicipioField
            End Get
            Set
                ' The setter performs no lookup against nomeMunicipio, and any Integer is
                ' accepted.
                Me.codMunicipioField = value
                Me.RaisePropertyChanged("codMunicipio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicipioSpecified() As Boolean
            Get
                Return Me.codMunicipioFieldSpecified
            End Get
            Set
                Me.codMunicipioFieldSpecified = value
                Me.RaisePropertyChanged("codMunicipioSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property complemento() As String
            Get
                Return Me.complementoField
            End Get
            Set
                ' complemento, like the other strings, is written only when it is not Nothing.
                Me.complementoField = value
                Me.RaisePropertyChanged("complemento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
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
                ' The varaED's session object is independent of the one on the enclosing
                ' documentoExternoED.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property descSetor() As String
            Get
                Return Me.descSetorField
            End Get
            Set
                Me.descSetorField = value
                Me.RaisePropertyChanged("descSetor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                ' The descricao here belongs to varaED and is distinct from
                ' tipoDocumentoExternoED.descricao.
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property emailContato() As String
            Get
                Return Me.emailContatoField
            End Get
            Set
                ' The contact text is stored unchecked, and no format is validated here.
                Me.emailContatoField = value
                Me.RaisePropertyChanged("emailContato")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaAutoridadeOrgao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=9)>  _
        Public Property listaAutoridadeOrgao() As autoridadeOrgaoED()
            Get
                ' Because the XmlElement attribute sits on the array, each item is written as a
                ' sibling element named listaAutoridadeOrgao. IsNullable True writes a Nothing
                ' entry as an element marked xsi:nil rather than skipping it.
                Return Me.listaAutoridadeOrgaoField
            End Get
            Set
                ' Only the array reference is stored. Changing an item inside the array later
                ' raises no PropertyChanged here, so assign a new array when listeners need a
                ' notification.
                Me.listaAutoridadeOrgaoField = value
                Me.RaisePropertyChanged("listaAutoridadeOrgao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaSetorRespOrgao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=10)>  _
        Public Property listaSetorRespOrgao() As setorRespOrgaoED()
            Get
                ' When read back, these repeated listaSetorRespOrgao elements are gathered into a
                ' new array in document order.
                Return Me.listaSetorRespOrgaoField
            End Get
            Set
                ' The reference is stored as given, including Nothing, and only assigning a new
                ' array notifies listeners.
                Me.listaSetorRespOrgaoField = value
                Me.RaisePropertyChanged("listaSetorRespOrgao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property logradouro() As String
            Get
                Return Me.logradouroField
            End Get
            Set
                ' logradouro sits at Order 11, between the two arrays and nomeMunicipio.
                Me.logradouroField = value
                Me.RaisePropertyChanged("logradouro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nomeMunicipio() As String
            Get
                Return Me.nomeMunicipioField
            End Get
            Set
                Me.nomeMunicipioField = value
                Me.RaisePropertyChanged("nomeMunicipio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroIntTipoOrgaoOficial() As Integer
            Get
                Return Me.nroIntTipoOrgaoOficialField
            End Get
            Set
                ' The value is kept even while its flag is False; it is just not serialized.
                Me.nroIntTipoOrgaoOficialField = value
                Me.RaisePropertyChanged("nroIntTipoOrgaoOficial")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoOrgaoOficialSpecified() As Boolean
            Get
                Return Me.nroIntTipoOrgaoOficialFieldSpecified
            End Get
            Set
                Me.nroIntTipoOrgaoOficialFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoOrgaoOficialSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroIntVara() As Integer
            Get
                Return Me.nroIntVaraField
            End Get
            Set
                ' This nroIntVara is the varaED's own copy. The autoridadeOrgaoED entries in
                ' listaAutoridadeOrgao carry their own nroIntVara values.
                Me.nroIntVaraField = value
                Me.RaisePropertyChanged("nroIntVara")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntVaraSpecified() As Boolean
            Get
                Return Me.nroIntVaraFieldSpecified
            End Get
            Set
                Me.nroIntVaraFieldSpecified = value
                Me.RaisePropertyChanged("nroIntVaraSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property numero() As Integer
            Get
                Return Me.numeroField
            End Get
            Set
                ' numero is an Integer and has its own Specified flag like cep.
                Me.numeroField = value
                Me.RaisePropertyChanged("numero")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property numeroSpecified() As Boolean
            Get
                Return Me.numeroFieldSpecified
            End Get
            Set
                Me.numeroFieldSpecified = value
                Me.RaisePropertyChanged("numeroSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property telefone() As Long
            Get
                Return Me.telefoneField
            End Get
            Set
                ' A 0 here is sent only if telefoneSpecified is True, so leaving the flag False
                ' keeps a default 0 off the wire.
                Me.telefoneField = value
                Me.RaisePropertyChanged("telefone")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property telefoneSpecified() As Boolean
            Get
                Return Me.telefoneFieldSpecified
            End Get
            Set
                Me.telefoneFieldSpecified = value
                Me.RaisePropertyChanged("telefoneSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property tipoOrgaoOficialED() As tipoOrgaoOficialED
            Get
                Return Me.tipoOrgaoOficialEDField
            End Get
            Set
                ' The nested object is written as a child element, and it is omitted while
                ' Nothing.
                Me.tipoOrgaoOficialEDField = value
                Me.RaisePropertyChanged("tipoOrgaoOficialED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property uf() As String
            Get
                Return Me.ufField
            End Get
            Set
                ' uf is stored without checks, and its notification is the last one this class can
                ' raise.
                Me.ufField = value
                Me.RaisePropertyChanged("uf")
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers to a varaED are not notified of changes inside the autoridadeOrgaoED or
        ''' setorRespOrgaoED items in its arrays.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each call allocates a new PropertyChangedEventArgs, even when no handler is
            ' attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://etapa.gpn.det.teltalix.com/")>  _
    Public Class autoridadeOrgaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Items of this type appear as the entries of varaED.listaAutoridadeOrgao. Every member is
        ''' optional on the wire.
        ''' </summary>
        Private cargoField As String
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private nomeField As String
        
        ''' <summary>
        ''' This number is written only while nroIntAutoridadeOrgaoFieldSpecified is True, so a new
        ''' instance sends none.
        ''' </summary>
        Private nroIntAutoridadeOrgaoField As Integer
        
        Private nroIntAutoridadeOrgaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is the authority's own copy of nroIntVara, and it is not tied to the varaED that
        ''' contains the item.
        ''' </summary>
        Private nroIntVaraField As Integer
        
        Private nroIntVaraFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cargo() As String
            Get
                Return Me.cargoField
            End Get
            Set
                ' cargo follows the usual string rule: Nothing omits it, and an empty string
                ' writes an empty element.
                Me.cargoField = value
                Me.RaisePropertyChanged("cargo")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Nothing is accepted here and simply leaves out the dadosSessao element.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                ' nome is stored unchecked and announced under the name nome.
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntAutoridadeOrgao() As Integer
            Get
                Return Me.nroIntAutoridadeOrgaoField
            End Get
            Set
                ' Assigning the number does not set nroIntAutoridadeOrgaoSpecified, so both must
                ' be set for the value to be sent.
                Me.nroIntAutoridadeOrgaoField = value
                Me.RaisePropertyChanged("nroIntAutoridadeOrgao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAutoridadeOrgaoSpecified() As Boolean
            Get
                Return Me.nroIntAutoridadeOrgaoFieldSpecified
            End Get
            Set
                ' On reading, the flag reflects whether the nroIntAutoridadeOrgao element was
                ' present in the XML.
                Me.nroIntAutoridadeOrgaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAutoridadeOrgaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntVara() As Integer
            Get
                Return Me.nroIntVaraField
            End Get
            Set
                ' Editing this through an array item raises the event on this object only, not on
                ' the varaED that holds it.
                Me.nroIntVaraField = value
                Me.RaisePropertyChanged("nroIntVara")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntVaraSpecified() As Boolean
            Get
                Return Me.nroIntVaraFieldSpecified
            End Get
            Set
                ' This is the last element flag in this class; nroIntVara has Order 5, the highest
                ' here.
                Me.nroIntVaraFieldSpecified = value
                Me.RaisePropertyChanged("nroIntVaraSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers receive this instance as sender and the changed property's name in the event
        ''' arguments.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The handlers run before the setter returns, so the assignment is complete only once
            ' every subscriber has finished.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
