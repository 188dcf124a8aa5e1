' Holds one condutorSuspensoED record that XmlSerializer reads from and writes to service
' messages. Each public property is backed by a private field and written as an unqualified
' element in a fixed order from 0 to 14. Every set raises PropertyChanged so bound views can
' refresh. Each value-type member except the Boolean flags cassacao and suspensao has a companion
' Specified flag that decides whether its element is written. Callers must set both a value and
' its flag for the value to be sent.
Option Strict On
Option Explicit On


Namespace GpnArquivoSistemaWS
    
    ''' <summary>
    ''' XmlType fixes the XML namespace of this type, and it must match the service's schema or
    ''' incoming elements will not be recognised; Serializable also allows runtime serialization of
    ''' the private fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arquivosistema.gpn.det.teltalix.com/")>  _
    Public Class condutorSuspensoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' cassacao has no Specified companion, so its value, False unless set, is always written.
        ''' </summary>
        Private cassacaoField As Boolean
        
        ''' <summary>
        ''' cnh defaults to 0, and that 0 is sent only if cnhSpecified is True, which is how a real
        ''' 0 is told apart from no value.
        ''' </summary>
        Private cnhField As Long
        
        ''' <summary>
        ''' XmlSerializer sets this to True when a cnh element is present in incoming XML and reads
        ''' it when writing to decide whether to emit cnh.
        ''' </summary>
        Private cnhFieldSpecified As Boolean
        
        Private codIndivField As Integer
        
        Private codIndivFieldSpecified As Boolean
        
        Private codMunicipioField As Integer
        
        Private codMunicipioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-type members such as dadosSessao and the strings need no Specified flag,
        ''' because XmlSerializer omits the element when the field is Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Date fields hold 1 January of year 1 until set; dtImpedimentoSpecified decides whether
        ''' that value is serialized.
        ''' </summary>
        Private dtImpedimentoField As Date
        
        Private dtImpedimentoFieldSpecified As Boolean
        
        Private dtValidadeCnhField As Date
        
        Private dtValidadeCnhFieldSpecified As Boolean
        
        Private dthGeracaoField As Date
        
        Private dthGeracaoFieldSpecified As Boolean
        
        Private enderecoField As String
        
        Private impMotivoField As String
        
        Private municipioField As String
        
        Private nomeField As String
        
        Private processosField As String
        
        ''' <summary>
        ''' Like cassacao, suspensao has no Specified flag and is always written.
        ''' </summary>
        Private suspensaoField As Boolean
        
        Private ufField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cassacao() As Boolean
            Get
                Return Me.cassacaoField
            End Get
            Set
                Me.cassacaoField = value
                ' Raised even when the new value equals the old one, since the setter makes no
                ' comparison.
                Me.RaisePropertyChanged("cassacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cnh() As Long
            Get
                Return Me.cnhField
            End Get
            Set
                ' Assigning cnh does not touch cnhSpecified: setting cnh to 123 while cnhSpecified
                ' stays False sends no cnh element at all.
                Me.cnhField = value
                Me.RaisePropertyChanged("cnh")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhSpecified() As Boolean
            Get
                Return Me.cnhFieldSpecified
            End Get
            Set
                ' Changing this flag alone changes what is serialized, and it raises its own
                ' PropertyChanged under the name cnhSpecified.
                Me.cnhFieldSpecified = value
                Me.RaisePropertyChanged("cnhSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codIndiv() As Integer
            Get
                Return Me.codIndivField
            End Get
            Set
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
                Me.codIndivFieldSpecified = value
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codMunicipio() As Integer
            Get
                Return Me.codMunicipioField
            End Get
            Set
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' The sessionED object is stored by reference, so later changes inside it raise no
                ' PropertyChanged here.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dtImpedimento() As Date
            Get
                Return Me.dtImpedimentoField
            End Get
            Set
                Me.dtImpedimentoField = value
                Me.RaisePropertyChanged("dtImpedimento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtImpedimentoSpecified() As Boolean
            Get
                Return Me.dtImpedimentoFieldSpecified
            End Get
            Set
                Me.dtImpedimentoFieldSpecified = value
                Me.RaisePropertyChanged("dtImpedimentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dtValidadeCnh() As Date
            Get
                Return Me.dtValidadeCnhField
            End Get
            Set
                Me.dtValidadeCnhField = value
                Me.RaisePropertyChanged("dtValidadeCnh")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtValidadeCnhSpecified() As Boolean
            Get
                Return Me.dtValidadeCnhFieldSpecified
            End Get
            Set
                Me.dtValidadeCnhFieldSpecified = value
                Me.RaisePropertyChanged("dtValidadeCnhSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dthGeracao() As Date
            Get
                Return Me.dthGeracaoField
            End Get
            Set
                Me.dthGeracaoField = value
                Me.RaisePropertyChanged("dthGeracao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthGeracaoSpecified() As Boolean
            Get
                Return Me.dthGeracaoFieldSpecified
            End Get
            Set
                Me.dthGeracaoFieldSpecified = value
                Me.RaisePropertyChanged("dthGeracaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property endereco() As String
            Get
                Return Me.enderecoField
            End Get
            Set
                ' An empty string is written as an empty element, while Nothing leaves the element
                ' out.
                Me.enderecoField = value
                Me.RaisePropertyChanged("endereco")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property impMotivo() As String
            Get
                Return Me.impMotivoField
            End Get
            Set
                Me.impMotivoField = value
                Me.RaisePropertyChanged("impMotivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property municipio() As String
            Get
                Return Me.municipioField
            End Get
            Set
                Me.municipioField = value
                Me.RaisePropertyChanged("municipio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property processos() As String
            Get
                Return Me.processosField
            End Get
            Set
                Me.processosField = value
                Me.RaisePropertyChanged("processos")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property suspensao() As Boolean
            Get
                Return Me.suspensaoField
            End Get
            Set
                Me.suspensaoField = value
                Me.RaisePropertyChanged("suspensao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property uf() As String
            Get
                Return Me.ufField
            End Get
            Set
                ' uf is last, at Order 14; because XmlSerializer requires Order on every element
                ' once any member uses it, a new property needs its own Order value, and the
                ' sequence must match what the service expects.
                Me.ufField = value
                Me.RaisePropertyChanged("uf")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter passes its property name as a literal string, so renaming a property
        ''' without changing that string leaves listeners watching the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously on the setter's thread, including while XmlSerializer
            ' fills the object from an incoming message.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
