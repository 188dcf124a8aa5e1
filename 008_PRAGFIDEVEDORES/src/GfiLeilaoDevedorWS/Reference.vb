' Defines the XML-serializable message types for a debtor/auction record: the record itself
' (leilaoDevedorED), its nested audit block (controlePropriedadesOrg), and the wrappers consulta,
' lista and consultaResponse that carry it in and out. XmlSerializer writes each public property
' as an unqualified child element in a fixed Order. Each value-type property has a Boolean
' XxxSpecified companion that is hidden from XML; it decides whether that element is written, and
' the serializer sets it to True when the element is read. Every setter stores its value and then
' calls its class's RaisePropertyChanged with the property's name, so bound listeners hear about
' each assignment. A caller fills a leilaoDevedorED, sets each value together with its Specified
' flag, and places it in consulta.arg0 or lista.arg0; a result comes back in
' consultaResponse.return.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GfiLeilaoDevedorWS
    
    ''' <summary>
    ''' Debtor record sent and received as XML. The XmlType namespace applies to the type, while
    ''' Form Unqualified on every member writes the child elements without a namespace. Changing
    ''' either attribute changes the wire format the other side must match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://leilaodevedor.gfi.det.teltalix.com/")>  _
    Public Class leilaoDevedorED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nested audit block, serialized as element Order 0. When it is Nothing, XmlSerializer
        ''' omits the element instead of writing an empty one.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' Kept apart from controlePropriedadesOrg.ctrOrgAtu: the two are independent fields, and
        ''' setting one never updates the other.
        ''' </summary>
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' Holds a sessionED instance serialized as element Order 3. Its content is whatever that
        ''' type's own properties write.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' A Date defaults to Date.MinValue, so the paired Specified flag is the only way to tell
        ''' "not sent" from a real value.
        ''' </summary>
        Private dtApuracaoField As Date
        
        ''' <summary>
        ''' When this is False, dtApuracao is left out of the XML whatever its value. Assigning
        ''' dtApuracao does not set this flag, so callers must set both.
        ''' </summary>
        Private dtApuracaoFieldSpecified As Boolean
        
        Private dtDebidoField As Date
        
        Private dtDebidoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored as a Long, so any leading zeros in the source digits are not kept. For example,
        ''' the digits 00123 serialize as 123.
        ''' </summary>
        Private nroCpfCgcField As Long
        
        Private nroCpfCgcFieldSpecified As Boolean
        
        Private nroIntDevedorField As Integer
        
        Private nroIntDevedorFieldSpecified As Boolean
        
        Private nroIntLeilaoDevedorField As Integer
        
        Private nroIntLeilaoDevedorFieldSpecified As Boolean
        
        Private nroIntTotalDevedorField As Integer
        
        Private nroIntTotalDevedorFieldSpecified As Boolean
        
        Private nroLeilaoField As Integer
        
        Private nroLeilaoFieldSpecified As Boolean
        
        Private nroLoteField As Integer
        
        Private nroLoteFieldSpecified As Boolean
        
        Private nroVeiculoField As Integer
        
        Private nroVeiculoFieldSpecified As Boolean
        
        Private nsuCrdField As Long
        
        Private nsuCrdFieldSpecified As Boolean
        
        ''' <summary>
        ''' String elements have no Specified companion: a Nothing value is simply omitted, while an
        ''' empty string is still written as an element.
        ''' </summary>
        Private placaField As String
        
        ''' <summary>
        ''' Short-typed code paired with tpDebitoSpecified. The shown code places no range check on
        ''' it, so any Short from -32768 to 32767 is accepted and sent.
        ''' </summary>
        Private tpDebitoField As Short
        
        Private tpDebitoFieldSpecified As Boolean
        
        Private tpDevedorField As Short
        
        Private tpDevedorFieldSpecified As Boolean
        
        Private vlrDebitoResidualPropField As Double
        
        Private vlrDebitoResidualPropFieldSpecified As Boolean
        
        Private vlrDiariaDevedorField As Double
        
        Private vlrDiariaDevedorFieldSpecified As Boolean
        
        Private vlrQuinhaoCrdField As Double
        
        Private vlrQuinhaoCrdFieldSpecified As Boolean
        
        Private vlrQuinhaoCalmetecField As Double
        
        Private vlrQuinhaoCalmetecFieldSpecified As Boolean
        
        Private vlrRemocaoField As Double
        
        Private vlrRemocaoFieldSpecified As Boolean
        
        Private vlrRemocaoAdicionalField As Double
        
        Private vlrRemocaoAdicionalFieldSpecified As Boolean
        
        Private vlrTotalDebitoField As Double
        
        Private vlrTotalDebitoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order values run 0 to 23 here and fix the element sequence on both write and read. If
        ''' any serialized member carries Order, XmlSerializer requires all of them to, so a new
        ''' property must get an Order too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                ' The value is stored before the event is raised, so a handler that reads the
                ' property sees the new value.
                Me.controlePropriedadesField = value
                ' The event fires on every assignment, even when the new value equals the old one.
                ' The name passed is a literal, so renaming the property means editing this string
                ' as well.
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrOrgInc() As String
            Get
                Return Me.ctrOrgIncField
            End Get
            Set
                Me.ctrOrgIncField = value
                Me.RaisePropertyChanged("ctrOrgInc")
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
        
        ''' <summary>
        ''' Pattern shared by every value-type pair below. For example, setting dtApuracao to a date
        ''' while leaving dtApuracaoSpecified False sends no dtApuracao element. After
        ''' deserialization, the flag is True only if the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dtApuracao() As Date
            Get
                Return Me.dtApuracaoField
            End Get
            Set
                Me.dtApuracaoField = value
                Me.RaisePropertyChanged("dtApuracao")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still finds it by the name
        ''' pattern of the property plus Specified, so renaming either member breaks the link.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtApuracaoSpecified() As Boolean
            Get
                Return Me.dtApuracaoFieldSpecified
            End Get
            Set
                ' Setting the flag raises its own change notification, separate from the one
                ' raised by the value property.
                Me.dtApuracaoFieldSpecified = value
                Me.RaisePropertyChanged("dtApuracaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dtDebido() As Date
            Get
                Return Me.dtDebidoField
            End Get
            Set
                Me.dtDebidoField = value
                Me.RaisePropertyChanged("dtDebido")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtDebidoSpecified() As Boolean
            Get
                Return Me.dtDebidoFieldSpecified
            End Get
            Set
                Me.dtDebidoFieldSpecified = value
                Me.RaisePropertyChanged("dtDebidoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Both the value and nroCpfCgcSpecified must be set before sending; otherwise the element
        ''' is dropped and the receiver gets no nroCpfCgc.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroCpfCgc() As Long
            Get
                Return Me.nroCpfCgcField
            End Get
            Set
                Me.nroCpfCgcField = value
                Me.RaisePropertyChanged("nroCpfCgc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroCpfCgcSpecified() As Boolean
            Get
                Return Me.nroCpfCgcFieldSpecified
            End Get
            Set
                Me.nroCpfCgcFieldSpecified = value
                Me.RaisePropertyChanged("nroCpfCgcSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntDevedor() As Integer
            Get
                Return Me.nroIntDevedorField
            End Get
            Set
                Me.nroIntDevedorField = value
                Me.RaisePropertyChanged("nroIntDevedor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDevedorSpecified() As Boolean
            Get
                Return Me.nroIntDevedorFieldSpecified
            End Get
            Set
                Me.nroIntDevedorFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDevedorSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntLeilaoDevedor() As Integer
            Get
                Return Me.nroIntLeilaoDevedorField
            End Get
            Set
                Me.nroIntLeilaoDevedorField = value
                Me.RaisePropertyChanged("nroIntLeilaoDevedor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntLeilaoDevedorSpecified() As Boolean
            Get
                Return Me.nroIntLeilaoDevedorFieldSpecified
            End Get
            Set
                Me.nroIntLeilaoDevedorFieldSpecified = value
                Me.RaisePropertyChanged("nroIntLeilaoDevedorSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntTotalDevedor() As Integer
            Get
                Return Me.nroIntTotalDevedorField
            End Get
            Set
                Me.nroIntTotalDevedorField = value
                Me.RaisePropertyChanged("nroIntTotalDevedor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTotalDevedorSpecified() As Boolean
            Get
                Return Me.nroIntTotalDevedorFieldSpecified
            End Get
            Set
                Me.nroIntTotalDevedorFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTotalDevedorSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroLeilao() As Integer
            Get
                Return Me.nroLeilaoField
            End Get
            Set
                Me.nroLeilaoField = value
                Me.RaisePropertyChanged("nroLeilao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroLeilaoSpecified() As Boolean
            Get
                Return Me.nroLeilaoFieldSpecified
            End Get
            Set
                Me.nroLeilaoFieldSpecified = value
                Me.RaisePropertyChanged("nroLeilaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroLote() As Integer
            Get
                Return Me.nroLoteField
            End Get
            Set
                Me.nroLoteField = value
                Me.RaisePropertyChanged("nroLote")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroLoteSpecified() As Boolean
            Get
                Return Me.nroLoteFieldSpecified
            End Get
            Set
                Me.nroLoteFieldSpecified = value
                Me.RaisePropertyChanged("nroLoteSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroVeiculo() As Integer
            Get
                Return Me.nroVeiculoField
            End Get
            Set
                Me.nroVeiculoField = value
                Me.RaisePropertyChanged("nroVeiculo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroVeiculoSpecified() As Boolean
            Get
                Return Me.nroVeiculoFieldSpecified
            End Get
            Set
                Me.nroVeiculoFieldSpecified = value
                Me.RaisePropertyChanged("nroVeiculoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nsuCrd() As Long
            Get
                Return Me.nsuCrdField
            End Get
            Set
                Me.nsuCrdField = value
                Me.RaisePropertyChanged("nsuCrd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nsuCrdSpecified() As Boolean
            Get
                Return Me.nsuCrdFieldSpecified
            End Get
            Set
                Me.nsuCrdFieldSpecified = value
                Me.RaisePropertyChanged("nsuCrdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 14 sits between the nsuCrd pair and the tpDebito pair. Reordering here reorders
        ''' the XML elements as well.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property placa() As String
            Get
                Return Me.placaField
            End Get
            Set
                Me.placaField = value
                Me.RaisePropertyChanged("placa")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: tpDebito = 2 with tpDebitoSpecified = True writes the tpDebito element with
        ''' value 2; with the flag False, the element is omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property tpDebito() As Short
            Get
                Return Me.tpDebitoField
            End Get
            Set
                Me.tpDebitoField = value
                Me.RaisePropertyChanged("tpDebito")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpDebitoSpecified() As Boolean
            Get
                Return Me.tpDebitoFieldSpecified
            End Get
            Set
                Me.tpDebitoFieldSpecified = value
                Me.RaisePropertyChanged("tpDebitoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property tpDevedor() As Short
            Get
                Return Me.tpDevedorField
            End Get
            Set
                Me.tpDevedorField = value
                Me.RaisePropertyChanged("tpDevedor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpDevedorSpecified() As Boolean
            Get
                Return Me.tpDevedorFieldSpecified
            End Get
            Set
                Me.tpDevedorFieldSpecified = value
                Me.RaisePropertyChanged("tpDevedorSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Double values are written in XmlSerializer's invariant, culture-independent format, so
        ''' the local decimal separator does not affect the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property vlrDebitoResidualProp() As Double
            Get
                Return Me.vlrDebitoResidualPropField
            End Get
            Set
                Me.vlrDebitoResidualPropField = value
                Me.RaisePropertyChanged("vlrDebitoResidualProp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrDebitoResidualPropSpecified() As Boolean
            Get
                Return Me.vlrDebitoResidualPropFieldSpecified
            End Get
            Set
                Me.vlrDebitoResidualPropFieldSpecified = value
                Me.RaisePropertyChanged("vlrDebitoResidualPropSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property vlrDiariaDevedor() As Double
            Get
                Return Me.vlrDiariaDevedorField
            End Get
            Set
                Me.vlrDiariaDevedorField = value
                Me.RaisePropertyChanged("vlrDiariaDevedor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrDiariaDevedorSpecified() As Boolean
            Get
                Return Me.vlrDiariaDevedorFieldSpecified
            End Get
            Set
                Me.vlrDiariaDevedorFieldSpecified = value
                Me.RaisePropertyChanged("vlrDiariaDevedorSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property vlrQuinhaoCrd() As Double
            Get
                Return Me.vlrQuinhaoCrdField
            End Get
            Set
                Me.vlrQuinhaoCrdField = value
                Me.RaisePropertyChanged("vlrQuinhaoCrd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrQuinhaoCrdSpecified() As Boolean
            Get
                Return Me.vlrQuinhaoCrdFieldSpecified
            End Get
            Set
                Me.vlrQuinhaoCrdFieldSpecified = value
                Me.RaisePropertyChanged("vlrQuinhaoCrdSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property vlrQuinhaoCalmetec() As Double
            Get
                Return Me.vlrQuinhaoCalmetecField
            End Get
            Set
                Me.vlrQuinhaoCalmetecField = value
                Me.RaisePropertyChanged("vlrQuinhaoCalmetec")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrQuinhaoCalmetecSpecified() As Boolean
            Get
                Return Me.vlrQuinhaoCalmetecFieldSpecified
            End Get
            Set
                Me.vlrQuinhaoCalmetecFieldSpecified = value
                Me.RaisePropertyChanged("vlrQuinhaoCalmetecSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property vlrRemocao() As Double
            Get
                Return Me.vlrRemocaoField
            End Get
            Set
                Me.vlrRemocaoField = value
                Me.RaisePropertyChanged("vlrRemocao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrRemocaoSpecified() As Boolean
            Get
                Return Me.vlrRemocaoFieldSpecified
            End Get
            Set
                Me.vlrRemocaoFieldSpecified = value
                Me.RaisePropertyChanged("vlrRemocaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property vlrRemocaoAdicional() As Double
            Get
                Return Me.vlrRemocaoAdicionalField
            End Get
            Set
                Me.vlrRemocaoAdicionalField = value
                Me.RaisePropertyChanged("vlrRemocaoAdicional")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrRemocaoAdicionalSpecified() As Boolean
            Get
                Return Me.vlrRemocaoAdicionalFieldSpecified
            End Get
            Set
                Me.vlrRemocaoAdicionalFieldSpecified = value
                Me.RaisePropertyChanged("vlrRemocaoAdicionalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as received, with nothing computing it from the other vlr* properties. Keeping it
        ''' consistent with them is the caller's task.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property vlrTotalDebito() As Double
            Get
                Return Me.vlrTotalDebitoField
            End Get
            Set
                Me.vlrTotalDebitoField = value
                Me.RaisePropertyChanged("vlrTotalDebito")
            End Set
        End Property
        
        ''' <summary>
        ''' Last pair in the record. A new element added after it needs Order 24 and, if it is a
        ''' value type, its own Specified companion.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrTotalDebitoSpecified() As Boolean
            Get
                Return Me.vlrTotalDebitoFieldSpecified
            End Get
            Set
                Me.vlrTotalDebitoFieldSpecified = value
                Me.RaisePropertyChanged("vlrTotalDebitoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged. Handlers are invoked synchronously on the thread that
        ''' runs the setter.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter in this class. Protected, so only this class and subclasses can
        ''' raise notifications.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built on each call. When nothing is subscribed,
            ' VB's RaiseEvent does nothing, so setters work without listeners.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Audit block nested in leilaoDevedorED.controlePropriedades. It follows the same rules:
    ''' unqualified elements in fixed Order, Specified flags for Date and Long members, and a
    ''' notification on every set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://leilaodevedor.gfi.det.teltalix.com/")>  _
    Public Class controlePropriedadesOrg
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' String members of this class have no Specified flag; each is omitted only when Nothing.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' Long paired with ctrUsuAtuSpecified. A zero value is written only when the flag is True.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order restarts at 0 here because each class numbers its own elements. The range runs 0
        ''' to 7.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        ''' <summary>
        ''' As in leilaoDevedorED, the serializer reads and writes this flag but never sets it from
        ''' ctrDthAtu's value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthIncSpecified() As Boolean
            Get
                Return Me.ctrDthIncFieldSpecified
            End Get
            Set
                Me.ctrDthIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthIncSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 follows the two Date pairs, so the flags, which carry no Order of their own, do
        ''' not shift the numbering.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of leilaoDevedorED.ctrOrgAtu. Both elements are written when both hold
        ''' non-Nothing strings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrOrgInc() As String
            Get
                Return Me.ctrOrgIncField
            End Get
            Set
                Me.ctrOrgIncField = value
                Me.RaisePropertyChanged("ctrOrgInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuAtuSpecified() As Boolean
            Get
                Return Me.ctrUsuAtuFieldSpecified
            End Get
            Set
                Me.ctrUsuAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuAtuSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuIncSpecified() As Boolean
            Get
                Return Me.ctrUsuIncFieldSpecified
            End Get
            Set
                Me.ctrUsuIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event and raiser. A listener on leilaoDevedorED does not
        ''' hear changes made inside this nested object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper whose only element, return, carries the resulting leilaoDevedorED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://leilaodevedor.gfi.det.teltalix.com/")>  _
    Public Class consultaResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing until set or deserialized. When the response has no return element, it stays
        ''' Nothing, so readers must check it before use.
        ''' </summary>
        Private returnField As leilaoDevedorED
        
        ''' <summary>
        ''' Brackets let the VB keyword Return serve as the property name. The XML element name
        ''' comes from the property name, which is return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As leilaoDevedorED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The notification name is the unbracketed string "return", which matches the
                ' element name.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper carrying one leilaoDevedorED as element arg0. It has the same shape as the
    ''' first element of lista.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://leilaodevedor.gfi.det.teltalix.com/")>  _
    Public Class consulta
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing here leaves out the arg0 element entirely. The filled record, with its Specified
        ''' flags set, is what selects the data sent.
        ''' </summary>
        Private arg0Field As leilaoDevedorED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As leilaoDevedorED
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper with two ordered elements: the record in arg0 and a propriedadesLista in
    ''' arg1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://leilaodevedor.gfi.det.teltalix.com/")>  _
    Public Class lista
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same type and element name as consulta.arg0, so the same filled record can be placed in
        ''' either wrapper.
        ''' </summary>
        Private arg0Field As leilaoDevedorED
        
        ''' <summary>
        ''' Serialized after arg0 as Order 1. When it is Nothing, the arg1 element is omitted.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As leilaoDevedorED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 keeps arg1 after arg0 in the XML. Swapping the Order values would reverse the
        ''' element sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each setter in this wrapper passes its literal property name here, so a rename must
            ' update both the property and that string.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
