' Defines the XML-serializable data classes that carry requests and results for a web service, so
' that XmlSerializer can turn objects into SOAP message elements and back. Callers fill properties
' on these objects. Each setter stores the value and then raises PropertyChanged with that
' property's name, so bound views or listeners see every assignment. Value-type members that may
' be absent in the XML are paired with a Boolean "Specified" property, and callers must set that
' flag for the element to be written. andamentoProcessoED nests controlePropriedadesOrg, while
' lancaNotificacao48Horas carries an array plus a Boolean, and its response class carries no data.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnDocumentoArmazenadoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/")>  _
    Partial Public Class andamentoProcessoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Integer fields cannot hold Nothing, so this one starts at 0 and a 0 is indistinguishable
        ''' from "not sent". The companion flag below records whether the element is really present.
        ''' </summary>
        Private codEventoField As Integer
        
        ''' <summary>
        ''' XmlSerializer pairs this flag with codEvento by name. On output, codEvento is written
        ''' only when the flag is True. On input, the flag becomes True only if the element was in
        ''' the message. For example, setting codEvento = 5 and leaving this flag False sends no
        ''' codEvento element at all.
        ''' </summary>
        Private codEventoFieldSpecified As Boolean
        
        Private codGddResultOperField As Short
        
        Private codGddResultOperFieldSpecified As Boolean
        
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed members need no Specified flag. A Nothing value is simply left out of
        ''' the output, and an absent element leaves the field Nothing after reading.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' String fields behave like the reference members. Nothing produces no element, while an
        ''' empty string produces an empty element, so the two reach the service differently.
        ''' </summary>
        Private dataGeracaoRelatorioTransientField As String
        
        Private detalhesResultadoEDField As detalhesResultadoED
        
        Private documentoArmazenadoEDField As documentoArmazenadoED
        
        ''' <summary>
        ''' Date is a value type, so it defaults to DateTime.MinValue rather than Nothing. It needs
        ''' dthEventoFieldSpecified to say whether a real date is present.
        ''' </summary>
        Private dthEventoField As Date
        
        Private dthEventoFieldSpecified As Boolean
        
        Private efeitoSuspensivoEDField As efeitoSuspensivoED
        
        Private eventoEDField As eventoED
        
        ''' <summary>
        ''' Unlike retornaFluxoField, this Boolean has no Specified companion. It is therefore
        ''' always written, and False goes out as an explicit value instead of being omitted.
        ''' </summary>
        Private forcaIndAtualNField As Boolean
        
        Private indAtualField As String
        
        Private indCanField As String
        
        Private indHistoricoOcultoField As String
        
        Private motivoCancelamentoPostalField As String
        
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
        ''' This Boolean has a Specified pair, so False can mean either "sent as false" or "not
        ''' sent". Only retornaFluxoFieldSpecified tells the two apart.
        ''' </summary>
        Private retornaFluxoField As Boolean
        
        Private retornaFluxoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order fixes this element's position in the XML sequence. Every serialized member here
        ''' has an explicit Order, because XmlSerializer rejects a type where some members are
        ''' ordered and others are not. A new property therefore needs its own Order value.
        ''' Unqualified form writes the child element without a namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEvento() As Integer
            Get
                Return Me.codEventoField
            End Get
            Set
                Me.codEventoField = value
                ' The event fires after the field is updated, so handlers read the new value.
                ' There is no equality check, so assigning the same value again still raises the
                ' event.
                Me.RaisePropertyChanged("codEvento")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still uses it because its
        ''' name is the element property's name plus "Specified". Renaming either property breaks
        ''' that pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoSpecified() As Boolean
            Get
                Return Me.codEventoFieldSpecified
            End Get
            Set
                ' Setting the flag does not touch codEventoField, and setting codEvento does not
                ' set this flag. Callers have to set both for a value to be sent.
                Me.codEventoFieldSpecified = value
                Me.RaisePropertyChanged("codEventoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Short element with its own presence flag. Values outside -32768..32767 in incoming XML
        ''' make deserialization fail instead of truncating.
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
        ''' Long element, written only when codProcessoPenalidadeSpecified is True.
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
        ''' Nested complex element. Its own members follow the same presence rules: Nothing here
        ''' drops the whole subtree from the output.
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
        ''' A nested object serialized inline as a child element. No Specified flag exists, so the
        ''' element's presence depends only on whether the reference is Nothing.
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
        ''' The value is typed as String, not Date, so whatever text the caller puts here is sent
        ''' unchanged, with no date formatting or validation.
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
        
        ''' <summary>
        ''' The element name matches the property name and its type name. Order 6 places it between
        ''' the report string and documentoArmazenadoED.
        ''' </summary>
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
        
        ''' <summary>
        ''' Nothing omits this element. A non-Nothing instance is serialized with all of its own
        ''' members.
        ''' </summary>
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
        ''' XmlSerializer writes a Date as an xs:dateTime value. Because dthEventoSpecified starts
        ''' False, a freshly built instance omits the date even after this property is assigned,
        ''' unless the flag is set too.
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
        ''' This is the presence flag for dthEvento. A missing or invalid date makes the element
        ''' absent and leaves dthEvento at its default value.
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
        
        ''' <summary>
        ''' Reference element placed at sequence position 9. Nothing leaves it out of the output.
        ''' </summary>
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
        
        ''' <summary>
        ''' Reference element at position 10. It has no presence flag because Nothing already marks
        ''' it as absent.
        ''' </summary>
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
        ''' This Boolean is always serialized, because it has no Specified partner. A missing
        ''' element on input leaves it False.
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
        ''' This and the next two indicator members are plain strings. The code applies no
        ''' restriction to their length or allowed values.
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
        
        ''' <summary>
        ''' A string indicator, handled like indAtual and indCan. Nothing omits the element, and any
        ''' text is passed through unchanged.
        ''' </summary>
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
        
        ''' <summary>
        ''' Free-text element. Nothing omits it, and the setter does not trim or check the text.
        ''' </summary>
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
        ''' Integer element paired with nroIntAndamentoSpecified. A 0 with the flag False is not
        ''' sent, while a 0 with the flag True is sent as 0.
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
        
        ''' <summary>
        ''' Same Integer-plus-flag pattern as nroIntAndamento, at sequence position 17.
        ''' </summary>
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
        ''' Integer element at position 18. It is emitted only when nroIntDocArmazenadoSpecified is
        ''' True.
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
        ''' Integer element at position 19. It uses the same presence flag rule as the other Integer
        ''' members.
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
        ''' Free-text string element. The setter passes the text through unchanged.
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
        
        ''' <summary>
        ''' The last reference-typed element. Nothing omits it from the message.
        ''' </summary>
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
        ''' This is the final element in the sequence, Order 22. Any new element must take a higher
        ''' or otherwise unused Order value.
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
        ''' When this flag is False, retornaFluxo is left out entirely, whatever its Boolean value.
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
        ''' Every setter in this class raises this event. Subscribers are called synchronously on
        ''' the thread that performs the assignment, including assignments XmlSerializer makes while
        ''' reading a message.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is the single raising point for all setters. Being Protected, it can also be called
        ''' from other partial parts of this class and from derived classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. A new PropertyChangedEventArgs
            ' is allocated for each call.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/")>  _
    Partial Public Class controlePropriedadesOrg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like andamentoProcessoED, the value-type members here (two Dates and two Longs) each
        ''' carry a Specified flag. The four string members do not need one.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' String members are omitted when Nothing. The code places no format constraint on their
        ''' content.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' Long defaults to 0. ctrUsuAtuFieldSpecified decides whether that value is sent.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' This type numbers its element order 0 to 7 on its own. It does not depend on the order
        ''' used in the containing andamentoProcessoED.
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
        ''' The presence flag for ctrDthAtu. XmlIgnore keeps it out of the XML, and the name pairing
        ''' ties it to ctrDthAtu.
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
        
        ''' <summary>
        ''' Date element at position 1. It is written only when ctrDthIncSpecified is True.
        ''' </summary>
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
        ''' String element. Nothing omits it, and the text is stored as given.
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
        ''' The two organisation strings sit at positions 4 and 5. Both follow the usual
        ''' Nothing-omits rule.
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
        
        ''' <summary>
        ''' Long element paired with ctrUsuAtuSpecified. A caller that sets only the value sends
        ''' nothing for it.
        ''' </summary>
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
        
        ''' <summary>
        ''' Long element at the last position, 7. ctrUsuIncSpecified controls whether it is written.
        ''' </summary>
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
        ''' The same event contract as in andamentoProcessoED: one notification per setter call,
        ''' with no check for unchanged values.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class declares its own copy of this helper. Changing the notification behaviour
        ''' therefore means editing every class separately.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/")>  _
    Partial Public Class lancaNotificacao48HorasResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This response type declares no data members, so it serializes to an empty element.
        ''' Nothing shown in this class raises the event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Kept for a uniform shape with the other classes. No setter exists here to call it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/")>  _
    Partial Public Class lancaNotificacao48Horas
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The array is stored by reference, so later changes to its items are seen through arg0
        ''' and raise no PropertyChanged.
        ''' </summary>
        Private arg0Field() As notificacaoEntregaCnhED
        
        Private arg1Field As Boolean
        
        ''' <summary>
        ''' Naming the element "arg0" on an array property writes each item as a repeated arg0
        ''' element, with no wrapper. An array of three items produces three sibling arg0 elements,
        ''' and a Nothing array produces none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As notificacaoEntregaCnhED()
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Only replacing the whole array raises PropertyChanged. Assigning arg0(i) changes
                ' the shared array silently.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' This Boolean has no Specified companion, so it is always sent, and False appears
        ''' explicitly in the message.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As Boolean
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        ''' <summary>
        ''' The event is raised only by the arg0 and arg1 setters.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raised synchronously after each assignment. With no subscribers, the call has no effect.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
