' Holds a set of XML-serializable records for a SOAP-style service whose types live in one XML
' namespace, with one composite record and several smaller ones. varaED is the composite: it nests
' a tipoOrgaoOficialED and carries arrays of autoridadeOrgaoED and setorRespOrgaoED. Every record
' also references controlePropriedadesOrg and sessionED, which are defined elsewhere. Each public
' property writes its private backing field and then calls the class's RaisePropertyChanged, so
' any listener sees every assignment. Each Integer or Long member is paired with a Boolean
' Specified flag that XmlSerializer ignores as an element but reads to decide whether to emit the
' value, so callers must set both.
Imports ZALVORO.GpnAutoInfrWS

Namespace GpnAutoInfrWS


    '''<remarks/>
    <System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://autoinfr.gpn.det.teltalix.com/"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class varaED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backs cep. It defaults to 0 on a new instance, and XmlSerializer decides whether to
        ''' write &lt;cep&gt; from cepFieldSpecified rather than from this number, so 0 is a real
        ''' value that is still emitted when the flag is True.
        ''' </summary>
        Private cepField As Integer

        ''' <summary>
        ''' Read and written by XmlSerializer through cepSpecified. When deserializing, it becomes
        ''' True only if a &lt;cep&gt; element was present, so False means the element was absent
        ''' rather than that the value was zero.
        ''' </summary>
        Private cepFieldSpecified As Boolean

        Private codMunicipioField As Integer

        Private codMunicipioFieldSpecified As Boolean

        ''' <summary>
        ''' String fields have no Specified partner. Nothing makes the serializer omit the element,
        ''' while an empty string writes an empty element, so the two are not interchangeable on the
        ''' wire.
        ''' </summary>
        Private complementoField As String

        ''' <summary>
        ''' Reference-typed fields such as this one and dadosSessaoField are omitted from the XML
        ''' when Nothing, because their XmlElement attributes leave IsNullable at its default of
        ''' False.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        Private descSetorField As String

        Private descricaoField As String

        Private emailContatoField As String

        Private indAtivoField As String

        ''' <summary>
        ''' The getter returns this exact array instance. Changing its elements in place alters this
        ''' record but raises no PropertyChanged; only assigning a new array through the property
        ''' does.
        ''' </summary>
        Private listaAutoridadeOrgaoField() As autoridadeOrgaoED

        Private listaSetorRespOrgaoField() As setorRespOrgaoED

        Private logradouroField As String

        Private nomeMunicipioField As String

        ''' <summary>
        ''' This field is independent of the nroIntTipoOrgaoOficial inside tipoOrgaoOficialEDField.
        ''' Nothing in these classes copies one into the other, so a caller that wants them to agree
        ''' must set both.
        ''' </summary>
        Private nroIntTipoOrgaoOficialField As Integer

        Private nroIntTipoOrgaoOficialFieldSpecified As Boolean

        ''' <summary>
        ''' The autoridadeOrgaoED and setorRespOrgaoED records also carry an nroIntVara of their
        ''' own. No code here fills those from this field when items are added to the lists.
        ''' </summary>
        Private nroIntVaraField As Integer

        Private nroIntVaraFieldSpecified As Boolean

        Private numeroField As Integer

        Private numeroFieldSpecified As Boolean

        ''' <summary>
        ''' The only Long among the numeric members; all the others are Integer. Values above
        ''' Integer.MaxValue fit here, and narrowing the type would change both the serialized range
        ''' and every caller assigning to telefone.
        ''' </summary>
        Private telefoneField As Long

        Private telefoneFieldSpecified As Boolean

        ''' <summary>
        ''' Holds the nested record serialized as &lt;tipoOrgaoOficialED&gt;. The property below has
        ''' the same name as this type, which VB tolerates, but it makes the name ambiguous to
        ''' readers of member accesses.
        ''' </summary>
        Private tipoOrgaoOficialEDField As tipoOrgaoOficialED

        Private ufField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property cep() As Integer
            Get
                ' Returns the stored number whether or not cepSpecified is True. A caller that
                ' needs to tell "absent" from "zero" must check cepSpecified rather than this
                ' value.
                Return Me.cepField
            End Get
            Set(ByVal value As Integer)
                ' The value is stored before the notification is raised, so a handler that reads
                ' cep inside PropertyChanged already sees the new number. cepSpecified is not
                ' touched here: for example, setting cep = 12345 while cepSpecified is still False
                ' serializes with no <cep> element at all.
                Me.cepField = value
                Me.RaisePropertyChanged("cep")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property cepSpecified() As Boolean
            Get
                Return Me.cepFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.cepFieldSpecified = value
                ' Flag changes raise their own notification under the flag's name, so a listener
                ' watching only "cep" will not see the element being switched on or off.
                Me.RaisePropertyChanged("cepSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property codMunicipio() As Integer
            Get
                ' The Order values on the XmlElement attributes fix the element sequence (cep at
                ' 0, codMunicipio at 1, and so on up to uf at 18). XmlSerializer rejects a type
                ' where some serialized members carry Order and others do not, so any added
                ' property here needs an Order too.
                Return Me.codMunicipioField
            End Get
            Set(ByVal value As Integer)
                Me.codMunicipioField = value
                Me.RaisePropertyChanged("codMunicipio")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codMunicipioSpecified() As Boolean
            Get
                Return Me.codMunicipioFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codMunicipioFieldSpecified = value
                Me.RaisePropertyChanged("codMunicipioSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property complemento() As String
            Get
                ' Form Unqualified on the elements means child elements such as <complemento> are
                ' written without a namespace, even though the type itself is declared in the
                ' service namespace by XmlTypeAttribute.
                Return Me.complementoField
            End Get
            Set(ByVal value As String)
                Me.complementoField = value
                Me.RaisePropertyChanged("complemento")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set(ByVal value As controlePropriedadesOrg)
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns the held reference directly. Changes made through it to the sessionED
                ' object do not raise PropertyChanged on this record.
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property descSetor() As String
            Get
                Return Me.descSetorField
            End Get
            Set(ByVal value As String)
                Me.descSetorField = value
                Me.RaisePropertyChanged("descSetor")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set(ByVal value As String)
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property emailContato() As String
            Get
                Return Me.emailContatoField
            End Get
            Set(ByVal value As String)
                Me.emailContatoField = value
                Me.RaisePropertyChanged("emailContato")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property indAtivo() As String
            Get
                ' indAtivo is a String, not a Boolean. Whatever text the service sends is kept
                ' as-is, with no conversion or validation here.
                Return Me.indAtivoField
            End Get
            Set(ByVal value As String)
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaAutoridadeOrgao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=9)> _
        Public Property listaAutoridadeOrgao() As autoridadeOrgaoED()
            Get
                ' Because XmlElementAttribute is placed on an array, there is no wrapper element;
                ' each item is written as its own repeated <listaAutoridadeOrgao> element. With
                ' IsNullable True, a Nothing entry inside the array is written as an element
                ' marked xsi:nil instead of being skipped.
                Return Me.listaAutoridadeOrgaoField
            End Get
            Set(ByVal value() As autoridadeOrgaoED)
                Me.listaAutoridadeOrgaoField = value
                Me.RaisePropertyChanged("listaAutoridadeOrgao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaSetorRespOrgao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=10)> _
        Public Property listaSetorRespOrgao() As setorRespOrgaoED()
            Get
                ' Serializes the same way as listaAutoridadeOrgao: one <listaSetorRespOrgao>
                ' element per item, with no wrapper and with nil elements for Nothing entries.
                Return Me.listaSetorRespOrgaoField
            End Get
            Set(ByVal value() As setorRespOrgaoED)
                Me.listaSetorRespOrgaoField = value
                Me.RaisePropertyChanged("listaSetorRespOrgao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property logradouro() As String
            Get
                Return Me.logradouroField
            End Get
            Set(ByVal value As String)
                Me.logradouroField = value
                Me.RaisePropertyChanged("logradouro")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property nomeMunicipio() As String
            Get
                Return Me.nomeMunicipioField
            End Get
            Set(ByVal value As String)
                Me.nomeMunicipioField = value
                Me.RaisePropertyChanged("nomeMunicipio")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property nroIntTipoOrgaoOficial() As Integer
            Get
                ' Like the other Integer members, this getter does not consult
                ' nroIntTipoOrgaoOficialSpecified, so it returns 0 when the element was missing
                ' from the input.
                Return Me.nroIntTipoOrgaoOficialField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntTipoOrgaoOficialField = value
                Me.RaisePropertyChanged("nroIntTipoOrgaoOficial")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntTipoOrgaoOficialSpecified() As Boolean
            Get
                Return Me.nroIntTipoOrgaoOficialFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntTipoOrgaoOficialFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoOrgaoOficialSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
        Public Property nroIntVara() As Integer
            Get
                Return Me.nroIntVaraField
            End Get
            Set(ByVal value As Integer)
                ' Assigning the vara number here leaves nroIntVaraSpecified unchanged, so the
                ' number is sent only if that flag is also set to True.
                Me.nroIntVaraField = value
                Me.RaisePropertyChanged("nroIntVara")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntVaraSpecified() As Boolean
            Get
                Return Me.nroIntVaraFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntVaraFieldSpecified = value
                Me.RaisePropertyChanged("nroIntVaraSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
        Public Property numero() As Integer
            Get
                ' numero is an Integer, so any non-numeric text in that position of the incoming
                ' XML makes deserialization of the whole record fail rather than just this member.
                Return Me.numeroField
            End Get
            Set(ByVal value As Integer)
                Me.numeroField = value
                Me.RaisePropertyChanged("numero")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property numeroSpecified() As Boolean
            Get
                Return Me.numeroFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.numeroFieldSpecified = value
                Me.RaisePropertyChanged("numeroSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
        Public Property telefone() As Long
            Get
                Return Me.telefoneField
            End Get
            Set(ByVal value As Long)
                ' The Long value is stored as given; a negative or zero number passes through
                ' unchanged, because the setter does no range checks.
                Me.telefoneField = value
                Me.RaisePropertyChanged("telefone")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property telefoneSpecified() As Boolean
            Get
                Return Me.telefoneFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.telefoneFieldSpecified = value
                Me.RaisePropertyChanged("telefoneSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)> _
        Public Property tipoOrgaoOficialED() As tipoOrgaoOficialED
            Get
                Return Me.tipoOrgaoOficialEDField
            End Get
            Set(ByVal value As tipoOrgaoOficialED)
                ' Replacing the nested record raises one notification for this property only.
                ' Changes made later inside the new tipoOrgaoOficialED raise events on that
                ' object, not on this varaED.
                Me.tipoOrgaoOficialEDField = value
                Me.RaisePropertyChanged("tipoOrgaoOficialED")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)> _
        Public Property uf() As String
            Get
                Return Me.ufField
            End Get
            Set(ByVal value As String)
                Me.ufField = value
                ' Ends the element sequence at Order 18.
                Me.RaisePropertyChanged("uf")
            End Set
        End Property

        ''' <summary>
        ''' Required by INotifyPropertyChanged. Handlers attached here receive one call per setter
        ''' execution, including the Specified flag setters, with the sender set to this record.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so subclasses can raise notifications with the same event. It has no equality
        ''' check, so assigning a property its current value still notifies. VB's RaiseEvent does
        ''' nothing when no handler is attached, so no Nothing test is needed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The name passed in is the literal string from the calling setter. Renaming a
            ' property without editing that literal leaves listeners bound by name watching a name
            ' that is never raised.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://autoinfr.gpn.det.teltalix.com/"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class tipoDocumentoExternoED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backs the first element (Order 0) of this record. The Order sequence restarts at 0 in
        ''' each class because Order is scoped to the declaring type. No varaED member refers to
        ''' tipoDocumentoExternoED, so this record travels on its own.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        Private descricaoField As String

        Private indAtivoField As String

        Private nroIntTpDocExternoField As Integer

        ''' <summary>
        ''' Follows the same Specified convention as varaED: nroIntTpDocExterno is written only when
        ''' this flag is True, and it is set on reading only when the element was present.
        ''' </summary>
        Private nroIntTpDocExternoFieldSpecified As Boolean

        '''<remarks/>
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

        '''<remarks/>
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

        '''<remarks/>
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

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property indAtivo() As String
            Get
                ' Same String-typed indAtivo as the other records, kept as raw text.
                Return Me.indAtivoField
            End Get
            Set(ByVal value As String)
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property nroIntTpDocExterno() As Integer
            Get
                Return Me.nroIntTpDocExternoField
            End Get
            Set(ByVal value As Integer)
                ' Storing the identifier does not mark it specified, so a record built in code
                ' needs nroIntTpDocExternoSpecified = True before sending, or the identifier is
                ' dropped.
                Me.nroIntTpDocExternoField = value
                Me.RaisePropertyChanged("nroIntTpDocExterno")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntTpDocExternoSpecified() As Boolean
            Get
                Return Me.nroIntTpDocExternoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntTpDocExternoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpDocExternoSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Each class declares its own copy of the event and raiser rather than sharing a base
        ''' class, so a change to notification behaviour must be repeated in every class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://autoinfr.gpn.det.teltalix.com/"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class autoridadeOrgaoED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' autoridadeOrgaoED is the element type of varaED.listaAutoridadeOrgao; each array item is
        ''' one of these records serialized inside a &lt;listaAutoridadeOrgao&gt; element.
        ''' </summary>
        Private cargoField As String

        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        Private nomeField As String

        Private nroIntAutoridadeOrgaoField As Integer

        Private nroIntAutoridadeOrgaoFieldSpecified As Boolean

        ''' <summary>
        ''' This nroIntVara belongs to the item itself and is serialized inside it; the owning
        ''' varaED's nroIntVara is a separate field with its own Specified flag.
        ''' </summary>
        Private nroIntVaraField As Integer

        Private nroIntVaraFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property cargo() As String
            Get
                ' cargo is the first element (Order 0), ahead of controlePropriedades, unlike most
                ' of the other records where controlePropriedades comes first.
                Return Me.cargoField
            End Get
            Set(ByVal value As String)
                Me.cargoField = value
                Me.RaisePropertyChanged("cargo")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set(ByVal value As controlePropriedadesOrg)
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set(ByVal value As String)
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property nroIntAutoridadeOrgao() As Integer
            Get
                Return Me.nroIntAutoridadeOrgaoField
            End Get
            Set(ByVal value As Integer)
                ' Both the identifier and its Specified flag must be set for the item to carry the
                ' identifier in the XML; a default item serializes with neither numeric element.
                Me.nroIntAutoridadeOrgaoField = value
                Me.RaisePropertyChanged("nroIntAutoridadeOrgao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntAutoridadeOrgaoSpecified() As Boolean
            Get
                Return Me.nroIntAutoridadeOrgaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntAutoridadeOrgaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAutoridadeOrgaoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property nroIntVara() As Integer
            Get
                Return Me.nroIntVaraField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntVaraField = value
                Me.RaisePropertyChanged("nroIntVara")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntVaraSpecified() As Boolean
            Get
                Return Me.nroIntVaraFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Raises "nroIntVaraSpecified" on this item only; a listener on the containing
                ' varaED is not notified.
                Me.nroIntVaraFieldSpecified = value
                Me.RaisePropertyChanged("nroIntVaraSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://autoinfr.gpn.det.teltalix.com/"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class setorRespOrgaoED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' setorRespOrgaoED is the element type of varaED.listaSetorRespOrgao; each item serializes
        ''' under a &lt;listaSetorRespOrgao&gt; element in the order defined below.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        Private descricaoField As String

        Private nroIntSetorRespOrgaoField As Integer

        ''' <summary>
        ''' Paired with nroIntSetorRespOrgao: False on a new instance, so a freshly created item
        ''' carries only its reference and string members until the caller sets this flag.
        ''' </summary>
        Private nroIntSetorRespOrgaoFieldSpecified As Boolean

        Private nroIntVaraField As Integer

        ''' <summary>
        ''' As in autoridadeOrgaoED, this nroIntVara is stored per item and is not kept in step with
        ''' the parent varaED by any shown code.
        ''' </summary>
        Private nroIntVaraFieldSpecified As Boolean

        '''<remarks/>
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

        '''<remarks/>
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

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set(ByVal value As String)
                ' descricao is a plain String; Nothing omits the element, while an empty string
                ' sends an empty one.
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property nroIntSetorRespOrgao() As Integer
            Get
                Return Me.nroIntSetorRespOrgaoField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntSetorRespOrgaoField = value
                Me.RaisePropertyChanged("nroIntSetorRespOrgao")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntSetorRespOrgaoSpecified() As Boolean
            Get
                Return Me.nroIntSetorRespOrgaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntSetorRespOrgaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntSetorRespOrgaoSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property nroIntVara() As Integer
            Get
                Return Me.nroIntVaraField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntVaraField = value
                Me.RaisePropertyChanged("nroIntVara")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntVaraSpecified() As Boolean
            Get
                Return Me.nroIntVaraFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntVaraFieldSpecified = value
                Me.RaisePropertyChanged("nroIntVaraSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://autoinfr.gpn.det.teltalix.com/"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class tipoOrgaoOficialED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' tipoOrgaoOficialED is the type of the record nested in varaED.tipoOrgaoOficialED. It is
        ''' serialized as a child element of varaED, in the Order given by the varaED member.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        Private descricaoField As String

        Private indAtivoField As String

        Private nroIntTipoOrgaoOficialField As Integer

        ''' <summary>
        ''' The nested record's identifier flag is independent of
        ''' varaED.nroIntTipoOrgaoOficialSpecified, so each copy of the identifier is emitted or
        ''' dropped on its own.
        ''' </summary>
        Private nroIntTipoOrgaoOficialFieldSpecified As Boolean

        ''' <summary>
        ''' sigla is the last element (Order 5) of this record.
        ''' </summary>
        Private siglaField As String

        '''<remarks/>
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

        '''<remarks/>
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

        '''<remarks/>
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

        '''<remarks/>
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

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property nroIntTipoOrgaoOficial() As Integer
            Get
                Return Me.nroIntTipoOrgaoOficialField
            End Get
            Set(ByVal value As Integer)
                ' Stores the identifier without touching its Specified flag, following the same
                ' pattern as every numeric setter in these classes.
                Me.nroIntTipoOrgaoOficialField = value
                Me.RaisePropertyChanged("nroIntTipoOrgaoOficial")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntTipoOrgaoOficialSpecified() As Boolean
            Get
                Return Me.nroIntTipoOrgaoOficialFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntTipoOrgaoOficialFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoOrgaoOficialSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property sigla() As String
            Get
                Return Me.siglaField
            End Get
            Set(ByVal value As String)
                Me.siglaField = value
                Me.RaisePropertyChanged("sigla")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same raiser as in the other records; it fires even when no value actually changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
