' Defines the data types a web service exchanges through XmlSerializer: a record type
' (enderecoAlternativoED) with a nested controlePropriedadesOrg block, list parameters
' (propriedadesLista holding ordem entries), and request and response wrappers (lista,
' listaEnderecos, altera, alteraResponse, desativaResponse) that carry them. A caller fills a
' wrapper, and the serializer writes its members as child elements in the sequence given by each
' Order value; reading reverses this. Integer, Long and Date members are written only when their
' paired Specified flag is True. Every property setter stores the value and then raises
' PropertyChanged with the property's name. Instances share no state; they only hold references to
' one another.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnEnderecoAlternativoWS
    
    ''' <summary>
    ''' Record carried by every wrapper type in this namespace. Its eleven serialized members use
    ''' Order 0 to 10. XmlSerializer requires every serialized member of a type to have an Order
    ''' once any member has one, so a new property needs its own Order that does not collide with
    ''' the existing ones.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://enderecoalternativo.gpn.det.teltalix.com/")>  _
    Public Class enderecoAlternativoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' An Integer can never be Nothing, so cepFieldSpecified is what records whether a cep
        ''' element is present in the XML.
        ''' </summary>
        Private cepField As Integer
        
        ''' <summary>
        ''' Paired with cepField by the XmlSerializer Specified naming rule. False means no cep
        ''' element is written, and after a read it means none was found.
        ''' </summary>
        Private cepFieldSpecified As Boolean
        
        ''' <summary>
        ''' Like cepField, this value is sent only when its Specified flag is True.
        ''' </summary>
        Private codIndivField As Integer
        
        Private codIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-type members such as this one and the strings need no Specified flag, because
        ''' leaving them as Nothing omits the element.
        ''' </summary>
        Private controleField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private enderecoField As String
        
        Private indAtivoField As String
        
        Private municipioField As String
        
        Private nomeField As String
        
        ''' <summary>
        ''' Integer value paired with nroIntEnderecoAlternativoFieldSpecified, under the same
        ''' presence rule as cepField.
        ''' </summary>
        Private nroIntEnderecoAlternativoField As Integer
        
        Private nroIntEnderecoAlternativoFieldSpecified As Boolean
        
        Private txtJustificativaField As String
        
        Private ufField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cep() As Integer
            Get
                Return Me.cepField
            End Get
            Set
                ' Setting cep does not set cepSpecified. Assigning cep = 12345 while cepSpecified
                ' stays False produces XML with no cep element, so the value is dropped.
                Me.cepField = value
                ' The literal must match the property name exactly, because listeners compare
                ' against it. Renaming the property means editing this string as well.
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
                ' XmlIgnore keeps the flag itself out of the XML. The serializer only reads it to
                ' decide whether to write cep, and sets it True when it reads a cep element.
                Me.cepFieldSpecified = value
                Me.RaisePropertyChanged("cepSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codIndiv() As Integer
            Get
                Return Me.codIndivField
            End Get
            Set
                ' As with cep, this value reaches the XML only if codIndivSpecified is also set to
                ' True.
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
                ' Raised separately from the codIndiv notification, so setting both a value and
                ' its flag produces two events.
                Me.codIndivFieldSpecified = value
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property controle() As controlePropriedadesOrg
            Get
                Return Me.controleField
            End Get
            Set
                ' Replaces the nested block by reference. Later changes made inside that
                ' controlePropriedadesOrg raise its own PropertyChanged event, not this object's.
                Me.controleField = value
                Me.RaisePropertyChanged("controle")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Written as the element at Order 3; Nothing leaves the element out entirely.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property endereco() As String
            Get
                Return Me.enderecoField
            End Get
            Set
                ' An empty string still produces an empty endereco element, while Nothing produces
                ' none, so the two cases differ in the XML.
                Me.enderecoField = value
                Me.RaisePropertyChanged("endereco")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                ' Any string is accepted here; no values are checked or restricted by this class.
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property municipio() As String
            Get
                Return Me.municipioField
            End Get
            Set
                ' Same string rule as endereco: empty writes an empty element, Nothing writes
                ' nothing.
                Me.municipioField = value
                Me.RaisePropertyChanged("municipio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntEnderecoAlternativo() As Integer
            Get
                Return Me.nroIntEnderecoAlternativoField
            End Get
            Set
                ' Needs nroIntEnderecoAlternativoSpecified set to True to be sent; otherwise the
                ' number is omitted even when it is nonzero.
                Me.nroIntEnderecoAlternativoField = value
                Me.RaisePropertyChanged("nroIntEnderecoAlternativo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEnderecoAlternativoSpecified() As Boolean
            Get
                Return Me.nroIntEnderecoAlternativoFieldSpecified
            End Get
            Set
                ' Set True by the serializer when a response contains the element, which lets a
                ' reader tell a received 0 from an absent value.
                Me.nroIntEnderecoAlternativoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEnderecoAlternativoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property txtJustificativa() As String
            Get
                Return Me.txtJustificativaField
            End Get
            Set
                ' Written at Order 9, just before uf, whenever it is not Nothing.
                Me.txtJustificativaField = value
                Me.RaisePropertyChanged("txtJustificativa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property uf() As String
            Get
                Return Me.ufField
            End Get
            Set
                ' The final element of the record, at Order 10.
                Me.ufField = value
                Me.RaisePropertyChanged("uf")
            End Set
        End Property
        
        ''' <summary>
        ''' With no subscribers attached, RaiseEvent does nothing, so instances work without any
        ''' listener.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called after the field is stored, on every set, including when the new value equals the
        ''' old one. It is Protected so derived types can announce their own properties through the
        ''' same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://enderecoalternativo.gpn.det.teltalix.com/")>  _
    Public Class controlePropriedadesOrg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' First of the eight serialized members of controlePropriedadesOrg, carried as the
        ''' controle element of enderecoAlternativoED. The two Date and two Long members each have a
        ''' Specified flag; the four strings do not.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        ''' <summary>
        ''' Presence flag for ctrDthAtuField under the Specified naming rule.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' A Long cannot be Nothing, so ctrUsuAtuFieldSpecified decides whether it is sent.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                ' Written as an xs:dateTime element only when ctrDthAtuSpecified is True, so the
                ' default Date left in an unset field is not sent unless the flag is raised.
                Me.ctrDthAtuField = value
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
                ' XmlIgnore keeps this flag out of the XML; it only gates ctrDthAtu.
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                ' Same rule as ctrDthAtu: nothing is sent unless ctrDthIncSpecified is True.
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
                ' Filled by the serializer on read when a ctrDthInc element is found.
                Me.ctrDthIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthIncSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                ' Strings in this block need no flag; Nothing omits the element and an empty
                ' string writes an empty one.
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
                ' Written at Order 3, after ctrNroIpAtu.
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
                ' Written at Order 4 whenever it is not Nothing.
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
                ' Sent only with ctrUsuAtuSpecified True. For example, 42 with the flag False
                ' yields no ctrUsuAtu element.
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
                ' Separate event from the ctrUsuAtu notification.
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
                ' Last serialized member of the block, at Order 7, and it is also gated by its
                ' Specified flag.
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
                ' Flag for ctrUsuInc. Both the flag and the value must be set for the number to
                ' reach the XML.
                Me.ctrUsuIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners of this block are separate from listeners of any enderecoAlternativoED that
        ''' holds it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raised on every set, after the field changes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://enderecoalternativo.gpn.det.teltalix.com/")>  _
    Public Class lista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' lista and listaEnderecos have the same shape: an enderecoAlternativoED at Order 0 and a
        ''' propriedadesLista at Order 1. They differ only in type name.
        ''' </summary>
        Private arg0Field As enderecoAlternativoED
        
        ''' <summary>
        ''' Written after arg0, at Order 1.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As enderecoAlternativoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Nothing leaves the arg0 element out of the request.
                Me.arg0Field = value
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
                ' Nothing leaves the arg1 element out, so no ordering or count values are sent.
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        ''' <summary>
        ''' Each wrapper instance has its own event and its own subscribers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the change event for arg0 and arg1 with their names passed as literal strings.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://enderecoalternativo.gpn.det.teltalix.com/")>  _
    Public Class propriedadesLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each array entry is written as its own repeated ordenacao element, in array order, with
        ''' no enclosing wrapper element.
        ''' </summary>
        Private ordenacaoField() As ordem
        
        ''' <summary>
        ''' An Integer with no Specified flag, so it is always written: 0 when never assigned.
        ''' </summary>
        Private primeiroField As Integer
        
        ''' <summary>
        ''' Also always written, as 0 when unset.
        ''' </summary>
        Private quantidadeField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                Return Me.ordenacaoField
            End Get
            Set
                ' Because IsNullable is True, a Nothing entry inside the array is written as an
                ' ordenacao element marked xsi:nil rather than skipped. An array that is itself
                ' Nothing writes no ordenacao elements at all.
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
                ' Assigning primeiro = 0 produces the same XML as never assigning it.
                Me.primeiroField = value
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
                ' No range check is made; negative values are serialized as given.
                Me.quantidadeField = value
                Me.RaisePropertyChanged("quantidade")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised for ordenacao only when the array reference is replaced, not when an element
        ''' inside the array changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by the three setters of this class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://enderecoalternativo.gpn.det.teltalix.com/")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Boolean with no Specified flag, so it is always written. An ordem that never had this
        ''' set serializes as false.
        ''' </summary>
        Private crescenteField As Boolean
        
        ''' <summary>
        ''' The string is sent as given; nothing here checks it against any member name.
        ''' </summary>
        Private propriedadeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property crescente() As Boolean
            Get
                Return Me.crescenteField
            End Get
            Set
                ' Written first, at Order 0, before propriedade.
                Me.crescenteField = value
                Me.RaisePropertyChanged("crescente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property propriedade() As String
            Get
                Return Me.propriedadeField
            End Get
            Set
                ' Nothing omits the propriedade element while crescente is still written.
                Me.propriedadeField = value
                Me.RaisePropertyChanged("propriedade")
            End Set
        End Property
        
        ''' <summary>
        ''' Each ordem in an ordenacao array raises its own event; the containing propriedadesLista
        ''' is not notified.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raised after the field is stored.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://enderecoalternativo.gpn.det.teltalix.com/")>  _
    Public Class listaEnderecos
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same layout as lista: the record at Order 0 and the list parameters at Order 1.
        ''' </summary>
        Private arg0Field As enderecoAlternativoED
        
        ''' <summary>
        ''' Nothing omits the arg1 element from the request.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As enderecoAlternativoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Replaces the record reference and notifies with the name arg0.
                Me.arg0Field = value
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
                ' Replaces the parameters reference and notifies with the name arg1.
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        ''' <summary>
        ''' Separate from the event declared in lista despite the identical shape.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raised on every set of arg0 or arg1.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://enderecoalternativo.gpn.det.teltalix.com/")>  _
    Public Class alteraResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the record sent back by the service. The property is written as [return] because
        ''' return is a reserved word in Visual Basic, while the XML element is still named return.
        ''' </summary>
        Private returnField As enderecoAlternativoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As enderecoAlternativoED
            Get
                Return Me.returnField
            End Get
            Set
                ' The event uses the bare name return, without brackets, which matches the
                ' property name that reflection reports.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners receive the name return when the result is replaced.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raised after returnField is stored.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://enderecoalternativo.gpn.det.teltalix.com/")>  _
    Public Class altera
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The sole argument of the altera request, written as the only child element, at Order 0.
        ''' </summary>
        Private arg0Field As enderecoAlternativoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As enderecoAlternativoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Nothing sends a request with no arg0 element.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers are notified only when arg0 is replaced.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raised for arg0 with its name as a literal string.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://enderecoalternativo.gpn.det.teltalix.com/")>  _
    Public Class desativaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The record sent back in a desativaResponse, laid out like the one in alteraResponse.
        ''' </summary>
        Private returnField As enderecoAlternativoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As enderecoAlternativoED
            Get
                Return Me.returnField
            End Get
            Set
                ' Stores the result and then notifies with the name return.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        ''' <summary>
        ''' Separate from the event declared in alteraResponse.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raised on every set of [return], even if the reference is unchanged.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
