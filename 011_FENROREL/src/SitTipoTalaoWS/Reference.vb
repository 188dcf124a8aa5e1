' Data classes that XmlSerializer maps to and from the SOAP messages of the SitTipoTalaoWS
' service. tipoTalaoED holds one record, and tipoTalaoPesqED extends it with a result array and
' list parameters for searches. The inclui, exclui and consultaSimples classes each wrap one
' tipoTalaoED as a request body, and their Response classes wrap the returned one; excluiResponse
' is empty. controlePropriedadesOrg is a nested block of paired -Inc/-Atu values attached to each
' record. Every setter stores the value and then raises PropertyChanged with the property's name,
' so bound UI sees each assignment, including repeated assignments of the same value.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SitTipoTalaoWS
    
    ''' <summary>
    ''' XmlInclude lets XmlSerializer accept a tipoTalaoPesqED wherever a tipoTalaoED is declared.
    ''' The subclass is then written with an xsi:type attribute, and without this attribute
    ''' serializing one would fail. This type's XML namespace differs from the namespace used by the
    ''' wrapper classes below, and both must match the service schema exactly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(tipoTalaoPesqED)),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://sit.teltalix.com")>  _
    Public Class tipoTalaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' XmlSerializer cannot leave a value type out on its own, so each SByte, Short, Long or
        ''' Date field here has a Boolean partner ending in Specified. The element is written only
        ''' when that partner is True.
        ''' </summary>
        Private ativoField As SByte
        
        ''' <summary>
        ''' Paired with ativoField. Reading a message sets it to True exactly when the ativo element
        ''' was present.
        ''' </summary>
        Private ativoFieldSpecified As Boolean
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private nroIntTpTalaoField As Short
        
        Private nroIntTpTalaoFieldSpecified As Boolean
        
        Private prefixoField As String
        
        Private qtdAitField As Short
        
        Private qtdAitFieldSpecified As Boolean
        
        Private qtdMaxDispField As Short
        
        Private qtdMaxDispFieldSpecified As Boolean
        
        Private qtdMinDispField As Short
        
        Private qtdMinDispFieldSpecified As Boolean
        
        ''' <summary>
        ''' The Order values fix the element sequence inside the type, which is 0 to 8 here. Because
        ''' a schema sequence is strict, reordering or renumbering them changes the XML produced and
        ''' can make the service reject it. Once any member uses Order, every serialized member must
        ''' have one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ativo() As SByte
            Get
                Return Me.ativoField
            End Get
            Set
                Me.ativoField = value
                Me.RaisePropertyChanged("ativo")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. For example, setting ativo = 1 while
        ''' ativoSpecified stays False sends no ativo element at all. Conversely, after reading a
        ''' reply, ativo = 0 with ativoSpecified False means the element was absent, not that it
        ''' held zero.
        ''' </summary>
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
        
        ''' <summary>
        ''' Reference-typed members have no Specified flag. If the value is Nothing, XmlSerializer
        ''' omits the element, because IsNullable is not set.
        ''' </summary>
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
        
        ''' <summary>
        ''' The session block is sent inside every record, so a caller that needs the service to see
        ''' session data must set it before each request. Nothing in this class fills it in.
        ''' </summary>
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
        
        ''' <summary>
        ''' Strings follow the same rule as object members: Nothing omits the element, while an
        ''' empty string writes an empty element. The service may treat these two cases differently.
        ''' </summary>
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
        
        ''' <summary>
        ''' Short is limited to -32768 to 32767, and VB conversion (CShort) of a larger Integer
        ''' throws OverflowException before the setter runs. As with the other numeric members, the
        ''' value reaches the wire only if nroIntTpTalaoSpecified is also set to True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntTpTalao() As Short
            Get
                Return Me.nroIntTpTalaoField
            End Get
            Set
                Me.nroIntTpTalaoField = value
                Me.RaisePropertyChanged("nroIntTpTalao")
            End Set
        End Property
        
        ''' <summary>
        ''' Changing this flag raises its own PropertyChanged notification, separate from the one
        ''' for nroIntTpTalao, so a binding on the value alone does not see the flag change.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpTalaoSpecified() As Boolean
            Get
                Return Me.nroIntTpTalaoFieldSpecified
            End Get
            Set
                Me.nroIntTpTalaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpTalaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as element 5, between nroIntTpTalao and qtdAit. No length or format check is
        ''' made on the client side.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property prefixo() As String
            Get
                Return Me.prefixoField
            End Get
            Set
                Me.prefixoField = value
                Me.RaisePropertyChanged("prefixo")
            End Set
        End Property
        
        ''' <summary>
        ''' qtdAit, qtdMaxDisp and qtdMinDisp each need their own Specified flag. Setting all three
        ''' values but only qtdAitSpecified sends just qtdAit.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property qtdAit() As Short
            Get
                Return Me.qtdAitField
            End Get
            Set
                Me.qtdAitField = value
                Me.RaisePropertyChanged("qtdAit")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' The class does not compare qtdMaxDisp with qtdMinDisp or with qtdAit. Any relationship
        ''' between them is left to the service.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property qtdMaxDisp() As Short
            Get
                Return Me.qtdMaxDispField
            End Get
            Set
                Me.qtdMaxDispField = value
                Me.RaisePropertyChanged("qtdMaxDisp")
            End Set
        End Property
        
        ''' <summary>
        ''' Same omission rule: when False, the serializer leaves the qtdMaxDisp element out
        ''' regardless of the stored value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdMaxDispSpecified() As Boolean
            Get
                Return Me.qtdMaxDispFieldSpecified
            End Get
            Set
                Me.qtdMaxDispFieldSpecified = value
                Me.RaisePropertyChanged("qtdMaxDispSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The last element of the record, Order 8. In tipoTalaoPesqED, the subclass's own elements
        ''' come after it in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property qtdMinDisp() As Short
            Get
                Return Me.qtdMinDispField
            End Get
            Set
                Me.qtdMinDispField = value
                Me.RaisePropertyChanged("qtdMinDisp")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag and its value are set by the serializer when a reply is read, so after a call
        ''' it tells whether the service actually sent a minimum.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdMinDispSpecified() As Boolean
            Get
                Return Me.qtdMinDispFieldSpecified
            End Get
            Set
                Me.qtdMinDispFieldSpecified = value
                Me.RaisePropertyChanged("qtdMinDispSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' With no subscribers, the raise below does nothing. Handlers run synchronously inside the
        ''' setter, on the thread that made the assignment.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that tipoTalaoPesqED can raise the event for its own properties. The name
        ''' passed in is a plain string and is not checked against real property names.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A search object: the inherited fields act as the filter or template, lista carries the
    ''' matching records back, and propListaED carries list settings. Its elements are written after
    ''' the eight inherited ones, in the subclass's own namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.sit.teltalix.com/")>  _
    Public Class tipoTalaoPesqED
        Inherits tipoTalaoED
        
        ''' <summary>
        ''' Holds an array with a fixed length. Adding records means assigning a new array, which
        ''' also raises PropertyChanged; changing one slot does not.
        ''' </summary>
        Private listaField() As tipoTalaoED
        
        Private propListaEDField As propListaED
        
        ''' <summary>
        ''' Without XmlArray, each record becomes a repeated lista element directly inside the
        ''' parent, with no wrapper element. IsNullable True makes a Nothing entry appear as an
        ''' element marked xsi:nil. When the reply holds no lista elements, the property can be
        ''' Nothing rather than an empty array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property lista() As tipoTalaoED()
            Get
                Return Me.listaField
            End Get
            Set
                Me.listaField = value
                Me.RaisePropertyChanged("lista")
            End Set
        End Property
        
        ''' <summary>
        ''' Written after lista (Order 1 within the subclass), and omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property propListaED() As propListaED
            Get
                Return Me.propListaEDField
            End Get
            Set
                Me.propListaEDField = value
                Me.RaisePropertyChanged("propListaED")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The request body for inclusion: a single tipoTalaoED under the element name tipoTalaoED. Any
    ''' tipoTalaoPesqED placed here is serialized with xsi:type because of the XmlInclude on the
    ''' base class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.sit.teltalix.com/")>  _
    Public Class inclui
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private tipoTalaoEDField As tipoTalaoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property tipoTalaoED() As tipoTalaoED
            Get
                Return Me.tipoTalaoEDField
            End Get
            Set
                Me.tipoTalaoEDField = value
                Me.RaisePropertyChanged("tipoTalaoED")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply body for inclusion. Its only content is the record the service sends back under
    ''' the element name return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.sit.teltalix.com/")>  _
    Public Class incluiResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As tipoTalaoED
        
        ''' <summary>
        ''' The brackets around return escape the VB keyword. The XML element name is still return,
        ''' and the notification below uses that same string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As tipoTalaoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no members, because the reply to exclui carries no data. It still implements
    ''' INotifyPropertyChanged, but there is nothing that could raise the event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.sit.teltalix.com/")>  _
    Public Class excluiResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The same shape as inclui, but used for the exclui request. The record passed in is sent
    ''' as-is, so the service decides which of its fields identify the record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.sit.teltalix.com/")>  _
    Public Class exclui
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private tipoTalaoEDField As tipoTalaoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property tipoTalaoED() As tipoTalaoED
            Get
                Return Me.tipoTalaoEDField
            End Get
            Set
                Me.tipoTalaoEDField = value
                Me.RaisePropertyChanged("tipoTalaoED")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the single record found by consultaSimples. It is Nothing when the reply has no
    ''' return element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.sit.teltalix.com/")>  _
    Public Class consultaSimplesResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As tipoTalaoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As tipoTalaoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The lookup request: the fields set on the tipoTalaoED it carries are what the service
    ''' receives to locate a record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.sit.teltalix.com/")>  _
    Public Class consultaSimples
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private tipoTalaoEDField As tipoTalaoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property tipoTalaoED() As tipoTalaoED
            Get
                Return Me.tipoTalaoEDField
            End Get
            Set
                Me.tipoTalaoEDField = value
                Me.RaisePropertyChanged("tipoTalaoED")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Paired values with -Inc and -Atu suffixes, each holding a date (Dth), a text value (NroIp),
    ''' an Org string and a Long (Usu). The Date and Long members need Specified flags; the strings
    ''' do not. Nothing in this class fills these values in automatically.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.sit.teltalix.com/")>  _
    Public Class controlePropriedadesOrg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Date values are written as xs:dateTime. Default(Date) is 0001-01-01, so a record whose
        ''' ctrDthAtuSpecified is False must not be read as having that date.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Paired with ctrDthIncFieldSpecified. The pair follows the same presence rules as
        ''' ctrDthAtu.
        ''' </summary>
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' Long covers the full 64-bit range, and XmlSerializer maps it to xs:long. It is sent only
        ''' when ctrUsuAtuSpecified is True.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 to 7 puts the Atu/Inc pairs in this fixed sequence: dates, then the two NroIp
        ''' strings, then the Org strings, then the Longs. That sequence must stay as it is.
        ''' </summary>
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
        
        ''' <summary>
        ''' A string: Nothing omits the element. No format check is made on the value.
        ''' </summary>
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
        
        ''' <summary>
        ''' A string member: it is omitted when Nothing and written as-is otherwise.
        ''' </summary>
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
        ''' Setting ctrUsuAtu without also setting ctrUsuAtuSpecified to True leaves the value off
        ''' the wire.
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
        
        ''' <summary>
        ''' Written as the last element (Order 7), and only when ctrUsuIncSpecified is True.
        ''' </summary>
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
        ''' Each class in this file declares its own event and raiser instead of sharing a base,
        ''' except tipoTalaoPesqED, which reuses those of tipoTalaoED.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The notification is raised only after the field has been stored, so a handler that reads
        ''' the property back sees the new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
