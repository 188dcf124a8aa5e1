' Holds the fields of one closing record for a penalty process as an XML-serializable object, used
' as a message body by the GpnControleInfracaoWS service. Each setter stores its value and then
' calls RaisePropertyChanged, so bound listeners see every assignment. Value-type members are
' paired with an XmlIgnore Boolean "Specified" property, which XmlSerializer reads to decide
' whether the element is written. On reading, XmlSerializer sets that flag when the element is
' present. Reference-type members have no such flag and are left out whenever they are Nothing.
' Child elements are written in the fixed sequence given by each XmlElement Order value, 0 through
' 12.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnControleInfracaoWS
    
    ''' <summary>
    ''' XmlType binds this class to the namespace given in its attribute, so the root element of
    ''' this type is qualified by it. Every child element is declared Unqualified and carries no
    ''' namespace. DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://controleinfracao.gpn.det.teltalix.com/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149")>  _
    Public Class encerramentoProcessoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Short matches an xs:short element, so incoming values outside -32768..32767 fail to
        ''' deserialize instead of being truncated.
        ''' </summary>
        Private codGddMotCancInfrField As Short
        
        ''' <summary>
        ''' This flag and the other *FieldSpecified flags start False, so by default none of the
        ''' value-type elements is sent. Setting codGddMotCancInfr to 5 without also setting
        ''' codGddMotCancInfrSpecified to True leaves the element out of the XML.
        ''' </summary>
        Private codGddMotCancInfrFieldSpecified As Boolean
        
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed members such as this sessionED have no Specified flag; a Nothing value
        ''' simply omits the element.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private documentoExternoEDField As documentoExternoED
        
        ''' <summary>
        ''' An unset Date holds DateTime.MinValue. That value is only sent if
        ''' dthEncerramentoFieldSpecified is set True.
        ''' </summary>
        Private dthEncerramentoField As Date
        
        Private dthEncerramentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Because False is also the default, only the paired Specified flag tells "sent as false"
        ''' apart from "not sent".
        ''' </summary>
        Private indAlterouDocumentoField As Boolean
        
        Private indAlterouDocumentoFieldSpecified As Boolean
        
        Private motivoEncerramentoPenalidadeEDField As motivoEncerramentoPenalidadeED
        
        Private nroIntDocExternoField As Integer
        
        Private nroIntDocExternoFieldSpecified As Boolean
        
        Private nroIntEncerrProcField As Integer
        
        Private nroIntEncerrProcFieldSpecified As Boolean
        
        Private nroIntMotEncerrPenlField As Integer
        
        Private nroIntMotEncerrPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Nothing observacao is omitted, while an empty string is written as an empty element,
        ''' so the two reach the service differently.
        ''' </summary>
        Private observacaoField As String
        
        Private processoPenalidadeEDField As processoPenalidadeED
        
        Private tpSituacaoField As Short
        
        Private tpSituacaoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddMotCancInfr() As Short
            Get
                ' Order:=0 on this element is part of one numbering shared by every serialized
                ' member. XmlSerializer rejects the type if a new element is added without an
                ' Order value.
                Return Me.codGddMotCancInfrField
            End Get
            Set
                ' The value is stored before the notification is raised, so a handler reading the
                ' property sees the new value. There is no equality check, so assigning the same
                ' value again still raises the event.
                Me.codGddMotCancInfrField = value
                Me.RaisePropertyChanged("codGddMotCancInfr")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddMotCancInfrSpecified() As Boolean
            Get
                Return Me.codGddMotCancInfrFieldSpecified
            End Get
            Set
                ' The flag and the value are independent. Changing the flag does not reset
                ' codGddMotCancInfr, and assigning codGddMotCancInfr does not turn the flag on.
                Me.codGddMotCancInfrFieldSpecified = value
                Me.RaisePropertyChanged("codGddMotCancInfrSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                ' Long maps to xs:long, which keeps 64-bit process codes intact. The element is
                ' still omitted unless codProcessoPenalidadeSpecified is True.
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' The sessionED object is kept by reference, so later changes made through the
                ' caller's instance show up in what gets serialized. Those changes raise no
                ' PropertyChanged here.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property documentoExternoED() As documentoExternoED
            Get
                Return Me.documentoExternoEDField
            End Get
            Set
                Me.documentoExternoEDField = value
                Me.RaisePropertyChanged("documentoExternoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthEncerramento() As Date
            Get
                Return Me.dthEncerramentoField
            End Get
            Set
                ' The whole Date, including time of day, is kept and is serialized as an
                ' xs:dateTime value.
                Me.dthEncerramentoField = value
                Me.RaisePropertyChanged("dthEncerramento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEncerramentoSpecified() As Boolean
            Get
                Return Me.dthEncerramentoFieldSpecified
            End Get
            Set
                Me.dthEncerramentoFieldSpecified = value
                Me.RaisePropertyChanged("dthEncerramentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indAlterouDocumento() As Boolean
            Get
                Return Me.indAlterouDocumentoField
            End Get
            Set
                ' Assigning False raises PropertyChanged like any other value. Whether the element
                ' is sent still depends only on indAlterouDocumentoSpecified.
                Me.indAlterouDocumentoField = value
                Me.RaisePropertyChanged("indAlterouDocumento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indAlterouDocumentoSpecified() As Boolean
            Get
                Return Me.indAlterouDocumentoFieldSpecified
            End Get
            Set
                Me.indAlterouDocumentoFieldSpecified = value
                Me.RaisePropertyChanged("indAlterouDocumentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property motivoEncerramentoPenalidadeED() As motivoEncerramentoPenalidadeED
            Get
                Return Me.motivoEncerramentoPenalidadeEDField
            End Get
            Set
                ' The nested motivoEncerramentoPenalidadeED serializes as its own element at
                ' position 6, between indAlterouDocumento and nroIntDocExterno.
                Me.motivoEncerramentoPenalidadeEDField = value
                Me.RaisePropertyChanged("motivoEncerramentoPenalidadeED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntDocExterno() As Integer
            Get
                Return Me.nroIntDocExternoField
            End Get
            Set
                ' An unset Integer reads as 0. Callers that need to send a real 0 must set
                ' nroIntDocExternoSpecified to True.
                Me.nroIntDocExternoField = value
                Me.RaisePropertyChanged("nroIntDocExterno")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocExternoSpecified() As Boolean
            Get
                Return Me.nroIntDocExternoFieldSpecified
            End Get
            Set
                Me.nroIntDocExternoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocExternoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntEncerrProc() As Integer
            Get
                Return Me.nroIntEncerrProcField
            End Get
            Set
                ' Integer maps to xs:int. Values read from XML must fit in 32 bits.
                Me.nroIntEncerrProcField = value
                Me.RaisePropertyChanged("nroIntEncerrProc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEncerrProcSpecified() As Boolean
            Get
                Return Me.nroIntEncerrProcFieldSpecified
            End Get
            Set
                Me.nroIntEncerrProcFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEncerrProcSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntMotEncerrPenl() As Integer
            Get
                Return Me.nroIntMotEncerrPenlField
            End Get
            Set
                ' As with the other numeric fields, the element is only written when the paired
                ' Specified flag is True.
                Me.nroIntMotEncerrPenlField = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenl")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotEncerrPenlSpecified() As Boolean
            Get
                Return Me.nroIntMotEncerrPenlFieldSpecified
            End Get
            Set
                Me.nroIntMotEncerrPenlFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenlSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property observacao() As String
            Get
                Return Me.observacaoField
            End Get
            Set
                Me.observacaoField = value
                Me.RaisePropertyChanged("observacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property processoPenalidadeED() As processoPenalidadeED
            Get
                Return Me.processoPenalidadeEDField
            End Get
            Set
                ' Like the other reference members, replacing the processoPenalidadeED object
                ' raises PropertyChanged. Changes inside the current object do not.
                Me.processoPenalidadeEDField = value
                Me.RaisePropertyChanged("processoPenalidadeED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property tpSituacao() As Short
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' tpSituacao is the last element, at Order 12. Any element added after it needs
                ' Order 13 or higher to keep the sequence.
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set
                ' Flag changes raise their own notification with the "...Specified" name, separate
                ' from the value's notification.
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This event backs INotifyPropertyChanged. With no subscribers RaiseEvent does nothing, so
        ''' setters work without any listener attached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously on the setter's thread before the setter returns, and any
            ' exception they throw propagates to the code that assigned the property. Each call
            ' site passes the property's exact name, for example "tpSituacaoSpecified". If a
            ' property is renamed, its string must be updated too, or bindings will not refresh.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
