' Holds one record relating two penalty processes, Pcdd and Vinc, in a form XmlSerializer can read
' and write. Each process appears as a numeric code, a formatted code string and a nested
' processoPenalidadeED, alongside a status code, an internal number and session data. Every public
' property wraps a private field, and its setter stores the value and then calls
' RaisePropertyChanged, so listeners hear of each assignment. Value-type elements are paired with
' a Boolean ...Specified flag that decides whether the serializer emits them. The Order values fix
' the element sequence from 0 to 8.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnDefesaRecursoWS
    
    ''' <summary>
    ''' The XmlType namespace applies to the type, while every element below is marked Unqualified
    ''' and so is written without a namespace prefix. DebuggerStepThrough makes the debugger step
    ''' over these accessors instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/")>  _
    Public Class procVinculadoCassacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Short cannot be Nothing, so an unset value reads as 0. The companion Specified flag is
        ''' the only thing that tells an absent element apart from a real zero.
        ''' </summary>
        Private codGddSituacaoVincField As Short
        
        ''' <summary>
        ''' On reading, XmlSerializer sets this to True when the element is present. On a new
        ''' instance it stays False, and the setter of codGddSituacaoVinc does not change it, so
        ''' callers must set it to True themselves or the value is left out of the XML.
        ''' </summary>
        Private codGddSituacaoVincFieldSpecified As Boolean
        
        ''' <summary>
        ''' Strings are reference types, so Nothing already means the element is omitted. That is
        ''' why the formatted codes have no Specified flag.
        ''' </summary>
        Private codProcPenalidadePcddFormatadoField As String
        
        Private codProcPenalidadeVincFormatadoField As String
        
        ''' <summary>
        ''' Same rule as codGddSituacaoVinc: this value is written only when
        ''' codProcessoPenalidadePcddSpecified is True.
        ''' </summary>
        Private codProcessoPenalidadePcddField As Long
        
        Private codProcessoPenalidadePcddFieldSpecified As Boolean
        
        Private codProcessoPenalidadeVincField As Long
        
        Private codProcessoPenalidadeVincFieldSpecified As Boolean
        
        ''' <summary>
        ''' A reference-type element, so Nothing leaves it out of the XML without needing a flag.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' The element is emitted only when nroIntProcVincCassSpecified is True. An unset value
        ''' reads as 0.
        ''' </summary>
        Private nroIntProcVincCassField As Integer
        
        Private nroIntProcVincCassFieldSpecified As Boolean
        
        ''' <summary>
        ''' Both nested process records share the type processoPenalidadeED. They are told apart
        ''' only by their element names and Order positions, 7 and 8.
        ''' </summary>
        Private processoPenalidadePcddEDField As processoPenalidadeED
        
        Private processoPenalidadeVincEDField As processoPenalidadeED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddSituacaoVinc() As Short
            Get
                Return Me.codGddSituacaoVincField
            End Get
            Set
                ' The setter does not compare old and new values, so assigning the same value
                ' still raises PropertyChanged.
                Me.codGddSituacaoVincField = value
                Me.RaisePropertyChanged("codGddSituacaoVinc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddSituacaoVincSpecified() As Boolean
            Get
                Return Me.codGddSituacaoVincFieldSpecified
            End Get
            Set
                ' The flag carries no XML element of its own (XmlIgnore), but changing it still
                ' raises a notification under its own name.
                Me.codGddSituacaoVincFieldSpecified = value
                Me.RaisePropertyChanged("codGddSituacaoVincSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codProcPenalidadePcddFormatado() As String
            Get
                Return Me.codProcPenalidadePcddFormatadoField
            End Get
            Set
                Me.codProcPenalidadePcddFormatadoField = value
                Me.RaisePropertyChanged("codProcPenalidadePcddFormatado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codProcPenalidadeVincFormatado() As String
            Get
                Return Me.codProcPenalidadeVincFormatadoField
            End Get
            Set
                Me.codProcPenalidadeVincFormatadoField = value
                Me.RaisePropertyChanged("codProcPenalidadeVincFormatado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codProcessoPenalidadePcdd() As Long
            Get
                Return Me.codProcessoPenalidadePcddField
            End Get
            Set
                Me.codProcessoPenalidadePcddField = value
                Me.RaisePropertyChanged("codProcessoPenalidadePcdd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codProcessoPenalidadePcddSpecified() As Boolean
            Get
                Return Me.codProcessoPenalidadePcddFieldSpecified
            End Get
            Set
                Me.codProcessoPenalidadePcddFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoPenalidadePcddSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codProcessoPenalidadeVinc() As Long
            Get
                Return Me.codProcessoPenalidadeVincField
            End Get
            Set
                Me.codProcessoPenalidadeVincField = value
                Me.RaisePropertyChanged("codProcessoPenalidadeVinc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codProcessoPenalidadeVincSpecified() As Boolean
            Get
                Return Me.codProcessoPenalidadeVincFieldSpecified
            End Get
            Set
                Me.codProcessoPenalidadeVincFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoPenalidadeVincSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntProcVincCass() As Integer
            Get
                Return Me.nroIntProcVincCassField
            End Get
            Set
                Me.nroIntProcVincCassField = value
                Me.RaisePropertyChanged("nroIntProcVincCass")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntProcVincCassSpecified() As Boolean
            Get
                Return Me.nroIntProcVincCassFieldSpecified
            End Get
            Set
                Me.nroIntProcVincCassFieldSpecified = value
                Me.RaisePropertyChanged("nroIntProcVincCassSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property processoPenalidadePcddED() As processoPenalidadeED
            Get
                Return Me.processoPenalidadePcddEDField
            End Get
            Set
                Me.processoPenalidadePcddEDField = value
                Me.RaisePropertyChanged("processoPenalidadePcddED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property processoPenalidadeVincED() As processoPenalidadeED
            Get
                Return Me.processoPenalidadeVincEDField
            End Get
            Set
                Me.processoPenalidadeVincEDField = value
                Me.RaisePropertyChanged("processoPenalidadeVincED")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared through Implements so that data-binding code working through
        ''' INotifyPropertyChanged receives the same notifications.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the handler into a local first means a listener removed between the check
            ' and the call cannot cause a call on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and nothing happens, so setters cost
            ' little when nobody listens.
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is this instance, and the name passed is a literal string. Renaming a
                ' property without updating the string in its setter would make listeners receive
                ' a name that no longer matches.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
