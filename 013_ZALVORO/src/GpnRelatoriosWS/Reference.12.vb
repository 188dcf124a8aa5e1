Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnRelatoriosWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/")>  _
    Partial Public Class detalhesResultadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' These records are data holders for the reports service. The type sits in the service
        ''' namespace, but every child element is Unqualified, so child elements carry no namespace
        ''' prefix. Every serialized member has an explicit Order. XmlSerializer requires that once
        ''' one member has an Order, all serialized members do, so a new property without one makes
        ''' the serializer throw when it is built.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Backing fields are reached only through the public properties below, because
        ''' XmlSerializer ignores private fields. Each reference field stays Nothing until a caller
        ''' assigns it or the serializer fills it from a matching element.
        ''' </summary>
        Private defesaRecursoEDField As defesaRecursoED
        
        Private documentoArmazenadoEDField As documentoArmazenadoED
        
        Private documentoExternoEDField As documentoExternoED
        
        Private efeitoSuspensivoEDField As efeitoSuspensivoED
        
        Private encerramentoProcessoPenalidadeEDField As encerramentoProcessoPenalidadeED
        
        Private impedimentosEDField As impedimentosED
        
        ''' <summary>
        ''' Like the other reference members, this is written only while it holds an object. Reading
        ''' a response with no informacaoPostalED element leaves it Nothing, so callers must check
        ''' it before use.
        ''' </summary>
        Private informacaoPostalEDField As informacaoPostalED
        
        Private julgamentoEDField As julgamentoED
        
        Private motivoCancelamentoJulgamentoEDField As motivoCancelamentoJulgamentoED
        
        Private motivoCancelamentoPenalidadeEDField As motivoCancelamentoPenalidadeED
        
        ''' <summary>
        ''' penaCnhCalmetecED, penaCnhED and penaCnhJudicialED share the penaCnhED type. Only the
        ''' element name, taken from the property name, tells them apart in the XML, so renaming a
        ''' property changes which slot the service fills.
        ''' </summary>
        Private penaCnhCalmetecEDField As penaCnhED
        
        ''' <summary>
        ''' If one penaCnhED instance is assigned to two of these three slots, it is written twice,
        ''' once under each element name. XmlSerializer does not keep object identity, so reading
        ''' that XML back yields two separate objects.
        ''' </summary>
        Private penaCnhEDField As penaCnhED
        
        Private penaCnhJudicialEDField As penaCnhED
        
        Private processoPenalidadeManualEDField As processoPenalidadeManualED
        
        Private recolhimentoCNHGpnEDField As recolhimentoCNHGpnED
        
        Private renachEDField As renachED
        
        ''' <summary>
        ''' A Nothing string leaves the element out, but an empty string is written as an empty
        ''' element. Reading that empty element back gives an empty string, not Nothing, so the two
        ''' cases stay distinct across a round trip.
        ''' </summary>
        Private tipoServicoGPDField As String
        
        ''' <summary>
        ''' The setter stores the array reference as given, with no copy. The caller and this object
        ''' therefore share the same array instance after assignment.
        ''' </summary>
        Private valorCampoListaField() As valorCampoED
        
        ''' <summary>
        ''' Order fixes each element's position in the XML sequence, so reordering or renumbering
        ''' changes the document the service receives. A Nothing reference is left out of the output
        ''' rather than written as an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' The getter returns the stored reference itself. Changes made through the
                ' returned object are not reported by this instance's PropertyChanged; only
                ' replacing the whole reference with the setter is.
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' Raised on every assignment, even when the new value equals the old one, so
                ' listeners can get repeated notifications for the same value.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' The XML element name is the property name exactly, case included. By default
        ''' XmlSerializer skips elements it does not recognise, so a name that does not match the
        ''' service's element leaves this property Nothing without any error.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property defesaRecursoED() As defesaRecursoED
            Get
                Return Me.defesaRecursoEDField
            End Get
            Set
                Me.defesaRecursoEDField = value
                ' The text passed here repeats the property name by hand. If the property is
                ' renamed without updating the string, listeners receive a name that matches no
                ' property.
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
        
        ''' <summary>
        ''' The same efeitoSuspensivoED type also appears as a member of andamentoProcessoED. Each
        ''' level holds its own reference, and nothing here keeps the two in step.
        ''' </summary>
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
        ''' The three penaCnh slots sit at Order 11, 12 and 13 in this sequence: Calmetec, then
        ''' plain, then Judicial. Swapping their Order values changes which element the service sees
        ''' first.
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
        ''' tipoServicoGPD is the only plain string member of this class. Everything else at Order 0
        ''' to 16 is a nested record, and Order 18 is the list.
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
        ''' With XmlElement on an array there is no wrapper element, and each item becomes a sibling
        ''' valorCampoLista element. A Nothing array writes nothing. Because IsNullable is True, a
        ''' Nothing item inside the array is written as an element marked xsi:nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("valorCampoLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=18)>  _
        Public Property valorCampoLista() As valorCampoED()
            Get
                ' The array itself is returned. Replacing an item in it, or writing into it,
                ' raises no PropertyChanged; listeners learn of a change only when a new array is
                ' assigned through the setter.
                Return Me.valorCampoListaField
            End Get
            Set
                ' An empty array writes no valorCampoLista elements, just like Nothing, so the XML
                ' cannot tell an empty list apart from a missing one.
                Me.valorCampoListaField = value
                Me.RaisePropertyChanged("valorCampoLista")
            End Set
        End Property
        
        ''' <summary>
        ''' While a handler is attached, this object keeps the subscriber reachable. A listener that
        ''' should be collected before the record must remove its handler first.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The string passed in must match the property name exactly, because listeners look the
        ''' property up by that text. Handlers run synchronously inside the setter on the caller's
        ''' thread. RaiseEvent does nothing when no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The field is assigned before this call. If a handler throws, the exception
            ' propagates out of the setter with the new value already stored.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/")>  _
    Partial Public Class andamentoProcessoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Value-type members here come paired with an XSpecified flag. XmlSerializer writes the
        ''' element only when the flag is True, and sets the flag True when it reads the element.
        ''' Assigning codEvento alone sends nothing, so set codEventoSpecified as well. A missing
        ''' element leaves the value at 0 with the flag False, which is how absence is told apart
        ''' from a real zero.
        ''' </summary>
        Private codEventoField As Integer
        
        ''' <summary>
        ''' A new instance starts with every Specified flag False. For example, codEvento = 7 with
        ''' the flag left False sends no codEvento element, while codEvento = 0 with the flag True
        ''' sends &lt;codEvento&gt;0&lt;/codEvento&gt;.
        ''' </summary>
        Private codEventoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short maps to xs:short, so only -32768..32767 can be held; reading a larger number
        ''' fails.
        ''' </summary>
        Private codGddResultOperField As Short
        
        ''' <summary>
        ''' This flag gates codGddResultOper the same way. With the flag False, the Short value is
        ''' neither written nor overwritten on read.
        ''' </summary>
        Private codGddResultOperFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long maps to xs:long, so the full Int64 range, up to 9223372036854775807, round-trips
        ''' without loss.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' Each nesting level has its own dadosSessao. Every non-Nothing one is written, so one
        ''' session object assigned at several levels appears several times in the XML.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Despite its name, this member has an Order and no XmlIgnore, so it is serialized like
        ''' any other string.
        ''' </summary>
        Private dataGeracaoRelatorioTransientField As String
        
        ''' <summary>
        ''' andamentoProcessoED holds a detalhesResultadoED, and pdfED holds an andamentoProcessoED,
        ''' so one pdfED carries the whole nested tree. XmlSerializer does not handle reference
        ''' cycles, so an object must never appear among its own descendants.
        ''' </summary>
        Private detalhesResultadoEDField As detalhesResultadoED
        
        Private documentoArmazenadoEDField As documentoArmazenadoED
        
        ''' <summary>
        ''' Written as xs:dateTime only while dthEventoSpecified is True. The Date's Kind decides
        ''' the offset written: Utc gives a trailing Z, Local gives the machine's offset, and
        ''' Unspecified gives none.
        ''' </summary>
        Private dthEventoField As Date
        
        ''' <summary>
        ''' When the response has no dthEvento element, this flag stays False and dthEvento keeps
        ''' Date's default value, which callers must not mistake for a real event time.
        ''' </summary>
        Private dthEventoFieldSpecified As Boolean
        
        Private efeitoSuspensivoEDField As efeitoSuspensivoED
        
        ''' <summary>
        ''' eventoED (Order 10) and codEvento (Order 0) are separate members. Setting the object
        ''' does not fill the code or its flag, and each is written on its own terms.
        ''' </summary>
        Private eventoEDField As eventoED
        
        ''' <summary>
        ''' Unlike the other value members, forcaIndAtualN has no Specified flag, so it is always
        ''' written; an instance where it was never set sends false.
        ''' </summary>
        Private forcaIndAtualNField As Boolean
        
        ''' <summary>
        ''' indAtual, indCan and indHistoricoOculto are plain strings. This class does not check
        ''' their length or allowed values; whatever is assigned is sent.
        ''' </summary>
        Private indAtualField As String
        
        Private indCanField As String
        
        Private indHistoricoOcultoField As String
        
        Private motivoCancelamentoPostalField As String
        
        ''' <summary>
        ''' Integer maps to xs:int, so these counters hold -2147483648 to 2147483647. A larger
        ''' number in the response fails to read.
        ''' </summary>
        Private nroIntAndamentoField As Integer
        
        Private nroIntAndamentoFieldSpecified As Boolean
        
        Private nroIntCumprimentoProcessoField As Integer
        
        Private nroIntCumprimentoProcessoFieldSpecified As Boolean
        
        ''' <summary>
        ''' nroIntDocArmazenado and documentoArmazenadoED are separate members; setting one does not
        ''' fill the other, and each is serialized on its own.
        ''' </summary>
        Private nroIntDocArmazenadoField As Integer
        
        Private nroIntDocArmazenadoFieldSpecified As Boolean
        
        Private nroIntEfeitoSuspensivoField As Integer
        
        Private nroIntEfeitoSuspensivoFieldSpecified As Boolean
        
        ''' <summary>
        ''' XmlWriter escapes characters such as &amp; and &lt; in this text automatically. A
        ''' character that is not allowed in XML at all, such as most control characters, makes
        ''' writing throw under default writer settings.
        ''' </summary>
        Private observacaoField As String
        
        ''' <summary>
        ''' processoPenalidadeED (Order 21) and codProcessoPenalidade (Order 2) are independent. A
        ''' caller that sets only one sends only one.
        ''' </summary>
        Private processoPenalidadeEDField As processoPenalidadeED
        
        ''' <summary>
        ''' retornaFluxo does have a flag, so False and absent are different here. With
        ''' retornaFluxoSpecified False, the element is left out entirely.
        ''' </summary>
        Private retornaFluxoField As Boolean
        
        ''' <summary>
        ''' Three states are possible for retornaFluxo: flag False sends nothing, flag True with
        ''' False sends false, and flag True with True sends true.
        ''' </summary>
        Private retornaFluxoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Setting codEvento does not touch codEventoSpecified. A caller that wants the element
        ''' sent must also set the flag, and each assignment raises its own PropertyChanged.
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
        ''' XmlIgnore keeps the flag itself out of the XML, but the serializer finds it by its name.
        ''' Renaming either half of the pair breaks the link, and the value is then always written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoSpecified() As Boolean
            Get
                Return Me.codEventoFieldSpecified
            End Get
            Set
                ' The flag setter raises its own notification, separate from the value's. Code
                ' that sets both the value and the flag produces two events, in the order the
                ' assignments are made.
                Me.codEventoFieldSpecified = value
                Me.RaisePropertyChanged("codEventoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Converting a number outside -32768..32767 to Short for this setter throws
        ''' OverflowException in VB's default checked conversions, for example CShort(40000).
        ''' </summary>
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
        ''' Written as a plain decimal integer, for example 123456789012 becomes
        ''' &lt;codProcessoPenalidade&gt;123456789012&lt;/codProcessoPenalidade&gt; when its flag is
        ''' True.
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
        ''' controlePropriedades has no Specified flag because it is a reference type; being Nothing
        ''' is enough to leave it out.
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
        ''' This is free text, not a Date. Whatever format the caller puts here is sent unchanged,
        ''' and no parsing or validation happens in this class.
        ''' </summary>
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
        ''' Example: a Date whose Kind is Utc, for noon, is written ending in 12:00:00Z. The same
        ''' clock time with Kind Unspecified is written with no offset, and the service must then
        ''' assume a zone.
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
        
        ''' <summary>
        ''' When dthEvento is set, set this to True as well; otherwise the time is silently dropped
        ''' from the request.
        ''' </summary>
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
        ''' Written as the lowercase text true or false. XmlSerializer also accepts 1 and 0 when
        ''' reading, so either form in a response sets this member.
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
        
        ''' <summary>
        ''' Nothing in this class ties the indAtual string to the forcaIndAtualN boolean. Each is
        ''' set and serialized independently.
        ''' </summary>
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
        
        ''' <summary>
        ''' nroIntAndamento is written at Order 16, after the string indicators. Like the other
        ''' numeric members it also needs its Specified flag set to True before it is sent.
        ''' </summary>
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
        ''' The number is written here at Order 18, and the stored-document object at Order 7. Both
        ''' can appear in the same message with values that differ.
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
        
        ''' <summary>
        ''' nroIntEfeitoSuspensivo works like nroIntDocArmazenado. It is an integer key written
        ''' independently of the efeitoSuspensivoED object at Order 9.
        ''' </summary>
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
        
        ''' <summary>
        ''' observacao is a Nothing-able string at Order 20. An empty string still produces an empty
        ''' element, as in the other classes.
        ''' </summary>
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
        ''' retornaFluxo is the last element, at Order 22. A member added after it would need Order
        ''' 23 to keep the existing sequence unchanged.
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
        
        ''' <summary>
        ''' Reading a response that contains retornaFluxo sets this flag to True even when the value
        ''' read is false. That lets callers tell a sent false apart from an omitted element.
        ''' </summary>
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
        
        ''' <summary>
        ''' This class declares its own event and raiser rather than sharing one with the other
        ''' records. Handlers attached to a nested andamentoProcessoED are not told about changes on
        ''' the enclosing pdfED.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The raise runs synchronously, so a slow handler slows every property assignment,
            ' including those the serializer makes while reading.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/")>  _
    Partial Public Class pdfED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' pdf, pdfBase64 and filePdf are independent members. Nothing here keeps them consistent,
        ''' and each is serialized on its own whenever it is not Nothing.
        ''' </summary>
        Private andamentoProcessoEDField As andamentoProcessoED
        
        ''' <summary>
        ''' A pdfED and the andamentoProcessoED it holds each have their own dadosSessao. Both are
        ''' written when set, at different nesting levels.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Sent only while faixaCepEnumSpecified is True; otherwise the element is left out and the
        ''' field keeps the enum's zero value.
        ''' </summary>
        Private faixaCepEnumField As faixaCepEnum
        
        ''' <summary>
        ''' The flag defaults to False, so a new pdfED sends no faixaCepEnum until a caller sets the
        ''' flag to True.
        ''' </summary>
        Private faixaCepEnumFieldSpecified As Boolean
        
        ''' <summary>
        ''' filePdf is an ordinary string. It is written exactly as assigned, with no check that it
        ''' names an existing file.
        ''' </summary>
        Private filePdfField As String
        
        ''' <summary>
        ''' indImpresso is sent as free text. This class does not restrict it to particular values.
        ''' </summary>
        Private indImpressoField As String
        
        ''' <summary>
        ''' nomeDoArquivo is not checked for characters that are invalid in file names. Only
        ''' characters that are invalid in XML cause a failure, and only when writing.
        ''' </summary>
        Private nomeDoArquivoField As String
        
        ''' <summary>
        ''' Same flag rule: with nroIntOficioSpecified False, no element is sent even when a number
        ''' has been set.
        ''' </summary>
        Private nroIntOficioField As Integer
        
        ''' <summary>
        ''' The same rule as the other flags: assigning nroIntOficio alone sends nothing.
        ''' </summary>
        Private nroIntOficioFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte maps to xs:byte and holds -128..127. A page count of 128 or more cannot be stored,
        ''' and reading one from the XML fails.
        ''' </summary>
        Private nroPaginasField As SByte
        
        ''' <summary>
        ''' The flag gates nroPaginas, so a page count of 0 is sent only when this is True.
        ''' </summary>
        Private nroPaginasFieldSpecified As Boolean
        
        ''' <summary>
        ''' The byte array is held by reference. Bytes changed by the caller after assignment are
        ''' what get serialized, because no copy is taken.
        ''' </summary>
        Private pdfField() As Byte
        
        ''' <summary>
        ''' pdfBase64 is serialized as a normal string at Order 9, right after the binary pdf at
        ''' Order 8.
        ''' </summary>
        Private pdfBase64Field As String
        
        ''' <summary>
        ''' The whole progress record, with its nested detail tree, is written first at Order 0. A
        ''' large tree therefore comes before the PDF payload in the message.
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
        ''' The enum is written as the text name of its member, not its numeric value. A name in the
        ''' response that matches no member makes reading fail.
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
        ''' Integer range as for the other int members. Example: nroIntOficio = 42 with the flag
        ''' True is sent as &lt;nroIntOficio&gt;42&lt;/nroIntOficio&gt;.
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
        
        ''' <summary>
        ''' Example: 100 pages fits in SByte. Converting 200 with CSByte throws OverflowException
        ''' before the value ever reaches this setter.
        ''' </summary>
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
        ''' DataType base64Binary writes the bytes as Base64 text, taking 4 characters for every 3
        ''' bytes, plus padding for a remainder. For example, a 300 000-byte PDF becomes 400 000
        ''' characters in the message. A Nothing array leaves the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", Order:=8)>  _
        Public Property pdf() As Byte()
            Get
                ' The getter returns the stored array. Editing its bytes in place raises no
                ' notification and changes what is sent next.
                Return Me.pdfField
            End Get
            Set
                ' A 10-byte array is written as 16 Base64 characters: 12 for the first 9 bytes,
                ' then 4 for the last byte, including two padding characters.
                Me.pdfField = value
                Me.RaisePropertyChanged("pdf")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as ordinary string content exactly as assigned; nothing here encodes it,
        ''' checks it, or relates it to pdf.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property pdfBase64() As String
            Get
                ' Returned exactly as stored. No decoding happens on read, so a caller needing
                ' bytes must convert this string itself.
                Return Me.pdfBase64Field
            End Get
            Set
                Me.pdfBase64Field = value
                Me.RaisePropertyChanged("pdfBase64")
            End Set
        End Property
        
        ''' <summary>
        ''' As in the other records, subscribers stay reachable while attached. Detach handlers
        ''' before dropping a long-lived listener.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The field is already updated when this runs. An exception from a handler reaches the
            ' code that assigned the property, not the serializer's caller alone.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
