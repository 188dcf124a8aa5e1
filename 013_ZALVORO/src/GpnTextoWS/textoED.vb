' XML-serializable textoED record in the GpnTextoWS namespace, carrying flags, codes, dates and
' strings in a fixed element order. Reference-typed members are left out of the XML when they are
' Nothing. Each value-typed member except codGddTipoTexto's partner pairs is governed by an
' XmlIgnore'd Specified flag: XmlSerializer writes the element only when that flag is True, and
' sets the flag to True when it reads the element. Every setter, including those of the flags,
' raises PropertyChanged so the object can back data binding.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnTextoWS
    
    ''' <summary>
    ''' Its elements belong to this service's XML namespace, which is separate from the one used by
    ''' the GpnTextoTipoDocWS types, so this textoED is a different type from
    ''' GpnTextoTipoDocWS.textoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://texto.gpn.det.teltalix.com/")>  _
    Public Class textoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private associadoField As Boolean
        
        ''' <summary>
        ''' Paired with associadoField by the XmlSerializer naming convention (member name plus
        ''' Specified). While it is False, associado is left out of the outgoing XML even if it is
        ''' True.
        ''' </summary>
        Private associadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Short, so values outside -32768..32767 cannot be held. Its element is written only
        ''' when codGddTipoTextoFieldSpecified is True.
        ''' </summary>
        Private codGddTipoTextoField As Short
        
        Private codGddTipoTextoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed members such as this one need no Specified flag: a Nothing value simply
        ''' produces no element.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' The date is written in XML date-time form, but only while dthFinalVigenciaFieldSpecified
        ''' is True; otherwise the service receives no end date at all.
        ''' </summary>
        Private dthFinalVigenciaField As Date
        
        Private dthFinalVigenciaFieldSpecified As Boolean
        
        Private dthInicioVigenciaField As Date
        
        Private dthInicioVigenciaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Held as a String rather than a Boolean, so any text value is passed through unchanged
        ''' and Nothing omits the element.
        ''' </summary>
        Private indAtivoField As String
        
        Private nroIntTextoField As Integer
        
        Private nroIntTextoFieldSpecified As Boolean
        
        Private nroIntTextoTipoDocField As Integer
        
        Private nroIntTextoTipoDocFieldSpecified As Boolean
        
        Private nroIntTipoDocField As Integer
        
        Private nroIntTipoDocFieldSpecified As Boolean
        
        Private siglaField As String
        
        Private textoField As String
        
        Private vigenteField As Boolean
        
        Private vigenteFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order values 0 to 13 fix the element sequence. Example: associado (0) is always written
        ''' before codGddTipoTexto (1), and texto (12) before vigente (13). Renumbering any member
        ''' changes the XML the service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property associado() As Boolean
            Get
                Return Me.associadoField
            End Get
            Set
                Me.associadoField = value
                ' Setting a value does not set its Specified flag. Example: assigning associado =
                ' True with associadoSpecified still False sends no associado element. A caller
                ' must set both, and each assignment raises its own PropertyChanged event.
                Me.RaisePropertyChanged("associado")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer still reads it to decide
        ''' whether to write associado.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property associadoSpecified() As Boolean
            Get
                Return Me.associadoFieldSpecified
            End Get
            Set
                Me.associadoFieldSpecified = value
                Me.RaisePropertyChanged("associadoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddTipoTexto() As Short
            Get
                Return Me.codGddTipoTextoField
            End Get
            Set
                Me.codGddTipoTextoField = value
                Me.RaisePropertyChanged("codGddTipoTexto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoTextoSpecified() As Boolean
            Get
                Return Me.codGddTipoTextoFieldSpecified
            End Get
            Set
                Me.codGddTipoTextoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoTextoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthFinalVigencia() As Date
            Get
                Return Me.dthFinalVigenciaField
            End Get
            Set
                Me.dthFinalVigenciaField = value
                Me.RaisePropertyChanged("dthFinalVigencia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFinalVigenciaSpecified() As Boolean
            Get
                Return Me.dthFinalVigenciaFieldSpecified
            End Get
            Set
                Me.dthFinalVigenciaFieldSpecified = value
                Me.RaisePropertyChanged("dthFinalVigenciaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthInicioVigencia() As Date
            Get
                Return Me.dthInicioVigenciaField
            End Get
            Set
                Me.dthInicioVigenciaField = value
                Me.RaisePropertyChanged("dthInicioVigencia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInicioVigenciaSpecified() As Boolean
            Get
                Return Me.dthInicioVigenciaFieldSpecified
            End Get
            Set
                Me.dthInicioVigenciaFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioVigenciaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        ''' <summary>
        ''' Without the flag below, a caller cannot tell an unset value from 0. Example: nroIntTexto
        ''' = 0 with nroIntTextoSpecified True sends &lt;nroIntTexto&gt;0&lt;/nroIntTexto&gt;, while
        ''' the flag False sends nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntTexto() As Integer
            Get
                Return Me.nroIntTextoField
            End Get
            Set
                Me.nroIntTextoField = value
                Me.RaisePropertyChanged("nroIntTexto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTextoSpecified() As Boolean
            Get
                Return Me.nroIntTextoFieldSpecified
            End Get
            Set
                Me.nroIntTextoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTextoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntTextoTipoDoc() As Integer
            Get
                Return Me.nroIntTextoTipoDocField
            End Get
            Set
                Me.nroIntTextoTipoDocField = value
                Me.RaisePropertyChanged("nroIntTextoTipoDoc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTextoTipoDocSpecified() As Boolean
            Get
                Return Me.nroIntTextoTipoDocFieldSpecified
            End Get
            Set
                Me.nroIntTextoTipoDocFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTextoTipoDocSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntTipoDoc() As Integer
            Get
                Return Me.nroIntTipoDocField
            End Get
            Set
                Me.nroIntTipoDocField = value
                Me.RaisePropertyChanged("nroIntTipoDoc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoDocSpecified() As Boolean
            Get
                Return Me.nroIntTipoDocFieldSpecified
            End Get
            Set
                Me.nroIntTipoDocFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDocSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property sigla() As String
            Get
                Return Me.siglaField
            End Get
            Set
                Me.siglaField = value
                Me.RaisePropertyChanged("sigla")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property texto() As String
            Get
                Return Me.textoField
            End Get
            Set
                Me.textoField = value
                Me.RaisePropertyChanged("texto")
            End Set
        End Property
        
        ''' <summary>
        ''' Like associado, vigente is written only when vigenteSpecified is True, so False and
        ''' absent remain distinguishable on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property vigente() As Boolean
            Get
                Return Me.vigenteField
            End Get
            Set
                Me.vigenteField = value
                Me.RaisePropertyChanged("vigente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vigenteSpecified() As Boolean
            Get
                Return Me.vigenteFieldSpecified
            End Get
            Set
                Me.vigenteFieldSpecified = value
                Me.RaisePropertyChanged("vigenteSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The single notification path for all properties of this class. It receives the
        ''' property's name as a literal string, so renaming a property means updating the string
        ''' passed from its setter as well.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reading the delegate into a local keeps the Nothing test and the call on the same
            ' delegate even if a listener unsubscribes in between. When no listener is attached,
            ' no event is raised.
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
