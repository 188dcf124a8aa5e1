' Holds the XML-serializable data types of the GpnEfeitoSuspensivoWS namespace, which
' XmlSerializer maps to and from elements of one XML namespace. varaED is the largest: it nests
' arrays of autoridadeOrgaoED and setorRespOrgaoED and a single tipoOrgaoOficialED, while
' listaPorProcessoPenalidade wraps one efeitoSuspensivoED and interrompeCumprCondutorResponse
' carries no data. Every class uses the same pattern: private backing fields, public properties
' whose setters store the value and then raise PropertyChanged through the class's own protected
' RaisePropertyChanged, and XmlElement attributes that fix each element's position. Integer and
' Long properties are paired with XmlIgnore'd Specified flags that decide whether the value
' reaches the XML, so callers must set a flag together with its value. No class validates or
' cross-checks its values.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnEfeitoSuspensivoWS
    
    ''' <summary>
    ''' Serialized as an XML type in the namespace named below, while its child elements are
    ''' unqualified (Form Unqualified), so they are written without a namespace prefix. The type
    ''' nests other element types: controlePropriedadesOrg, sessionED, the two list types and
    ''' tipoOrgaoOficialED. Each of these is written as a child element through its own mapping.
    ''' DebuggerStepThrough makes the debugger step over these accessors, and
    ''' DesignerCategory("code") opens the file in the code view rather than a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://efeitosuspensivo.gpn.det.teltalix.com/")>  _
    Public Class varaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Value types such as this Integer default to 0 and cannot be Nothing, so 0 alone cannot
        ''' show whether the element was absent. The matching Specified field below carries that
        ''' information.
        ''' </summary>
        Private cepField As Integer
        
        ''' <summary>
        ''' XmlSerializer pairs this flag with cepField by the "Specified" suffix convention. When
        ''' the flag is False, cep is left out of the output. When a document containing cep is
        ''' read, the serializer sets the flag to True.
        ''' </summary>
        Private cepFieldSpecified As Boolean
        
        Private codMunicipioField As Integer
        
        Private codMunicipioFieldSpecified As Boolean
        
        Private complementoField As String
        
        ''' <summary>
        ''' Reference-typed fields like this one need no Specified flag. When the field is Nothing,
        ''' the element is left out, because IsNullable defaults to False on these XmlElement
        ''' attributes.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descSetorField As String
        
        Private descricaoField As String
        
        Private emailContatoField As String
        
        Private indAtivoField As String
        
        ''' <summary>
        ''' Arrays are kept as raw references, not copied or wrapped. A caller that changes an
        ''' element of the returned array changes this object's data, and no PropertyChanged is
        ''' raised for that change.
        ''' </summary>
        Private listaAutoridadeOrgaoField() As autoridadeOrgaoED
        
        Private listaSetorRespOrgaoField() As setorRespOrgaoED
        
        Private logradouroField As String
        
        Private nomeMunicipioField As String
        
        Private nroIntTipoOrgaoOficialField As Integer
        
        Private nroIntTipoOrgaoOficialFieldSpecified As Boolean
        
        Private nroIntVaraField As Integer
        
        Private nroIntVaraFieldSpecified As Boolean
        
        Private numeroField As Integer
        
        Private numeroFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Long rather than an Integer, so the serialized value can exceed the Integer range. It
        ''' still defaults to 0 and relies on telefoneFieldSpecified to mark its presence.
        ''' </summary>
        Private telefoneField As Long
        
        Private telefoneFieldSpecified As Boolean
        
        Private tipoOrgaoOficialEDField As tipoOrgaoOficialED
        
        Private ufField As String
        
        ''' <summary>
        ''' Order sets the element's position inside the varaED element: cep first (0) through uf
        ''' last (18). XmlSerializer requires that when any member carries Order, every serialized
        ''' member does. Any new property therefore needs an Order value too, and renumbering
        ''' changes the element sequence on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cep() As Integer
            Get
                Return Me.cepField
            End Get
            Set
                ' The value is stored before the event is raised, so a handler that reads cep sees
                ' the new value. No equality check is made, so assigning the same number again
                ' still raises the event.
                Me.cepField = value
                Me.RaisePropertyChanged("cep")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; it only steers whether cep is written.
        ''' Setting cep does not set this flag. For example, cep = 12345 with cepSpecified still
        ''' False produces no cep element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cepSpecified() As Boolean
            Get
                Return Me.cepFieldSpecified
            End Get
            Set
                ' Changing the flag raises its own notification, "cepSpecified", separate from the
                ' one raised for "cep". Listeners must watch both names to track presence and
                ' value.
                Me.cepFieldSpecified = value
                Me.RaisePropertyChanged("cepSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codMunicipio() As Integer
            Get
                Return Me.codMunicipioField
            End Get
            Set
                Me.codMunicipioField = value
                Me.RaisePropertyChanged("codMunicipio")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Strings need no Specified flag. A Nothing string is left out of the output, while an
        ''' empty string is written as an empty element, so Nothing and "" serialize differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property complemento() As String
            Get
                Return Me.complementoField
            End Get
            Set
                Me.complementoField = value
                Me.RaisePropertyChanged("complemento")
            End Set
        End Property
        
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
        ''' XmlElement on an array, with no XmlArray wrapper, writes each item as its own repeated
        ''' listaAutoridadeOrgao element directly inside varaED. For example, two items where the
        ''' second is Nothing give two listaAutoridadeOrgao elements, the second marked
        ''' xsi:nil="true" because IsNullable is true. A Nothing array or an empty array writes no
        ''' elements, so the two cannot be told apart after a round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaAutoridadeOrgao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=9)>  _
        Public Property listaAutoridadeOrgao() As autoridadeOrgaoED()
            Get
                Return Me.listaAutoridadeOrgaoField
            End Get
            Set
                ' Assigning a new array raises the notification. Resizing or editing the existing
                ' array in place does not.
                Me.listaAutoridadeOrgaoField = value
                Me.RaisePropertyChanged("listaAutoridadeOrgao")
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same flattened, nillable rule as listaAutoridadeOrgao, each item as a
        ''' repeated listaSetorRespOrgao element at position 10. Because the two lists are adjacent
        ''' unwrapped sequences, their fixed Order is what keeps the items of one list apart from
        ''' the other when the XML is read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaSetorRespOrgao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=10)>  _
        Public Property listaSetorRespOrgao() As setorRespOrgaoED()
            Get
                Return Me.listaSetorRespOrgaoField
            End Get
            Set
                Me.listaSetorRespOrgaoField = value
                Me.RaisePropertyChanged("listaSetorRespOrgao")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Nothing ties this number to the nroIntTipoOrgaoOficial inside tipoOrgaoOficialED below.
        ''' Setting one leaves the other unchanged, so both are serialized exactly as assigned even
        ''' if they differ.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroIntTipoOrgaoOficial() As Integer
            Get
                Return Me.nroIntTipoOrgaoOficialField
            End Get
            Set
                ' Like the other numeric setters, this one leaves nroIntTipoOrgaoOficialSpecified
                ' untouched. Set that flag explicitly or the value is dropped on output.
                Me.nroIntTipoOrgaoOficialField = value
                Me.RaisePropertyChanged("nroIntTipoOrgaoOficial")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' The same nroIntVara name also appears on autoridadeOrgaoED and setorRespOrgaoED. No code
        ''' here copies this value into the list items, so each object's nroIntVara and its flag are
        ''' set on their own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroIntVara() As Integer
            Get
                Return Me.nroIntVaraField
            End Get
            Set
                Me.nroIntVaraField = value
                Me.RaisePropertyChanged("nroIntVara")
            End Set
        End Property
        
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
        ''' Position 15, distinct from telefone at 16. Each has its own Specified flag, so either
        ''' can be sent without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property numero() As Integer
            Get
                Return Me.numeroField
            End Get
            Set
                Me.numeroField = value
                Me.RaisePropertyChanged("numero")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Written from the Long value as an XML integer. Unlike String properties, leading zeros
        ''' in the value cannot be kept, because only the numeric value is stored.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property telefone() As Long
            Get
                Return Me.telefoneField
            End Get
            Set
                Me.telefoneField = value
                Me.RaisePropertyChanged("telefone")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' The property shares its name with its type, which VB allows. Inside this class,
        ''' tipoOrgaoOficialED therefore refers to the property unless the name is qualified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property tipoOrgaoOficialED() As tipoOrgaoOficialED
            Get
                Return Me.tipoOrgaoOficialEDField
            End Get
            Set
                Me.tipoOrgaoOficialEDField = value
                Me.RaisePropertyChanged("tipoOrgaoOficialED")
            End Set
        End Property
        
        ''' <summary>
        ''' The last element (Order 18). A new element added after it would take Order 19.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property uf() As String
            Get
                Return Me.ufField
            End Get
            Set
                Me.ufField = value
                Me.RaisePropertyChanged("uf")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared once per class and implemented explicitly for INotifyPropertyChanged.
        ''' Data-binding clients subscribe here to get notified on every setter call.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so only this class or a subclass can raise the event. The name passed is the
        ''' literal property name string, so renaming a property without updating its string leaves
        ''' bound listeners watching a name that is no longer raised.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so plain serialization use
            ' without listeners costs only the event-args allocation.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Maps one entry of varaED.listaAutoridadeOrgao. It carries the same controlePropriedades and
    ''' dadosSessao members and the same Specified pattern as varaED, but is serialized under its
    ''' own element sequence starting again at Order 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://efeitosuspensivo.gpn.det.teltalix.com/")>  _
    Public Class autoridadeOrgaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private cargoField As String
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private nomeField As String
        
        ''' <summary>
        ''' Default 0 with a separate Specified flag. The same rule applies: assign
        ''' nroIntAutoridadeOrgaoSpecified = True or the number is omitted.
        ''' </summary>
        Private nroIntAutoridadeOrgaoField As Integer
        
        Private nroIntAutoridadeOrgaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Independent of the parent varaED's nroIntVara. The parent's list does not set it, so a
        ''' maintainer filling the list must assign it per item if the receiver needs it.
        ''' </summary>
        Private nroIntVaraField As Integer
        
        Private nroIntVaraFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order restarts at 0 here because element order is scoped to each XML type. cargo leads
        ''' the sequence ahead of controlePropriedades.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cargo() As String
            Get
                Return Me.cargoField
            End Get
            Set
                Me.cargoField = value
                Me.RaisePropertyChanged("cargo")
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
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntAutoridadeOrgao() As Integer
            Get
                Return Me.nroIntAutoridadeOrgaoField
            End Get
            Set
                Me.nroIntAutoridadeOrgaoField = value
                Me.RaisePropertyChanged("nroIntAutoridadeOrgao")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore flag for nroIntAutoridadeOrgao. False on a new instance, so a freshly built
        ''' item sends no id until this is set.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAutoridadeOrgaoSpecified() As Boolean
            Get
                Return Me.nroIntAutoridadeOrgaoFieldSpecified
            End Get
            Set
                Me.nroIntAutoridadeOrgaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAutoridadeOrgaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 5 places nroIntVara after the Specified-governed nroIntAutoridadeOrgao. An omitted
        ''' element leaves no gap the reader needs to handle.
        ''' </summary>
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
        ''' Each class declares its own event and raiser rather than sharing a base class, so
        ''' changes to notification behaviour must be repeated in every class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Maps one entry of varaED.listaSetorRespOrgao. Its shape mirrors autoridadeOrgaoED, with
    ''' descricao in place of cargo and nome, and nroIntSetorRespOrgao as its own numeric id.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://efeitosuspensivo.gpn.det.teltalix.com/")>  _
    Public Class setorRespOrgaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Paired with nroIntSetorRespOrgaoFieldSpecified. A value of 0 with the flag False means
        ''' "not sent", while 0 with the flag True sends an explicit 0.
        ''' </summary>
        Private nroIntSetorRespOrgaoField As Integer
        
        Private nroIntSetorRespOrgaoFieldSpecified As Boolean
        
        Private nroIntVaraField As Integer
        
        Private nroIntVaraFieldSpecified As Boolean
        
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
        
        ''' <summary>
        ''' Position 2, after the two nested reference elements. A Nothing descricao is left out
        ''' rather than sent empty.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntSetorRespOrgao() As Integer
            Get
                Return Me.nroIntSetorRespOrgaoField
            End Get
            Set
                Me.nroIntSetorRespOrgaoField = value
                Me.RaisePropertyChanged("nroIntSetorRespOrgao")
            End Set
        End Property
        
        ''' <summary>
        ''' Controls presence of nroIntSetorRespOrgao only. nroIntVara below has its own independent
        ''' flag.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntSetorRespOrgaoSpecified() As Boolean
            Get
                Return Me.nroIntSetorRespOrgaoFieldSpecified
            End Get
            Set
                Me.nroIntSetorRespOrgaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntSetorRespOrgaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntVara() As Integer
            Get
                Return Me.nroIntVaraField
            End Get
            Set
                Me.nroIntVaraField = value
                Me.RaisePropertyChanged("nroIntVara")
            End Set
        End Property
        
        ''' <summary>
        ''' As in the other classes, nroIntVara on this item is not filled from the owning varaED.
        ''' </summary>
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Type of varaED.tipoOrgaoOficialED. It holds descricao, indAtivo, sigla and its own
    ''' nroIntTipoOrgaoOficial, and that last one is the only member here needing a Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://efeitosuspensivo.gpn.det.teltalix.com/")>  _
    Public Class tipoOrgaoOficialED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' indAtivo is a String here and in varaED, so any content passes through unchanged. No
        ''' value set is enforced by this code.
        ''' </summary>
        Private indAtivoField As String
        
        Private nroIntTipoOrgaoOficialField As Integer
        
        Private nroIntTipoOrgaoOficialFieldSpecified As Boolean
        
        Private siglaField As String
        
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
        
        ''' <summary>
        ''' Not synchronized with varaED.nroIntTipoOrgaoOficial. The parent and this nested object
        ''' can carry different numbers.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntTipoOrgaoOficial() As Integer
            Get
                Return Me.nroIntTipoOrgaoOficialField
            End Get
            Set
                Me.nroIntTipoOrgaoOficialField = value
                Me.RaisePropertyChanged("nroIntTipoOrgaoOficial")
            End Set
        End Property
        
        ''' <summary>
        ''' Leave False to omit nroIntTipoOrgaoOficial; set True to write it even when the value is
        ''' 0.
        ''' </summary>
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
        
        ''' <summary>
        ''' Last element (Order 5). Like the other strings, a Nothing value is omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property sigla() As String
            Get
                Return Me.siglaField
            End Get
            Set
                Me.siglaField = value
                Me.RaisePropertyChanged("sigla")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A single-member wrapper whose only content is one efeitoSuspensivoED in element arg0. The
    ''' containing element name and namespace come from the XmlType attribute on this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://efeitosuspensivo.gpn.det.teltalix.com/")>  _
    Public Class listaPorProcessoPenalidade
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference-typed, so no Specified flag. If it is left Nothing, the wrapper serializes
        ''' with no arg0 child.
        ''' </summary>
        Private arg0Field As efeitoSuspensivoED
        
        ''' <summary>
        ''' Order 0 is the only position. The Order is still declared, which keeps the class in line
        ''' with the ordering used by every other type here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As efeitoSuspensivoED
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
    ''' Has no data members, so it serializes to an empty element and deserializing any matching
    ''' element yields an instance with nothing to read. It still implements INotifyPropertyChanged,
    ''' but no property exists to raise it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://efeitosuspensivo.gpn.det.teltalix.com/")>  _
    Public Class interrompeCumprCondutorResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Present for consistency with the other classes. With no setters in this class, nothing
        ''' here ever calls it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
