' Defines the XML data shapes exchanged with a SOAP service, each a plain property bag that the
' .NET XmlSerializer maps to and from elements in one fixed XML namespace. varaED is the largest:
' besides scalar fields it holds arrays of autoridadeOrgaoED and setorRespOrgaoED and one
' tipoOrgaoOficialED, so reading a varaED fills a small object tree.
' motivoEncerramentoPenalidadeED stands apart and is not referenced by the others here. Every
' setter stores the value and then raises PropertyChanged, so data-bound views see each
' assignment, including those the serializer makes while reading. Value-type members come in pairs
' with a Specified flag, and the flag alone decides whether the element is written.
Option Strict On
Option Explicit On

Imports System

Namespace GpnOficioWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/")>  _
    Partial Public Class varaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for cep. An Integer cannot be Nothing, so 0 here means either a real 0 or
        ''' "never set"; cepFieldSpecified at the next field is what tells them apart.
        ''' </summary>
        Private cepField As Integer
        
        ''' <summary>
        ''' Companion flag for cepField. XmlSerializer writes the cep element only when this is
        ''' True, and sets it to True when it reads a cep element. A new instance starts False, so a
        ''' cep assigned without this flag is silently dropped from the outgoing XML.
        ''' </summary>
        Private cepFieldSpecified As Boolean
        
        Private codMunicipioField As Integer
        
        Private codMunicipioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed members such as this String need no Specified flag: when the value is
        ''' Nothing the serializer omits the element, and an absent element leaves the field Nothing
        ''' after reading.
        ''' </summary>
        Private complementoField As String
        
        ''' <summary>
        ''' Holds a controlePropriedadesOrg instance as a child element. The same member name and
        ''' element type also appear on every other class in this file.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descSetorField As String
        
        Private descricaoField As String
        
        Private emailContatoField As String
        
        Private indAtivoField As String
        
        ''' <summary>
        ''' Backing array for the repeated listaAutoridadeOrgao elements. It stays Nothing until
        ''' assigned or until the serializer reads at least one such element.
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
        ''' Stored as Long rather than Integer, so values above 2147483647 fit. For example, an
        ''' 11-digit number such as 12345678901 would overflow an Integer but is accepted here.
        ''' </summary>
        Private telefoneField As Long
        
        Private telefoneFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested object written as its own child element. The code does not tie it to
        ''' nroIntTipoOrgaoOficialField, so the two can hold different numbers.
        ''' </summary>
        Private tipoOrgaoOficialEDField As tipoOrgaoOficialED
        
        Private ufField As String
        
        ''' <summary>
        ''' Order fixes the position of each element in the serialized sequence, from 0 for cep up
        ''' to 18 for uf. Once one member uses Order, XmlSerializer requires all serialized members
        ''' of the class to use it, so a new property needs an Order value that does not collide
        ''' with the existing ones.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cep() As Integer
            Get
                Return Me.cepField
            End Get
            Set
                ' The value is stored first so that a PropertyChanged handler reading cep already
                ' sees the new value. The event fires even when the value is unchanged, and
                ' cepSpecified is left alone; a caller sending cep must set cepSpecified = True
                ' separately.
                Me.cepField = value
                Me.RaisePropertyChanged("cep")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still recognizes the name
        ''' pattern "member + Specified" and uses it to decide whether cep is emitted.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cepSpecified() As Boolean
            Get
                Return Me.cepFieldSpecified
            End Get
            Set
                ' The flag raises its own notification under the name "cepSpecified". Setting both
                ' cep and cepSpecified therefore produces two PropertyChanged events, in the order
                ' the caller assigns them.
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
        ''' No Specified companion exists here because this is an object reference; when it is
        ''' Nothing the element is simply left out of the XML.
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
        ''' Naming the element on an array property without an array-wrapper attribute makes each
        ''' item a sibling listaAutoridadeOrgao element directly under the parent, with no enclosing
        ''' list element. IsNullable:=true means a Nothing entry inside the array is written as an
        ''' empty element marked xsi:nil rather than being skipped, which keeps the item count
        ''' intact: a three-element array with a Nothing in the middle still yields three elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaAutoridadeOrgao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=9)>  _
        Public Property listaAutoridadeOrgao() As autoridadeOrgaoED()
            Get
                Return Me.listaAutoridadeOrgaoField
            End Get
            Set
                ' Only assigning a whole new array raises PropertyChanged. Replacing or editing an
                ' item inside the existing array changes what is serialized but notifies no
                ' listener.
                Me.listaAutoridadeOrgaoField = value
                Me.RaisePropertyChanged("listaAutoridadeOrgao")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized the same way as listaAutoridadeOrgao: repeated unwrapped elements, with
        ''' Nothing entries written as nil elements, placed at position 10 in the sequence.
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
        ''' This numeric field and the tipoOrgaoOficialED object at Order 17 are serialized
        ''' independently; nothing here copies one into the other when either is set.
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
        ''' Like the other value-type members, telefone is emitted only while telefoneSpecified is
        ''' True; a Long 0 with the flag False produces no element at all.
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
        ''' The property shares its name with its type. VB resolves the As clause to the type, so
        ''' this compiles, but inside this class an unqualified tipoOrgaoOficialED in an expression
        ''' refers to the property.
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
        ''' VB creates a hidden delegate field named PropertyChangedEvent for this event.
        ''' RaisePropertyChanged reads that field directly, because VB does not allow invoking a
        ''' custom-implemented event through its name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Single point every setter in varaED goes through. Derived or partial code can call it
        ''' with any name, including one that matches no property; the argument is passed to
        ''' listeners unchecked.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local before testing it means a handler removed on
            ' another thread between the test and the call cannot turn the call into a
            ' NullReferenceException; the local still holds the delegate list as it was when
            ' copied.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing and the method returns without allocating
            ' event arguments.
            If (Not (propertyChanged) Is Nothing) Then
                ' Invokes every subscribed handler in turn with this instance as sender. An
                ' exception thrown by a handler propagates out through the property setter,
                ' leaving the new value already stored.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/")>  _
    Partial Public Class autoridadeOrgaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' autoridadeOrgaoED is the item type of varaED.listaAutoridadeOrgao. It follows the same
        ''' pattern as varaED: strings and objects are omitted when Nothing, and Integers carry
        ''' Specified flags.
        ''' </summary>
        Private cargoField As String
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private nomeField As String
        
        ''' <summary>
        ''' Defaults to 0. It is only meaningful on the wire when
        ''' nroIntAutoridadeOrgaoFieldSpecified is True.
        ''' </summary>
        Private nroIntAutoridadeOrgaoField As Integer
        
        Private nroIntAutoridadeOrgaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Carries its own nroIntVara. When an item is read from inside a varaED, the code does not
        ''' compare this value with the parent's nroIntVara, so the two may differ.
        ''' </summary>
        Private nroIntVaraField As Integer
        
        Private nroIntVaraFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order numbering restarts at 0 in each class; it controls element order within this type
        ''' only, not within varaED.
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
        ''' When a response omits nroIntAutoridadeOrgao, this stays False and nroIntAutoridadeOrgao
        ''' reads 0. Checking this flag is the only way to tell "absent" from an actual 0.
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
        ''' Serialized as the last element of autoridadeOrgaoED, position 5.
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
        ''' Separate event and handler list per instance. Subscribing to a varaED does not report
        ''' changes made to the autoridadeOrgaoED items in its arrays.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same raise logic as in varaED, repeated per class because each class owns its own event
        ''' backing field.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Local snapshot of the handler list, taken for the same race reason as in varaED.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/")>  _
    Partial Public Class setorRespOrgaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' setorRespOrgaoED is the item type of varaED.listaSetorRespOrgao, with the same shared
        ''' members as the other classes plus its own identifying number.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Integer key for this item, sent only when the matching Specified flag below is True.
        ''' </summary>
        Private nroIntSetorRespOrgaoField As Integer
        
        Private nroIntSetorRespOrgaoFieldSpecified As Boolean
        
        Private nroIntVaraField As Integer
        
        Private nroIntVaraFieldSpecified As Boolean
        
        ''' <summary>
        ''' Here controlePropriedades is element 0, whereas in autoridadeOrgaoED it is element 1;
        ''' each class has its own sequence.
        ''' </summary>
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
        ''' XmlIgnore plus the Specified suffix makes this the presence switch for
        ''' nroIntSetorRespOrgao. Clearing it to False drops the element even if the number is
        ''' nonzero, for example 42.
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
        ''' Per-instance event; changes here are not forwarded to any containing varaED.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Callers inside the class pass the literal property name, so renaming a property without
        ''' updating its string leaves listeners matching the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/")>  _
    Partial Public Class tipoOrgaoOficialED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' tipoOrgaoOficialED is the type held by varaED.tipoOrgaoOficialED. Its numeric key
        ''' duplicates varaED.nroIntTipoOrgaoOficial by name, but each copy is serialized on its
        ''' own.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private indAtivoField As String
        
        ''' <summary>
        ''' Defaults to 0 and is written only when nroIntTipoOrgaoOficialFieldSpecified is True.
        ''' </summary>
        Private nroIntTipoOrgaoOficialField As Integer
        
        Private nroIntTipoOrgaoOficialFieldSpecified As Boolean
        
        ''' <summary>
        ''' String member with no flag; an empty string is still written as an empty element,
        ''' whereas Nothing omits the element entirely.
        ''' </summary>
        Private siglaField As String
        
        ''' <summary>
        ''' First element of this type's sequence.
        ''' </summary>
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
        ''' Must be set to True alongside nroIntTipoOrgaoOficial for the number to appear in
        ''' outgoing XML.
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
        
        ''' <summary>
        ''' Independent notification channel for this class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises PropertyChanged only when at least one handler is attached; otherwise the call
        ''' does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://oficio.gpn.det.teltalix.com/")>  _
    Partial Public Class motivoEncerramentoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' motivoEncerramentoPenalidadeED is a standalone shape not used by the other classes here;
        ''' it follows the same Specified and notification conventions.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private indAtivoField As String
        
        ''' <summary>
        ''' Integer key for this entry, present on the wire only while its Specified flag is True.
        ''' </summary>
        Private nroIntMotEncerrPenlField As Integer
        
        Private nroIntMotEncerrPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte maps to the XML Schema byte type, range -128 to 127. Assigning a value outside
        ''' that range from an Integer fails under Option Strict with an explicit conversion, for
        ''' example CSByte(200) raises an OverflowException; a read whose element holds 200 fails in
        ''' the serializer.
        ''' </summary>
        Private tpEncerramentoField As SByte
        
        ''' <summary>
        ''' Presence flag for tpEncerramento. Because 0 is a valid SByte, a value of 0 with this
        ''' flag False is simply not sent.
        ''' </summary>
        Private tpEncerramentoFieldSpecified As Boolean
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntMotEncerrPenl() As Integer
            Get
                Return Me.nroIntMotEncerrPenlField
            End Get
            Set
                Me.nroIntMotEncerrPenlField = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenl")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotEncerrPenlSpecified() As Boolean
            Get
                Return Me.nroIntMotEncerrPenlFieldSpecified
            End Get
            Set
                Me.nroIntMotEncerrPenlFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenlSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Element 5, the last in this type's sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property tpEncerramento() As SByte
            Get
                Return Me.tpEncerramentoField
            End Get
            Set
                ' Stored before the event is raised, so listeners read the new value;
                ' tpEncerramentoSpecified is not changed by this setter.
                Me.tpEncerramentoField = value
                Me.RaisePropertyChanged("tpEncerramento")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence switch for tpEncerramento, excluded from the XML itself by XmlIgnore.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpEncerramentoSpecified() As Boolean
            Get
                Return Me.tpEncerramentoFieldSpecified
            End Get
            Set
                Me.tpEncerramentoFieldSpecified = value
                Me.RaisePropertyChanged("tpEncerramentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Notification event for this class; subscribers receive the property name string passed
        ''' by each setter.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by all setters of this class; the last copy of the same raise logic in this file.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Testing the local snapshot, not the field, is what keeps the check and the
            ' invocation consistent with each other.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
