' Defines the data classes that XmlSerializer turns into and out of XML elements in one shared
' target namespace, for a debtor lookup call. The caller wraps a devedorED in the arg0 of
' pesquisaTotalDevedorCpfCnpj, and pesquisaTotalDevedorCpfCnpjResponse carries a devedorED back in
' its return property. devedorED nests a controlePropriedadesOrg, a sessionED and an array of
' tpDebitoED. Every property setter stores the value and then raises PropertyChanged with the
' XML-facing name. Value-type members are paired with Specified flags that decide whether their
' element is written at all.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GfiTotalDevedorWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://totaldevedor.gfi.det.teltalix.com/")>  _
    Partial Public Class devedorED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nested object written as the first child element (Order 0); when Nothing, XmlSerializer
        ''' omits the element because this member is not marked nullable.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' Session data as the second element; its sessionED shape is serialized by the same rules
        ''' as the other classes in this namespace.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' There is no XmlArray wrapper, so each array item becomes a repeated sibling element
        ''' named listaTpDebitoED rather than a child of one container element.
        ''' </summary>
        Private listaTpDebitoEDField() As tpDebitoED
        
        Private nomeField As String
        
        ''' <summary>
        ''' A Long cannot be Nothing, so a zero here is indistinguishable from "absent" unless
        ''' nroCpfCgcFieldSpecified is consulted.
        ''' </summary>
        Private nroCpfCgcField As Long
        
        ''' <summary>
        ''' XmlSerializer reads this flag through nroCpfCgcSpecified: nroCpfCgc is written only when
        ''' it is True, and it is set to True when the element is present on input.
        ''' </summary>
        Private nroCpfCgcFieldSpecified As Boolean
        
        Private nroIntDevedorField As Integer
        
        Private nroIntDevedorFieldSpecified As Boolean
        
        ''' <summary>
        ''' An SByte holds values from -128 to 127; the matching tpPessoaFieldSpecified flag governs
        ''' whether it is emitted.
        ''' </summary>
        Private tpPessoaField As SByte
        
        Private tpPessoaFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                ' Fires on every assignment, even when the new reference equals the old one, so
                ' listeners may see repeated notifications.
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaTpDebitoED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property listaTpDebitoED() As tpDebitoED()
            Get
                ' Returns the live array reference, so changes made to its items do not raise
                ' PropertyChanged; only replacing the whole array does.
                Return Me.listaTpDebitoEDField
            End Get
            Set
                ' IsNullable on this member means a Nothing item inside the array is written as an
                ' element marked xsi:nil rather than skipped.
                Me.listaTpDebitoEDField = value
                Me.RaisePropertyChanged("listaTpDebitoED")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroCpfCgc() As Long
            Get
                Return Me.nroCpfCgcField
            End Get
            Set
                ' Setting the number does not set nroCpfCgcSpecified; for example, nroCpfCgc = 12
                ' with the flag still False produces XML without the element, so callers must set
                ' both.
                Me.nroCpfCgcField = value
                Me.RaisePropertyChanged("nroCpfCgc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroCpfCgcSpecified() As Boolean
            Get
                ' Marked XmlIgnore, so it never appears as an element itself; XmlSerializer
                ' recognises the Specified suffix and uses it to control the paired nroCpfCgc
                ' member.
                Return Me.nroCpfCgcFieldSpecified
            End Get
            Set
                Me.nroCpfCgcFieldSpecified = value
                Me.RaisePropertyChanged("nroCpfCgcSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntDevedor() As Integer
            Get
                ' After deserializing, a result of 0 is only meaningful if nroIntDevedorSpecified
                ' is True; otherwise the element was absent.
                Return Me.nroIntDevedorField
            End Get
            Set
                Me.nroIntDevedorField = value
                Me.RaisePropertyChanged("nroIntDevedor")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property tpPessoa() As SByte
            Get
                ' Same pattern as the other value members: read tpPessoaSpecified first to know
                ' whether this value came from the XML.
                Return Me.tpPessoaField
            End Get
            Set
                Me.tpPessoaField = value
                Me.RaisePropertyChanged("tpPessoa")
            End Set
        End Property
        
        '''<remarks/>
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
        
        ''' <summary>
        ''' VB backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared notifier for every setter in devedorED; the name passed in is the property name,
        ''' which matches the XML element name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local first means a handler removed on another thread
            ' between the check and the call cannot leave a Nothing delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing, and the method returns without creating
            ' event arguments.
            If (Not (propertyChanged) Is Nothing) Then
                ' Invokes all subscribed handlers in order, passing this instance as the sender.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://totaldevedor.gfi.det.teltalix.com/")>  _
    Partial Public Class controlePropriedadesOrg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Date is a value type, so without ctrDthAtuFieldSpecified a default Date would be written
        ''' as a real timestamp.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        ''' <summary>
        ''' XmlSerializer writes ctrDthAtu only when this flag is True and sets it when reading a
        ''' present ctrDthAtu element.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Strings need no Specified flag: Nothing leaves the element out, and an empty string
        ''' writes an empty element.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' Paired with ctrUsuAtuFieldSpecified; the two Inc/Atu pairs follow the same
        ''' emit-only-when-flagged rule.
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
                ' Assigning a date leaves ctrDthAtuSpecified unchanged; set it to True as well or
                ' the value is dropped from outgoing XML.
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
                ' Element Order 6 places this after the four string members; the serializer keeps
                ' the Order values in sequence across the whole class.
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
                Return Me.ctrUsuIncFieldSpecified
            End Get
            Set
                Me.ctrUsuIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event and notifier instead of sharing a base class, because
        ''' every class here inherits directly from Object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same copy-then-invoke logic as in devedorED, scoped to this class's handlers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://totaldevedor.gfi.det.teltalix.com/")>  _
    Partial Public Class pesquisaTotalDevedorCpfCnpjResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the single payload of the reply; Nothing if the reply carried no return element.
        ''' </summary>
        Private returnField As devedorED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As devedorED
            Get
                ' The property is bracketed because Return is a VB keyword, while the XML element
                ' and the change notification both use the plain name "return".
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://totaldevedor.gfi.det.teltalix.com/")>  _
    Partial Public Class pesquisaTotalDevedorCpfCnpj
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request payload: one devedorED, written as an unqualified arg0 element inside the
        ''' request wrapper.
        ''' </summary>
        Private arg0Field As devedorED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As devedorED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' The notification uses "arg0", the same text as the property and XML element
                ' names, so binding listeners can match on it.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises PropertyChanged for this request wrapper only; changes inside the nested
        ''' devedorED raise events on that object, not here.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
