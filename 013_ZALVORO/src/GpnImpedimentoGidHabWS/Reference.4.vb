' Defines four data classes that carry records of a web service as XML: setorRespOrgaoED,
' autoridadeOrgaoED, tipoDocumentoExternoED, and varaED, which nests arrays of the first two.
' XmlSerializer maps each public property to a child element, in the sequence fixed by its Order
' value, and skips every property marked XmlIgnore. Each value-type element is paired with a
' Boolean ...Specified property. That flag decides whether the element is written and reports
' whether it was read. Every setter stores its value first and then calls the class's own
' RaisePropertyChanged, so bound listeners learn of each change. All four classes also hold
' controlePropriedadesOrg and sessionED objects by reference.
Option Strict On
Option Explicit On


Namespace GpnImpedimentoGidHabWS
    
    ''' <summary>
    ''' Serializable permits runtime serialization, and DebuggerStepThrough makes the debugger step
    ''' over these accessors. XmlType places the type in the service's XML namespace, while every
    ''' child element below is declared Unqualified and so is written without a namespace prefix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://impedimentogidhab.gpn.det.teltalix.com/")>  _
    Public Class setorRespOrgaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the object reference exactly as assigned and copies no data. Later changes made
        ''' through another reference to the same object show up here without raising
        ''' PropertyChanged on this class.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' Session data travels inside the record itself, so each serialized setorRespOrgaoED
        ''' carries its own dadosSessao element. When the field is Nothing, XmlSerializer writes no
        ''' element for it.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' A Nothing description produces no element, while an empty string produces an empty
        ''' element, so the two cases stay distinguishable in the XML.
        ''' </summary>
        Private descricaoField As String
        
        ''' <summary>
        ''' Starts at 0, and that 0 is sent only if the companion flag below is True.
        ''' </summary>
        Private nroIntSetorRespOrgaoField As Integer
        
        ''' <summary>
        ''' XmlSerializer writes nroIntSetorRespOrgao only when this flag is True, and it sets the
        ''' flag to True when the element is read. For example, assigning nroIntSetorRespOrgao = 7
        ''' while the flag stays False sends no element at all, because the numeric setter never
        ''' touches the flag.
        ''' </summary>
        Private nroIntSetorRespOrgaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Refers to a vara by number. Nothing here checks that it matches the nroIntVara of an
        ''' enclosing varaED.
        ''' </summary>
        Private nroIntVaraField As Integer
        
        ''' <summary>
        ''' Follows the same pairing rule: the nroIntVara element is omitted unless this is True,
        ''' whatever number is stored.
        ''' </summary>
        Private nroIntVaraFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                ' The event fires on every assignment, even when the new value equals the old one,
                ' because the setter does no comparison. The literal must match the property name
                ' exactly for bound listeners to react, so renaming the property means editing
                ' this string too.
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
                ' The field is written before the notification, so a handler that reads descricao
                ' inside the event already sees the new text.
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntSetorRespOrgao() As Integer
            Get
                Return Me.nroIntSetorRespOrgaoField
            End Get
            Set
                Me.nroIntSetorRespOrgaoField = value
                ' Setting the number alone still leaves it unsent if nroIntSetorRespOrgaoSpecified
                ' is False. Callers that want the value transmitted must set both.
                Me.RaisePropertyChanged("nroIntSetorRespOrgao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntSetorRespOrgaoSpecified() As Boolean
            Get
                Return Me.nroIntSetorRespOrgaoFieldSpecified
            End Get
            Set
                Me.nroIntSetorRespOrgaoFieldSpecified = value
                ' The flag raises its own change event, separate from the numeric property's. A
                ' caller that sets both the number and the flag therefore produces two
                ' notifications.
                Me.RaisePropertyChanged("nroIntSetorRespOrgaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntVara() As Integer
            Get
                Return Me.nroIntVaraField
            End Get
            Set
                Me.nroIntVaraField = value
                ' Order 4 makes nroIntVara the last element of a setorRespOrgaoED. Inserting a
                ' property earlier requires renumbering the Order values after it.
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
        
        ''' <summary>
        ''' Declared to satisfy INotifyPropertyChanged. Each property setter in this class reaches
        ''' it only through RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that a subclass can announce its own properties. When nothing is
        ''' subscribed, RaiseEvent does nothing, so setters cost little without listeners.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously on the caller's thread before the setter returns. An
            ' exception thrown by a handler therefore surfaces from the property assignment after
            ' the field has already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://impedimentogidhab.gpn.det.teltalix.com/")>  _
    Public Class autoridadeOrgaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Once any member carries an Order, XmlSerializer requires every XML-mapped member of the
        ''' class to carry one. A new property here must get its own Order value, and these values
        ''' fix the element sequence in the output.
        ''' </summary>
        Private cargoField As String
        
        ''' <summary>
        ''' Has the same shape as in setorRespOrgaoED, but here controlePropriedades is the second
        ''' element (Order 1) because cargo comes first.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Like cargo, a Nothing nome writes no element, while an empty string writes an empty one.
        ''' </summary>
        Private nomeField As String
        
        Private nroIntAutoridadeOrgaoField As Integer
        
        ''' <summary>
        ''' Controls whether nroIntAutoridadeOrgao is written. After deserialization, False means
        ''' the element was absent and the number is just the default 0.
        ''' </summary>
        Private nroIntAutoridadeOrgaoFieldSpecified As Boolean
        
        Private nroIntVaraField As Integer
        
        ''' <summary>
        ''' The vara number of this authority is paired with its own flag. An authority nested in a
        ''' varaED's list is serialized with its own nroIntVara, independent of the parent's.
        ''' </summary>
        Private nroIntVaraFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cargo() As String
            Get
                Return Me.cargoField
            End Get
            Set
                Me.cargoField = value
                ' Raises the notification after storing, even when the same text is assigned
                ' again.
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
                Me.nroIntAutoridadeOrgaoField = value
                ' Assigning the number does not mark it as present, so a maintainer adding
                ' convenience setters must also set nroIntAutoridadeOrgaoSpecified for the value
                ' to be sent.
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
                Me.nroIntAutoridadeOrgaoFieldSpecified = value
                ' Changing only the flag also notifies listeners, under the name
                ' nroIntAutoridadeOrgaoSpecified rather than the numeric property's name.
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raises the event on the caller's thread. With no subscribers it does nothing, so
            ' serializing or deserializing without listeners stays quiet.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://impedimentogidhab.gpn.det.teltalix.com/")>  _
    Public Class varaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stored as Integer, so values above 2147483647 cannot be held. Like every value-type
        ''' field here, it is sent only when cepFieldSpecified is True.
        ''' </summary>
        Private cepField As Integer
        
        Private cepFieldSpecified As Boolean
        
        ''' <summary>
        ''' codMunicipio and nomeMunicipio are carried independently, and nothing in the class keeps
        ''' the number and the name consistent.
        ''' </summary>
        Private codMunicipioField As Integer
        
        Private codMunicipioFieldSpecified As Boolean
        
        Private complementoField As String
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descSetorField As String
        
        Private descricaoField As String
        
        Private emailContatoField As String
        
        ''' <summary>
        ''' Free text; the class enforces no set of allowed values for indAtivo.
        ''' </summary>
        Private indAtivoField As String
        
        ''' <summary>
        ''' Each item is written as a sibling listaAutoridadeOrgao element directly under the vara,
        ''' with no wrapper element, because XmlElement with an explicit name flattens the array. A
        ''' Nothing array writes nothing.
        ''' </summary>
        Private listaAutoridadeOrgaoField() As autoridadeOrgaoED
        
        ''' <summary>
        ''' Flattened the same way into repeated listaSetorRespOrgao elements. An array of length
        ''' zero also writes no elements, so after deserialization an empty list and a missing one
        ''' look alike.
        ''' </summary>
        Private listaSetorRespOrgaoField() As setorRespOrgaoED
        
        Private logradouroField As String
        
        Private nomeMunicipioField As String
        
        ''' <summary>
        ''' nroIntTipoOrgaoOficial and the tipoOrgaoOficialED object are serialized as separate
        ''' elements. Nothing in the class keeps them in step.
        ''' </summary>
        Private nroIntTipoOrgaoOficialField As Integer
        
        Private nroIntTipoOrgaoOficialFieldSpecified As Boolean
        
        Private nroIntVaraField As Integer
        
        Private nroIntVaraFieldSpecified As Boolean
        
        Private numeroField As Integer
        
        Private numeroFieldSpecified As Boolean
        
        ''' <summary>
        ''' Uses Long rather than Integer, so it holds numbers up to 9223372036854775807. It is
        ''' written only when telefoneFieldSpecified is True.
        ''' </summary>
        Private telefoneField As Long
        
        Private telefoneFieldSpecified As Boolean
        
        Private tipoOrgaoOficialEDField As tipoOrgaoOficialED
        
        Private ufField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cep() As Integer
            Get
                Return Me.cepField
            End Get
            Set
                Me.cepField = value
                ' Stores the number and notifies, but leaves cepSpecified unchanged, so a freshly
                ' built varaED sends no cep until the flag is set.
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
                Me.cepFieldSpecified = value
                ' After deserialization, True here means a cep element was present, even if its
                ' value was 0.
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
                Me.codMunicipioField = value
                ' Assigning a municipality code without setting codMunicipioSpecified keeps the
                ' element out of the XML.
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
                Me.complementoField = value
                ' Order 2 places complemento between codMunicipio and controlePropriedades in the
                ' output sequence.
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
                ' descSetor and descricao are distinct elements (Order 5 and 6), and both are
                ' optional strings that are omitted when Nothing.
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
                ' Returns the stored array itself, so a caller writing into its slots changes this
                ' object directly without any notification.
                Return Me.listaAutoridadeOrgaoField
            End Get
            Set
                ' Assigning a new array raises PropertyChanged, but replacing an element inside
                ' the existing array does not, because arrays carry no change notification.
                Me.listaAutoridadeOrgaoField = value
                ' The event names the whole list, so listeners must re-read every entry rather
                ' than expect a per-item change.
                Me.RaisePropertyChanged("listaAutoridadeOrgao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaSetorRespOrgao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=10)>  _
        Public Property listaSetorRespOrgao() As setorRespOrgaoED()
            Get
                ' IsNullable True means a Nothing entry inside this array is written as an element
                ' marked xsi:nil instead of being skipped.
                Return Me.listaSetorRespOrgaoField
            End Get
            Set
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
                Me.nroIntTipoOrgaoOficialField = value
                ' Notifies under nroIntTipoOrgaoOficial only. Listeners watching
                ' tipoOrgaoOficialED get no event when just the number changes.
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
                Me.nroIntVaraField = value
                ' The vara's own number, sent only with nroIntVaraSpecified set. Child authorities
                ' and sectors carry their own copies, which are not updated when this one changes.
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
                Me.numeroField = value
                ' numero is an Integer, separate from logradouro and complemento. A value that is
                ' not a pure number cannot be stored here.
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
                Me.telefoneField = value
                ' The Long value is stored as given, with no range or format check, then the event
                ' fires.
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
                Me.tipoOrgaoOficialEDField = value
                ' Replaces the whole referenced object and notifies. Mutations made inside the
                ' existing tipoOrgaoOficialED raise nothing here.
                Me.RaisePropertyChanged("tipoOrgaoOficialED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property uf() As String
            Get
                ' Order 18 makes uf the final element of a varaED.
                Return Me.ufField
            End Get
            Set
                Me.ufField = value
                Me.RaisePropertyChanged("uf")
            End Set
        End Property
        
        ''' <summary>
        ''' All nineteen XML-mapped properties and the six flags of varaED report changes through
        ''' this single event, identified only by the name string.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Runs each subscriber synchronously, so a slow handler slows every property
            ' assignment on this object, including those made during deserialization.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://impedimentogidhab.gpn.det.teltalix.com/")>  _
    Public Class tipoDocumentoExternoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the reference as given, like the matching field in the other three classes, and is
        ''' written first (Order 0).
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Free text with no validation; when it is Nothing, the indAtivo element is left out.
        ''' </summary>
        Private indAtivoField As String
        
        Private nroIntTpDocExternoField As Integer
        
        ''' <summary>
        ''' nroIntTpDocExterno is written only when this is True. Deserialization sets it to True
        ''' when the element appears, and otherwise leaves it False with the number at 0.
        ''' </summary>
        Private nroIntTpDocExternoFieldSpecified As Boolean
        
        '''<remarks/>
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
                Me.nroIntTpDocExternoField = value
                ' Assignment alone does not make the number appear in the XML.
                ' nroIntTpDocExternoSpecified must also be True.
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
                Me.nroIntTpDocExternoFieldSpecified = value
                ' Raises a separate event for the flag, so bound views can react to the element
                ' becoming present or absent.
                Me.RaisePropertyChanged("nroIntTpDocExternoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Satisfies INotifyPropertyChanged for tipoDocumentoExternoED. Every setter above routes
        ''' through RaisePropertyChanged to raise it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Builds a new PropertyChangedEventArgs on each call and delivers it synchronously.
            ' Nothing happens when no handler is attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
