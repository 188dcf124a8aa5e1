' Holds one exam record as XML-serializable data and reports each property assignment through
' INotifyPropertyChanged. Each value-type element, except the nested session object, has a paired
' Boolean flag that decides whether XmlSerializer writes the element. When reading XML, the
' serializer sets that flag to True when the element is present. Every setter stores the value and
' then raises PropertyChanged with the property's own name. Setting a value does not set its flag,
' so callers sending a value must also set the matching Specified property to True.
Namespace GpnQuantitativoGPTWS
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://quantitativogpt.gpn.det.teltalix.com/")>  _
Partial Public Class examePenaCnhED
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for the first element. Like every Integer or Short field here, it starts at 0
    ''' and is written only when its Specified companion is True.
    ''' </summary>
    Private codEtapaKgid602Field As Integer
    
    Private codEtapaKgid602FieldSpecified As Boolean
    
    ''' <summary>
    ''' This reference has no Specified companion, so XmlSerializer leaves the element out when it
    ''' is Nothing and writes it otherwise.
    ''' </summary>
    Private dadosSessaoField As sessionED
    
    Private nroIntExameGpnPenaField As Integer
    
    Private nroIntExameGpnPenaFieldSpecified As Boolean
    
    Private nroIntPenaCnhField As Integer
    
    Private nroIntPenaCnhFieldSpecified As Boolean
    
    ''' <summary>
    ''' The Short range is -32768 to 32767, so a value outside that range fails when XML is read
    ''' into this field.
    ''' </summary>
    Private qtdAulaField As Short
    
    Private qtdAulaFieldSpecified As Boolean
    
    Private samdDataSistemaField As Integer
    
    Private samdDataSistemaFieldSpecified As Boolean
    
    Private tpExigePagtoField As Short
    
    Private tpExigePagtoFieldSpecified As Boolean
    
    ''' <summary>
    ''' Order values fix the element sequence that XmlSerializer writes and expects. Once any member
    ''' uses Order, every serialized member needs one, so a new element must be given the next
    ''' number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property codEtapaKgid602() As Integer
        Get
            Return Me.codEtapaKgid602Field
        End Get
        Set
            Me.codEtapaKgid602Field = value
            ' The event fires even when the new value equals the old one, because no comparison is
            ' made first.
            Me.RaisePropertyChanged("codEtapaKgid602")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML, while the serializer's naming convention (same
    ''' name plus Specified) links it to codEtapaKgid602. While it is False, the value is omitted
    ''' even if nonzero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codEtapaKgid602Specified() As Boolean
        Get
            Return Me.codEtapaKgid602FieldSpecified
        End Get
        Set
            ' Only the flag changes, so clearing it hides the element but keeps the stored number.
            Me.codEtapaKgid602FieldSpecified = value
            Me.RaisePropertyChanged("codEtapaKgid602Specified")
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
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
    Public Property nroIntExameGpnPena() As Integer
        Get
            Return Me.nroIntExameGpnPenaField
        End Get
        Set
            Me.nroIntExameGpnPenaField = value
            Me.RaisePropertyChanged("nroIntExameGpnPena")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroIntExameGpnPenaSpecified() As Boolean
        Get
            Return Me.nroIntExameGpnPenaFieldSpecified
        End Get
        Set
            Me.nroIntExameGpnPenaFieldSpecified = value
            Me.RaisePropertyChanged("nroIntExameGpnPenaSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
    Public Property nroIntPenaCnh() As Integer
        Get
            Return Me.nroIntPenaCnhField
        End Get
        Set
            Me.nroIntPenaCnhField = value
            Me.RaisePropertyChanged("nroIntPenaCnh")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroIntPenaCnhSpecified() As Boolean
        Get
            Return Me.nroIntPenaCnhFieldSpecified
        End Get
        Set
            Me.nroIntPenaCnhFieldSpecified = value
            Me.RaisePropertyChanged("nroIntPenaCnhSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
    Public Property qtdAula() As Short
        Get
            Return Me.qtdAulaField
        End Get
        Set
            Me.qtdAulaField = value
            Me.RaisePropertyChanged("qtdAula")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property qtdAulaSpecified() As Boolean
        Get
            Return Me.qtdAulaFieldSpecified
        End Get
        Set
            Me.qtdAulaFieldSpecified = value
            Me.RaisePropertyChanged("qtdAulaSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
    Public Property samdDataSistema() As Integer
        Get
            Return Me.samdDataSistemaField
        End Get
        Set
            Me.samdDataSistemaField = value
            Me.RaisePropertyChanged("samdDataSistema")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property samdDataSistemaSpecified() As Boolean
        Get
            Return Me.samdDataSistemaFieldSpecified
        End Get
        Set
            Me.samdDataSistemaFieldSpecified = value
            Me.RaisePropertyChanged("samdDataSistemaSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
    Public Property tpExigePagto() As Short
        Get
            Return Me.tpExigePagtoField
        End Get
        Set
            Me.tpExigePagtoField = value
            Me.RaisePropertyChanged("tpExigePagto")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property tpExigePagtoSpecified() As Boolean
        Get
            Return Me.tpExigePagtoFieldSpecified
        End Get
        Set
            Me.tpExigePagtoFieldSpecified = value
            Me.RaisePropertyChanged("tpExigePagtoSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners get one notification for each assignment, including Specified flags, so a paired
    ''' update raises two events.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so setters can be used without
        ' subscribers.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
