' Defines data classes that XmlSerializer reads from and writes to XML, all placed in one XML
' namespace. Four wrapper classes each carry one child object: incluiAuto and incluiAutoResponse
' both wrap an autoPesqED, and consultaLoteAuto and consultaLoteAutoResponse both wrap a
' loteAutoED, with the two response classes using an element named return. The abstract appED base
' lists temLocalUsuarioED, temLocalEquipED and temLocalED through XmlInclude, so a serializer
' built for appED can recognise those derived types by xsi:type. Every class raises
' INotifyPropertyChanged from each setter, and value-type elements are paired with Specified flags
' that decide whether the element is written at all.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace SitTalonarioWS
    
    ''' <summary>
    ''' XmlType puts this class's elements in the shared namespace, while the Unqualified form on
    ''' each member writes child elements without a namespace prefix. Serializable also allows
    ''' runtime serialization of the fields, and DebuggerStepThrough makes the debugger step over
    ''' these members instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class incluiAutoResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the single payload of this response. It stays Nothing until it is assigned or
        ''' filled by deserialization, and a Nothing reference here is simply left out of the
        ''' written XML.
        ''' </summary>
        Private returnField As autoPesqED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As autoPesqED
            Get
                ' Returns the stored reference as it is, so callers that change the returned
                ' object change the same instance this wrapper holds.
                Return Me.returnField
            End Get
            Set
                ' The assignment comes before the event so that any handler reading the property
                ' inside PropertyChanged already sees the new value.
                Me.returnField = value
                ' The name passed here is "return" without the VB escape brackets, matching the
                ' element name XmlSerializer uses. The event fires even when the same value is
                ' assigned again, because no comparison is made first.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers attach here, for example data-binding code. When nothing is attached,
        ''' RaiseEvent does nothing, so setters never fail for lack of listeners.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Setters route through this helper so that the sender and event-args creation happen in
        ''' one place. Being Protected, it can also be called from subclasses.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each call allocates a new PropertyChangedEventArgs carrying the literal name.
            ' Renaming a property without changing its string here leaves bound listeners watching
            ' a name that no longer exists.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class incluiAuto
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the one object carried by this wrapper. Its element name is taken from the
        ''' property name autoPesqED, which matches its type name.
        ''' </summary>
        Private autoPesqEDField As autoPesqED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property autoPesqED() As autoPesqED
            Get
                Return Me.autoPesqEDField
            End Get
            Set
                ' Replacing the reference does not copy the object. Later edits made through the
                ' caller's variable also show up in the serialized output.
                Me.autoPesqEDField = value
                ' The string must stay equal to the property name autoPesqED for binding listeners
                ' to match it.
                Me.RaisePropertyChanged("autoPesqED")
            End Set
        End Property
        
        ''' <summary>
        ''' The same event declaration as in the other wrappers. Each class keeps its own handler
        ''' list because these classes share no common base.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class consultaLoteAutoResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the loteAutoED returned in this response. Like the other response class, it
        ''' serializes under the element name return at Order 0, the only element in the sequence.
        ''' </summary>
        Private returnField As loteAutoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As loteAutoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The event uses "return", the same name as incluiAutoResponse, so a handler
                ' shared between both response types cannot tell them apart by name alone.
                Me.RaisePropertyChanged("return")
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class consultaLoteAuto
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the single loteAutoED this wrapper carries. The element is named after the
        ''' property, and it is omitted when the reference is Nothing.
        ''' </summary>
        Private loteAutoEDField As loteAutoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property loteAutoED() As loteAutoED
            Get
                Return Me.loteAutoEDField
            End Get
            Set
                Me.loteAutoEDField = value
                ' The string matches the property name loteAutoED, which is also the type name, so
                ' binding paths use that exact spelling.
                Me.RaisePropertyChanged("loteAutoED")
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(temLocalUsuarioED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(temLocalED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(temLocalEquipED))>  _
    Public MustInherit Class appED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' appED declares no elements of its own, so derived classes start their element Order at
        ''' 0. Its XmlInclude list is what lets XmlSerializer accept the derived types where appED
        ''' is expected. A derived type missing from that list would fail to serialize through an
        ''' appED reference.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by temLocalUsuarioED and temLocalEquipED, whose setters call this inherited
        ''' helper. Subscribers therefore attach to the single event declared in this base class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is the derived instance, because Me refers to the actual object even
            ' though this code sits in the base class.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class temLocalUsuarioED
        Inherits appED
        
        ''' <summary>
        ''' SByte maps to the XML byte type, so ativo only holds values from -128 to 127. A value
        ''' outside that range in incoming XML cannot be read into this field.
        ''' </summary>
        Private ativoField As SByte
        
        ''' <summary>
        ''' Pairs with ativoField following the XmlSerializer Specified convention. When the flag is
        ''' False, the ativo element is not written. When the element is read from XML, the
        ''' serializer sets the flag to True.
        ''' </summary>
        Private ativoFieldSpecified As Boolean
        
        Private codUsuSoeField As Long
        
        Private codUsuSoeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Date values are written as xs:dateTime. Because Date cannot be Nothing, the companion
        ''' Specified flag is the only way to leave the element out.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields have no Specified partner. A Nothing string is omitted from the output,
        ''' while an empty string is written as an empty element.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        Private matriculaField As Long
        
        Private matriculaFieldSpecified As Boolean
        
        Private nomeField As String
        
        ''' <summary>
        ''' nroIntLocUsu is a Long here, while nroIntLocal below is an Integer, so the two
        ''' identifiers accept different ranges in XML.
        ''' </summary>
        Private nroIntLocUsuField As Long
        
        Private nroIntLocUsuFieldSpecified As Boolean
        
        Private nroIntLocalField As Integer
        
        Private nroIntLocalFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ativo() As SByte
            Get
                ' Reading ativo never checks ativoSpecified. A default 0 and an incoming 0 look
                ' the same unless the flag is also read.
                Return Me.ativoField
            End Get
            Set
                ' Setting the value does not set ativoSpecified. Assigning ativo = 1 alone still
                ' leaves the element out of the XML until ativoSpecified is set to True.
                Me.ativoField = value
                Me.RaisePropertyChanged("ativo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ativoSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the element sequence, which is why it needs no
                ' Order while every serialized member has one.
                Return Me.ativoFieldSpecified
            End Get
            Set
                ' Changing the flag raises its own PropertyChanged, separate from the one for
                ' ativo, so listeners may receive two notifications when both are set.
                Me.ativoFieldSpecified = value
                Me.RaisePropertyChanged("ativoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codUsuSoe() As Long
            Get
                ' Order 1 places codUsuSoe right after ativo in the written sequence. Because one
                ' member uses Order, XmlSerializer requires every serialized member of the class
                ' to have one.
                Return Me.codUsuSoeField
            End Get
            Set
                Me.codUsuSoeField = value
                Me.RaisePropertyChanged("codUsuSoe")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codUsuSoeSpecified() As Boolean
            Get
                Return Me.codUsuSoeFieldSpecified
            End Get
            Set
                Me.codUsuSoeFieldSpecified = value
                Me.RaisePropertyChanged("codUsuSoeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrDthAtu() As Date
            Get
                ' A Date left at its default is still written whenever ctrDthAtuSpecified is True,
                ' so callers must assign a real value before setting the flag.
                Return Me.ctrDthAtuField
            End Get
            Set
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrDthInc() As Date
            Get
                ' ctrDthInc follows ctrDthAtu at Order 3. The same Specified rule applies: it is
                ' written only while ctrDthIncSpecified is True.
                Return Me.ctrDthIncField
            End Get
            Set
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrNroIpAtu() As String
            Get
                ' The ctrNroIp, ctrOrg and ctrUsu members come in Atu and Inc pairs in Orders 4 to
                ' 9. Only the Long pairs have Specified flags.
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property ctrUsuAtu() As Long
            Get
                ' Long values default to 0. A caller that reads ctrUsuAtu without checking
                ' ctrUsuAtuSpecified cannot tell a missing element from an explicit 0.
                Return Me.ctrUsuAtuField
            End Get
            Set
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property matricula() As Long
            Get
                ' Example: setting matricula to 5 and matriculaSpecified to True writes a
                ' matricula element containing 5 at position Order 10. Setting matricula to 5
                ' alone writes no element. Reading a matricula element containing 5 gives 5 here
                ' and True in the flag.
                Return Me.matriculaField
            End Get
            Set
                Me.matriculaField = value
                Me.RaisePropertyChanged("matricula")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property matriculaSpecified() As Boolean
            Get
                Return Me.matriculaFieldSpecified
            End Get
            Set
                Me.matriculaFieldSpecified = value
                Me.RaisePropertyChanged("matriculaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nome() As String
            Get
                ' nome sits at Order 11 between matricula and nroIntLocUsu. Moving it would change
                ' the element sequence that the other side expects.
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntLocUsu() As Long
            Get
                ' At Order 12 this Long is written only with nroIntLocUsuSpecified True. Its
                ' default of 0 is otherwise indistinguishable from an absent element.
                Return Me.nroIntLocUsuField
            End Get
            Set
                Me.nroIntLocUsuField = value
                Me.RaisePropertyChanged("nroIntLocUsu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntLocUsuSpecified() As Boolean
            Get
                Return Me.nroIntLocUsuFieldSpecified
            End Get
            Set
                Me.nroIntLocUsuFieldSpecified = value
                Me.RaisePropertyChanged("nroIntLocUsuSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroIntLocal() As Integer
            Get
                ' nroIntLocal is an Integer at Order 13, the last element of this class, so it is
                ' written after every other member.
                Return Me.nroIntLocalField
            End Get
            Set
                Me.nroIntLocalField = value
                Me.RaisePropertyChanged("nroIntLocal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntLocalSpecified() As Boolean
            Get
                Return Me.nroIntLocalFieldSpecified
            End Get
            Set
                Me.nroIntLocalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntLocalSpecified")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class temLocalEquipED
        Inherits appED
        
        ''' <summary>
        ''' temLocalEquipED repeats the audit members of temLocalUsuarioED but has no codUsuSoe or
        ''' matricula. As a result, the same-named members carry different Order numbers in the two
        ''' classes, for example ctrDthAtu at 1 here and 2 there.
        ''' </summary>
        Private ativoField As SByte
        
        Private ativoFieldSpecified As Boolean
        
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
        
        ''' <summary>
        ''' descricao and imei are plain strings with no Specified flags. Each is omitted when
        ''' Nothing and written even when empty.
        ''' </summary>
        Private descricaoField As String
        
        Private imeiField As String
        
        ''' <summary>
        ''' nroIntEquip is an Integer, while nroIntLocEqp below is a Long. Each is written only when
        ''' its own Specified flag is True.
        ''' </summary>
        Private nroIntEquipField As Integer
        
        Private nroIntEquipFieldSpecified As Boolean
        
        Private nroIntLocEqpField As Long
        
        Private nroIntLocEqpFieldSpecified As Boolean
        
        Private nroIntLocalField As Integer
        
        Private nroIntLocalFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ativo() As SByte
            Get
                Return Me.ativoField
            End Get
            Set
                ' As in the sibling class, assigning ativo leaves ativoSpecified untouched. Both
                ' must be set for the element to appear.
                Me.ativoField = value
                Me.RaisePropertyChanged("ativo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ativoSpecified() As Boolean
            Get
                Return Me.ativoFieldSpecified
            End Get
            Set
                Me.ativoFieldSpecified = value
                Me.RaisePropertyChanged("ativoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthAtu() As Date
            Get
                ' ctrDthAtu takes Order 1 here because no codUsuSoe precedes it, so the element
                ' sequence differs from temLocalUsuarioED for the same names.
                Return Me.ctrDthAtuField
            End Get
            Set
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ctrUsuAtu() As Long
            Get
                ' ctrUsuAtu at Order 7 is a Long with a Specified partner. Its value of 0 is not
                ' sent unless ctrUsuAtuSpecified is True.
                Return Me.ctrUsuAtuField
            End Get
            Set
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property descricao() As String
            Get
                ' descricao at Order 9 comes right after the audit members and before imei, so the
                ' two strings are written in that order.
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property imei() As String
            Get
                ' imei is stored as a String, so leading zeros or other characters pass through
                ' exactly as given, and no length or format check is made.
                Return Me.imeiField
            End Get
            Set
                Me.imeiField = value
                Me.RaisePropertyChanged("imei")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntEquip() As Integer
            Get
                ' nroIntEquip at Order 11 is an Integer. Values beyond the Integer range in
                ' incoming XML cannot be read into it.
                Return Me.nroIntEquipField
            End Get
            Set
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntLocEqp() As Long
            Get
                ' nroIntLocEqp at Order 12 is a Long and follows the same Specified rule as the
                ' other numeric members.
                Return Me.nroIntLocEqpField
            End Get
            Set
                Me.nroIntLocEqpField = value
                Me.RaisePropertyChanged("nroIntLocEqp")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntLocEqpSpecified() As Boolean
            Get
                Return Me.nroIntLocEqpFieldSpecified
            End Get
            Set
                Me.nroIntLocEqpFieldSpecified = value
                Me.RaisePropertyChanged("nroIntLocEqpSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroIntLocal() As Integer
            Get
                ' nroIntLocal at Order 13 closes the sequence, matching its last position in
                ' temLocalUsuarioED.
                Return Me.nroIntLocalField
            End Get
            Set
                Me.nroIntLocalField = value
                Me.RaisePropertyChanged("nroIntLocal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntLocalSpecified() As Boolean
            Get
                Return Me.nroIntLocalFieldSpecified
            End Get
            Set
                ' The final flag raises its own notification like the others. Listeners that
                ' rebuild XML on change may see both this event and the nroIntLocal event when a
                ' caller sets both.
                Me.nroIntLocalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntLocalSpecified")
            End Set
        End Property
    End Class
    
End Namespace
