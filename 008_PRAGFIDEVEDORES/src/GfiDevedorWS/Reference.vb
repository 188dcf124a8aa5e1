' Declares XML-serializable data classes for a debtor-related service namespace. devedorED bundles
' a controlePropriedadesOrg, a sessionED, a list of tpDebitoED items, and name and number values.
' controlePropriedadesOrg holds paired Inc and Atu dates, IP strings, organization strings and
' user numbers. lista pairs a devedorED with a propriedadesLista. Each class stores values in
' private fields, writes them as ordered, unqualified XML elements, and raises PropertyChanged
' from every setter. Value-type members that may be absent have Specified companions, which
' XmlSerializer consults when writing and sets when reading.
Option Strict On
Option Explicit On


Namespace GfiDevedorWS
    
    ''' <summary>
    ''' Seven serialized members in Order 0 to 6. Nested objects and the array are written only when
    ''' not Nothing. nroCpfCgc, nroIntDevedor and tpPessoa are written only when their Specified
    ''' flags are True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://devedor.gfi.det.example/")>  _
    Public Class devedorED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Backing array for listaTpDebitoED. It is stored by reference, so later edits to its
        ''' items reach the wire without raising PropertyChanged.
        ''' </summary>
        Private listaTpDebitoEDField() As tpDebitoED
        
        Private nomeField As String
        
        ''' <summary>
        ''' Held as Long, so values wider than Integer fit. Example: 12345678901 exceeds
        ''' 2,147,483,647 and still round-trips. Being numeric, leading zeros are not kept: "01234"
        ''' reads back as 1234.
        ''' </summary>
        Private nroCpfCgcField As Long
        
        Private nroCpfCgcFieldSpecified As Boolean
        
        Private nroIntDevedorField As Integer
        
        Private nroIntDevedorFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte maps to the XML byte type, with a range of -128 to 127. An incoming value outside
        ''' that range makes deserialization fail.
        ''' </summary>
        Private tpPessoaField As SByte
        
        Private tpPessoaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested element written first, Order 0. When it is Nothing, no element appears.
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
        
        ''' <summary>
        ''' Each array item becomes its own repeated listaTpDebitoED element, with no wrapper.
        ''' IsNullable writes a Nothing item as an element marked xsi:nil, while a Nothing array
        ''' writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaTpDebitoED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property listaTpDebitoED() As tpDebitoED()
            Get
                Return Me.listaTpDebitoEDField
            End Get
            Set
                Me.listaTpDebitoEDField = value
                Me.RaisePropertyChanged("listaTpDebitoED")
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
        
        ''' <summary>
        ''' Has no effect on the wire unless nroCpfCgcSpecified is also set True. Example: assigning
        ''' 123 alone sends no nroCpfCgc element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroCpfCgc() As Long
            Get
                Return Me.nroCpfCgcField
            End Get
            Set
                Me.nroCpfCgcField = value
                Me.RaisePropertyChanged("nroCpfCgc")
            End Set
        End Property
        
        ''' <summary>
        ''' Kept off the wire by XmlIgnore. XmlSerializer links it to nroCpfCgc only by the name
        ''' suffix "Specified", so both names must change together.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroCpfCgcSpecified() As Boolean
            Get
                Return Me.nroCpfCgcFieldSpecified
            End Get
            Set
                Me.nroCpfCgcFieldSpecified = value
                Me.RaisePropertyChanged("nroCpfCgcSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Like nroCpfCgc, it is sent only when its Specified flag is True. A receiver then cannot
        ''' tell 0 from absent unless the flag is checked.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntDevedor() As Integer
            Get
                Return Me.nroIntDevedorField
            End Get
            Set
                Me.nroIntDevedorField = value
                Me.RaisePropertyChanged("nroIntDevedor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDevedorSpecified() As Boolean
            Get
                Return Me.nroIntDevedorFieldSpecified
            End Get
            Set
                Me.nroIntDevedorFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDevedorSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Sent only when tpPessoaSpecified is True, otherwise the element is omitted even for
        ''' nonzero values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property tpPessoa() As SByte
            Get
                Return Me.tpPessoaField
            End Get
            Set
                Me.tpPessoaField = value
                Me.RaisePropertyChanged("tpPessoa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpPessoaSpecified() As Boolean
            Get
                Return Me.tpPessoaFieldSpecified
            End Get
            Set
                Me.tpPessoaFieldSpecified = value
                Me.RaisePropertyChanged("tpPessoaSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Eight members in Order 0 to 7, forming pairs with Inc and Atu suffixes. The two dates and
    ''' two user numbers need their Specified flags set to be written. The IP and organization
    ''' strings are written whenever they are not Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://devedor.gfi.det.example/")>  _
    Public Class controlePropriedadesOrg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Defaults to Date.MinValue. It is written only when ctrDthAtuSpecified is True, so an
        ''' unset date is never sent as that minimum value.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Strings need no Specified flag: Nothing omits the element, and an empty string writes an
        ''' empty element.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' Long, like ctrUsuInc. Both are sent only when their Specified flags are True.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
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
        ''' XmlIgnore keeps this flag off the wire. The serializer sets it True on reading when
        ''' ctrDthAtu is present, so callers can tell a missing date from Date.MinValue.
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
        ''' Order 1, directly after ctrDthAtu. Its presence is governed by ctrDthIncSpecified, not
        ''' by the date value.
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
        ''' A value assigned here is dropped from outgoing XML unless ctrUsuAtuSpecified is also set
        ''' True.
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
        ''' Must be set True together with ctrUsuInc for the user number to be written.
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
        
        ''' <summary>
        ''' Lets listeners react to each property assignment by name. The setters raise it even when
        ''' the value is unchanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handlers are attached. The string must match the
        ''' property name exactly, or bound listeners will not refresh.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as the lista type of the deposit namespace, but arg0 is a devedorED and the type
    ''' belongs to a different XML namespace, so the two do not interchange.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://devedor.gfi.det.example/")>  _
    Public Class lista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' First element, Order 0. It is held by reference, so the caller's devedorED is serialized
        ''' as it stands at send time.
        ''' </summary>
        Private arg0Field As devedorED
        
        Private arg1Field As propriedadesLista
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As devedorED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raised after the new reference is stored. Changes made inside the referenced
                ' devedorED fire that object's own PropertyChanged, not this one's.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same notification helper as the other classes. Protected, so subclasses can signal
        ''' changes of members they add.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
