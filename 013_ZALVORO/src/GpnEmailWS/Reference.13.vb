' Three XML-serializable data classes describe one result: detalhesResultadoED,
' andamentoProcessoED and pdfED. They nest, since pdfED holds an andamentoProcessoED and
' andamentoProcessoED holds a detalhesResultadoED, and each of the three also carries its own
' sessionED. Each property keeps its value in a private backing field, and its setter stores the
' value and then raises PropertyChanged with the property's own name. XmlSerializer writes the
' elements in each property's Order, without a namespace prefix. Optional value-type members come
' with a paired XmlIgnore'd "Specified" flag, and the serializer writes such a member only when
' that flag is True.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnEmailWS

    ''' <summary>
    ''' The XmlType namespace applies to the type itself. Each child element is marked Form
    ''' Unqualified, so the children are written with no namespace. Serializable also allows runtime
    ''' serialization of the fields. DebuggerStepThrough makes the debugger step over these trivial
    ''' accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://email.gpn.det.teltalix.com/")>  _
    Public Class detalhesResultadoED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing field for dadosSessao. andamentoProcessoED and pdfED hold the same field, so a
        ''' nested graph can carry a separate sessionED at each level.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private defesaRecursoEDField As defesaRecursoED

        Private documentoArmazenadoEDField As documentoArmazenadoED

        Private documentoExternoEDField As documentoExternoED

        Private efeitoSuspensivoEDField As efeitoSuspensivoED

        Private encerramentoProcessoPenalidadeEDField As encerramentoProcessoPenalidadeED

        Private impedimentosEDField As impedimentosED

        Private informacaoPostalEDField As informacaoPostalED

        Private julgamentoEDField As julgamentoED

        Private motivoCancelamentoJulgamentoEDField As motivoCancelamentoJulgamentoED

        Private motivoCancelamentoPenalidadeEDField As motivoCancelamentoPenalidadeED

        ''' <summary>
        ''' Three fields (penaCnhCalmetecED, penaCnhED and penaCnhJudicialED) share the penaCnhED
        ''' type. Only their element names and Order values tell them apart in the XML.
        ''' </summary>
        Private penaCnhCalmetecEDField As penaCnhED

        Private penaCnhEDField As penaCnhED

        Private penaCnhJudicialEDField As penaCnhED

        Private processoPenalidadeManualEDField As processoPenalidadeManualED

        Private recolhimentoCNHGpnEDField As recolhimentoCNHGpnED

        Private renachEDField As renachED

        ''' <summary>
        ''' The only plain string here. Like every other reference-typed member without IsNullable,
        ''' it is left out of the XML entirely while it is Nothing.
        ''' </summary>
        Private tipoServicoGPDField As String

        ''' <summary>
        ''' An array rather than a single object, so this property is written as repeated sibling
        ''' elements.
        ''' </summary>
        Private valorCampoListaField() As valorCampoED

        ''' <summary>
        ''' Every XmlElement member in this class carries an Order, numbered 0 to 18. XmlSerializer
        ''' requires this once any member uses Order, so a new property needs the next number, here
        ''' 19.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' The value is stored before the event is raised, so any handler that reads the
                ' property sees the new value.
                Me.dadosSessaoField = value
                ' There is no check for equality with the old value, so assigning the same object
                ' again still raises PropertyChanged.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property defesaRecursoED() As defesaRecursoED
            Get
                Return Me.defesaRecursoEDField
            End Get
            Set
                Me.defesaRecursoEDField = value
                Me.RaisePropertyChanged("defesaRecursoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property documentoArmazenadoED() As documentoArmazenadoED
            Get
                Return Me.documentoArmazenadoEDField
            End Get
            Set
                Me.documentoArmazenadoEDField = value
                Me.RaisePropertyChanged("documentoArmazenadoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property documentoExternoED() As documentoExternoED
            Get
                Return Me.documentoExternoEDField
            End Get
            Set
                Me.documentoExternoEDField = value
                Me.RaisePropertyChanged("documentoExternoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property efeitoSuspensivoED() As efeitoSuspensivoED
            Get
                Return Me.efeitoSuspensivoEDField
            End Get
            Set
                Me.efeitoSuspensivoEDField = value
                Me.RaisePropertyChanged("efeitoSuspensivoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property encerramentoProcessoPenalidadeED() As encerramentoProcessoPenalidadeED
            Get
                Return Me.encerramentoProcessoPenalidadeEDField
            End Get
            Set
                Me.encerramentoProcessoPenalidadeEDField = value
                Me.RaisePropertyChanged("encerramentoProcessoPenalidadeED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property impedimentosED() As impedimentosED
            Get
                Return Me.impedimentosEDField
            End Get
            Set
                Me.impedimentosEDField = value
                Me.RaisePropertyChanged("impedimentosED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property informacaoPostalED() As informacaoPostalED
            Get
                Return Me.informacaoPostalEDField
            End Get
            Set
                Me.informacaoPostalEDField = value
                Me.RaisePropertyChanged("informacaoPostalED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property julgamentoED() As julgamentoED
            Get
                Return Me.julgamentoEDField
            End Get
            Set
                Me.julgamentoEDField = value
                Me.RaisePropertyChanged("julgamentoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property motivoCancelamentoJulgamentoED() As motivoCancelamentoJulgamentoED
            Get
                Return Me.motivoCancelamentoJulgamentoEDField
            End Get
            Set
                Me.motivoCancelamentoJulgamentoEDField = value
                Me.RaisePropertyChanged("motivoCancelamentoJulgamentoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property motivoCancelamentoPenalidadeED() As motivoCancelamentoPenalidadeED
            Get
                Return Me.motivoCancelamentoPenalidadeEDField
            End Get
            Set
                Me.motivoCancelamentoPenalidadeEDField = value
                Me.RaisePropertyChanged("motivoCancelamentoPenalidadeED")
            End Set
        End Property

        ''' <summary>
        ''' Because this property shares its type with penaCnhED and penaCnhJudicialED, choosing the
        ''' wrong one of the three still compiles but sends the data under a different element name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property penaCnhCalmetecED() As penaCnhED
            Get
                Return Me.penaCnhCalmetecEDField
            End Get
            Set
                Me.penaCnhCalmetecEDField = value
                Me.RaisePropertyChanged("penaCnhCalmetecED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property penaCnhED() As penaCnhED
            Get
                Return Me.penaCnhEDField
            End Get
            Set
                Me.penaCnhEDField = value
                Me.RaisePropertyChanged("penaCnhED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property penaCnhJudicialED() As penaCnhED
            Get
                Return Me.penaCnhJudicialEDField
            End Get
            Set
                Me.penaCnhJudicialEDField = value
                Me.RaisePropertyChanged("penaCnhJudicialED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property processoPenalidadeManualED() As processoPenalidadeManualED
            Get
                Return Me.processoPenalidadeManualEDField
            End Get
            Set
                Me.processoPenalidadeManualEDField = value
                Me.RaisePropertyChanged("processoPenalidadeManualED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property recolhimentoCNHGpnED() As recolhimentoCNHGpnED
            Get
                Return Me.recolhimentoCNHGpnEDField
            End Get
            Set
                Me.recolhimentoCNHGpnEDField = value
                Me.RaisePropertyChanged("recolhimentoCNHGpnED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property renachED() As renachED
            Get
                Return Me.renachEDField
            End Get
            Set
                Me.renachEDField = value
                Me.RaisePropertyChanged("renachED")
            End Set
        End Property

        ''' <summary>
        ''' A string needs no Specified flag: Nothing means absent, and an empty string is written
        ''' as an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property tipoServicoGPD() As String
            Get
                Return Me.tipoServicoGPDField
            End Get
            Set
                Me.tipoServicoGPDField = value
                Me.RaisePropertyChanged("tipoServicoGPD")
            End Set
        End Property

        ''' <summary>
        ''' With XmlElement on an array and no XmlArray wrapper, each item becomes its own
        ''' valorCampoLista element directly inside this type. For example, two items give two
        ''' sibling elements. IsNullable True makes a Nothing item come out as an element marked
        ''' xsi:nil rather than being skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("valorCampoLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=18)>  _
        Public Property valorCampoLista() As valorCampoED()
            Get
                ' Returns the array reference itself, so changing an item in place does not go
                ' through the setter and raises no PropertyChanged.
                Return Me.valorCampoListaField
            End Get
            Set
                Me.valorCampoListaField = value
                Me.RaisePropertyChanged("valorCampoLista")
            End Set
        End Property

        ''' <summary>
        ''' When there are no subscribers, the event is Nothing. VB's RaiseEvent then does nothing,
        ''' so setters are safe to call on objects that nobody observes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every setter calls this, and so does XmlSerializer each time it assigns a value while
        ''' reading. Deserializing a document therefore raises one event per element it sets.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously on the thread that called the setter, and any exception
            ' they throw comes back out of that setter.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Same attribute set and namespace as detalhesResultadoED. This type adds Specified flags
    ''' because many of its members are value types, which can never be Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://email.gpn.det.teltalix.com/")>  _
    Public Class andamentoProcessoED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A value type always holds a value (0 by default), so absence is tracked separately in
        ''' codEventoFieldSpecified.
        ''' </summary>
        Private codEventoField As Integer

        ''' <summary>
        ''' Flag consulted by XmlSerializer through the codEventoSpecified naming convention. While
        ''' False, codEvento is omitted whatever its value.
        ''' </summary>
        Private codEventoFieldSpecified As Boolean

        Private codGddResultOperField As Short

        Private codGddResultOperFieldSpecified As Boolean

        Private codProcessoPenalidadeField As Long

        Private codProcessoPenalidadeFieldSpecified As Boolean

        ''' <summary>
        ''' Typed controlePropriedadesOrg, and serialized like the other nested objects.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Serialized at Order 5 like any other element, so it does travel in the XML.
        ''' </summary>
        Private dataGeracaoRelatorioTransientField As String

        ''' <summary>
        ''' Link from this type into detalhesResultadoED. Setting it serializes that whole object
        ''' graph inside this element.
        ''' </summary>
        Private detalhesResultadoEDField As detalhesResultadoED

        Private documentoArmazenadoEDField As documentoArmazenadoED

        ''' <summary>
        ''' A Date defaults to Date.MinValue while unset. With dthEventoFieldSpecified False, that
        ''' default is never sent.
        ''' </summary>
        Private dthEventoField As Date

        Private dthEventoFieldSpecified As Boolean

        Private efeitoSuspensivoEDField As efeitoSuspensivoED

        Private eventoEDField As eventoED

        ''' <summary>
        ''' A Boolean with no Specified partner. It is always serialized, and an untouched instance
        ''' sends false.
        ''' </summary>
        Private forcaIndAtualNField As Boolean

        ''' <summary>
        ''' These indicator fields are strings, so the serializer applies no format or range check
        ''' to their contents.
        ''' </summary>
        Private indAtualField As String

        Private indCanField As String

        Private indHistoricoOcultoField As String

        Private motivoCancelamentoPostalField As String

        ''' <summary>
        ''' The four nroInt* integers each have a Specified flag. Setting one without its flag
        ''' leaves its element out.
        ''' </summary>
        Private nroIntAndamentoField As Integer

        Private nroIntAndamentoFieldSpecified As Boolean

        Private nroIntCumprimentoProcessoField As Integer

        Private nroIntCumprimentoProcessoFieldSpecified As Boolean

        Private nroIntDocArmazenadoField As Integer

        Private nroIntDocArmazenadoFieldSpecified As Boolean

        Private nroIntEfeitoSuspensivoField As Integer

        Private nroIntEfeitoSuspensivoFieldSpecified As Boolean

        Private observacaoField As String

        Private processoPenalidadeEDField As processoPenalidadeED

        ''' <summary>
        ''' Unlike forcaIndAtualN, this Boolean is optional. With retornaFluxoFieldSpecified False
        ''' it is omitted rather than sent as false.
        ''' </summary>
        Private retornaFluxoField As Boolean

        Private retornaFluxoFieldSpecified As Boolean

        ''' <summary>
        ''' For example, codEvento = 5 with codEventoSpecified left False writes no codEvento
        ''' element. Setting both writes codEvento with the text 5. On reading, the serializer sets
        ''' the flag to True when the element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEvento() As Integer
            Get
                Return Me.codEventoField
            End Get
            Set
                Me.codEventoField = value
                Me.RaisePropertyChanged("codEvento")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer still finds it by its
        ''' name, which is this property's name plus "Specified".
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoSpecified() As Boolean
            Get
                Return Me.codEventoFieldSpecified
            End Get
            Set
                Me.codEventoFieldSpecified = value
                ' Flag changes raise their own PropertyChanged, separate from the one raised by
                ' the paired value property.
                Me.RaisePropertyChanged("codEventoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddResultOper() As Short
            Get
                Return Me.codGddResultOperField
            End Get
            Set
                Me.codGddResultOperField = value
                Me.RaisePropertyChanged("codGddResultOper")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddResultOperSpecified() As Boolean
            Get
                Return Me.codGddResultOperFieldSpecified
            End Get
            Set
                Me.codGddResultOperFieldSpecified = value
                Me.RaisePropertyChanged("codGddResultOperSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A Long, so large process numbers beyond Integer range fit. Its own Specified flag still
        ''' gates whether it is written.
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dataGeracaoRelatorioTransient() As String
            Get
                Return Me.dataGeracaoRelatorioTransientField
            End Get
            Set
                Me.dataGeracaoRelatorioTransientField = value
                Me.RaisePropertyChanged("dataGeracaoRelatorioTransient")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property detalhesResultadoED() As detalhesResultadoED
            Get
                Return Me.detalhesResultadoEDField
            End Get
            Set
                Me.detalhesResultadoEDField = value
                Me.RaisePropertyChanged("detalhesResultadoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property documentoArmazenadoED() As documentoArmazenadoED
            Get
                Return Me.documentoArmazenadoEDField
            End Get
            Set
                Me.documentoArmazenadoEDField = value
                Me.RaisePropertyChanged("documentoArmazenadoED")
            End Set
        End Property

        ''' <summary>
        ''' Written as an xs:dateTime text value. Its Kind affects whether a time-zone offset
        ''' appears.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dthEvento() As Date
            Get
                Return Me.dthEventoField
            End Get
            Set
                Me.dthEventoField = value
                Me.RaisePropertyChanged("dthEvento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEventoSpecified() As Boolean
            Get
                Return Me.dthEventoFieldSpecified
            End Get
            Set
                Me.dthEventoFieldSpecified = value
                Me.RaisePropertyChanged("dthEventoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property efeitoSuspensivoED() As efeitoSuspensivoED
            Get
                Return Me.efeitoSuspensivoEDField
            End Get
            Set
                Me.efeitoSuspensivoEDField = value
                Me.RaisePropertyChanged("efeitoSuspensivoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property eventoED() As eventoED
            Get
                Return Me.eventoEDField
            End Get
            Set
                Me.eventoEDField = value
                Me.RaisePropertyChanged("eventoED")
            End Set
        End Property

        ''' <summary>
        ''' No Specified property exists for this member, so there is no way to leave it out of the
        ''' XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property forcaIndAtualN() As Boolean
            Get
                Return Me.forcaIndAtualNField
            End Get
            Set
                Me.forcaIndAtualNField = value
                Me.RaisePropertyChanged("forcaIndAtualN")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property indAtual() As String
            Get
                Return Me.indAtualField
            End Get
            Set
                Me.indAtualField = value
                Me.RaisePropertyChanged("indAtual")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property indCan() As String
            Get
                Return Me.indCanField
            End Get
            Set
                Me.indCanField = value
                Me.RaisePropertyChanged("indCan")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property indHistoricoOculto() As String
            Get
                Return Me.indHistoricoOcultoField
            End Get
            Set
                Me.indHistoricoOcultoField = value
                Me.RaisePropertyChanged("indHistoricoOculto")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property motivoCancelamentoPostal() As String
            Get
                Return Me.motivoCancelamentoPostalField
            End Get
            Set
                Me.motivoCancelamentoPostalField = value
                Me.RaisePropertyChanged("motivoCancelamentoPostal")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property nroIntAndamento() As Integer
            Get
                Return Me.nroIntAndamentoField
            End Get
            Set
                Me.nroIntAndamentoField = value
                Me.RaisePropertyChanged("nroIntAndamento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAndamentoSpecified() As Boolean
            Get
                Return Me.nroIntAndamentoFieldSpecified
            End Get
            Set
                Me.nroIntAndamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAndamentoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property nroIntCumprimentoProcesso() As Integer
            Get
                Return Me.nroIntCumprimentoProcessoField
            End Get
            Set
                Me.nroIntCumprimentoProcessoField = value
                Me.RaisePropertyChanged("nroIntCumprimentoProcesso")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCumprimentoProcessoSpecified() As Boolean
            Get
                Return Me.nroIntCumprimentoProcessoFieldSpecified
            End Get
            Set
                Me.nroIntCumprimentoProcessoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCumprimentoProcessoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Stored-document number, kept apart from the documentoArmazenadoED object above. The code
        ''' does not keep the two consistent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property nroIntDocArmazenado() As Integer
            Get
                Return Me.nroIntDocArmazenadoField
            End Get
            Set
                Me.nroIntDocArmazenadoField = value
                Me.RaisePropertyChanged("nroIntDocArmazenado")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocArmazenadoSpecified() As Boolean
            Get
                Return Me.nroIntDocArmazenadoFieldSpecified
            End Get
            Set
                Me.nroIntDocArmazenadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocArmazenadoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property nroIntEfeitoSuspensivo() As Integer
            Get
                Return Me.nroIntEfeitoSuspensivoField
            End Get
            Set
                Me.nroIntEfeitoSuspensivoField = value
                Me.RaisePropertyChanged("nroIntEfeitoSuspensivo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEfeitoSuspensivoSpecified() As Boolean
            Get
                Return Me.nroIntEfeitoSuspensivoFieldSpecified
            End Get
            Set
                Me.nroIntEfeitoSuspensivoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEfeitoSuspensivoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property observacao() As String
            Get
                Return Me.observacaoField
            End Get
            Set
                Me.observacaoField = value
                Me.RaisePropertyChanged("observacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property processoPenalidadeED() As processoPenalidadeED
            Get
                Return Me.processoPenalidadeEDField
            End Get
            Set
                Me.processoPenalidadeEDField = value
                Me.RaisePropertyChanged("processoPenalidadeED")
            End Set
        End Property

        ''' <summary>
        ''' Order 22 is the last element. A new member would take Order 23.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property retornaFluxo() As Boolean
            Get
                Return Me.retornaFluxoField
            End Get
            Set
                Me.retornaFluxoField = value
                Me.RaisePropertyChanged("retornaFluxo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property retornaFluxoSpecified() As Boolean
            Get
                Return Me.retornaFluxoFieldSpecified
            End Get
            Set
                Me.retornaFluxoFieldSpecified = value
                Me.RaisePropertyChanged("retornaFluxoSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Same attribute set and namespace as the two types above. This one also carries file content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://email.gpn.det.teltalix.com/")>  _
    Public Class pdfED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Top of the nesting chain: pdfED holds andamentoProcessoED, which in turn holds
        ''' detalhesResultadoED and processoPenalidadeED.
        ''' </summary>
        Private andamentoProcessoEDField As andamentoProcessoED

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' An enum type with the same name as its property. XmlSerializer writes the enum member's
        ''' name, so an incoming value that matches no member makes deserialization fail.
        ''' </summary>
        Private faixaCepEnumField As faixaCepEnum

        Private faixaCepEnumFieldSpecified As Boolean

        Private filePdfField As String

        Private indImpressoField As String

        Private nomeDoArquivoField As String

        Private nroIntOficioField As Integer

        Private nroIntOficioFieldSpecified As Boolean

        ''' <summary>
        ''' SByte maps to xs:byte, which runs from -128 to 127. An incoming value such as 200 cannot
        ''' be read into this property, and the serializer raises an error.
        ''' </summary>
        Private nroPaginasField As SByte

        Private nroPaginasFieldSpecified As Boolean

        ''' <summary>
        ''' Raw bytes held in memory. They are encoded only at serialization time, through the
        ''' base64Binary data type on the pdf property.
        ''' </summary>
        Private pdfField() As Byte

        ''' <summary>
        ''' A second, string-typed content field. No code here derives it from pdfField or the other
        ''' way round.
        ''' </summary>
        Private pdfBase64Field As String

        ''' <summary>
        ''' Order 0 puts the nested andamentoProcessoED first among pdfED's elements, ahead of
        ''' dadosSessao.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property andamentoProcessoED() As andamentoProcessoED
            Get
                Return Me.andamentoProcessoEDField
            End Get
            Set
                Me.andamentoProcessoEDField = value
                Me.RaisePropertyChanged("andamentoProcessoED")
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

        ''' <summary>
        ''' Written only when faixaCepEnumSpecified is True. An unset enum otherwise holds its zero
        ''' value, which is never sent while the flag is False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property faixaCepEnum() As faixaCepEnum
            Get
                Return Me.faixaCepEnumField
            End Get
            Set
                Me.faixaCepEnumField = value
                Me.RaisePropertyChanged("faixaCepEnum")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property faixaCepEnumSpecified() As Boolean
            Get
                Return Me.faixaCepEnumFieldSpecified
            End Get
            Set
                Me.faixaCepEnumFieldSpecified = value
                Me.RaisePropertyChanged("faixaCepEnumSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property filePdf() As String
            Get
                Return Me.filePdfField
            End Get
            Set
                Me.filePdfField = value
                Me.RaisePropertyChanged("filePdf")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indImpresso() As String
            Get
                Return Me.indImpressoField
            End Get
            Set
                Me.indImpressoField = value
                Me.RaisePropertyChanged("indImpresso")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nomeDoArquivo() As String
            Get
                Return Me.nomeDoArquivoField
            End Get
            Set
                Me.nomeDoArquivoField = value
                Me.RaisePropertyChanged("nomeDoArquivo")
            End Set
        End Property

        ''' <summary>
        ''' Another optional Integer. It is written only when nroIntOficioSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntOficio() As Integer
            Get
                Return Me.nroIntOficioField
            End Get
            Set
                Me.nroIntOficioField = value
                Me.RaisePropertyChanged("nroIntOficio")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntOficioSpecified() As Boolean
            Get
                Return Me.nroIntOficioFieldSpecified
            End Get
            Set
                Me.nroIntOficioFieldSpecified = value
                Me.RaisePropertyChanged("nroIntOficioSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroPaginas() As SByte
            Get
                Return Me.nroPaginasField
            End Get
            Set
                Me.nroPaginasField = value
                Me.RaisePropertyChanged("nroPaginas")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroPaginasSpecified() As Boolean
            Get
                Return Me.nroPaginasFieldSpecified
            End Get
            Set
                Me.nroPaginasFieldSpecified = value
                Me.RaisePropertyChanged("nroPaginasSpecified")
            End Set
        End Property

        ''' <summary>
        ''' base64Binary makes the serializer encode the bytes as base64 text. Every 3 bytes become
        ''' 4 characters, so a 300-byte array becomes 400 characters. On reading, the text is
        ''' decoded back into a new array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", Order:=8)>  _
        Public Property pdf() As Byte()
            Get
                ' Returns the stored array reference itself, not a copy, so callers share the
                ' buffer with this object.
                Return Me.pdfField
            End Get
            Set
                Me.pdfField = value
                Me.RaisePropertyChanged("pdf")
            End Set
        End Property

        ''' <summary>
        ''' Serialized independently of pdf. If both are set, the content is written twice in the
        ''' same message.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property pdfBase64() As String
            Get
                Return Me.pdfBase64Field
            End Get
            Set
                Me.pdfBase64Field = value
                Me.RaisePropertyChanged("pdfBase64")
            End Set
        End Property

        ''' <summary>
        ''' Same event pattern as the other two types. Handlers attached here see changes to this
        ''' object only, not to its nested objects.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Uses the string name given by each setter. Renaming a property without updating that
            ' string makes handlers receive the old name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
