' Defines the data object that the authorization service exchanges as XML. XmlSerializer writes
' each property as an unqualified element in a fixed order. For each value-type field, a matching
' Specified flag decides whether its element appears at all. Every setter raises PropertyChanged,
' so bound views refresh whenever any value is assigned.
Namespace GpnAutorizacaoWS
    
    ''' <summary>
    ''' Elements are written and read in the order codGddTpAutorizacao, codProcessoPenalidade,
    ''' dadosSessao, dthPrazoValidade, dthUtilizacao, nroIntAutorizacao, observacao,
    ''' processoPenalidadeED. A reordering would break matching with the service schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autorizacao.gpn.det.teltalix.com/")>  _
    Public Class autorizacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codGddTpAutorizacaoField As Short
        
        ''' <summary>
        ''' The codGddTpAutorizacao element is written only while this flag is True. Assigning
        ''' codGddTpAutorizacao = 3 without also setting the flag sends no element.
        ''' </summary>
        Private codGddTpAutorizacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long holds codes up to 64 bits wide. Its element is governed by
        ''' codProcessoPenalidadeSpecified.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Date is serialized as an XML dateTime. When the element is absent on reading, the field
        ''' keeps Date's default value and dthPrazoValidadeSpecified stays False.
        ''' </summary>
        Private dthPrazoValidadeField As Date
        
        Private dthPrazoValidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Sent only when dthUtilizacaoSpecified is True. Otherwise the server sees no usage time,
        ''' not the default date.
        ''' </summary>
        Private dthUtilizacaoField As Date
        
        Private dthUtilizacaoFieldSpecified As Boolean
        
        Private nroIntAutorizacaoField As Integer
        
        Private nroIntAutorizacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Nothing string is omitted from the XML, while an empty string is written as an empty
        ''' element.
        ''' </summary>
        Private observacaoField As String
        
        ''' <summary>
        ''' Nested object that is serialized as its own element. Nothing means the element is left
        ''' out.
        ''' </summary>
        Private processoPenalidadeEDField As processoPenalidadeED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTpAutorizacao() As Short
            Get
                Return Me.codGddTpAutorizacaoField
            End Get
            Set
                Me.codGddTpAutorizacaoField = value
                Me.RaisePropertyChanged("codGddTpAutorizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. It only switches the codGddTpAutorizacao
        ''' element on or off.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTpAutorizacaoSpecified() As Boolean
            Get
                Return Me.codGddTpAutorizacaoFieldSpecified
            End Get
            Set
                Me.codGddTpAutorizacaoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTpAutorizacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codProcessoPenalidadeFieldSpecified
            End Get
            Set
                Me.codProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dthPrazoValidade() As Date
            Get
                Return Me.dthPrazoValidadeField
            End Get
            Set
                Me.dthPrazoValidadeField = value
                Me.RaisePropertyChanged("dthPrazoValidade")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthPrazoValidadeSpecified() As Boolean
            Get
                Return Me.dthPrazoValidadeFieldSpecified
            End Get
            Set
                Me.dthPrazoValidadeFieldSpecified = value
                Me.RaisePropertyChanged("dthPrazoValidadeSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthUtilizacao() As Date
            Get
                Return Me.dthUtilizacaoField
            End Get
            Set
                Me.dthUtilizacaoField = value
                Me.RaisePropertyChanged("dthUtilizacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthUtilizacaoSpecified() As Boolean
            Get
                Return Me.dthUtilizacaoFieldSpecified
            End Get
            Set
                ' Setting the flag raises its own PropertyChanged notification, separate from the
                ' one raised for dthUtilizacao.
                Me.dthUtilizacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthUtilizacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntAutorizacao() As Integer
            Get
                Return Me.nroIntAutorizacaoField
            End Get
            Set
                Me.nroIntAutorizacaoField = value
                Me.RaisePropertyChanged("nroIntAutorizacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAutorizacaoSpecified() As Boolean
            Get
                Return Me.nroIntAutorizacaoFieldSpecified
            End Get
            Set
                Me.nroIntAutorizacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAutorizacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property observacao() As String
            Get
                Return Me.observacaoField
            End Get
            Set
                Me.observacaoField = value
                Me.RaisePropertyChanged("observacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property processoPenalidadeED() As processoPenalidadeED
            Get
                Return Me.processoPenalidadeEDField
            End Get
            Set
                Me.processoPenalidadeEDField = value
                Me.RaisePropertyChanged("processoPenalidadeED")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by every setter with the property name that changed. The event fires even when
        ''' the value assigned is unchanged.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
