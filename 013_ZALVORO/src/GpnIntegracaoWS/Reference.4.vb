' Declares the XML data shapes for calls to a SOAP service: request wrappers that each carry a
' single arg0, response wrappers with no content, the kgpn003DEtapaRenachED record, and one
' ServiceModel message contract. XmlSerializer writes each public property as an unqualified child
' element, in its declared Order, inside the shared XML namespace given by XmlTypeAttribute. Each
' value-typed member of kgpn003DEtapaRenachED and consultaEtapasRenach has a paired Specified flag
' that decides whether its element is written at all, so a caller sets both the value and the
' flag. Every property setter stores the value first and then raises PropertyChanged through that
' class's own RaisePropertyChanged, so listeners see each write, including writes that do not
' change the value. alteraConfirmaNotifImposicao1 wraps the same argument type for the
' ServiceModel call under the wrapper name of the XmlSerializer class
' alteraConfirmaNotifImposicao.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnIntegracaoWS

    ''' <summary>
    ''' XmlTypeAttribute fixes the XML type name to the class name in the service namespace;
    ''' renaming the class or the namespace changes the wire format and the service would no longer
    ''' match it. DebuggerStepThrough makes the debugger step over these accessors, and
    ''' DesignerCategory("code") makes the class open as code rather than in a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class alteraGravandoNulos
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Reference to the processo record sent as the single argument; Nothing is allowed, and in
        ''' that case XmlSerializer writes no arg0 element at all.
        ''' </summary>
        Private arg0Field As kgpn001DProcessoPenalidadeED

        ''' <summary>
        ''' Form Unqualified writes the child element without a namespace prefix even though the
        ''' parent type is namespace-qualified. XmlSerializer accepts Order only when every
        ''' serialized member of the type has one, so a new element added here must also be given an
        ''' Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As kgpn001DProcessoPenalidadeED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads arg0
                ' during the notification already sees the new value.
                Me.arg0Field = value
                ' The name passed must match the property name exactly, because listeners that
                ' look up the property by name will otherwise miss the change.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' VB keeps this event's subscribers in a hidden delegate field named PropertyChangedEvent,
        ''' which RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every setter in the class funnels through here; it notifies all handlers synchronously
        ''' on the caller's thread and does nothing when there are no subscribers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local means a handler that unsubscribes on another
            ' thread between the check and the call cannot turn the field into Nothing under this
            ' code.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no handlers attached the field is Nothing, and invoking it would throw, so the
            ' call is skipped.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Record type used as a data element of the service. String and reference members are written
    ''' only when non-Nothing; numeric members are written only when their matching Specified flag
    ''' is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class kgpn003DEtapaRenachED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Session data nested as the first child element; left as Nothing, no dadosSessao element
        ''' is written.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private k003CategoriaField As String

        ''' <summary>
        ''' Value fields such as this start at 0, and 0 is indistinguishable from a value never set,
        ''' which is why each one has a separate Specified flag.
        ''' </summary>
        Private k003CodEtapaField As Integer

        ''' <summary>
        ''' Defaults to False, so a newly created record sends none of its numeric elements until
        ''' the caller sets the flags to True.
        ''' </summary>
        Private k003CodEtapaFieldSpecified As Boolean

        Private k003CodEventoAtuField As Short

        Private k003CodEventoAtuFieldSpecified As Boolean

        Private k003CodProcessoField As Long

        Private k003CodProcessoFieldSpecified As Boolean

        Private k003CtrCliAtuField As String

        Private k003CtrCliIncField As String

        Private k003CtrHmsAtuField As Integer

        Private k003CtrHmsAtuFieldSpecified As Boolean

        Private k003CtrHmsIncField As Integer

        Private k003CtrHmsIncFieldSpecified As Boolean

        Private k003CtrOpeAtuField As Long

        Private k003CtrOpeAtuFieldSpecified As Boolean

        Private k003CtrOpeIncField As Long

        Private k003CtrOpeIncFieldSpecified As Boolean

        Private k003CtrSamdAtuField As Integer

        Private k003CtrSamdAtuFieldSpecified As Boolean

        Private k003CtrSamdIncField As Integer

        Private k003CtrSamdIncFieldSpecified As Boolean

        Private k003IndExigePagtoField As SByte

        Private k003IndExigePagtoFieldSpecified As Boolean

        Private k003QtdAulasField As Short

        Private k003QtdAulasFieldSpecified As Boolean

        Private k003SeqExamesGpnField As Integer

        Private k003SeqExamesGpnFieldSpecified As Boolean

        ''' <summary>
        ''' Order 0 through 15 fixes the sequence of child elements on the wire; XmlSerializer
        ''' writes them in that order regardless of the order of the declarations.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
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
        ''' A string element; Nothing omits it, while an empty string still writes an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property k003Categoria() As String
            Get
                Return Me.k003CategoriaField
            End Get
            Set
                Me.k003CategoriaField = value
                Me.RaisePropertyChanged("k003Categoria")
            End Set
        End Property

        ''' <summary>
        ''' Setting this property alone does not set k003CodEtapaSpecified. For example, with
        ''' k003CodEtapa = 5 and the flag left False, no k003CodEtapa element is written and the
        ''' receiver sees the field as absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k003CodEtapa() As Integer
            Get
                Return Me.k003CodEtapaField
            End Get
            Set
                Me.k003CodEtapaField = value
                Me.RaisePropertyChanged("k003CodEtapa")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML itself; XmlSerializer only reads it to decide
        ''' whether to write k003CodEtapa, and sets it to True when it reads that element back in.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k003CodEtapaSpecified() As Boolean
            Get
                Return Me.k003CodEtapaFieldSpecified
            End Get
            Set
                ' Because the flag goes through its own setter, a change to it raises a separate
                ' PropertyChanged carrying the Specified name, apart from the one for the value.
                Me.k003CodEtapaFieldSpecified = value
                Me.RaisePropertyChanged("k003CodEtapaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Short limits the value to -32768 through 32767; a larger number in the XML makes
        ''' deserialization fail instead of wrapping around.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k003CodEventoAtu() As Short
            Get
                Return Me.k003CodEventoAtuField
            End Get
            Set
                Me.k003CodEventoAtuField = value
                Me.RaisePropertyChanged("k003CodEventoAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k003CodEventoAtuSpecified() As Boolean
            Get
                Return Me.k003CodEventoAtuFieldSpecified
            End Get
            Set
                Me.k003CodEventoAtuFieldSpecified = value
                Me.RaisePropertyChanged("k003CodEventoAtuSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A 64-bit code, the widest numeric member of the record; like the others it needs
        ''' k003CodProcessoSpecified set to True before it is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k003CodProcesso() As Long
            Get
                Return Me.k003CodProcessoField
            End Get
            Set
                Me.k003CodProcessoField = value
                Me.RaisePropertyChanged("k003CodProcesso")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k003CodProcessoSpecified() As Boolean
            Get
                Return Me.k003CodProcessoFieldSpecified
            End Get
            Set
                Me.k003CodProcessoFieldSpecified = value
                Me.RaisePropertyChanged("k003CodProcessoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' This string element and k003CtrCliInc have no Specified pair, because Nothing already
        ''' stands for absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k003CtrCliAtu() As String
            Get
                Return Me.k003CtrCliAtuField
            End Get
            Set
                Me.k003CtrCliAtuField = value
                Me.RaisePropertyChanged("k003CtrCliAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k003CtrCliInc() As String
            Get
                Return Me.k003CtrCliIncField
            End Get
            Set
                Me.k003CtrCliIncField = value
                Me.RaisePropertyChanged("k003CtrCliInc")
            End Set
        End Property

        ''' <summary>
        ''' Integer elements, this one included, are written as decimal text, and an empty or
        ''' non-numeric element in a response makes deserialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k003CtrHmsAtu() As Integer
            Get
                Return Me.k003CtrHmsAtuField
            End Get
            Set
                Me.k003CtrHmsAtuField = value
                Me.RaisePropertyChanged("k003CtrHmsAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k003CtrHmsAtuSpecified() As Boolean
            Get
                Return Me.k003CtrHmsAtuFieldSpecified
            End Get
            Set
                Me.k003CtrHmsAtuFieldSpecified = value
                Me.RaisePropertyChanged("k003CtrHmsAtuSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property k003CtrHmsInc() As Integer
            Get
                Return Me.k003CtrHmsIncField
            End Get
            Set
                Me.k003CtrHmsIncField = value
                Me.RaisePropertyChanged("k003CtrHmsInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k003CtrHmsIncSpecified() As Boolean
            Get
                Return Me.k003CtrHmsIncFieldSpecified
            End Get
            Set
                Me.k003CtrHmsIncFieldSpecified = value
                Me.RaisePropertyChanged("k003CtrHmsIncSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A 64-bit value paired with k003CtrOpeAtuSpecified; leaving the flag False sends nothing,
        ''' even when the value is non-zero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k003CtrOpeAtu() As Long
            Get
                Return Me.k003CtrOpeAtuField
            End Get
            Set
                Me.k003CtrOpeAtuField = value
                Me.RaisePropertyChanged("k003CtrOpeAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k003CtrOpeAtuSpecified() As Boolean
            Get
                Return Me.k003CtrOpeAtuFieldSpecified
            End Get
            Set
                Me.k003CtrOpeAtuFieldSpecified = value
                Me.RaisePropertyChanged("k003CtrOpeAtuSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k003CtrOpeInc() As Long
            Get
                Return Me.k003CtrOpeIncField
            End Get
            Set
                Me.k003CtrOpeIncField = value
                Me.RaisePropertyChanged("k003CtrOpeInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k003CtrOpeIncSpecified() As Boolean
            Get
                Return Me.k003CtrOpeIncFieldSpecified
            End Get
            Set
                Me.k003CtrOpeIncFieldSpecified = value
                Me.RaisePropertyChanged("k003CtrOpeIncSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Follows the same value plus Specified pattern as the preceding integer elements, at
        ''' position 11 in the element order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property k003CtrSamdAtu() As Integer
            Get
                Return Me.k003CtrSamdAtuField
            End Get
            Set
                Me.k003CtrSamdAtuField = value
                Me.RaisePropertyChanged("k003CtrSamdAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k003CtrSamdAtuSpecified() As Boolean
            Get
                Return Me.k003CtrSamdAtuFieldSpecified
            End Get
            Set
                Me.k003CtrSamdAtuFieldSpecified = value
                Me.RaisePropertyChanged("k003CtrSamdAtuSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property k003CtrSamdInc() As Integer
            Get
                Return Me.k003CtrSamdIncField
            End Get
            Set
                Me.k003CtrSamdIncField = value
                Me.RaisePropertyChanged("k003CtrSamdInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k003CtrSamdIncSpecified() As Boolean
            Get
                Return Me.k003CtrSamdIncFieldSpecified
            End Get
            Set
                Me.k003CtrSamdIncFieldSpecified = value
                Me.RaisePropertyChanged("k003CtrSamdIncSpecified")
            End Set
        End Property

        ''' <summary>
        ''' SByte is a signed byte, so the element accepts only -128 through 127; a value outside
        ''' that range in received XML makes deserialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property k003IndExigePagto() As SByte
            Get
                Return Me.k003IndExigePagtoField
            End Get
            Set
                Me.k003IndExigePagtoField = value
                Me.RaisePropertyChanged("k003IndExigePagto")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k003IndExigePagtoSpecified() As Boolean
            Get
                Return Me.k003IndExigePagtoFieldSpecified
            End Get
            Set
                Me.k003IndExigePagtoFieldSpecified = value
                Me.RaisePropertyChanged("k003IndExigePagtoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A Short count element at Order 14; when k003QtdAulasSpecified is False the element is
        ''' left out entirely rather than sent as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property k003QtdAulas() As Short
            Get
                Return Me.k003QtdAulasField
            End Get
            Set
                Me.k003QtdAulasField = value
                Me.RaisePropertyChanged("k003QtdAulas")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k003QtdAulasSpecified() As Boolean
            Get
                Return Me.k003QtdAulasFieldSpecified
            End Get
            Set
                Me.k003QtdAulasFieldSpecified = value
                Me.RaisePropertyChanged("k003QtdAulasSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The last ordered element of the record; any new element added to the record would need
        ''' Order 16 or higher to come after it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property k003SeqExamesGpn() As Integer
            Get
                Return Me.k003SeqExamesGpnField
            End Get
            Set
                Me.k003SeqExamesGpnField = value
                Me.RaisePropertyChanged("k003SeqExamesGpn")
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer sets this flag when the element appears during deserialization, so after
        ''' reading a response a False here means the service did not send k003SeqExamesGpn.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k003SeqExamesGpnSpecified() As Boolean
            Get
                Return Me.k003SeqExamesGpnFieldSpecified
            End Get
            Set
                Me.k003SeqExamesGpnFieldSpecified = value
                Me.RaisePropertyChanged("k003SeqExamesGpnSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Each class declares its own event and raiser; there is no shared base class, so a change
        ''' to the notification logic has to be made in every class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same as the other classes: the delegate is copied to a local and null-checked before the
        ''' call, then the handlers run in order on the calling thread.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper that carries a single 64-bit value as arg0, apparently used to query stage
    ''' records by code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class consultaEtapasRenach
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Defaults to 0, and 0 is sent only when arg0Specified is True.
        ''' </summary>
        Private arg0Field As Long

        ''' <summary>
        ''' Whatever the value of arg0, leaving this False produces a request wrapper with no arg0
        ''' child element.
        ''' </summary>
        Private arg0FieldSpecified As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As Long
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML, and it is read only to decide whether to write
        ''' arg0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property arg0Specified() As Boolean
            Get
                Return Me.arg0FieldSpecified
            End Get
            Set
                Me.arg0FieldSpecified = value
                Me.RaisePropertyChanged("arg0Specified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Response wrapper with no elements; it shows only that the call came back, and any content
    ''' inside the element is ignored.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class incluiProcessoIntegracaoResponse
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' With no properties the class never calls RaisePropertyChanged itself; the event exists
        ''' only to satisfy INotifyPropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper whose arg0 holds the processo record sent to the service.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class incluiProcessoIntegracao
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A reference member, so Nothing omits the element and no Specified flag is needed.
        ''' </summary>
        Private arg0Field As kgpn001DProcessoPenalidadeED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As kgpn001DProcessoPenalidadeED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Empty response wrapper that only confirms the call completed, with no data to read back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class alteraSituacaoEStatusProcessoIntegracaoResponse
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper with the same shape as incluiProcessoIntegracao; only its XML element name
    ''' tells the service which operation is meant.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class alteraSituacaoEStatusProcessoIntegracao
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As kgpn001DProcessoPenalidadeED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As kgpn001DProcessoPenalidadeED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Empty response wrapper for alteraConfirmaNotifImposicao; it carries no data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class alteraConfirmaNotifImposicaoResponse
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' XmlSerializer form of the request; alteraConfirmaNotifImposicao1 below uses this same
    ''' element name as its wrapper name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class alteraConfirmaNotifImposicao
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As kgpn001DProcessoPenalidadeED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As kgpn001DProcessoPenalidadeED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' MessageContract with IsWrapped True puts the body inside an element named
    ''' alteraConfirmaNotifImposicao in the service namespace, so this class and the one above
    ''' produce the same outer element on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraConfirmaNotifImposicao", WrapperNamespace:="http://integracao.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraConfirmaNotifImposicao1

        ''' <summary>
        ''' A public field rather than a property, so assigning it raises no change notification.
        ''' The element is unqualified even though MessageBodyMember names the namespace, because
        ''' the XmlElementAttribute below sets Form to Unqualified.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As kgpn001DProcessoPenalidadeED

        ''' <summary>
        ''' The serializer creates the object through this parameterless constructor before filling
        ''' arg0, so it has to stay public.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Convenience constructor that only stores the reference it is given; passing Nothing
        ''' leaves arg0 empty.
        ''' </summary>
        Public Sub New(ByVal arg0 As kgpn001DProcessoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
