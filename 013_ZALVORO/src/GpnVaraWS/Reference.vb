' Defines the XML-serializable data types for the vara service: the varaED record, the
' controlePropriedadesOrg block nested inside it, and small wrapper types whose single member is
' arg0 or return. Each property setter stores the value and then raises PropertyChanged with the
' property's name, so bound views refresh on every assignment. Value-type members (Integer, Long,
' Date) are paired with a Specified Boolean marked XmlIgnore. XmlSerializer writes the element
' only when its Specified flag is True, and sets the flag to True when it reads the element. The
' Order arguments fix the element sequence that each type's serializer writes and expects.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnVaraWS
    
    ''' <summary>
    ''' varaED has 19 serialized members, ordered 0 to 18 from cep to uf. The six Specified flags
    ''' are not serialized. When any member of a type has an Order, XmlSerializer requires every
    ''' serialized member of that type to have one, so a new property needs the next free Order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/"),  _
     System.SerializableAttribute()>  _
    Public Class varaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' As an Integer this defaults to 0, so on its own it cannot tell "sent as zero" apart from
        ''' "not sent"; cepFieldSpecified records that difference.
        ''' </summary>
        Private cepField As Integer
        
        ''' <summary>
        ''' Backs cepSpecified and starts as False, so a new varaED omits cep from the XML until the
        ''' flag is set.
        ''' </summary>
        Private cepFieldSpecified As Boolean
        
        Private codMunicipioField As Integer
        
        Private codMunicipioFieldSpecified As Boolean
        
        ''' <summary>
        ''' String members need no Specified flag: when they are Nothing, the element is simply left
        ''' out.
        ''' </summary>
        Private complementoField As String
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descSetorField As String
        
        Private descricaoField As String
        
        Private emailContatoField As String
        
        Private indAtivoField As String
        
        ''' <summary>
        ''' Array fields start as Nothing. The properties hand out the same array instance, so
        ''' changing an element in place raises no PropertyChanged.
        ''' </summary>
        Private listaAutoridadeOrgaoField() As autoridadeOrgaoED
        
        Private listaSetorRespOrgaoField() As setorRespOrgaoED
        
        Private logradouroField As String
        
        Private nomeMunicipioField As String
        
        ''' <summary>
        ''' Each numeric identifier below has its own Specified flag, and each pair must be kept in
        ''' step by the caller.
        ''' </summary>
        Private nroIntTipoOrgaoOficialField As Integer
        
        Private nroIntTipoOrgaoOficialFieldSpecified As Boolean
        
        Private nroIntVaraField As Integer
        
        Private nroIntVaraFieldSpecified As Boolean
        
        Private numeroField As Integer
        
        Private numeroFieldSpecified As Boolean
        
        ''' <summary>
        ''' Declared as Long, so values past the Integer limit of 2,147,483,647 still fit; an
        ''' 11-digit number such as 12345678901 would overflow an Integer.
        ''' </summary>
        Private telefoneField As Long
        
        Private telefoneFieldSpecified As Boolean
        
        Private tipoOrgaoOficialEDField As tipoOrgaoOficialED
        
        Private ufField As String
        
        ''' <summary>
        ''' Element names in this type are unqualified and match the property names, so renaming a
        ''' property changes the XML it reads and writes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cep() As Integer
            Get
                Return Me.cepField
            End Get
            Set
                ' The field is assigned before the event is raised, so handlers that read cep see
                ' the new value.
                Me.cepField = value
                Me.RaisePropertyChanged("cep")
            End Set
        End Property
        
        ''' <summary>
        ''' With cep set to 12345 but cepSpecified left False, no cep element is written at all;
        ''' both must be set for the value to be sent. On read, the flag becomes True only if a cep
        ''' element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cepSpecified() As Boolean
            Get
                Return Me.cepFieldSpecified
            End Get
            Set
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
                ' A setter does not touch the matching Specified flag, so assigning codMunicipio
                ' alone leaves its XML output unchanged.
                Me.codMunicipioField = value
                Me.RaisePropertyChanged("codMunicipio")
            End Set
        End Property
        
        ''' <summary>
        ''' This works like cepSpecified, but for codMunicipio.
        ''' </summary>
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
        
        ''' <summary>
        ''' This nested object is written as a child element holding its own ordered members. When
        ''' it is Nothing, the element is omitted because IsNullable is not set.
        ''' </summary>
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
        
        ''' <summary>
        ''' descSetor is a plain string on the record itself. It is serialized separately from
        ''' listaSetorRespOrgao, and nothing here keeps the two consistent.
        ''' </summary>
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
        
        ''' <summary>
        ''' indAtivo travels as free text; no value check is made here, so any string is written as
        ''' given.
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
        ''' Because this uses XmlElement rather than XmlArray, an array of 3 items becomes three
        ''' sibling listaAutoridadeOrgao elements with no container. IsNullable makes a Nothing item
        ''' be written as a nil element, which keeps the item count.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaAutoridadeOrgao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=9)>  _
        Public Property listaAutoridadeOrgao() As autoridadeOrgaoED()
            Get
                Return Me.listaAutoridadeOrgaoField
            End Get
            Set
                Me.listaAutoridadeOrgaoField = value
                Me.RaisePropertyChanged("listaAutoridadeOrgao")
            End Set
        End Property
        
        ''' <summary>
        ''' This follows the same rule as listaAutoridadeOrgao: each array item becomes its own
        ''' listaSetorRespOrgao element, and Nothing items are written as nil.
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
        ''' This number and the tipoOrgaoOficialED object are serialized independently. Setting one
        ''' does not update the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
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
        ''' This must be True for nroIntTipoOrgaoOficial to appear in the XML.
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
        
        ''' <summary>
        ''' Like the other Specified flags, this is set to True when deserialization finds a
        ''' nroIntVara element, and otherwise stays False.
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
        
        ''' <summary>
        ''' If this is False, numero is not written even when it holds a non-zero value.
        ''' </summary>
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
        
        ''' <summary>
        ''' This controls whether telefone is written. It is independent of the other flags, so each
        ''' numeric field can be sent or left out on its own.
        ''' </summary>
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
        ''' The property has the same name as its type; VB allows this, and the XML element is also
        ''' named tipoOrgaoOficialED.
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
        ''' uf is the last element, Order 18. A new member placed after it needs Order 19 or higher
        ''' to keep the sequence unique.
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
        ''' Every varaED property setter raises this event, including the Specified flags, so
        ''' subscribers see both the value change and the flag change as separate events.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached. The method is Protected, so a
        ''' derived class can raise change events for its own members through the same path.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' controlePropriedadesOrg has eight serialized members in Order 0 to 7: two Date values, four
    ''' strings and two Long values. Only the Date and Long members have Specified flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/"),  _
     System.SerializableAttribute()>  _
    Public Class controlePropriedadesOrg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Date field defaults to Date.MinValue. Without ctrDthAtuFieldSpecified, that default
        ''' could not be told apart from a value that was actually received.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' These string members are omitted from the XML when they are Nothing, so they need no
        ''' flags.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' XmlSerializer writes the Date as an XML dateTime, and only when ctrDthAtuSpecified is
        ''' True.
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
        ''' This must be set to True alongside ctrDthAtu for the value to be sent.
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
        
        ''' <summary>
        ''' This works like ctrDthAtuSpecified, but for the ctrDthInc element.
        ''' </summary>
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
        ''' Like telefone, this is a Long and is written only when its Specified flag is True.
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
        
        ''' <summary>
        ''' This is the last flag in the type; each Long and Date member has exactly one such flag.
        ''' </summary>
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
        
        ''' <summary>
        ''' This raises PropertyChanged the same way varaED does, with a new argument object for
        ''' each call.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This wraps a single varaED under an unqualified return element. It is the reply shape for
    ''' consultaSimples.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/"),  _
     System.SerializableAttribute()>  _
    Public Class consultaSimplesResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As varaED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As varaED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The event carries "return" without brackets, because brackets are only VB
                ' keyword escaping and the property's actual name is return.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the request wrapper for consultaSimples: a single varaED sent as the arg0 element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/"),  _
     System.SerializableAttribute()>  _
    Public Class consultaSimples
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As varaED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As varaED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Replacing arg0 raises one event for the whole object. Changes made inside the
                ' varaED raise events only on that varaED itself.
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
    ''' This wraps a single setorRespOrgaoED under a return element, in the same namespace as the
    ''' other types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vara.gpn.det.teltalix.com/"),  _
     System.SerializableAttribute()>  _
    Public Class alteraSetorRespOrgaoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As setorRespOrgaoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As setorRespOrgaoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is the same notification helper as in the other types. Each class declares its own
        ''' copy because the classes share no base class other than Object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
