' Defines the XML message bodies exchanged with a SOAP service, one request class per operation
' and one response class for each, serialized by XmlSerializer. Each request wrapper holds a
' single payload element, and each response wrapper holds either a single `return` element or
' nothing. rsit011PesqED is the one payload class with its own fields: it carries the search
' criteria of a report query and also the returned report text, so the same type travels out and
' back. Every setter raises PropertyChanged after storing its value, so bound UI or other
' listeners see each assignment, including those made by the serializer while reading a reply.
Namespace SitTalonarioWS

    ''' <summary>
    ''' Response body with no child elements: it deserializes from an empty element, and its only
    ''' member is the change-notification plumbing that every class here shares.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class reavaliaLoteAutoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Raised by RaisePropertyChanged; with no subscribers attached, RaiseEvent does nothing,
        ''' so setters can run during deserialization without any listener being present.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Wraps the name in PropertyChangedEventArgs and raises the event with this instance as
        ''' sender. The string is passed through unchecked, so a misspelled name reaches listeners
        ''' as-is. Protected so a derived class can signal its own properties the same way.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper whose XmlType name gives the element the serializer writes for this call.
    ''' Its whole content is one loteAutoED child.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class reavaliaLoteAuto
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for loteAutoED. It stays Nothing until assigned, and a Nothing reference
        ''' is left out of the serialized request.
        ''' </summary>
        Private loteAutoEDField As loteAutoED

        ''' <summary>
        ''' Order fixes the child's position in the sequence, and Unqualified writes the child
        ''' element without a namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property loteAutoED() As loteAutoED
            Get
                Return Me.loteAutoEDField
            End Get
            Set
                Me.loteAutoEDField = Value
                ' Notification comes after the assignment, so a handler reading the property sees
                ' the new value. Assigning the same object again still raises the event, because
                ' no equality check is made.
                Me.RaisePropertyChanged("loteAutoED")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Empty response body, same shape as reavaliaLoteAutoResponse; it stays a separate type
    ''' because the serializer matches the response element by this class's XmlType name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class finalizaLoteAutoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Same single-child layout as reavaliaLoteAuto. It is kept as a distinct class so the request
    ''' element is written under this type's own name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class finalizaLoteAuto
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private loteAutoEDField As loteAutoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property loteAutoED() As loteAutoED
            Get
                Return Me.loteAutoEDField
            End Get
            Set
                Me.loteAutoEDField = Value
                ' The literal must match the property name exactly, or listeners filtering by name
                ' will miss the change.
                Me.RaisePropertyChanged("loteAutoED")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Response wrapper whose single `return` child deserializes into rsit011PesqED, the same type
    ''' the request sends, now filled with the service's reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class consultaRelatorioRSIT011Response
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As rsit011PesqED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As rsit011PesqED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = Value
                ' The brackets around [return] only escape the keyword in Visual Basic, so the
                ' notification uses the bare name "return", which is the property name listeners
                ' see.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Search criteria and result for the RSIT011 report in one object. Its XmlType namespace
    ''' differs from the wrapper classes, so its type is resolved in that other namespace. Child
    ''' elements are ordered 0 through 8 in alphabetical order of name, and that order is what the
    ''' serializer emits and expects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sit.teltalix.com")>  _
    Public Class rsit011PesqED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nothing by default, which leaves the dadosSessao element out of the output.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Value types cannot be Nothing, so each optional value-type field is paired with a
        ''' Boolean flag. Example: with equipamento = 5 and equipamentoSpecified = False the element
        ''' is omitted. Setting the flag to True emits &lt;equipamento&gt;5&lt;/equipamento&gt;.
        ''' </summary>
        Private equipamentoField As Integer

        ''' <summary>
        ''' Holds the flag read by equipamentoSpecified. XmlSerializer checks it while writing and
        ''' sets it True while reading only when the element appeared, so an absent element (0,
        ''' False) can be told apart from an explicit zero (0, True).
        ''' </summary>
        Private equipamentoFieldSpecified As Boolean

        ''' <summary>
        ''' String fields need no Specified flag: a Nothing string is simply omitted from the XML,
        ''' and an absent element leaves it Nothing on read.
        ''' </summary>
        Private nomeClienteField As String

        ''' <summary>
        ''' Long rather than Integer, so it holds values beyond the Int32 range. It is paired with
        ''' operadorFieldSpecified under the same omission rule.
        ''' </summary>
        Private operadorField As Long

        Private operadorFieldSpecified As Boolean

        ''' <summary>
        ''' An unset Date holds Date.MinValue, so without periodoFinalFieldSpecified set to True
        ''' that default value is not sent as a real bound.
        ''' </summary>
        Private periodoFinalField As Date

        Private periodoFinalFieldSpecified As Boolean

        Private periodoInicialField As Date

        Private periodoInicialFieldSpecified As Boolean

        ''' <summary>
        ''' Kept as a String, so no Base64 decoding happens in this class; whatever text the reply
        ''' element carries is stored unchanged.
        ''' </summary>
        Private relatorioBase64Field As String

        Private siglaClienteField As String

        Private situacaoField As Integer

        Private situacaoFieldSpecified As Boolean

        ''' <summary>
        ''' Order:=0 puts dadosSessao first. Inserting a new element means renumbering the Order
        ''' values after it, because XmlSerializer needs them unique and uses them as the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = Value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' Order:=1. The element is written only when equipamentoSpecified is True, whatever
        ''' equipamento holds.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property equipamento() As Integer
            Get
                Return Me.equipamentoField
            End Get
            Set
                Me.equipamentoField = Value
                Me.RaisePropertyChanged("equipamento")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer still finds it by the
        ''' name pattern member + "Specified", so renaming either half breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property equipamentoSpecified() As Boolean
            Get
                Return Me.equipamentoFieldSpecified
            End Get
            Set
                Me.equipamentoFieldSpecified = Value
                Me.RaisePropertyChanged("equipamentoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order:=2. Setting "" rather than Nothing emits an empty element instead of omitting it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nomeCliente() As String
            Get
                Return Me.nomeClienteField
            End Get
            Set
                Me.nomeClienteField = Value
                Me.RaisePropertyChanged("nomeCliente")
            End Set
        End Property

        ''' <summary>
        ''' Order:=3, pairing with operadorSpecified below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property operador() As Long
            Get
                Return Me.operadorField
            End Get
            Set
                Me.operadorField = Value
                Me.RaisePropertyChanged("operador")
            End Set
        End Property

        ''' <summary>
        ''' Must be set True by the caller for operador to be sent; assigning operador alone does
        ''' not change this flag.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property operadorSpecified() As Boolean
            Get
                Return Me.operadorFieldSpecified
            End Get
            Set
                Me.operadorFieldSpecified = Value
                Me.RaisePropertyChanged("operadorSpecified")
            End Set
        End Property

        ''' <summary>
        ''' periodoFinal takes Order 4 and periodoInicial takes Order 5, so the end date precedes
        ''' the start date in the XML, following alphabetical order and not chronology.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property periodoFinal() As Date
            Get
                Return Me.periodoFinalField
            End Get
            Set
                Me.periodoFinalField = Value
                Me.RaisePropertyChanged("periodoFinal")
            End Set
        End Property

        ''' <summary>
        ''' The flag must be True for periodoFinal to be written. Like every setter here, it raises
        ''' its own notification ("periodoFinalSpecified"), separate from the value's.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property periodoFinalSpecified() As Boolean
            Get
                Return Me.periodoFinalFieldSpecified
            End Get
            Set
                Me.periodoFinalFieldSpecified = Value
                Me.RaisePropertyChanged("periodoFinalSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order:=5. Time and kind of the Date go through XmlSerializer's own date formatting; no
        ''' conversion is done here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property periodoInicial() As Date
            Get
                Return Me.periodoInicialField
            End Get
            Set
                Me.periodoInicialField = Value
                Me.RaisePropertyChanged("periodoInicial")
            End Set
        End Property

        ''' <summary>
        ''' False after deserialization when the reply has no periodoInicial, leaving periodoInicial
        ''' at Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property periodoInicialSpecified() As Boolean
            Get
                Return Me.periodoInicialFieldSpecified
            End Get
            Set
                Me.periodoInicialFieldSpecified = Value
                Me.RaisePropertyChanged("periodoInicialSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order:=6. Usually left Nothing in a request, so it is omitted there, and filled from the
        ''' `return` element of the response.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property relatorioBase64() As String
            Get
                Return Me.relatorioBase64Field
            End Get
            Set
                Me.relatorioBase64Field = Value
                Me.RaisePropertyChanged("relatorioBase64")
            End Set
        End Property

        ''' <summary>
        ''' Order:=7. Omitted whenever it is Nothing, in the same way as nomeCliente.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property siglaCliente() As String
            Get
                Return Me.siglaClienteField
            End Get
            Set
                Me.siglaClienteField = Value
                Me.RaisePropertyChanged("siglaCliente")
            End Set
        End Property

        ''' <summary>
        ''' Order:=8, the last element. It is sent only together with situacaoSpecified = True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property situacao() As Integer
            Get
                Return Me.situacaoField
            End Get
            Set
                Me.situacaoField = Value
                Me.RaisePropertyChanged("situacao")
            End Set
        End Property

        ''' <summary>
        ''' Each of the four Specified properties follows the same rule: XmlIgnore on the flag, and
        ''' one per optional value-type field.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property situacaoSpecified() As Boolean
            Get
                Return Me.situacaoFieldSpecified
            End Get
            Set
                Me.situacaoFieldSpecified = Value
                Me.RaisePropertyChanged("situacaoSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every setter in this class routes through here, so the event fires once per assignment,
        ''' including the nine or more set while a reply is being read.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request for the report query: its only child is an rsit011PesqED filled with the criteria,
    ''' and the reply comes back in consultaRelatorioRSIT011Response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class consultaRelatorioRSIT011
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Field name follows the property's mixed casing (rSIT011PesqED), which differs from the
        ''' type name rsit011PesqED only in case.
        ''' </summary>
        Private rSIT011PesqEDField As rsit011PesqED

        ''' <summary>
        ''' The element is written with the property's name, rSIT011PesqED, and not the type's name,
        ''' so changing the property name changes the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property rSIT011PesqED() As rsit011PesqED
            Get
                Return Me.rSIT011PesqEDField
            End Get
            Set
                Me.rSIT011PesqEDField = Value
                Me.RaisePropertyChanged("rSIT011PesqED")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Response wrapper with one `return` child of type loteAutoED. It stays Nothing when the
    ''' reply's element is absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class consultaSimplesLoteAutoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As loteAutoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As loteAutoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = Value
                ' Same bare "return" name as the other response wrappers, so one handler filtering
                ' on "return" works across them.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Sends the same single loteAutoED child as reavaliaLoteAuto and finalizaLoteAuto; only the
    ''' wrapper's type name tells the three requests apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class consultaSimplesLoteAuto
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private loteAutoEDField As loteAutoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property loteAutoED() As loteAutoED
            Get
                Return Me.loteAutoEDField
            End Get
            Set
                Me.loteAutoEDField = Value
                Me.RaisePropertyChanged("loteAutoED")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Response carrying a talaoPesqED under `return`, the same type that listaTalao sends, so a
    ''' reply can come back in the shape of the query.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class listaTalaoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As talaoPesqED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As talaoPesqED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = Value
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper with one talaoPesqED child, written at Order 0 without a namespace prefix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class listaTalao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private talaoPesqEDField As talaoPesqED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property talaoPesqED() As talaoPesqED
            Get
                Return Me.talaoPesqEDField
            End Get
            Set
                Me.talaoPesqEDField = Value
                ' Replacing the talaoPesqED object raises this event, but changes made inside the
                ' existing object do not, since only this reference's setter notifies.
                Me.RaisePropertyChanged("talaoPesqED")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Empty response for reavaliaAuto; an empty reply element deserializes into an instance with
    ''' no data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class reavaliaAutoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper whose single child is an autoPesqED, sent in place of the loteAutoED used by
    ''' the lot-level requests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class reavaliaAuto
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private autoPesqEDField As autoPesqED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property autoPesqED() As autoPesqED
            Get
                Return Me.autoPesqEDField
            End Get
            Set
                ' The reference is stored as given, with no validation and no null check.
                Me.autoPesqEDField = Value
                Me.RaisePropertyChanged("autoPesqED")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Response whose `return` child deserializes to autoED. It is a different type from the
    ''' autoPesqED sent by reavaliaAuto.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sit.teltalix.com/")>  _
    Public Class consultaSimplesAutoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As autoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As autoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = Value
                ' Raised after each assignment, including the one the serializer makes while
                ' reading the reply.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same body as in every class here. Each class declares its own copy because none of them
        ''' share a base type other than Object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
