' Defines the XML data shapes that the processopenalidade SOAP service exchanges. They are plain
' classes that XmlSerializer fills from responses and writes into requests. dadosRetroagirDatasED
' is the central shape: it nests one cumprimentoCondutorED and two arrays of other element types,
' and consultaInformacoesProcessoResponse carries one of it as its return element, while
' alegacaoED stands apart. Every value-type element is paired with an XmlIgnore'd Specified flag
' that decides whether it appears in the XML. Every setter stores the value first and then raises
' PropertyChanged with that property's name.
Namespace GpnProcessoPenalidadeWS

    ''' <summary>
    ''' Holds one cumprimentoCondutor element, reached in this file through
    ''' dadosRetroagirDatasED.cumprimentoCondutor. XmlType places the type in the service namespace,
    ''' and each property's Unqualified form writes its child elements without a namespace prefix.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class cumprimentoCondutorED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each numeric or date field here has a partner Specified field, and the two must be set
        ''' together. If codGddMotCancCumpr is set to 5 while codGddMotCancCumprFieldSpecified stays
        ''' False, XmlSerializer omits the element and the service receives no value at all.
        ''' </summary>
        Private codGddMotCancCumprField As Short

        ''' <summary>
        ''' When a response is read, XmlSerializer sets this flag to True only if the element was
        ''' present. This is the only way to tell an absent code from a real zero, because the Short
        ''' field defaults to 0 either way.
        ''' </summary>
        Private codGddMotCancCumprFieldSpecified As Boolean

        ''' <summary>
        ''' Kept as Integer, so the XML value must fit the 32-bit range or deserialization fails.
        ''' </summary>
        Private codIndivKgid251Field As Integer

        Private codIndivKgid251FieldSpecified As Boolean

        ''' <summary>
        ''' Long rather than Integer, so this element accepts 64-bit values; the same element in
        ''' dadosRetroagirDatasED uses the same type.
        ''' </summary>
        Private codProcessoPenalidadeField As Long

        Private codProcessoPenalidadeFieldSpecified As Boolean

        ''' <summary>
        ''' Reference-typed fields such as this one have no Specified partner. Nothing omits the
        ''' element on output, because the element attribute does not set IsNullable.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' A Date that was never assigned holds DateTime.MinValue. With
        ''' dataEventoOrigemFieldSpecified False, that default is never sent, so callers must raise
        ''' the flag after assigning a real date.
        ''' </summary>
        Private dataEventoOrigemField As Date

        Private dataEventoOrigemFieldSpecified As Boolean

        Private dataRecolhimentoField As Date

        Private dataRecolhimentoFieldSpecified As Boolean

        Private dthLiberacaoField As Date

        Private dthLiberacaoFieldSpecified As Boolean

        ''' <summary>
        ''' String fields carry no Specified flag. Nothing leaves the element out, and any
        ''' non-Nothing string is written as it stands, with no trimming or validation in this
        ''' class.
        ''' </summary>
        Private formRenachKgid161Field As String

        Private liberaCNHField As String

        Private motivoField As String

        ''' <summary>
        ''' Integer element with a Specified partner, like every value-type element in the class.
        ''' </summary>
        Private nroIntCumprCondutorField As Integer

        Private nroIntCumprCondutorFieldSpecified As Boolean

        Private origemCumprimentoField As Short

        Private origemCumprimentoFieldSpecified As Boolean

        Private seqRecolheKgid553Field As Integer

        Private seqRecolheKgid553FieldSpecified As Boolean

        Private tpSituacaoField As Short

        Private tpSituacaoFieldSpecified As Boolean

        Private tpSituacaoDescricaoField As String

        ''' <summary>
        ''' The Order values 0 through 15 fix the sequence of child elements to match the schema
        ''' sequence. XmlSerializer requires Order on every serialized member once any member uses
        ''' it. A new element therefore needs its own Order, and changing a number moves that
        ''' element's position in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddMotCancCumpr() As Short
            Get
                Return Me.codGddMotCancCumprField
            End Get
            Set
                Me.codGddMotCancCumprField = value
                ' The event fires after the store, so handlers that read the property see the new
                ' value. It fires on every assignment, including one that repeats the old value,
                ' and also while XmlSerializer populates the object.
                Me.RaisePropertyChanged("codGddMotCancCumpr")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. XmlSerializer links it to codGddMotCancCumpr
        ''' purely by the name pattern member plus Specified, so renaming either property alone
        ''' breaks the link and the element is always written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddMotCancCumprSpecified() As Boolean
            Get
                Return Me.codGddMotCancCumprFieldSpecified
            End Get
            Set
                Me.codGddMotCancCumprFieldSpecified = value
                ' Setting the flag raises its own notification under the Specified name. A caller
                ' that assigns both value and flag therefore produces two PropertyChanged events.
                Me.RaisePropertyChanged("codGddMotCancCumprSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codIndivKgid251() As Integer
            Get
                Return Me.codIndivKgid251Field
            End Get
            Set
                Me.codIndivKgid251Field = value
                Me.RaisePropertyChanged("codIndivKgid251")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivKgid251Specified() As Boolean
            Get
                Return Me.codIndivKgid251FieldSpecified
            End Get
            Set
                Me.codIndivKgid251FieldSpecified = value
                Me.RaisePropertyChanged("codIndivKgid251Specified")
            End Set
        End Property

        ''' <summary>
        ''' Serialized at Order 2. In dadosRetroagirDatasED, the element of the same name also has
        ''' Order 2, but each class orders its own children independently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property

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

        ''' <summary>
        ''' The setter stores the caller's reference as given; it does not copy or check it. Changes
        ''' made to the object afterwards are seen when the parent is serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        ''' <summary>
        ''' The sessionED element appears in this class and in alegacaoED at Order 4. In
        ''' dadosRetroagirDatasED it sits at Order 4 and in alegacaoED at Order 2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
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
        ''' XmlSerializer writes a Date without a DataType setting as an xs:dateTime with both date
        ''' and time. The element is written only when dataEventoOrigemSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dataEventoOrigem() As Date
            Get
                Return Me.dataEventoOrigemField
            End Get
            Set
                Me.dataEventoOrigemField = value
                Me.RaisePropertyChanged("dataEventoOrigem")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataEventoOrigemSpecified() As Boolean
            Get
                Return Me.dataEventoOrigemFieldSpecified
            End Get
            Set
                Me.dataEventoOrigemFieldSpecified = value
                Me.RaisePropertyChanged("dataEventoOrigemSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same Date and Specified pairing as dataEventoOrigem; each date flag is independent, so
        ''' one date can be sent while the others are left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dataRecolhimento() As Date
            Get
                Return Me.dataRecolhimentoField
            End Get
            Set
                Me.dataRecolhimentoField = value
                Me.RaisePropertyChanged("dataRecolhimento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataRecolhimentoSpecified() As Boolean
            Get
                Return Me.dataRecolhimentoFieldSpecified
            End Get
            Set
                Me.dataRecolhimentoFieldSpecified = value
                Me.RaisePropertyChanged("dataRecolhimentoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Set the value and then dthLiberacaoSpecified = True. Reversing the order still
        ''' serializes correctly, but handlers then see the flag change before the value changes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dthLiberacao() As Date
            Get
                Return Me.dthLiberacaoField
            End Get
            Set
                Me.dthLiberacaoField = value
                Me.RaisePropertyChanged("dthLiberacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthLiberacaoSpecified() As Boolean
            Get
                Return Me.dthLiberacaoFieldSpecified
            End Get
            Set
                Me.dthLiberacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthLiberacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' String element written at Order 8; Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property formRenachKgid161() As String
            Get
                Return Me.formRenachKgid161Field
            End Get
            Set
                Me.formRenachKgid161Field = value
                Me.RaisePropertyChanged("formRenachKgid161")
            End Set
        End Property

        ''' <summary>
        ''' Held as a String, so whatever text the service sends is kept verbatim. No conversion to
        ''' Boolean happens here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property liberaCNH() As String
            Get
                Return Me.liberaCNHField
            End Get
            Set
                Me.liberaCNHField = value
                Me.RaisePropertyChanged("liberaCNH")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property motivo() As String
            Get
                Return Me.motivoField
            End Get
            Set
                Me.motivoField = value
                Me.RaisePropertyChanged("motivo")
            End Set
        End Property

        ''' <summary>
        ''' Integer element at Order 11 with a Specified partner; the default 0 is not sent unless
        ''' the flag is raised.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntCumprCondutor() As Integer
            Get
                Return Me.nroIntCumprCondutorField
            End Get
            Set
                Me.nroIntCumprCondutorField = value
                Me.RaisePropertyChanged("nroIntCumprCondutor")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCumprCondutorSpecified() As Boolean
            Get
                Return Me.nroIntCumprCondutorFieldSpecified
            End Get
            Set
                Me.nroIntCumprCondutorFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCumprCondutorSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Short element at Order 12. Incoming values outside the 16-bit range cannot be stored and
        ''' make deserialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property origemCumprimento() As Short
            Get
                Return Me.origemCumprimentoField
            End Get
            Set
                Me.origemCumprimentoField = value
                Me.RaisePropertyChanged("origemCumprimento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property origemCumprimentoSpecified() As Boolean
            Get
                Return Me.origemCumprimentoFieldSpecified
            End Get
            Set
                Me.origemCumprimentoFieldSpecified = value
                Me.RaisePropertyChanged("origemCumprimentoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Integer element at Order 13 with a Specified partner.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property seqRecolheKgid553() As Integer
            Get
                Return Me.seqRecolheKgid553Field
            End Get
            Set
                Me.seqRecolheKgid553Field = value
                Me.RaisePropertyChanged("seqRecolheKgid553")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqRecolheKgid553Specified() As Boolean
            Get
                Return Me.seqRecolheKgid553FieldSpecified
            End Get
            Set
                Me.seqRecolheKgid553FieldSpecified = value
                Me.RaisePropertyChanged("seqRecolheKgid553Specified")
            End Set
        End Property

        ''' <summary>
        ''' Short code element. Its companion tpSituacaoDescricao is a separate String element;
        ''' nothing in this class keeps the two consistent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property tpSituacao() As Short
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Last element at Order 15; a new member would take Order 16 so the existing sequence is
        ''' unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property tpSituacaoDescricao() As String
            Get
                Return Me.tpSituacaoDescricaoField
            End Get
            Set
                Me.tpSituacaoDescricaoField = value
                Me.RaisePropertyChanged("tpSituacaoDescricao")
            End Set
        End Property

        ''' <summary>
        ''' Every setter in the class reports through this single event. The Implements clause binds
        ''' it to INotifyPropertyChanged, so data-binding code can listen without knowing the
        ''' concrete type.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so that a derived class can raise notifications for its own members with the
        ''' same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work on unobserved
            ' instances and during deserialization. The sender is always this instance.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds one dadosRetroagirDatasED element. It combines scalar codes and dates with a nested
    ''' cumprimentoCondutorED and two repeated lists, and it arrives as the return element of
    ''' consultaInformacoesProcessoResponse.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class dadosRetroagirDatasED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Integer element at Order 0 with a Specified partner. As in the other classes, the flag
        ''' and not the value decides whether the element is written.
        ''' </summary>
        Private codEventoImpedimentoField As Integer

        Private codEventoImpedimentoFieldSpecified As Boolean

        Private codEventoReqAntecipacaoField As Integer

        Private codEventoReqAntecipacaoFieldSpecified As Boolean

        ''' <summary>
        ''' Long code at Order 2. The nested cumprimentoCondutorED carries its own
        ''' codProcessoPenalidade, and nothing in this class requires the two to match.
        ''' </summary>
        Private codProcessoPenalidadeField As Long

        Private codProcessoPenalidadeFieldSpecified As Boolean

        ''' <summary>
        ''' A nested object written as a child element, with its own internal Order sequence of 0
        ''' through 15. Nothing omits the whole child.
        ''' </summary>
        Private cumprimentoCondutorField As cumprimentoCondutorED

        Private dadosSessaoField As sessionED

        Private dthEventoImpedimentoField As Date

        Private dthEventoImpedimentoFieldSpecified As Boolean

        Private dthEventoReqAntecipacaoField As Date

        Private dthEventoReqAntecipacaoFieldSpecified As Boolean

        ''' <summary>
        ''' Arrays use XmlElement rather than XmlArray. Each item becomes a repeated sibling element
        ''' named listaCumprimentoProcesso directly under this element, with no wrapping list
        ''' element.
        ''' </summary>
        Private listaCumprimentoProcessoField() As cumprimentoProcessoED

        Private listaImpedimentosLiberadosField() As dadosImpedimentoLiberadoED

        Private nroIntAndamentoImpedimentoField As Integer

        Private nroIntAndamentoImpedimentoFieldSpecified As Boolean

        Private nroIntAndamentoReqAntecipacaoField As Integer

        Private nroIntAndamentoReqAntecipacaoFieldSpecified As Boolean

        ''' <summary>
        ''' Long sequence value at Order 11, the last element, with a Specified partner.
        ''' </summary>
        Private seqImpedField As Long

        Private seqImpedFieldSpecified As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEventoImpedimento() As Integer
            Get
                Return Me.codEventoImpedimentoField
            End Get
            Set
                Me.codEventoImpedimentoField = value
                Me.RaisePropertyChanged("codEventoImpedimento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoImpedimentoSpecified() As Boolean
            Get
                Return Me.codEventoImpedimentoFieldSpecified
            End Get
            Set
                Me.codEventoImpedimentoFieldSpecified = value
                Me.RaisePropertyChanged("codEventoImpedimentoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codEventoReqAntecipacao() As Integer
            Get
                Return Me.codEventoReqAntecipacaoField
            End Get
            Set
                Me.codEventoReqAntecipacaoField = value
                Me.RaisePropertyChanged("codEventoReqAntecipacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoReqAntecipacaoSpecified() As Boolean
            Get
                Return Me.codEventoReqAntecipacaoFieldSpecified
            End Get
            Set
                Me.codEventoReqAntecipacaoFieldSpecified = value
                Me.RaisePropertyChanged("codEventoReqAntecipacaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property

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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property cumprimentoCondutor() As cumprimentoCondutorED
            Get
                Return Me.cumprimentoCondutorField
            End Get
            Set
                Me.cumprimentoCondutorField = value
                Me.RaisePropertyChanged("cumprimentoCondutor")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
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
        ''' Date element at Order 5, written only when dthEventoImpedimentoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthEventoImpedimento() As Date
            Get
                Return Me.dthEventoImpedimentoField
            End Get
            Set
                Me.dthEventoImpedimentoField = value
                Me.RaisePropertyChanged("dthEventoImpedimento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEventoImpedimentoSpecified() As Boolean
            Get
                Return Me.dthEventoImpedimentoFieldSpecified
            End Get
            Set
                Me.dthEventoImpedimentoFieldSpecified = value
                Me.RaisePropertyChanged("dthEventoImpedimentoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Paired with codEventoReqAntecipacao and nroIntAndamentoReqAntecipacao as three separate
        ''' elements. Each element has its own flag, so any subset can be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthEventoReqAntecipacao() As Date
            Get
                Return Me.dthEventoReqAntecipacaoField
            End Get
            Set
                Me.dthEventoReqAntecipacaoField = value
                Me.RaisePropertyChanged("dthEventoReqAntecipacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEventoReqAntecipacaoSpecified() As Boolean
            Get
                Return Me.dthEventoReqAntecipacaoFieldSpecified
            End Get
            Set
                Me.dthEventoReqAntecipacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthEventoReqAntecipacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' IsNullable:=true means a Nothing item inside the array is written as an element with
        ''' xsi:nil="true" instead of being skipped. For example, three items with a Nothing in the
        ''' middle produce three elements, the second one nil. When the array itself is Nothing, no
        ''' element is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaCumprimentoProcesso", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=7)>  _
        Public Property listaCumprimentoProcesso() As cumprimentoProcessoED()
            Get
                Return Me.listaCumprimentoProcessoField
            End Get
            Set
                Me.listaCumprimentoProcessoField = value
                ' Replacing the array raises a notification. Changing an item inside the existing
                ' array does not, because the setter is not called.
                Me.RaisePropertyChanged("listaCumprimentoProcesso")
            End Set
        End Property

        ''' <summary>
        ''' Same repeated-element layout as listaCumprimentoProcesso, at Order 8. When both lists
        ''' are written, every listaCumprimentoProcesso element precedes every
        ''' listaImpedimentosLiberados element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaImpedimentosLiberados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=8)>  _
        Public Property listaImpedimentosLiberados() As dadosImpedimentoLiberadoED()
            Get
                Return Me.listaImpedimentosLiberadosField
            End Get
            Set
                Me.listaImpedimentosLiberadosField = value
                Me.RaisePropertyChanged("listaImpedimentosLiberados")
            End Set
        End Property

        ''' <summary>
        ''' Integer element at Order 9 with a Specified partner.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntAndamentoImpedimento() As Integer
            Get
                Return Me.nroIntAndamentoImpedimentoField
            End Get
            Set
                Me.nroIntAndamentoImpedimentoField = value
                Me.RaisePropertyChanged("nroIntAndamentoImpedimento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAndamentoImpedimentoSpecified() As Boolean
            Get
                Return Me.nroIntAndamentoImpedimentoFieldSpecified
            End Get
            Set
                Me.nroIntAndamentoImpedimentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAndamentoImpedimentoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntAndamentoReqAntecipacao() As Integer
            Get
                Return Me.nroIntAndamentoReqAntecipacaoField
            End Get
            Set
                Me.nroIntAndamentoReqAntecipacaoField = value
                Me.RaisePropertyChanged("nroIntAndamentoReqAntecipacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAndamentoReqAntecipacaoSpecified() As Boolean
            Get
                Return Me.nroIntAndamentoReqAntecipacaoFieldSpecified
            End Get
            Set
                Me.nroIntAndamentoReqAntecipacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAndamentoReqAntecipacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Serialized at Order 11, after both lists and the two andamento numbers.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property seqImped() As Long
            Get
                Return Me.seqImpedField
            End Get
            Set
                Me.seqImpedField = value
                Me.RaisePropertyChanged("seqImped")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqImpedSpecified() As Boolean
            Get
                Return Me.seqImpedFieldSpecified
            End Get
            Set
                Me.seqImpedFieldSpecified = value
                Me.RaisePropertyChanged("seqImpedSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Single notification event for this class, bound to the INotifyPropertyChanged interface
        ''' through Implements.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raises the event with this instance as sender. RaiseEvent skips the call when no handler
        ''' is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Wrapper for the response of the consultaInformacoesProcesso operation. Its single return
    ''' child carries one dadosRetroagirDatasED, which holds everything the operation sends back.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaInformacoesProcessoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' When the response holds no return element, this field stays Nothing, so callers must
        ''' test it before reading the nested data.
        ''' </summary>
        Private returnField As dadosRetroagirDatasED

        ''' <summary>
        ''' The brackets only escape the Visual Basic keyword. The XML element name comes from the
        ''' member name, so the serializer still reads and writes an element named return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As dadosRetroagirDatasED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The notification uses the name without brackets, which is the name that binding
                ' code and reflection see for this property.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds one alegacaoED element. It is mostly text fields plus one Integer number and its
    ''' Specified partner, and the service types shown in this file do not reference it.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class alegacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Text element written at Order 0 as it stands; Nothing omits it.
        ''' </summary>
        Private alegacaoField As String

        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Indicator fields are plain strings. This class accepts any text and does not check it
        ''' against a fixed set of values.
        ''' </summary>
        Private indAtivoField As String

        Private indJulgamentoReveliaField As String

        ''' <summary>
        ''' The only value-type element in this class, and so the only one with a Specified partner.
        ''' When nroIntAlegacaoFieldSpecified is False, even a non-zero number is not written.
        ''' </summary>
        Private nroIntAlegacaoField As Integer

        Private nroIntAlegacaoFieldSpecified As Boolean

        Private parecerField As String

        Private resumoField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property alegacao() As String
            Get
                Return Me.alegacaoField
            End Get
            Set
                Me.alegacaoField = value
                Me.RaisePropertyChanged("alegacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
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
        Public Property indJulgamentoRevelia() As String
            Get
                Return Me.indJulgamentoReveliaField
            End Get
            Set
                Me.indJulgamentoReveliaField = value
                Me.RaisePropertyChanged("indJulgamentoRevelia")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntAlegacao() As Integer
            Get
                Return Me.nroIntAlegacaoField
            End Get
            Set
                Me.nroIntAlegacaoField = value
                Me.RaisePropertyChanged("nroIntAlegacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAlegacaoSpecified() As Boolean
            Get
                Return Me.nroIntAlegacaoFieldSpecified
            End Get
            Set
                Me.nroIntAlegacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAlegacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' String elements at Orders 6 and 7 close the sequence; a new element would take Order 8.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property parecer() As String
            Get
                Return Me.parecerField
            End Get
            Set
                Me.parecerField = value
                Me.RaisePropertyChanged("parecer")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property resumo() As String
            Get
                Return Me.resumoField
            End Get
            Set
                Me.resumoField = value
                Me.RaisePropertyChanged("resumo")
            End Set
        End Property

        ''' <summary>
        ''' Same notification pattern as the other classes: one event, raised by every setter
        ''' through RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected raise helper used by every setter in alegacaoED. It does nothing when no
        ''' handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
