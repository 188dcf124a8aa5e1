' Defines the XML-serializable message and record types exchanged with a reavaliacoes web service.
' reavalia443ED is the shared record, and it nests one controlePropriedadesOrg block of two dates,
' four strings and two longs. liberaBloqueiosCondutor, ajustaDatasBloqueiosCondutor and
' atualizaTabelaReavalia443Online each wrap one reavalia443ED as arg0 for sending. The two
' matching non-empty responses hand one back as return, while
' atualizaTabelaReavalia443OnlineResponse, init and initResponse carry no members. Every
' value-typed member is paired with a Specified flag that the serializer reads to decide whether
' the element is written, so a caller must set both.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnReavaliacoesWS
    
    ''' <summary>
    ''' The record shared by every request and response in this namespace. XmlSerializer writes its
    ''' ten elements in the Order values 0 to 9 and reads them back in that order. Because Order is
    ''' used on one member, it has to appear on every serialized member, so any new property needs
    ''' its own Order. Form Unqualified means the child elements carry no namespace, even though the
    ''' type sits in the service namespace given in XmlType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://reavaliacoes.gpn.det.teltalix.com/")>  _
    Public Class reavalia443ED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds 0 both on a new object and after reading a message that lacked the element; only
        ''' codIndivFieldSpecified tells those cases apart.
        ''' </summary>
        Private codIndivField As Long
        
        ''' <summary>
        ''' XmlSerializer pairs this flag with codIndiv by the naming pattern of the public property
        ''' codIndivSpecified. When false, codIndiv is left out of the output. When the element is
        ''' present on input, it is set to true.
        ''' </summary>
        Private codIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed member with no Specified partner: a Nothing value leaves the element
        ''' out, and an absent element leaves it Nothing after reading.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' Like controlePropriedadesField, this has no Specified partner, so whether it is sent
        ''' depends only on whether it is Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Strings need no Specified flag. Nothing omits the element, while an empty string is
        ''' written as an empty element, so the receiver can tell the two apart.
        ''' </summary>
        Private descricaoSituacaoField As String
        
        ''' <summary>
        ''' Serialized as an int element; it is only written when hmsTransFieldSpecified is true.
        ''' </summary>
        Private hmsTransField As Integer
        
        Private hmsTransFieldSpecified As Boolean
        
        Private nomeCondutorField As String
        
        ''' <summary>
        ''' Integer paired with nroIntReavaliaFieldSpecified; a value of 0 with the flag true is
        ''' sent as an explicit 0, while the flag false sends nothing.
        ''' </summary>
        Private nroIntReavaliaField As Integer
        
        Private nroIntReavaliaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long member; registroFieldSpecified decides whether it goes out on the wire.
        ''' </summary>
        Private registroField As Long
        
        Private registroFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer member gated by samdTransFieldSpecified in the same way as hmsTrans.
        ''' </summary>
        Private samdTransField As Integer
        
        Private samdTransFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer gated by situacaoFieldSpecified. descricaoSituacao is a separate, ungated
        ''' string, so either can travel without the other.
        ''' </summary>
        Private situacaoField As Integer
        
        Private situacaoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codIndiv() As Long
            Get
                Return Me.codIndivField
            End Get
            Set
                ' Assigning the value leaves codIndivSpecified unchanged. For example, codIndiv =
                ' 123 with codIndivSpecified still False serializes with no codIndiv element at
                ' all.
                Me.codIndivField = value
                ' Raised on every assignment, even when the new value equals the old one, and also
                ' while XmlSerializer fills the object during reading.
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
                ' The flag only gates output; setting it to False keeps the stored codIndiv value,
                ' which reappears on the wire once the flag is True again.
                Me.codIndivFieldSpecified = value
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                ' Replaces the whole nested block reference; changes made later inside that block
                ' raise its own PropertyChanged, not this object's.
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
                ' Stores the reference as given, so the caller and this record point at the same
                ' sessionED object afterwards.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property descricaoSituacao() As String
            Get
                Return Me.descricaoSituacaoField
            End Get
            Set
                ' Any string, including Nothing, is accepted here, with no length or content
                ' check.
                Me.descricaoSituacaoField = value
                Me.RaisePropertyChanged("descricaoSituacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property hmsTrans() As Integer
            Get
                Return Me.hmsTransField
            End Get
            Set
                ' No range check is made; any Integer is stored and, when hmsTransSpecified is
                ' True, written as is.
                Me.hmsTransField = value
                Me.RaisePropertyChanged("hmsTrans")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property hmsTransSpecified() As Boolean
            Get
                Return Me.hmsTransFieldSpecified
            End Get
            Set
                ' Must be set to True alongside hmsTrans for the value to be sent.
                Me.hmsTransFieldSpecified = value
                Me.RaisePropertyChanged("hmsTransSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nomeCondutor() As String
            Get
                Return Me.nomeCondutorField
            End Get
            Set
                Me.nomeCondutorField = value
                Me.RaisePropertyChanged("nomeCondutor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntReavalia() As Integer
            Get
                Return Me.nroIntReavaliaField
            End Get
            Set
                ' Sending a value requires nroIntReavaliaSpecified to be True as well; this setter
                ' does not set it.
                Me.nroIntReavaliaField = value
                Me.RaisePropertyChanged("nroIntReavalia")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntReavaliaSpecified() As Boolean
            Get
                Return Me.nroIntReavaliaFieldSpecified
            End Get
            Set
                ' After deserialization this is True only if the nroIntReavalia element was
                ' present.
                Me.nroIntReavaliaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntReavaliaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property registro() As Long
            Get
                Return Me.registroField
            End Get
            Set
                ' As with the other gated members, registroSpecified is not touched here.
                Me.registroField = value
                Me.RaisePropertyChanged("registro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property registroSpecified() As Boolean
            Get
                Return Me.registroFieldSpecified
            End Get
            Set
                ' Controls output of registro only; it has no effect on reading, where the
                ' serializer sets it itself.
                Me.registroFieldSpecified = value
                Me.RaisePropertyChanged("registroSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property samdTrans() As Integer
            Get
                Return Me.samdTransField
            End Get
            Set
                ' Stored without validation; emitted only alongside samdTransSpecified = True.
                Me.samdTransField = value
                Me.RaisePropertyChanged("samdTrans")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdTransSpecified() As Boolean
            Get
                Return Me.samdTransFieldSpecified
            End Get
            Set
                ' Independent of samdTrans, so the value and the flag can get out of step if only
                ' one is assigned.
                Me.samdTransFieldSpecified = value
                Me.RaisePropertyChanged("samdTransSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property situacao() As Integer
            Get
                Return Me.situacaoField
            End Get
            Set
                ' Does not update descricaoSituacao or situacaoSpecified; each is set separately.
                Me.situacaoField = value
                Me.RaisePropertyChanged("situacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property situacaoSpecified() As Boolean
            Get
                Return Me.situacaoFieldSpecified
            End Get
            Set
                ' Set to True by the serializer when a situacao element is read, and left False
                ' when it is absent.
                Me.situacaoFieldSpecified = value
                Me.RaisePropertyChanged("situacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Satisfies INotifyPropertyChanged so binding code can observe edits. The setters above
        ''' report names that match the property names, including those of the Specified flags.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by all setters as the single point that fires PropertyChanged. It is Protected so
        ''' a subclass can also report changes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' VB's RaiseEvent does nothing when no handler is attached, so no null check is
            ' needed. Handlers run synchronously on the thread that performed the set.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://reavaliacoes.gpn.det.teltalix.com/")>  _
    Public Class controlePropriedadesOrg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Date value that is written only when ctrDthAtuFieldSpecified is true; otherwise it stays
        ''' at Date's default.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        ''' <summary>
        ''' Specified partner for ctrDthAtuField, following the same naming pattern the serializer
        ''' uses for codIndiv.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Second date in the block, gated by ctrDthIncFieldSpecified independently of
        ''' ctrDthAtuField.
        ''' </summary>
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' The four strings in this block have no Specified flags; Nothing omits each element.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' Long written only when ctrUsuAtuFieldSpecified is true.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long written only when ctrUsuIncFieldSpecified is true.
        ''' </summary>
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                ' Setting the date alone does not send it; ctrDthAtuSpecified must also be True.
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
                ' Independent of the stored date value, which survives the flag being toggled off
                ' and on.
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
                ' As with ctrDthAtu, the paired Specified flag must be set separately.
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
                ' Set to True by the serializer when a ctrDthInc element is read.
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
                ' Accepted as given; no address format is checked.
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
                ' Stored unchanged; Nothing removes the element from the output.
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
                ' No validation; an empty string is still written as an element.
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
                ' Same rule as ctrOrgAtu: only Nothing suppresses the element.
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
                ' Does not set ctrUsuAtuSpecified, so 0 or any other value is dropped on output
                ' until that flag is True.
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
                ' Gates only ctrUsuAtu; the other long in this block has its own flag.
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
                ' Stored without range checks; the whole Long range is accepted.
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
                ' Must be True for ctrUsuInc to appear in the XML.
                Me.ctrUsuIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by each setter in this block. A holder such as reavalia443ED does not forward it,
        ''' so listeners must subscribe to this object directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Single raising point shared by this block's setters, matching the one in reavalia443ED.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Safe with no subscribers, because RaiseEvent skips the call when the handler list is
            ' empty.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://reavaliacoes.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class liberaBloqueiosCondutorResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Receives the record read from the response element named return. It is Nothing if the
        ''' response carried no such element.
        ''' </summary>
        Private returnField As reavalia443ED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As reavalia443ED
            Get
                ' Callers should check for Nothing before reading fields of the returned record.
                Return Me.returnField
            End Get
            Set
                ' Usually assigned by the serializer while reading a response rather than by
                ' application code.
                Me.returnField = value
                ' The name passed is the unbracketed return, since the brackets only escape the VB
                ' keyword in the property declaration.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        ''' <summary>
        ''' Fires only when return is reassigned, not when fields of the returned record change.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' No handler is called when none is attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://reavaliacoes.gpn.det.teltalix.com/")>  _
    Public Class liberaBloqueiosCondutor
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The single record sent with this request; left Nothing, the request element is written
        ''' with no arg0 child.
        ''' </summary>
        Private arg0Field As reavalia443ED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As reavalia443ED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Holds the caller's object by reference, so edits made to it before serialization
                ' still show up in the sent XML.
                Me.arg0Field = value
                ' Reports the same name as the property, as the other wrappers do.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Fires only when arg0 is reassigned, not when the wrapped record is edited.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Does nothing when no handler is attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://reavaliacoes.gpn.det.teltalix.com/")>  _
    Public Class atualizaTabelaReavalia443OnlineResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This response has no members, so nothing in it ever calls RaisePropertyChanged; it only
        ''' gives the empty reply element a type.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Unreachable from this class's own code, since it has no setters.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://reavaliacoes.gpn.det.teltalix.com/")>  _
    Public Class atualizaTabelaReavalia443Online
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same shape as liberaBloqueiosCondutor.arg0: one reavalia443ED reference, left out of the
        ''' XML when Nothing.
        ''' </summary>
        Private arg0Field As reavalia443ED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As reavalia443ED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The caller fills the record, including its Specified flags, before assigning it
                ' here.
                Me.arg0Field = value
                ' Named arg0 to match the element name the property serializes to.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://reavaliacoes.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ajustaDatasBloqueiosCondutorResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The record read back for this request; Nothing when the reply omits it.
        ''' </summary>
        Private returnField As reavalia443ED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As reavalia443ED
            Get
                Return Me.returnField
            End Get
            Set
                ' The name string return passed to the change event is unbracketed, as in
                ' liberaBloqueiosCondutorResponse.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised only on reassignment of return.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://reavaliacoes.gpn.det.teltalix.com/")>  _
    Public Class ajustaDatasBloqueiosCondutor
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The single record sent with this request, serialized under the unqualified element name
        ''' arg0.
        ''' </summary>
        Private arg0Field As reavalia443ED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As reavalia443ED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Assigning shares the reference; the record is not copied here.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Does not fire when fields of arg0 change, because reavalia443ED raises its own event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://reavaliacoes.gpn.det.teltalix.com/")>  _
    Public Class initResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Empty reply type with nothing to bind or change.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' No member calls this, so the event fires only if a subclass raises it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://reavaliacoes.gpn.det.teltalix.com/")>  _
    Public Class init
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request with no arguments; it serializes to an empty element in the service namespace.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Present for the interface contract only, since this class has no properties to
            ' report.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
