' Defines XML-serializable data classes and two single-argument wrapper classes that carry them.
' Each class keeps its data in private fields and exposes every field through a property. Each
' setter stores the value and then calls RaisePropertyChanged, so listeners hear about every
' assignment. XmlSerializer writes the properties as unqualified child elements in the sequence
' set by each Order value. andamentoProcessoED nests a detalhesResultadoED and pairs each
' value-type member except forcaIndAtualN with an XmlIgnore Specified flag that decides whether
' its element is written. verificarDevolucoesPendentes and corrigeAlteracaoRecolheCnh each carry
' one payload under arg0, and corrigeAlteracaoRecolheCnhResponse carries none.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnCnhWS
    
    ''' <summary>
    ''' Groups optional sub-records of a result, and any reference property may be Nothing, in which
    ''' case XmlSerializer leaves its element out. Order runs from 0 to 18 with no gaps across the
    ''' nineteen properties. Once any member has an Order, XmlSerializer requires every serialized
    ''' public member to have one, so a new property needs the next number or building the
    ''' serializer for this type throws InvalidOperationException. Reordering the numbers changes
    ''' the element sequence that both writing and reading expect. DebuggerStepThrough makes the
    ''' debugger step over these members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/")>  _
    Public Class detalhesResultadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' andamentoProcessoED has its own dadosSessao field, so the two can point at different
        ''' sessionED objects, and nothing here keeps them in step.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Like every reference field here it starts as Nothing and stays so until assigned or read
        ''' from XML.
        ''' </summary>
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
        ''' penaCnhCalmetecEDField, penaCnhEDField and penaCnhJudicialEDField share the type
        ''' penaCnhED. Only the element name, which comes from each property name, tells them apart
        ''' in XML, so renaming a property changes which slot an incoming element fills.
        ''' </summary>
        Private penaCnhCalmetecEDField As penaCnhED
        
        Private penaCnhEDField As penaCnhED
        
        Private penaCnhJudicialEDField As penaCnhED
        
        Private processoPenalidadeManualEDField As processoPenalidadeManualED
        
        Private recolhimentoCNHGpnEDField As recolhimentoCNHGpnED
        
        Private renachEDField As renachED
        
        ''' <summary>
        ''' The only String member of this class. Nothing omits the element, while any assigned
        ''' string, even an empty one, is written as an element.
        ''' </summary>
        Private tipoServicoGPDField As String
        
        ''' <summary>
        ''' The array is written as repeated sibling valorCampoLista elements with no wrapping
        ''' parent, because XmlElementAttribute rather than XmlArrayAttribute is applied. For
        ''' example, reading three such siblings yields an array of length three. IsNullable lets a
        ''' Nothing entry inside the array be written as an element marked nil instead of being
        ''' dropped.
        ''' </summary>
        Private valorCampoListaField() As valorCampoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns the stored reference itself. Edits made through it change this object's
                ' data without passing through the setter, so they raise no PropertyChanged from
                ' this class.
                Return Me.dadosSessaoField
            End Get
            Set
                ' The field is assigned before the notification, so a handler that reads
                ' dadosSessao during the event already sees the new value.
                Me.dadosSessaoField = value
                ' The event fires on every assignment, including one that repeats the current
                ' value or sets Nothing.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property defesaRecursoED() As defesaRecursoED
            Get
                Return Me.defesaRecursoEDField
            End Get
            Set
                Me.defesaRecursoEDField = value
                ' The name passed here is a literal string, not taken from the property. Renaming
                ' the property without editing this text would send listeners the old name.
                Me.RaisePropertyChanged("defesaRecursoED")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property encerramentoProcessoPenalidadeED() As encerramentoProcessoPenalidadeED
            Get
                Return Me.encerramentoProcessoPenalidadeEDField
            End Get
            Set
                Me.encerramentoProcessoPenalidadeEDField = value
                ' Listeners receive only the property name, not the old or new value, so any
                ' handler needing the value must read it back.
                Me.RaisePropertyChanged("encerramentoProcessoPenalidadeED")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property penaCnhCalmetecED() As penaCnhED
            Get
                Return Me.penaCnhCalmetecEDField
            End Get
            Set
                Me.penaCnhCalmetecEDField = value
                ' The notification names penaCnhCalmetecED specifically, so a listener can tell
                ' which of the three penaCnhED slots changed even though they share a type.
                Me.RaisePropertyChanged("penaCnhCalmetecED")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property tipoServicoGPD() As String
            Get
                Return Me.tipoServicoGPDField
            End Get
            Set
                Me.tipoServicoGPDField = value
                ' Any string is accepted, including Nothing. The class enforces no length or
                ' format.
                Me.RaisePropertyChanged("tipoServicoGPD")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("valorCampoLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=18)>  _
        Public Property valorCampoLista() As valorCampoED()
            Get
                Return Me.valorCampoListaField
            End Get
            Set
                ' Replacing the whole array raises a notification, but writing into an element of
                ' the existing array does not, because that bypasses this setter.
                Me.valorCampoListaField = value
                Me.RaisePropertyChanged("valorCampoLista")
            End Set
        End Property
        
        ''' <summary>
        ''' The only INotifyPropertyChanged member, and every setter in this class ends by raising
        ''' it through RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived classes can announce their own changes. Handlers run synchronously
        ''' on the thread doing the assignment.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. An exception thrown by a
            ' handler comes out of the property assignment after the field already holds the new
            ' value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class andamentoProcessoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Value-type fields such as this Integer start at 0 and cannot hold Nothing. Without the
        ''' companion flag, a 0 here looks the same as a value that never arrived.
        ''' </summary>
        Private codEventoField As Integer
        
        ''' <summary>
        ''' XmlSerializer finds the codEventoSpecified property by its name. On write it emits
        ''' codEvento only when this flag is True, and on read it sets the flag True when the
        ''' element is present. For example, assigning codEvento = 7 alone leaves this False, so no
        ''' codEvento element is sent; also assigning codEventoSpecified = True makes it appear.
        ''' </summary>
        Private codEventoFieldSpecified As Boolean
        
        ''' <summary>
        ''' As a Short, codGddResultOper ranges from -32768 to 32767. Incoming text outside that
        ''' range makes deserialization fail rather than wrap.
        ''' </summary>
        Private codGddResultOperField As Short
        
        Private codGddResultOperFieldSpecified As Boolean
        
        ''' <summary>
        ''' A 64-bit Long, so Integer values widen into it without loss when assigned.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Kept as a String rather than a Date, so no date format is enforced and whatever text
        ''' arrives is passed through unchanged. Unlike dthEvento it needs no Specified flag,
        ''' because Nothing already omits it.
        ''' </summary>
        Private dataGeracaoRelatorioTransientField As String
        
        ''' <summary>
        ''' The nested detalhesResultadoED has its own documentoArmazenadoED and efeitoSuspensivoED
        ''' slots, separate from this class's fields of the same names. The serializer writes
        ''' whichever of them are set, at both levels.
        ''' </summary>
        Private detalhesResultadoEDField As detalhesResultadoED
        
        Private documentoArmazenadoEDField As documentoArmazenadoED
        
        ''' <summary>
        ''' Starts at Date.MinValue. It is paired with dthEventoFieldSpecified so that this default
        ''' is not sent unless the flag is set, and XmlSerializer writes the value as xs:dateTime
        ''' text.
        ''' </summary>
        Private dthEventoField As Date
        
        Private dthEventoFieldSpecified As Boolean
        
        Private efeitoSuspensivoEDField As efeitoSuspensivoED
        
        Private eventoEDField As eventoED
        
        ''' <summary>
        ''' This Boolean has no Specified companion, so it is always written, as false if never
        ''' assigned. Unlike retornaFluxo, a receiver cannot tell "not set" from False.
        ''' </summary>
        Private forcaIndAtualNField As Boolean
        
        ''' <summary>
        ''' indAtual, indCan and indHistoricoOculto are free-form Strings. This class restricts none
        ''' of them to particular values.
        ''' </summary>
        Private indAtualField As String
        
        Private indCanField As String
        
        Private indHistoricoOcultoField As String
        
        Private motivoCancelamentoPostalField As String
        
        ''' <summary>
        ''' Each nroInt field has its own Specified flag. Setting the number without its flag drops
        ''' the element silently on write.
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
        
        ''' <summary>
        ''' codProcessoPenalidade and this nested object are independent members, and nothing in
        ''' this class keeps the number consistent with the object.
        ''' </summary>
        Private processoPenalidadeEDField As processoPenalidadeED
        
        ''' <summary>
        ''' Defaults to False and, while retornaFluxoFieldSpecified is also False, is left out of
        ''' the XML. Assigning True without setting the flag still leaves it out.
        ''' </summary>
        Private retornaFluxoField As Boolean
        
        Private retornaFluxoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEvento() As Integer
            Get
                Return Me.codEventoField
            End Get
            Set
                ' The setter changes only codEventoField and leaves codEventoSpecified as it was,
                ' so a caller that wants the value sent must set both.
                Me.codEventoField = value
                Me.RaisePropertyChanged("codEvento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoSpecified() As Boolean
            Get
                Return Me.codEventoFieldSpecified
            End Get
            Set
                ' Changing the flag raises its own notification under the name codEventoSpecified,
                ' separate from codEvento. A listener tracking whether the value will be sent has
                ' to watch both names.
                Me.codEventoFieldSpecified = value
                Me.RaisePropertyChanged("codEventoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddResultOper() As Short
            Get
                Return Me.codGddResultOperField
            End Get
            Set
                ' The value is stored exactly as given; this class range-checks no member.
                Me.codGddResultOperField = value
                Me.RaisePropertyChanged("codGddResultOper")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                ' Setting 0 here is still a real value and is sent as 0 when
                ' codProcessoPenalidadeSpecified is True.
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dthEvento() As Date
            Get
                ' Returns the stored Date even when dthEventoSpecified is False. A reader must
                ' check that flag to know whether the value came from a message or is the default.
                Return Me.dthEventoField
            End Get
            Set
                Me.dthEventoField = value
                Me.RaisePropertyChanged("dthEvento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEventoSpecified() As Boolean
            Get
                Return Me.dthEventoFieldSpecified
            End Get
            Set
                ' XmlSerializer sets this to True while reading a dthEvento element. Each such
                ' assignment goes through this setter and raises a notification during
                ' deserialization too.
                Me.dthEventoFieldSpecified = value
                Me.RaisePropertyChanged("dthEventoSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property forcaIndAtualN() As Boolean
            Get
                Return Me.forcaIndAtualNField
            End Get
            Set
                ' Assigning False still raises a notification, and the element is still written,
                ' as false.
                Me.forcaIndAtualNField = value
                Me.RaisePropertyChanged("forcaIndAtualN")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property indAtual() As String
            Get
                Return Me.indAtualField
            End Get
            Set
                ' Has no link to forcaIndAtualN in this class; setting one leaves the other
                ' unchanged.
                Me.indAtualField = value
                Me.RaisePropertyChanged("indAtual")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAndamentoSpecified() As Boolean
            Get
                Return Me.nroIntAndamentoFieldSpecified
            End Get
            Set
                ' Clearing this flag after reading a message keeps nroIntAndamento in memory but
                ' stops it from being written again.
                Me.nroIntAndamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAndamentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property processoPenalidadeED() As processoPenalidadeED
            Get
                Return Me.processoPenalidadeEDField
            End Get
            Set
                ' Assigning Nothing removes the nested element from the output on the next
                ' serialization.
                Me.processoPenalidadeEDField = value
                Me.RaisePropertyChanged("processoPenalidadeED")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property retornaFluxoSpecified() As Boolean
            Get
                Return Me.retornaFluxoFieldSpecified
            End Get
            Set
                ' retornaFluxo is the only Boolean here with a Specified flag, so only it can be
                ' omitted from the output.
                Me.retornaFluxoFieldSpecified = value
                Me.RaisePropertyChanged("retornaFluxoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same single-event INotifyPropertyChanged contract as in detalhesResultadoED; each
        ''' property of this class, including each Specified flag, reports under its own name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in andamentoProcessoED calls this helper after storing its field, so
        ''' handlers see the updated state.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class verificarDevolucoesPendentes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The only payload of verificarDevolucoesPendentes, written as the single arg0 child at
        ''' Order 0. When it is Nothing, the wrapper is written with no child, because IsNullable is
        ''' not set.
        ''' </summary>
        Private arg0Field As andamentoProcessoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As andamentoProcessoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Replacing arg0 raises a notification, but changes made later inside the
                ' andamentoProcessoED it points to are reported only by that object's own event.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class corrigeAlteracaoRecolheCnhResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' corrigeAlteracaoRecolheCnhResponse has no data members, so reading it from an empty
        ''' element succeeds and yields a bare instance. Its own code never raises this event; only
        ''' a derived class could, through the protected helper.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class corrigeAlteracaoRecolheCnh
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the cnhED payload. This wrapper follows the same single-arg0 pattern as
        ''' verificarDevolucoesPendentes, with its element at Order 0.
        ''' </summary>
        Private arg0Field As cnhED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As cnhED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Stores the reference as given, with no check for Nothing. A Nothing arg0
                ' serializes as a wrapper with no child element.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised only from the arg0 setter, since arg0 is the class's only property.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
