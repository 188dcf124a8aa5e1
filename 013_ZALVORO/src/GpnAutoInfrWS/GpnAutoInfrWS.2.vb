' Defines three XML-serializable data classes that nest inside one another: pdfED holds an
' andamentoProcessoED, and that holds a detalhesResultadoED, so serializing a pdfED writes the
' whole graph below it. Each class keeps its state in private backing fields and exposes them
' through properties whose XmlElement Order values set the sequence of child elements. Every
' setter stores the value first and then calls the class's own RaisePropertyChanged. Value-typed
' members that may be absent are paired with a Boolean Specified flag, which XmlSerializer reads
' when writing and sets when reading, so callers must set both the value and its flag.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnAutoInfrWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfr.gpn.det.teltalix.com/")>  _
    Partial Public Class detalhesResultadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result details attached to one progress step. Each serialized property maps to an
        ''' element named after the property, so renaming a property changes the XML the service
        ''' receives. penaCnhCalmetecED, penaCnhED and penaCnhJudicialED share one type and differ
        ''' only by element name, so assigning to the wrong one sends the data under the wrong
        ''' element.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Each reference-typed backing field here starts as Nothing, and while it stays Nothing
        ''' XmlSerializer leaves its element out entirely, because none of these single elements is
        ''' marked IsNullable.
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
        ''' The serializer tracks no object identity, so one penaCnhED instance assigned to two of
        ''' these three fields is written twice in full, once under each element name, and comes
        ''' back as two separate objects on reading.
        ''' </summary>
        Private penaCnhCalmetecEDField As penaCnhED
        
        Private penaCnhEDField As penaCnhED
        
        Private penaCnhJudicialEDField As penaCnhED
        
        Private processoPenalidadeManualEDField As processoPenalidadeManualED
        
        Private recolhimentoCNHGpnEDField As recolhimentoCNHGpnED
        
        Private renachEDField As renachED
        
        ''' <summary>
        ''' A Nothing value omits the tipoServicoGPD element; any other string is written as the
        ''' element's text content without change.
        ''' </summary>
        Private tipoServicoGPDField As String
        
        ''' <summary>
        ''' Holds the caller's array itself rather than a copy, so later edits to its items reach
        ''' the next serialization without any PropertyChanged being raised.
        ''' </summary>
        Private valorCampoListaField() As valorCampoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Every serialized member of this class carries an Order value, and XmlSerializer
                ' rejects a type where only some members use Order, so a property added here needs
                ' its own Order value as well.
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                ' Raised after the store so that a handler reading dadosSessao back sees the new
                ' value; it fires even when the same value is assigned again, since no comparison
                ' is made.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property defesaRecursoED() As defesaRecursoED
            Get
                ' Form Unqualified means the child element is written without a namespace prefix,
                ' even though the enclosing type is declared in its own XML namespace through
                ' XmlTypeAttribute.
                Return Me.defesaRecursoEDField
            End Get
            Set(ByVal value As defesaRecursoED)
                Me.defesaRecursoEDField = value
                Me.RaisePropertyChanged("defesaRecursoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property documentoArmazenadoED() As documentoArmazenadoED
            Get
                Return Me.documentoArmazenadoEDField
            End Get
            Set(ByVal value As documentoArmazenadoED)
                ' No validation happens on assignment; Nothing is accepted and simply drops the
                ' element from the next serialized output.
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
            Set(ByVal value As documentoExternoED)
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
            Set(ByVal value As efeitoSuspensivoED)
                Me.efeitoSuspensivoEDField = value
                Me.RaisePropertyChanged("efeitoSuspensivoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property encerramentoProcessoPenalidadeED() As encerramentoProcessoPenalidadeED
            Get
                ' The nested object is serialized with its own element sequence inside this
                ' element, at position 5 of this class's ordering.
                Return Me.encerramentoProcessoPenalidadeEDField
            End Get
            Set(ByVal value As encerramentoProcessoPenalidadeED)
                Me.encerramentoProcessoPenalidadeEDField = value
                Me.RaisePropertyChanged("encerramentoProcessoPenalidadeED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property impedimentosED() As impedimentosED
            Get
                Return Me.impedimentosEDField
            End Get
            Set(ByVal value As impedimentosED)
                Me.impedimentosEDField = value
                Me.RaisePropertyChanged("impedimentosED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property informacaoPostalED() As informacaoPostalED
            Get
                ' Returned by reference, so callers that change the returned object's members
                ' change this instance's state without a notification from this class.
                Return Me.informacaoPostalEDField
            End Get
            Set(ByVal value As informacaoPostalED)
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
            Set(ByVal value As julgamentoED)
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
            Set(ByVal value As motivoCancelamentoJulgamentoED)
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
            Set(ByVal value As motivoCancelamentoPenalidadeED)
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
            Set(ByVal value As penaCnhED)
                ' The notification name differs for each of the three penaCnh properties, so a
                ' listener can tell which element slot changed even though they hold the same
                ' type.
                Me.penaCnhCalmetecEDField = value
                Me.RaisePropertyChanged("penaCnhCalmetecED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property penaCnhED() As penaCnhED
            Get
                Return Me.penaCnhEDField
            End Get
            Set(ByVal value As penaCnhED)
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
            Set(ByVal value As penaCnhED)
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
            Set(ByVal value As processoPenalidadeManualED)
                Me.processoPenalidadeManualEDField = value
                Me.RaisePropertyChanged("processoPenalidadeManualED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property recolhimentoCNHGpnED() As recolhimentoCNHGpnED
            Get
                ' Order 15 places this element after processoPenalidadeManualED and before
                ' renachED; on reading, XmlSerializer expects elements in the Order sequence.
                Return Me.recolhimentoCNHGpnEDField
            End Get
            Set(ByVal value As recolhimentoCNHGpnED)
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
            Set(ByVal value As renachED)
                Me.renachEDField = value
                Me.RaisePropertyChanged("renachED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property tipoServicoGPD() As String
            Get
                ' Order 17 places this plain string element second to last, just before the
                ' repeated valorCampoLista items.
                Return Me.tipoServicoGPDField
            End Get
            Set(ByVal value As String)
                Me.tipoServicoGPDField = value
                Me.RaisePropertyChanged("tipoServicoGPD")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("valorCampoLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=18)>  _
        Public Property valorCampoLista() As valorCampoED()
            Get
                ' Because the attribute is XmlElement and not XmlArray, the items are written
                ' directly inside this class's element as repeated valorCampoLista elements with
                ' no wrapping element; IsNullable makes a Nothing item appear as an element marked
                ' xsi:nil instead of being dropped, while a Nothing array writes no items at all.
                Return Me.valorCampoListaField
            End Get
            Set(ByVal value() As valorCampoED)
                ' Replaces the whole array reference; replacing a single item through the getter
                ' does not raise PropertyChanged, only assigning a new array here does.
                Me.valorCampoListaField = value
                Me.RaisePropertyChanged("valorCampoLista")
            End Set
        End Property
        
        ''' <summary>
        ''' With no subscribers RaiseEvent does nothing, so every setter works whether or not a
        ''' handler is attached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that a subclass or another part of this partial class can raise
        ''' notifications; the name passed is an unchecked string that must match the property name
        ''' for data-binding listeners to react.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built on every call, and the sender is always this
            ' instance.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfr.gpn.det.teltalix.com/")>  _
    Partial Public Class andamentoProcessoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Integer defaults to 0, which the XML alone cannot tell apart from a real 0, so
        ''' codEventoFieldSpecified decides whether the element is written at all.
        ''' </summary>
        Private codEventoField As Integer
        
        ''' <summary>
        ''' False until the caller sets it, or until XmlSerializer sets it while reading a document
        ''' that contains a codEvento element.
        ''' </summary>
        Private codEventoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short keeps the value in the range -32768 to 32767; with Option Strict Off an Integer
        ''' such as 40000 assigned here still compiles but raises an OverflowException at run time.
        ''' </summary>
        Private codGddResultOperField As Short
        
        Private codGddResultOperFieldSpecified As Boolean
        
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed, so it needs no Specified flag: Nothing alone leaves the
        ''' controlePropriedades element out.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Kept as a String, not a Date, so whatever text is stored is written verbatim and no
        ''' dateTime formatting or parsing is applied.
        ''' </summary>
        Private dataGeracaoRelatorioTransientField As String
        
        Private detalhesResultadoEDField As detalhesResultadoED
        
        Private documentoArmazenadoEDField As documentoArmazenadoED
        
        ''' <summary>
        ''' Serialized as an xs:dateTime value; an unset Date holds midnight, 1 January of year 1,
        ''' and is written only when dthEventoFieldSpecified is True.
        ''' </summary>
        Private dthEventoField As Date
        
        Private dthEventoFieldSpecified As Boolean
        
        Private efeitoSuspensivoEDField As efeitoSuspensivoED
        
        Private eventoEDField As eventoED
        
        ''' <summary>
        ''' Unlike retornaFluxoField, this Boolean has no Specified companion, so its element is
        ''' always written, as false when never set.
        ''' </summary>
        Private forcaIndAtualNField As Boolean
        
        ''' <summary>
        ''' Each of these indicator strings is written exactly as stored; nothing in this class
        ''' restricts them to particular values or lengths.
        ''' </summary>
        Private indAtualField As String
        
        Private indCanField As String
        
        Private indHistoricoOcultoField As String
        
        Private motivoCancelamentoPostalField As String
        
        ''' <summary>
        ''' Each nroInt field below is paired with its own Specified flag, and each pair must be set
        ''' together for the number to reach the XML.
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
        ''' Paired with retornaFluxoFieldSpecified, so a false value here is sent only when that
        ''' flag is True, whereas forcaIndAtualN is sent unconditionally.
        ''' </summary>
        Private retornaFluxoField As Boolean
        
        Private retornaFluxoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEvento() As Integer
            Get
                Return Me.codEventoField
            End Get
            Set(ByVal value As Integer)
                Me.codEventoField = value
                Me.RaisePropertyChanged("codEvento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML, while XmlSerializer still uses it by
                ' naming convention to decide whether codEvento is written.
                Return Me.codEventoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Assigning codEvento does not touch this flag, so codEvento = 42 with
                ' codEventoSpecified still False serializes with no codEvento element at all.
                Me.codEventoFieldSpecified = value
                ' The flag raises its own notification, separate from the one raised when
                ' codEvento itself changes.
                Me.RaisePropertyChanged("codEventoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddResultOper() As Short
            Get
                Return Me.codGddResultOperField
            End Get
            Set(ByVal value As Short)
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
            Set(ByVal value As Boolean)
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
            Set(ByVal value As Long)
                ' Long covers identifiers beyond the Integer range; the element is sent only when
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
            Set(ByVal value As Boolean)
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
            Set(ByVal value As controlePropriedadesOrg)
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
            Set(ByVal value As sessionED)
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
            Set(ByVal value As String)
                Me.dataGeracaoRelatorioTransientField = value
                Me.RaisePropertyChanged("dataGeracaoRelatorioTransient")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property detalhesResultadoED() As detalhesResultadoED
            Get
                ' The nested result details are written as a child element at position 6, carrying
                ' their own full element sequence inside.
                Return Me.detalhesResultadoEDField
            End Get
            Set(ByVal value As detalhesResultadoED)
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
            Set(ByVal value As documentoArmazenadoED)
                Me.documentoArmazenadoEDField = value
                Me.RaisePropertyChanged("documentoArmazenadoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dthEvento() As Date
            Get
                Return Me.dthEventoField
            End Get
            Set(ByVal value As Date)
                ' Stores the Date unchanged; the time zone that XmlSerializer writes depends on
                ' the value's DateTime kind, which this setter does not alter.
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
            Set(ByVal value As Boolean)
                ' The date reaches the XML only when this flag is True; e.g. dthEvento set to a
                ' valid date while the flag stays False sends nothing.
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
            Set(ByVal value As efeitoSuspensivoED)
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
            Set(ByVal value As eventoED)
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
            Set(ByVal value As Boolean)
                ' Assigning False still produces a false element in the output, because no flag
                ' ever suppresses this element.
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
            Set(ByVal value As String)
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
            Set(ByVal value As String)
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
            Set(ByVal value As String)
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
            Set(ByVal value As String)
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
            Set(ByVal value As Integer)
                ' Stored without range checks; any Integer value is accepted and is written only
                ' while nroIntAndamentoSpecified is True.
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
            Set(ByVal value As Boolean)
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
            Set(ByVal value As Integer)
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
            Set(ByVal value As Boolean)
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
            Set(ByVal value As Integer)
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
            Set(ByVal value As Boolean)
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
            Set(ByVal value As Integer)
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
            Set(ByVal value As Boolean)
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
            Set(ByVal value As String)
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
            Set(ByVal value As processoPenalidadeED)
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
            Set(ByVal value As Boolean)
                ' Assigning True here is not enough to send it; retornaFluxoSpecified must also be
                ' True for the element to appear.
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
            Set(ByVal value As Boolean)
                Me.retornaFluxoFieldSpecified = value
                Me.RaisePropertyChanged("retornaFluxoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as in detalhesResultadoED: each class declares its own event and raiser,
        ''' and no notification bubbles up from nested objects to their parent.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by every setter of this class after the backing field is updated.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfr.gpn.det.teltalix.com/")>  _
    Partial Public Class pdfED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holding the progress object means serializing a pdfED also writes the whole
        ''' andamentoProcessoED graph, including its nested detalhesResultadoED.
        ''' </summary>
        Private andamentoProcessoEDField As andamentoProcessoED
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' An enum field starts at the numeric value 0; while faixaCepEnumFieldSpecified is False
        ''' no faixaCepEnum element is written, whatever that value is.
        ''' </summary>
        Private faixaCepEnumField As faixaCepEnum
        
        Private faixaCepEnumFieldSpecified As Boolean
        
        ''' <summary>
        ''' Plain string slots; Nothing omits each element, and no path or name format is checked
        ''' here.
        ''' </summary>
        Private filePdfField As String
        
        Private indImpressoField As String
        
        Private nomeDoArquivoField As String
        
        Private nroIntOficioField As Integer
        
        Private nroIntOficioFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte holds only -128 to 127, so a page count of 200 assigned from an Integer raises an
        ''' OverflowException under Option Strict Off instead of being stored.
        ''' </summary>
        Private nroPaginasField As SByte
        
        Private nroPaginasFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written as base64Binary text, which takes four characters for every three bytes, so 300
        ''' bytes of PDF become 400 characters in the XML.
        ''' </summary>
        Private pdfField() As Byte
        
        ''' <summary>
        ''' A separate string element written as-is; nothing in this class converts between it and
        ''' pdfField, so both elements are written whenever both hold values.
        ''' </summary>
        Private pdfBase64Field As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property andamentoProcessoED() As andamentoProcessoED
            Get
                ' Returns the same nested instance, so changes made through it are visible in this
                ' pdfED without raising this class's PropertyChanged.
                Return Me.andamentoProcessoEDField
            End Get
            Set(ByVal value As andamentoProcessoED)
                Me.andamentoProcessoEDField = value
                Me.RaisePropertyChanged("andamentoProcessoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property faixaCepEnum() As faixaCepEnum
            Get
                Return Me.faixaCepEnumField
            End Get
            Set(ByVal value As faixaCepEnum)
                ' Setting the enum value leaves faixaCepEnumSpecified unchanged; both must be set
                ' before serializing.
                Me.faixaCepEnumField = value
                Me.RaisePropertyChanged("faixaCepEnum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property faixaCepEnumSpecified() As Boolean
            Get
                Return Me.faixaCepEnumFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.faixaCepEnumFieldSpecified = value
                Me.RaisePropertyChanged("faixaCepEnumSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property filePdf() As String
            Get
                Return Me.filePdfField
            End Get
            Set(ByVal value As String)
                Me.filePdfField = value
                Me.RaisePropertyChanged("filePdf")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indImpresso() As String
            Get
                Return Me.indImpressoField
            End Get
            Set(ByVal value As String)
                Me.indImpressoField = value
                Me.RaisePropertyChanged("indImpresso")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nomeDoArquivo() As String
            Get
                Return Me.nomeDoArquivoField
            End Get
            Set(ByVal value As String)
                Me.nomeDoArquivoField = value
                Me.RaisePropertyChanged("nomeDoArquivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntOficio() As Integer
            Get
                Return Me.nroIntOficioField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntOficioField = value
                Me.RaisePropertyChanged("nroIntOficio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntOficioSpecified() As Boolean
            Get
                Return Me.nroIntOficioFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntOficioFieldSpecified = value
                Me.RaisePropertyChanged("nroIntOficioSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroPaginas() As SByte
            Get
                Return Me.nroPaginasField
            End Get
            Set(ByVal value As SByte)
                ' The notification is raised only after a value within the SByte range has been
                ' stored; an out-of-range conversion fails before this setter runs.
                Me.nroPaginasField = value
                Me.RaisePropertyChanged("nroPaginas")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroPaginasSpecified() As Boolean
            Get
                Return Me.nroPaginasFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroPaginasFieldSpecified = value
                Me.RaisePropertyChanged("nroPaginasSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", Order:=8)>  _
        Public Property pdf() As Byte()
            Get
                ' Returns the stored array itself, so editing its bytes changes what the next
                ' serialization encodes.
                Return Me.pdfField
            End Get
            Set(ByVal value() As Byte)
                ' Keeps the caller's array by reference; Nothing omits the pdf element on output.
                Me.pdfField = value
                Me.RaisePropertyChanged("pdf")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property pdfBase64() As String
            Get
                Return Me.pdfBase64Field
            End Get
            Set(ByVal value As String)
                ' Does not touch pdfField, so setting this string leaves any existing byte array
                ' in place and serialized alongside it.
                Me.pdfBase64Field = value
                Me.RaisePropertyChanged("pdfBase64")
            End Set
        End Property
        
        ''' <summary>
        ''' Not serialized as XML, since XmlSerializer writes only public fields and properties and
        ''' this is an event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised synchronously on the thread that ran the setter, so a handler runs before the
            ' setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
