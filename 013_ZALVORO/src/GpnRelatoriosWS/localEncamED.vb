Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnRelatoriosWS
    
    ''' <summary>
    ''' Referral location type. Each value-type member pairs with a Specified flag: XmlSerializer
    ''' writes the element only when the flag is True. On reading, it sets the flag True only if the
    ''' element was present.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/")>  _
    Public Class localEncamED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' SByte maps to xs:byte, so only -128 to 127 fit. A received value outside that range
        ''' fails deserialization.
        ''' </summary>
        Private ativoField As SByte
        
        ''' <summary>
        ''' Defaults to False, so on a new instance ativo is left out of the XML even when it holds
        ''' 0. After reading a message it tells a real 0 apart from the default value.
        ''' </summary>
        Private ativoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Strings and dadosSessao have no Specified flag. Nothing omits the element, and an empty
        ''' string sends an empty one.
        ''' </summary>
        Private autClienteField As String
        
        ''' <summary>
        ''' On reading, a missing element leaves this field Nothing, while an empty element gives an
        ''' empty string. Callers that test for Nothing see only the first case.
        ''' </summary>
        Private autSetorField As String
        
        ''' <summary>
        ''' Short maps to xs:short, range -32768 to 32767.
        ''' </summary>
        Private codServField As Short
        
        ''' <summary>
        ''' Backing flag for codServSpecified. It starts False, like every other Specified flag
        ''' here.
        ''' </summary>
        Private codServFieldSpecified As Boolean
        
        ''' <summary>
        ''' The setter stores the given sessionED reference. Changes made later inside that object
        ''' raise no PropertyChanged on this instance; only replacing it through the setter does.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descrLocalField As String
        
        ''' <summary>
        ''' Integer maps to xs:int, so the whole Int32 range round-trips. This holds for
        ''' nroIntAgrup, nroIntEncam, nroIntLocal and seqAtu.
        ''' </summary>
        Private nroIntAgrupField As Integer
        
        Private nroIntAgrupFieldSpecified As Boolean
        
        Private nroIntEncamField As Integer
        
        Private nroIntEncamFieldSpecified As Boolean
        
        Private nroIntLocalField As Integer
        
        Private nroIntLocalFieldSpecified As Boolean
        
        Private seqAtuField As Integer
        
        Private seqAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 to 9 fixes the element sequence. A new member needs an Order too, since
        ''' XmlSerializer rejects a mix of ordered and unordered members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ativo() As SByte
            Get
                ' Returns the field whatever ativoSpecified says. With the flag False after
                ' reading, this yields 0 rather than signalling that the element was absent.
                Return Me.ativoField
            End Get
            Set
                ' Setting ativo does not send it until ativoSpecified is True. The same holds for
                ' codServ, nroIntAgrup, nroIntEncam, nroIntLocal and seqAtu.
                Me.ativoField = value
                ' The string passed must equal the property name, or bound listeners refresh the
                ' wrong member. Renaming the property means changing this literal too.
                Me.RaisePropertyChanged("ativo")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag from being written as its own element. XmlSerializer still
        ''' pairs it with ativo through the name pattern member plus Specified.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ativoSpecified() As Boolean
            Get
                Return Me.ativoFieldSpecified
            End Get
            Set
                Me.ativoFieldSpecified = value
                ' Raises a separate notification from ativo. Setting the value and then its flag
                ' fires two PropertyChanged events in that order.
                Me.RaisePropertyChanged("ativoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property autCliente() As String
            Get
                Return Me.autClienteField
            End Get
            Set
                ' Assigning Nothing also raises the event. Every set notifies, even when the new
                ' value equals the old one.
                Me.autClienteField = value
                Me.RaisePropertyChanged("autCliente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property autSetor() As String
            Get
                Return Me.autSetorField
            End Get
            Set
                Me.autSetorField = value
                Me.RaisePropertyChanged("autSetor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codServ() As Short
            Get
                Return Me.codServField
            End Get
            Set
                Me.codServField = value
                ' Any Short is accepted here. On writing, a value appears in the XML only once
                ' codServSpecified is True.
                Me.RaisePropertyChanged("codServ")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codServSpecified() As Boolean
            Get
                Return Me.codServFieldSpecified
            End Get
            Set
                Me.codServFieldSpecified = value
                ' Listeners watching codServ do not hear about this flag; they must also listen
                ' for the codServSpecified name.
                Me.RaisePropertyChanged("codServSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a nested element; Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' The getter returns the live reference, so callers edit the same sessionED this
                ' object will serialize.
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property descrLocal() As String
            Get
                Return Me.descrLocalField
            End Get
            Set
                ' No length or content check runs here. Any string, Nothing included, is stored
                ' and later written as is.
                Me.descrLocalField = value
                Me.RaisePropertyChanged("descrLocal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntAgrup() As Integer
            Get
                Return Me.nroIntAgrupField
            End Get
            Set
                ' For example, setting 42 with nroIntAgrupSpecified still False writes no
                ' nroIntAgrup element at all.
                Me.nroIntAgrupField = value
                Me.RaisePropertyChanged("nroIntAgrup")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAgrupSpecified() As Boolean
            Get
                Return Me.nroIntAgrupFieldSpecified
            End Get
            Set
                ' Flipping this to False after a value was set drops the element on the next write
                ' but keeps the stored number.
                Me.nroIntAgrupFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAgrupSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntEncam() As Integer
            Get
                Return Me.nroIntEncamField
            End Get
            Set
                ' Order 7 places this element after nroIntAgrup and before nroIntLocal in the
                ' written sequence.
                Me.nroIntEncamField = value
                Me.RaisePropertyChanged("nroIntEncam")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEncamSpecified() As Boolean
            Get
                Return Me.nroIntEncamFieldSpecified
            End Get
            Set
                ' Reading a message that lacks nroIntEncam leaves this False and the value at 0.
                Me.nroIntEncamFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEncamSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntLocal() As Integer
            Get
                Return Me.nroIntLocalField
            End Get
            Set
                ' Order 8 sits between nroIntEncam and seqAtu. Reordering any Order value changes
                ' the element sequence the receiver sees.
                Me.nroIntLocalField = value
                Me.RaisePropertyChanged("nroIntLocal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntLocalSpecified() As Boolean
            Get
                Return Me.nroIntLocalFieldSpecified
            End Get
            Set
                ' Same pairing rule as the other flags. The value at nroIntLocal is sent only
                ' while this is True.
                Me.nroIntLocalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntLocalSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property seqAtu() As Integer
            Get
                Return Me.seqAtuField
            End Get
            Set
                ' seqAtu carries Order 9, the last in the sequence, so its element is written
                ' after all the others.
                Me.seqAtuField = value
                Me.RaisePropertyChanged("seqAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqAtuSpecified() As Boolean
            Get
                Return Me.seqAtuFieldSpecified
            End Get
            Set
                ' The final Specified flag. Together with the five others, it decides which of the
                ' six value-type members reach the XML.
                Me.seqAtuFieldSpecified = value
                Me.RaisePropertyChanged("seqAtuSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared with Implements so code that holds only INotifyPropertyChanged can subscribe.
        ''' Visual Basic backs it with the PropertyChangedEvent field read in RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can notify for members it adds. Every setter above routes
        ''' through here with its own name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy stops a handler detached on another thread, between the check and the
            ' invoke, from causing a null call.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscriber the call does nothing, and the setter has still stored its value.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread before the setter returns. An
                ' exception thrown by a handler leaves the setter after the field has already
                ' changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
