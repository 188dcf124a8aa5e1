' A data class carried in XML web service messages. XmlSerializer writes each public property as
' an unqualified element, in the fixed Order values 0 through 5. Each of the three Integer values
' is paired with a Boolean "Specified" property that the serializer checks. The element is written
' only when its flag is True, and reading XML sets the flag when the element is present. Every
' setter stores the new value and then raises PropertyChanged with the property's name, so bound
' listeners see each change.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnConciliacaoEtapasWS
    
    ''' <summary>
    ''' These attributes let the class be serialized, keep the debugger from stepping into its
    ''' accessors, and set the XML namespace the serializer uses for this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://conciliacaoetapas.gpn.det.teltalix.com/")>  _
    Public Class conciliacaoEtapasED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codEtapaBcaRSField As Integer
        
        ''' <summary>
        ''' An Integer can never be Nothing, so this flag is what tells an absent value from 0. It
        ''' starts as False, so codEtapaBcaRS is left out of the XML until a caller sets the flag.
        ''' </summary>
        Private codEtapaBcaRSFieldSpecified As Boolean
        
        Private codEtapaBcaUFField As Integer
        
        Private codEtapaBcaUFFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        Private indAtivoField As String
        
        Private nroIntConciliacaoEtapasField As Integer
        
        Private nroIntConciliacaoEtapasFieldSpecified As Boolean
        
        Private ufField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEtapaBcaRS() As Integer
            Get
                Return Me.codEtapaBcaRSField
            End Get
            Set
                ' Assigning the value does not touch codEtapaBcaRSSpecified. Setting codEtapaBcaRS
                ' to 5 without also setting the flag to True means the 5 is not sent.
                Me.codEtapaBcaRSField = value
                Me.RaisePropertyChanged("codEtapaBcaRS")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer links it to codEtapaBcaRS
        ''' through the "Specified" suffix on the name.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEtapaBcaRSSpecified() As Boolean
            Get
                Return Me.codEtapaBcaRSFieldSpecified
            End Get
            Set
                Me.codEtapaBcaRSFieldSpecified = value
                Me.RaisePropertyChanged("codEtapaBcaRSSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codEtapaBcaUF() As Integer
            Get
                Return Me.codEtapaBcaUFField
            End Get
            Set
                ' As with codEtapaBcaRS, the value is written only when codEtapaBcaUFSpecified is
                ' True.
                Me.codEtapaBcaUFField = value
                Me.RaisePropertyChanged("codEtapaBcaUF")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEtapaBcaUFSpecified() As Boolean
            Get
                Return Me.codEtapaBcaUFFieldSpecified
            End Get
            Set
                Me.codEtapaBcaUFFieldSpecified = value
                Me.RaisePropertyChanged("codEtapaBcaUFSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Reference-typed properties have no Specified flag. A Nothing value is left out
                ' of the XML, and any other value is written.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                ' indAtivo is a free-form String with no checks, so any value the caller assigns
                ' is sent as is.
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntConciliacaoEtapas() As Integer
            Get
                Return Me.nroIntConciliacaoEtapasField
            End Get
            Set
                ' The value is written only when nroIntConciliacaoEtapasSpecified is True; setting
                ' this property alone does not change the flag.
                Me.nroIntConciliacaoEtapasField = value
                Me.RaisePropertyChanged("nroIntConciliacaoEtapas")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntConciliacaoEtapasSpecified() As Boolean
            Get
                Return Me.nroIntConciliacaoEtapasFieldSpecified
            End Get
            Set
                Me.nroIntConciliacaoEtapasFieldSpecified = value
                Me.RaisePropertyChanged("nroIntConciliacaoEtapasSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property uf() As String
            Get
                Return Me.ufField
            End Get
            Set
                Me.ufField = value
                Me.RaisePropertyChanged("uf")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers receive only the property name. They read the new value back from the object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Setters call this without comparing old and new values, so assigning an unchanged value
        ''' still fires the event. It is Protected so derived classes can raise the event for their
        ''' own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
