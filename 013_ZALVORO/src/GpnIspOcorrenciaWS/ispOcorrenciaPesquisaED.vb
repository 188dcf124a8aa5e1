' Holds the data of one query for XML serialization. Its three Integer values each pair with an
' XmlIgnore Boolean of the same name plus Specified. XmlSerializer writes such a value only when
' its flag is True, and sets the flag on reading when the element is present. Setters never touch
' the flags, so the caller must set both the value and its flag. Every setter raises
' PropertyChanged.
Option Strict On
Option Explicit On


Namespace GpnIspOcorrenciaWS
    
    ''' <summary>
    ''' XmlType puts this type in the service's XML namespace, while the Unqualified elements below
    ''' carry no namespace prefix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ispocorrencia.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ispOcorrenciaPesquisaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aaRegistroField As Integer
        
        ''' <summary>
        ''' Gates whether aaRegistro is written: with aaRegistro = 7 and this flag False, no element
        ''' is written, so the service receives no value.
        ''' </summary>
        Private aaRegistroFieldSpecified As Boolean
        
        ''' <summary>
        ''' Has no Specified flag. As a reference, a Nothing value is left out of the XML.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private nroIntField As Integer
        
        Private nroIntFieldSpecified As Boolean
        
        Private orgRegField As Integer
        
        Private orgRegFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 to 3 fixes the element sequence. A new element must take a number that keeps the
        ''' sequence the service expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property aaRegistro() As Integer
            Get
                Return Me.aaRegistroField
            End Get
            Set
                Me.aaRegistroField = value
                Me.RaisePropertyChanged("aaRegistro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property aaRegistroSpecified() As Boolean
            Get
                Return Me.aaRegistroFieldSpecified
            End Get
            Set
                Me.aaRegistroFieldSpecified = value
                Me.RaisePropertyChanged("aaRegistroSpecified")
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
        Public Property nroInt() As Integer
            Get
                Return Me.nroIntField
            End Get
            Set
                Me.nroIntField = value
                Me.RaisePropertyChanged("nroInt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntSpecified() As Boolean
            Get
                Return Me.nroIntFieldSpecified
            End Get
            Set
                Me.nroIntFieldSpecified = value
                Me.RaisePropertyChanged("nroIntSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property orgReg() As Integer
            Get
                Return Me.orgRegField
            End Get
            Set
                Me.orgRegField = value
                Me.RaisePropertyChanged("orgReg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property orgRegSpecified() As Boolean
            Get
                Return Me.orgRegFieldSpecified
            End Get
            Set
                Me.orgRegFieldSpecified = value
                Me.RaisePropertyChanged("orgRegSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Fires on every set, even when the value is unchanged. RaiseEvent does nothing when no
        ''' handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
