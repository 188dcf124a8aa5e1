' Defines the XML-serializable data classes exchanged with a remote service. The central record is
' tipoTalaoEquipED, which nests a controlePropriedadesOrg block. Wrapper classes named inclui,
' consultaSimples, exclui and altera carry one record each, and the response classes hand a record
' back in their return property. A caller fills a record, assigns it to a request wrapper and lets
' XmlSerializer write that wrapper as XML; replies are read back into the matching response class.
' Each value-type member has a companion Specified flag that decides whether its element is
' written at all, and every setter raises PropertyChanged so listeners such as data bindings can
' follow edits.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SitTipoTalaoEquipWS
    
    ''' <summary>
    ''' Record sent to and returned by the wrappers below. Its XML type is declared in a different
    ''' namespace from theirs, while its child elements are written unqualified, so they carry no
    ''' namespace prefix. XmlInclude registers tipoTalaoEquipPesqED as a known type for the
    ''' serializer, which it needs to handle that type in members declared as tipoTalaoEquipED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://sit.teltalix.com"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(tipoTalaoEquipPesqED))>  _
    Public Class tipoTalaoEquipED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Signed byte, so it holds -128 to 127. It stays 0 when the XML has no ativo element,
        ''' which is why ativoFieldSpecified is needed to tell a sent 0 from a missing value.
        ''' </summary>
        Private ativoField As SByte
        
        ''' <summary>
        ''' The serializer links this flag to ativo by the Specified suffix on the property name. It
        ''' writes ativo only when the flag is True and sets it to True after reading an ativo
        ''' element.
        ''' </summary>
        Private ativoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference member with no Specified flag: when it is Nothing, the element is simply left
        ''' out of the XML.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' Treated like controlePropriedadesField: Nothing omits the element, and a value is
        ''' written at order 2.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' A Nothing string writes no element, while an empty string writes an empty element, so
        ''' the two reach the service differently.
        ''' </summary>
        Private descricaoField As String
        
        ''' <summary>
        ''' Holds 0 until set or read from XML; only nroIntEquipFieldSpecified shows whether that 0
        ''' is real.
        ''' </summary>
        Private nroIntEquipField As Integer
        
        Private nroIntEquipFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same value-plus-flag pairing as nroIntEquipField, written at order 5.
        ''' </summary>
        Private nroIntTalEqpField As Integer
        
        Private nroIntTalEqpFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short, so values run from -32768 to 32767; under Option Strict Off, assigning a wider
        ''' value outside that range compiles but throws OverflowException at run time.
        ''' </summary>
        Private nroIntTpTalaoField As Short
        
        Private nroIntTpTalaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Follows the same Nothing-versus-empty rule as descricaoField.
        ''' </summary>
        Private prefixoField As String
        
        ''' <summary>
        ''' Also a Short. For example, assigning an Integer holding 40000 compiles but fails with an
        ''' overflow when the assignment runs.
        ''' </summary>
        Private qtdAitField As Short
        
        Private qtdAitFieldSpecified As Boolean
        
        ''' <summary>
        ''' samdFim and samdIni each have their own Specified flag, so either one can be sent
        ''' without the other.
        ''' </summary>
        Private samdFimField As Integer
        
        Private samdFimFieldSpecified As Boolean
        
        Private samdIniField As Integer
        
        Private samdIniFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, order:=0)>  _
        Public Property ativo() As SByte
            Get
                ' Returns 0 when nothing was set or read, so callers should check ativoSpecified
                ' before trusting the value.
                Return Me.ativoField
            End Get
            Set
                ' Assigning ativo does not change ativoSpecified. For example, setting ativo = 1
                ' while ativoSpecified is still False sends no ativo element at all.
                Me.ativoField = value
                ' Raised on every assignment, even when the new value equals the old one, so
                ' listeners can see repeated notifications.
                Me.RaisePropertyChanged("ativo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ativoSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag itself out of the XML; it only steers whether ativo is
                ' written.
                Return Me.ativoFieldSpecified
            End Get
            Set
                Me.ativoFieldSpecified = value
                ' Changing only the flag also notifies listeners, under its own property name.
                Me.RaisePropertyChanged("ativoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, order:=1)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                ' Returns the same instance that was assigned, so changes made through it appear
                ' here without a new notification from this class.
                Return Me.controlePropriedadesField
            End Get
            Set
                ' Replacing the whole block raises controlePropriedades; edits inside the block
                ' raise events only on the controlePropriedadesOrg instance.
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Nothing here drops the dadosSessao element from the request entirely.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, order:=3)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                ' Strings need no Specified flag: assigning Nothing is how a caller omits
                ' descricao.
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, order:=4)>  _
        Public Property nroIntEquip() As Integer
            Get
                Return Me.nroIntEquipField
            End Get
            Set
                ' To send this value, also set nroIntEquipSpecified to True; otherwise the element
                ' is skipped even though the value is stored.
                Me.nroIntEquipField = value
                Me.RaisePropertyChanged("nroIntEquip")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEquipSpecified() As Boolean
            Get
                Return Me.nroIntEquipFieldSpecified
            End Get
            Set
                Me.nroIntEquipFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEquipSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' order:=5 makes this the sixth element. Once any serialized member uses Order, the
        ''' serializer rejects the class unless every serialized member has one, so a new member
        ''' needs the next free number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, order:=5)>  _
        Public Property nroIntTalEqp() As Integer
            Get
                Return Me.nroIntTalEqpField
            End Get
            Set
                Me.nroIntTalEqpField = value
                ' Notification names must match the property name exactly for bindings to refresh.
                Me.RaisePropertyChanged("nroIntTalEqp")
            End Set
        End Property
        
        ''' <summary>
        ''' Matched to nroIntTalEqp only by its name, so renaming either property breaks the pairing
        ''' without any compile error.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTalEqpSpecified() As Boolean
            Get
                Return Me.nroIntTalEqpFieldSpecified
            End Get
            Set
                Me.nroIntTalEqpFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTalEqpSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, order:=6)>  _
        Public Property nroIntTpTalao() As Short
            Get
                Return Me.nroIntTpTalaoField
            End Get
            Set
                ' Values from XML outside the Short range make deserialization fail instead of
                ' being truncated.
                Me.nroIntTpTalaoField = value
                Me.RaisePropertyChanged("nroIntTpTalao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpTalaoSpecified() As Boolean
            Get
                Return Me.nroIntTpTalaoFieldSpecified
            End Get
            Set
                ' Set True by the serializer when an nroIntTpTalao element is read, even if that
                ' element holds 0.
                Me.nroIntTpTalaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpTalaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, order:=7)>  _
        Public Property prefixo() As String
            Get
                Return Me.prefixoField
            End Get
            Set
                ' prefixo is written at order 7, between nroIntTpTalao and qtdAit.
                Me.prefixoField = value
                Me.RaisePropertyChanged("prefixo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, order:=8)>  _
        Public Property qtdAit() As Short
            Get
                Return Me.qtdAitField
            End Get
            Set
                ' qtdAit must be paired with qtdAitSpecified = True to reach the XML.
                Me.qtdAitField = value
                Me.RaisePropertyChanged("qtdAit")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdAitSpecified() As Boolean
            Get
                Return Me.qtdAitFieldSpecified
            End Get
            Set
                Me.qtdAitFieldSpecified = value
                Me.RaisePropertyChanged("qtdAitSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, order:=9)>  _
        Public Property samdFim() As Integer
            Get
                Return Me.samdFimField
            End Get
            Set
                ' Written at order 9, ahead of samdIni at order 10, even though the names sort the
                ' other way.
                Me.samdFimField = value
                Me.RaisePropertyChanged("samdFim")
            End Set
        End Property
        
        ''' <summary>
        ''' Tells the serializer whether samdFim is written; independent of samdIniSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdFimSpecified() As Boolean
            Get
                Return Me.samdFimFieldSpecified
            End Get
            Set
                Me.samdFimFieldSpecified = value
                Me.RaisePropertyChanged("samdFimSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, order:=10)>  _
        Public Property samdIni() As Integer
            Get
                Return Me.samdIniField
            End Get
            Set
                ' samdIni is the last element in the sequence, so a new member would take order
                ' 11.
                Me.samdIniField = value
                Me.RaisePropertyChanged("samdIni")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdIniSpecified() As Boolean
            Get
                Return Me.samdIniFieldSpecified
            End Get
            Set
                ' Clearing this flag after a round trip suppresses samdIni on the next send while
                ' keeping its value in memory.
                Me.samdIniFieldSpecified = value
                Me.RaisePropertyChanged("samdIniSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise notifications for its own members through the
        ''' same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the handler list to a local first, so a handler removed on another thread
            ' between the check and the call cannot leave a Nothing delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers, as on a fresh object the serializer is filling, the
            ' notification is skipped.
            If (Not (propertyChanged) Is Nothing) Then
                ' The name is passed as a plain string, so renaming a property without updating
                ' its literal makes listeners watch a name that never fires.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.sit.teltalix.com/")>  _
    Public Class controlePropriedadesOrg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Block of ctr-prefixed values attached to a record through controlePropriedades. Its Date
        ''' members follow the Specified rule too, so an unset Date is not written as Date.MinValue.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        ''' <summary>
        ''' Must be True for ctrDthAtu to be written; the serializer sets it when reading that
        ''' element.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' The four string members here have no Specified flag; Nothing omits each one
        ''' individually.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' Long holds 64-bit values, so any Integer assigned here widens without loss.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Paired with ctrUsuIncFieldSpecified just as ctrUsuAtuField is paired with its flag.
        ''' </summary>
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                ' Returns the stored Date unchanged; its Kind affects how the serializer writes it
                ' as an xs:dateTime value.
                Return Me.ctrDthAtuField
            End Get
            Set
                ' Setting the Date alone does not mark it for sending; ctrDthAtuSpecified must
                ' also be True.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, order:=1)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                ' Written at order 1, directly after ctrDthAtu.
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthIncSpecified() As Boolean
            Get
                ' Reads the flag the serializer filled in, which is how a caller tells a sent
                ' ctrDthInc from a missing one.
                Return Me.ctrDthIncFieldSpecified
            End Get
            Set
                Me.ctrDthIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthIncSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, order:=2)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                ' Strings in this class are written in order 2 to 5 between the Date and Long
                ' members.
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, order:=3)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, order:=4)>  _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set
                ' Assigning Nothing removes ctrOrgAtu from the next serialized output.
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, order:=5)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, order:=6)>  _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                ' Without ctrUsuAtuSpecified set to True this value stays local and is not sent.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, order:=7)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                ' Written last, at order 7.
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
                ' Raises its own notification separately from ctrUsuInc.
                Me.ctrUsuIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class here declares its own event and raiser, since none shares a base class beyond
        ''' Object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same copy-then-check pattern as in tipoTalaoEquipED, for the same reason.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.sit.teltalix.com/")>  _
    Public Class incluiResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of inclui. When the reply has no return element, this stays Nothing, so callers
        ''' should check it before use.
        ''' </summary>
        Private returnField As tipoTalaoEquipED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, order:=0)>  _
        Public Property [return]() As tipoTalaoEquipED
            Get
                ' Return is a VB keyword, hence the brackets; the XML element name comes from the
                ' property name without them.
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The notification name is the unbracketed "return", matching the XML element.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Identical to the other classes' raiser; copied per class rather than inherited.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.sit.teltalix.com/")>  _
    Public Class inclui
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request wrapper carrying one record in its single element. The property shares its name
        ''' with its type, which VB allows.
        ''' </summary>
        Private tipoTalaoEquipEDField As tipoTalaoEquipED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, order:=0)>  _
        Public Property tipoTalaoEquipED() As tipoTalaoEquipED
            Get
                Return Me.tipoTalaoEquipEDField
            End Get
            Set
                Me.tipoTalaoEquipEDField = value
                ' Raised when a different record is assigned, not when fields inside the current
                ' record change.
                Me.RaisePropertyChanged("tipoTalaoEquipED")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.sit.teltalix.com/")>  _
    Public Class consultaSimplesResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result of consultaSimples, read from the return element; Nothing when the reply omits
        ''' it.
        ''' </summary>
        Private returnField As tipoTalaoEquipED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, order:=0)>  _
        Public Property [return]() As tipoTalaoEquipED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Same unbracketed notification name as in incluiResponse.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.sit.teltalix.com/")>  _
    Public Class consultaSimples
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The record sent with consultaSimples; which of its fields are written depends on its
        ''' Specified flags and any Nothing strings.
        ''' </summary>
        Private tipoTalaoEquipEDField As tipoTalaoEquipED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, order:=0)>  _
        Public Property tipoTalaoEquipED() As tipoTalaoEquipED
            Get
                Return Me.tipoTalaoEquipEDField
            End Get
            Set
                Me.tipoTalaoEquipEDField = value
                ' Assigning Nothing makes the wrapper serialize with no record element.
                Me.RaisePropertyChanged("tipoTalaoEquipED")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.sit.teltalix.com/")>  _
    Public Class excluiResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Has no data members, so its XML form is an empty element and reading it yields an object
        ''' with nothing to inspect.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.sit.teltalix.com/")>  _
    Public Class exclui
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The record sent with exclui, serialized by the same rules as in inclui.
        ''' </summary>
        Private tipoTalaoEquipEDField As tipoTalaoEquipED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, order:=0)>  _
        Public Property tipoTalaoEquipED() As tipoTalaoEquipED
            Get
                Return Me.tipoTalaoEquipEDField
            End Get
            Set
                Me.tipoTalaoEquipEDField = value
                ' Notifies under the type-named property, as in the other request wrappers.
                Me.RaisePropertyChanged("tipoTalaoEquipED")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.sit.teltalix.com/")>  _
    Public Class alteraResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like excluiResponse, carries no data; a successful read only shows that a reply element
        ''' arrived.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.sit.teltalix.com/")>  _
    Public Class altera
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The record sent with altera; only fields whose Specified flags are True, plus
        ''' non-Nothing references and strings, are written.
        ''' </summary>
        Private tipoTalaoEquipEDField As tipoTalaoEquipED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, order:=0)>  _
        Public Property tipoTalaoEquipED() As tipoTalaoEquipED
            Get
                Return Me.tipoTalaoEquipEDField
            End Get
            Set
                Me.tipoTalaoEquipEDField = value
                ' Replacing the record here does not copy it; later edits to the same instance
                ' affect what gets serialized.
                Me.RaisePropertyChanged("tipoTalaoEquipED")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.sit.teltalix.com/")>  _
    Public Class listaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Typed as tipoTalaoEquipPesqED, the type XmlInclude registers on tipoTalaoEquipED;
        ''' Nothing when the reply has no return element.
        ''' </summary>
        Private returnField As tipoTalaoEquipPesqED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, order:=0)>  _
        Public Property [return]() As tipoTalaoEquipPesqED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Raised on every assignment, including the serializer's own when it fills this
                ' object from a reply.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copy-then-check guard, as in every class here.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
