' Defines the XML-serializable data classes used to exchange messages with a batch web service in
' the namespace set on each type. Each class keeps one private backing field per element, exposes
' it through a property whose setter stores the value and then raises PropertyChanged with that
' property's name, and declares its own event and raiser. The XmlSerializer reads the attributes:
' Order fixes the element sequence, Unqualified leaves child elements without a namespace, and
' XmlIgnore hides the *Specified flags from the wire. Date and Long elements are written only when
' their matching *Specified flag is True, so callers must set both. Option Strict Off allows
' implicit narrowing conversions and late binding across the file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnBatchServerWS
    
    ''' <summary>
    ''' Wraps a service response that carries one byte array as the element named "return".
    ''' SerializableAttribute allows runtime serialization, DebuggerStepThrough makes the debugger
    ''' step over these members, DesignerCategory "code" opens the file in the code view, and
    ''' XmlType places the type in the service's XML namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://batchserver.gpn.det.teltalix.com/")>  _
    Public Class obtemArquivoRepositorioResponse
        Inherits System.Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the raw bytes; the serializer turns them into base64 text, so 3 bytes travel as 4
        ''' characters and 4 bytes as 8 characters with padding.
        ''' </summary>
        Private returnField() As Byte
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", Order:=0)>  _
        Public Property [return]() As Byte()
            Get
                ' Returns the stored array itself, not a copy, so changing its elements changes
                ' this object's content without raising PropertyChanged.
                Return Me.returnField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads the
                ' property inside the event already sees the new array.
                Me.returnField = value
                ' The string passed here must match the property name exactly; listeners match on
                ' it, so a renamed property needs this literal renamed too.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event instead of sharing a base class, so a handler has to
        ''' be attached to every instance separately.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a subclass can raise notifications for its own members through the same
        ''' event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters can call this
            ' unconditionally; it fires on every assignment, even when the new value equals the
            ' old one.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://batchserver.gpn.det.teltalix.com/")>  _
    Public Class controlePropriedadesOrg
        Inherits System.Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Groups eight elements in a fixed order: two Date and two Long values, each with a
        ''' *Specified flag, and four strings without a flag.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        ''' <summary>
        ''' XmlSerializer rule: while this is False, ctrDthAtu is left out of the XML whatever its
        ''' value. On reading, the serializer sets it to True only when the element is present;
        ''' otherwise the date keeps its default, January 1 of year 1.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        ''' <summary>
        ''' Works like the flag above but gates ctrDthInc; setting the date alone does not put it on
        ''' the wire.
        ''' </summary>
        Private ctrDthIncFieldSpecified As Boolean
        
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        Private ctrUsuAtuField As Long
        
        ''' <summary>
        ''' Example: ctrUsuAtu = 7 with this flag still False produces no ctrUsuAtu element; the
        ''' receiver then cannot tell 7 from absent.
        ''' </summary>
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        ''' <summary>
        ''' Gates ctrUsuInc. On reading, a missing element leaves the Long at 0 and this flag False,
        ''' which tells it apart from an explicit 0.
        ''' </summary>
        Private ctrUsuIncFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                ' Setting the value does not touch ctrDthAtuSpecified; callers must set that flag
                ' too, or the date is not sent.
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
                ' The flag raises its own notification, so assigning both value and flag fires two
                ' events, one per property name.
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
                ' Strings need no flag: a Nothing value is left out of the XML, while an empty
                ' string is written as an empty element.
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
                ' A Long cannot be Nothing, so its default of 0 would be indistinguishable from a
                ' real 0 without the matching Specified flag.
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
                ' Its value comes from ctrUsuIncFieldSpecified; the serializer ignores this
                ' property by its attribute but still uses its name to decide whether ctrUsuInc is
                ' written.
                Return Me.ctrUsuIncFieldSpecified
            End Get
            Set
                Me.ctrUsuIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every setter in this class, flag properties included, with the name of the
        ''' property that changed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same pattern as the other classes: no value comparison, one event for each call.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://batchserver.gpn.det.teltalix.com/")>  _
    Public Class documentumED
        Inherits System.Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Describes one stored document in 18 elements ordered 0 to 17: a nested sessionED object,
        ''' 15 strings, one byte array, and one Long with a Specified flag. The field below holds
        ''' the nested object, written as a child element in its own structure, or left out when
        ''' Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private dctmAclField As String
        
        Private dctmAclDomainField As String
        
        Private dctmAntecedentIdField As String
        
        Private dctmCaminhoArquivoField As String
        
        Private dctmChronicleIdField As String
        
        Private dctmContentTypeField As String
        
        ''' <summary>
        ''' The file body; the property serializes it as base64, so a 300-byte body travels as 400
        ''' characters.
        ''' </summary>
        Private dctmConteudoArquivoField() As Byte
        
        ''' <summary>
        ''' The creation and modify dates are strings, not Date, so they are sent and received as
        ''' text with no parsing or format check here.
        ''' </summary>
        Private dctmCreationDateField As String
        
        Private dctmFolderField As String
        
        Private dctmIdField As String
        
        Private dctmModifyDateField As String
        
        Private dctmObjectNameField As String
        
        Private dctmSubjectField As String
        
        Private dctmTitleField As String
        
        Private dctmVersionLabelField As String
        
        Private familiaField As String
        
        Private nroIntDocField As Long
        
        Private nroIntDocFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Stores the reference as given; later changes made to the nested object do not
                ' raise PropertyChanged on this instance.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dctmAcl() As String
            Get
                Return Me.dctmAclField
            End Get
            Set
                Me.dctmAclField = value
                Me.RaisePropertyChanged("dctmAcl")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dctmAclDomain() As String
            Get
                Return Me.dctmAclDomainField
            End Get
            Set
                Me.dctmAclDomainField = value
                Me.RaisePropertyChanged("dctmAclDomain")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dctmAntecedentId() As String
            Get
                Return Me.dctmAntecedentIdField
            End Get
            Set
                Me.dctmAntecedentIdField = value
                Me.RaisePropertyChanged("dctmAntecedentId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dctmCaminhoArquivo() As String
            Get
                Return Me.dctmCaminhoArquivoField
            End Get
            Set
                Me.dctmCaminhoArquivoField = value
                Me.RaisePropertyChanged("dctmCaminhoArquivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dctmChronicleId() As String
            Get
                Return Me.dctmChronicleIdField
            End Get
            Set
                Me.dctmChronicleIdField = value
                Me.RaisePropertyChanged("dctmChronicleId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dctmContentType() As String
            Get
                Return Me.dctmContentTypeField
            End Get
            Set
                Me.dctmContentTypeField = value
                Me.RaisePropertyChanged("dctmContentType")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", Order:=7)>  _
        Public Property dctmConteudoArquivo() As Byte()
            Get
                ' Returns the same array reference that was stored; editing its bytes in place
                ' bypasses the notification in the setter.
                Return Me.dctmConteudoArquivoField
            End Get
            Set
                ' Replacing the array is the only way a change to the content reaches listeners.
                Me.dctmConteudoArquivoField = value
                Me.RaisePropertyChanged("dctmConteudoArquivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dctmCreationDate() As String
            Get
                Return Me.dctmCreationDateField
            End Get
            Set
                Me.dctmCreationDateField = value
                Me.RaisePropertyChanged("dctmCreationDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property dctmFolder() As String
            Get
                Return Me.dctmFolderField
            End Get
            Set
                Me.dctmFolderField = value
                Me.RaisePropertyChanged("dctmFolder")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property dctmId() As String
            Get
                Return Me.dctmIdField
            End Get
            Set
                Me.dctmIdField = value
                Me.RaisePropertyChanged("dctmId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property dctmModifyDate() As String
            Get
                Return Me.dctmModifyDateField
            End Get
            Set
                Me.dctmModifyDateField = value
                Me.RaisePropertyChanged("dctmModifyDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property dctmObjectName() As String
            Get
                Return Me.dctmObjectNameField
            End Get
            Set
                Me.dctmObjectNameField = value
                Me.RaisePropertyChanged("dctmObjectName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property dctmSubject() As String
            Get
                Return Me.dctmSubjectField
            End Get
            Set
                Me.dctmSubjectField = value
                Me.RaisePropertyChanged("dctmSubject")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property dctmTitle() As String
            Get
                Return Me.dctmTitleField
            End Get
            Set
                Me.dctmTitleField = value
                Me.RaisePropertyChanged("dctmTitle")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property dctmVersionLabel() As String
            Get
                Return Me.dctmVersionLabelField
            End Get
            Set
                Me.dctmVersionLabelField = value
                Me.RaisePropertyChanged("dctmVersionLabel")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property familia() As String
            Get
                Return Me.familiaField
            End Get
            Set
                Me.familiaField = value
                Me.RaisePropertyChanged("familia")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property nroIntDoc() As Long
            Get
                ' A Long with a flag, like the counters in controlePropriedadesOrg: on reading, a
                ' missing element gives 0 with nroIntDocSpecified False.
                Return Me.nroIntDocField
            End Get
            Set
                ' Example: nroIntDoc = 42 is written only when nroIntDocSpecified is also set to
                ' True; otherwise the element is left out.
                Me.nroIntDocField = value
                Me.RaisePropertyChanged("nroIntDoc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocSpecified() As Boolean
            Get
                Return Me.nroIntDocFieldSpecified
            End Get
            Set
                Me.nroIntDocFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Carries notifications for all 19 properties, the 18 serialized elements plus the hidden
        ''' nroIntDocSpecified flag.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called from every setter after the field is assigned; it does not check whether the
        ''' value actually changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
