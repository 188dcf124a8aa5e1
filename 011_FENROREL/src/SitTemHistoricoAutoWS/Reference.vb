' Defines the data objects that XmlSerializer writes to and reads from a remote web service's
' messages, each one raising PropertyChanged on every property set. sitTemHistoricoAutoED holds
' one record and points to a controlePropriedadesOrg for a block of control values.
' sitTemHistoricoAutoPesqED extends it with an array of records and a propListaED, so one message
' can carry a record's own fields and a list together. The serializer reads and writes each
' property in its Order and uses the paired Specified flags to decide whether each value-type
' member appears in the XML at all.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SitTemHistoricoAutoWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class sitTemHistoricoAutoPesqED
        Inherits FENROREL.SitTemHistoricoAutoWS.sitTemHistoricoAutoED
        
        ''' <summary>
        ''' lista is written as repeated sibling lista elements with no wrapping element, because it
        ''' uses XmlElement rather than XmlArray. IsNullable true makes a Nothing entry in the array
        ''' appear as an empty element marked xsi:nil. The Order numbers here restart at 0 because
        ''' the serializer writes the base class's elements first and these two after them.
        ''' </summary>
        Private listaField() As FENROREL.SitTemHistoricoAutoWS.sitTemHistoricoAutoED
        
        ''' <summary>
        ''' Not marked nullable, so when this is Nothing the propListaED element is left out of the
        ''' XML instead of being written as nil.
        ''' </summary>
        Private propListaEDField As FENROREL.SitTemHistoricoAutoWS.propListaED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property lista() As FENROREL.SitTemHistoricoAutoWS.sitTemHistoricoAutoED()
            Get
                Return Me.listaField
            End Get
            Set
                ' Stores the array reference itself. Changing elements of that array later raises
                ' no notification; only assigning a new array does.
                Me.listaField = value
                ' RaisePropertyChanged is the Protected helper inherited from
                ' sitTemHistoricoAutoED. This class declares no event of its own, so listeners on
                ' the base event also hear changes to lista and propListaED.
                Me.RaisePropertyChanged("lista")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property propListaED() As FENROREL.SitTemHistoricoAutoWS.propListaED
            Get
                Return Me.propListaEDField
            End Get
            Set
                Me.propListaEDField = value
                Me.RaisePropertyChanged("propListaED")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sit.teltalix.com"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FENROREL.SitTemHistoricoAutoWS.sitTemHistoricoAutoPesqED))>  _
    Public Class sitTemHistoricoAutoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' XmlInclude on this class lets XmlSerializer accept a sitTemHistoricoAutoPesqED wherever
        ''' this type is declared and mark it with xsi:type. Without it, serializing the derived
        ''' object through a member typed as the base would fail. The two classes are also bound to
        ''' different XML type namespaces.
        ''' </summary>
        Private chInternaTpHistField As String
        
        ''' <summary>
        ''' The setter stores the reference it is given, so a controlePropriedadesOrg assigned to
        ''' two records is shared, and a change made through one record shows in the other.
        ''' </summary>
        Private controlePropriedadesField As FENROREL.SitTemHistoricoAutoWS.controlePropriedadesOrg
        
        Private dadosSessaoField As FENROREL.SitTemHistoricoAutoWS.sessionED
        
        Private descricaoField As String
        
        Private nroIntAutoField As Long
        
        ''' <summary>
        ''' Each value-type member (nroIntAuto, nroIntTpHist, seqHist) pairs with a Specified flag.
        ''' When writing, the element is emitted only while the flag is True; when reading, the flag
        ''' becomes True if the element was present. For example, nroIntAuto = 42 with
        ''' nroIntAutoSpecified left False sends no nroIntAuto element at all.
        ''' </summary>
        Private nroIntAutoFieldSpecified As Boolean
        
        Private nroIntTpHistField As Long
        
        Private nroIntTpHistFieldSpecified As Boolean
        
        ''' <summary>
        ''' Being a Short, seqHist holds only -32768 to 32767. A larger number in incoming XML makes
        ''' deserialization fail instead of wrapping around.
        ''' </summary>
        Private seqHistField As Short
        
        Private seqHistFieldSpecified As Boolean
        
        ''' <summary>
        ''' String members have no Specified flag. A Nothing value omits the element, while an empty
        ''' string writes an empty element, so the service receives the two cases differently.
        ''' </summary>
        Private txtHistField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property chInternaTpHist() As String
            Get
                Return Me.chInternaTpHistField
            End Get
            Set
                Me.chInternaTpHistField = value
                Me.RaisePropertyChanged("chInternaTpHist")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property controlePropriedades() As FENROREL.SitTemHistoricoAutoWS.controlePropriedadesOrg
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
        Public Property dadosSessao() As FENROREL.SitTemHistoricoAutoWS.sessionED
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntAuto() As Long
            Get
                Return Me.nroIntAutoField
            End Get
            Set
                ' Setting this value does not touch nroIntAutoSpecified. Callers must set both, or
                ' the number is silently left out of the message.
                Me.nroIntAutoField = value
                Me.RaisePropertyChanged("nroIntAuto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAutoSpecified() As Boolean
            Get
                Return Me.nroIntAutoFieldSpecified
            End Get
            Set
                ' The flag's setter also raises PropertyChanged, under the flag's own name, so
                ' setting a value and its flag produces two notifications.
                Me.nroIntAutoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAutoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntTpHist() As Long
            Get
                Return Me.nroIntTpHistField
            End Get
            Set
                Me.nroIntTpHistField = value
                Me.RaisePropertyChanged("nroIntTpHist")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpHistSpecified() As Boolean
            Get
                Return Me.nroIntTpHistFieldSpecified
            End Get
            Set
                Me.nroIntTpHistFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpHistSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property seqHist() As Short
            Get
                Return Me.seqHistField
            End Get
            Set
                Me.seqHistField = value
                Me.RaisePropertyChanged("seqHist")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqHistSpecified() As Boolean
            Get
                Return Me.seqHistFieldSpecified
            End Get
            Set
                Me.seqHistFieldSpecified = value
                Me.RaisePropertyChanged("seqHistSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property txtHist() As String
            Get
                Return Me.txtHistField
            End Get
            Set
                Me.txtHistField = value
                Me.RaisePropertyChanged("txtHist")
            End Set
        End Property
        
        ''' <summary>
        ''' This event is shared with the derived list class. RaiseEvent does nothing when no
        ''' handler is attached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so sitTemHistoricoAutoPesqED can notify through the same event. It fires on
        ''' every assignment, even one that repeats the value already held. It also fires while
        ''' XmlSerializer fills in a fresh object, before any handler can have been attached to it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class controlePropriedadesOrg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The four value-type properties here (ctrDthAtu, ctrDthInc, ctrUsuAtu and ctrUsuInc) each
        ''' pair with a Specified flag, as in the record class. The four string properties have no
        ''' flag and are omitted from the XML when Nothing.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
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
                ' Until ctrDthAtuSpecified is True, the Date held here stays out of the XML, so
                ' the type's default value is never sent as if it were a real date.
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
                ' Same rule as ctrDthAtu: the value is written only once ctrDthIncSpecified is set
                ' to True.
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
                ' Incoming text outside the Long range fails deserialization. When writing, this
                ' value is sent only while ctrUsuAtuSpecified is True.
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
                Me.ctrUsuIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This class has its own event and helper because it does not derive from
        ''' sitTemHistoricoAutoED. A handler on a record's PropertyChanged therefore hears nothing
        ''' when a field inside its controlePropriedades object changes; it hears only when that
        ''' object is replaced.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raised from every setter, each Specified flag included, under the property's own name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
