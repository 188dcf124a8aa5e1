' Defines an XML-serializable data class for the controleinfracao namespace. It also notifies
' observers whenever one of its properties is assigned. Each public property stores into a private
' backing field and then calls RaisePropertyChanged with its own name. The Long and Short
' properties come with XmlIgnore'd "Specified" flags, which XmlSerializer checks to decide whether
' to write the matching element and sets when it reads one. The Order values 0 through 10 fix the
' order of the child elements on the wire.
Option Strict Off
Option Explicit On

Imports System

Namespace GpnControleInfracaoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://controleinfracao.gpn.det.teltalix.com/")>  _
    Public Class controleInfracaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codProcessoPenalidadeField As Long
        
        ''' <summary>
        ''' Starts as False. While it stays False, codProcessoPenalidade is left out of the XML even
        ''' after a value has been assigned. For example, setting codProcessoPenalidade = 5 alone
        ''' produces no element; codProcessoPenalidadeSpecified must also be set to True.
        ''' </summary>
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private codSddKsit548Field As Long
        
        Private codSddKsit548FieldSpecified As Boolean
        
        ''' <summary>
        ''' A reference type with no Specified flag. When it is Nothing, the serializer simply
        ''' writes no dadosSessao element.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' String field. When it is Nothing, no element is written; an empty string is written as
        ''' an empty element.
        ''' </summary>
        Private indAtivoField As String
        
        Private nroIntContrInfrField As Long
        
        Private nroIntContrInfrFieldSpecified As Boolean
        
        ''' <summary>
        ''' The array behind penalidadeInfracaoLista. Its items are written as repeated elements, as
        ''' described on the property.
        ''' </summary>
        Private penalidadeInfracaoListaField() As processoPenalidadeInfracaoED
        
        Private processoPenalidadeEDField As processoPenalidadeED
        
        ''' <summary>
        ''' Short limits these point counts to the range -32768 to 32767. Values outside that range
        ''' cannot be stored here or read from XML into this field.
        ''' </summary>
        Private qtdPontosBaixadosField As Short
        
        Private qtdPontosBaixadosFieldSpecified As Boolean
        
        Private qtdPontosSuspensosField As Short
        
        Private qtdPontosSuspensosFieldSpecified As Boolean
        
        Private qtdPontosTotalField As Short
        
        Private qtdPontosTotalFieldSpecified As Boolean
        
        Private qtdPontosValidosField As Short
        
        Private qtdPontosValidosFieldSpecified As Boolean
        
        ''' <summary>
        ''' Raised by every property setter, including the Specified flags, so a binding sees both
        ''' the value change and the flag change as separate notifications.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Order 0 puts this element first. Every Order value in the class must keep the sequence
        ''' the service schema defines.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads the
                ' property already sees the new value. An event is raised even when the new value
                ' equals the old one.
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with
        ''' codProcessoPenalidade only because its name is that property's name plus "Specified".
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codSddKsit548() As Long
            Get
                Return Me.codSddKsit548Field
            End Get
            Set
                Me.codSddKsit548Field = value
                Me.RaisePropertyChanged("codSddKsit548")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSddKsit548Specified() As Boolean
            Get
                Return Me.codSddKsit548FieldSpecified
            End Get
            Set
                Me.codSddKsit548FieldSpecified = value
                Me.RaisePropertyChanged("codSddKsit548Specified")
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
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntContrInfr() As Long
            Get
                Return Me.nroIntContrInfrField
            End Get
            Set
                Me.nroIntContrInfrField = value
                Me.RaisePropertyChanged("nroIntContrInfr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntContrInfrSpecified() As Boolean
            Get
                Return Me.nroIntContrInfrFieldSpecified
            End Get
            Set
                Me.nroIntContrInfrFieldSpecified = value
                Me.RaisePropertyChanged("nroIntContrInfrSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Because XmlElementAttribute is applied to an array, each item becomes its own
        ''' penalidadeInfracaoLista element, with no wrapping container. IsNullable true writes a
        ''' Nothing item as an element marked xsi:nil. For example, {a, Nothing} gives two elements,
        ''' the second one nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("penalidadeInfracaoLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=5)>  _
        Public Property penalidadeInfracaoLista() As processoPenalidadeInfracaoED()
            Get
                Return Me.penalidadeInfracaoListaField
            End Get
            Set
                Me.penalidadeInfracaoListaField = value
                Me.RaisePropertyChanged("penalidadeInfracaoLista")
            End Set
        End Property
        
        ''' <summary>
        ''' The property has the same name as its type. Inside this class, the name
        ''' processoPenalidadeED refers to the property unless it appears in a type position.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property processoPenalidadeED() As processoPenalidadeED
            Get
                Return Me.processoPenalidadeEDField
            End Get
            Set
                Me.processoPenalidadeEDField = value
                Me.RaisePropertyChanged("processoPenalidadeED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property qtdPontosBaixados() As Short
            Get
                Return Me.qtdPontosBaixadosField
            End Get
            Set
                Me.qtdPontosBaixadosField = value
                Me.RaisePropertyChanged("qtdPontosBaixados")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdPontosBaixadosSpecified() As Boolean
            Get
                Return Me.qtdPontosBaixadosFieldSpecified
            End Get
            Set
                Me.qtdPontosBaixadosFieldSpecified = value
                Me.RaisePropertyChanged("qtdPontosBaixadosSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property qtdPontosSuspensos() As Short
            Get
                Return Me.qtdPontosSuspensosField
            End Get
            Set
                Me.qtdPontosSuspensosField = value
                Me.RaisePropertyChanged("qtdPontosSuspensos")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdPontosSuspensosSpecified() As Boolean
            Get
                Return Me.qtdPontosSuspensosFieldSpecified
            End Get
            Set
                Me.qtdPontosSuspensosFieldSpecified = value
                Me.RaisePropertyChanged("qtdPontosSuspensosSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' As with the other point counts, the value is written only when qtdPontosTotalSpecified
        ''' is True. A stored 0 with the flag False is not written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property qtdPontosTotal() As Short
            Get
                Return Me.qtdPontosTotalField
            End Get
            Set
                Me.qtdPontosTotalField = value
                Me.RaisePropertyChanged("qtdPontosTotal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdPontosTotalSpecified() As Boolean
            Get
                Return Me.qtdPontosTotalFieldSpecified
            End Get
            Set
                Me.qtdPontosTotalFieldSpecified = value
                Me.RaisePropertyChanged("qtdPontosTotalSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property qtdPontosValidos() As Short
            Get
                Return Me.qtdPontosValidosField
            End Get
            Set
                Me.qtdPontosValidosField = value
                Me.RaisePropertyChanged("qtdPontosValidos")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdPontosValidosSpecified() As Boolean
            Get
                Return Me.qtdPontosValidosFieldSpecified
            End Get
            Set
                Me.qtdPontosValidosFieldSpecified = value
                Me.RaisePropertyChanged("qtdPontosValidosSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Protected, so derived classes can raise notifications for properties they add. In VB,
        ''' RaiseEvent does nothing when no handler is attached, so there is no need to check for
        ''' Nothing first.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
