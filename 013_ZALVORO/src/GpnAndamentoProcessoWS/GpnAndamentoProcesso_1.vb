' Defines the data and message types that WCF and XmlSerializer use to read and write the SOAP
' messages of the andamento operations. detalhesResultadoED is an XML data class: each setter
' stores a backing field and then raises PropertyChanged, so listeners learn of every assignment.
' Every other class is a wrapped message contract. A request type holds arg0, and sometimes arg1,
' as body members. Its paired response type is either empty or holds a single [return] member. On
' the wire, names come from WrapperName, the element names and the Order values, not from the
' class names, so those attribute arguments must match the service's schema.
#Region " Option Statements "

Option Explicit On
Option Strict On
Option Infer Off

#End Region

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace GpnAndamentoProcessoWS
   
   ''' <summary>
   ''' XmlType places this type in the service namespace. Each public property becomes an
   ''' unqualified child element, and its Order fixes its position from 0 through 18. Once Order is
   ''' given on some members, XmlSerializer requires it on every serialized element member, so a new
   ''' property without an Order value makes serialization of the whole type fail. The deserializer
   ''' assigns values through the setters, so each one also raises PropertyChanged, though a freshly
   ''' created object has no listeners yet.
   ''' </summary>
   <Serializable()> _
   <System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.9149")> _
   <DesignerCategory("code")> _
   <DebuggerStepThrough()> _
   <XmlType([Namespace]:="http://andamentoprocesso.gpn.det.teltalix.com/")> _
   Public Class detalhesResultadoED
      Implements INotifyPropertyChanged
      
      ''' <summary>
      ''' The backing fields hold the element values. Writing a field directly skips its setter and
      ''' raises no PropertyChanged event. Reference fields start as Nothing, and a Nothing element
      ''' is left out of the XML because these elements are not marked nullable.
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
      ''' This field and the next two share the penaCnhED type. Only the element names
      ''' penaCnhCalmetecED, penaCnhED and penaCnhJudicialED tell them apart on the wire, so
      ''' swapping their names or Order values would move data between them.
      ''' </summary>
      Private penaCnhCalmetecEDField As penaCnhED
      
      Private penaCnhEDField As penaCnhED
      
      Private penaCnhJudicialEDField As penaCnhED
      
      Private processoPenalidadeManualEDField As processoPenalidadeManualED
      
      Private recolhimentoCNHGpnEDField As recolhimentoCNHGpnED
      
      Private renachEDField As renachED
      
      ''' <summary>
      ''' This string element is omitted when the value is Nothing, while an empty string writes an
      ''' empty element.
      ''' </summary>
      Private tipoServicoGPDField As String
      
      ''' <summary>
      ''' This is an array rather than a collection. Changing an item in place raises no
      ''' PropertyChanged, so only assigning a new array notifies listeners.
      ''' </summary>
      Private valorCampoListaField() As valorCampoED
      
      ''' <summary>
      ''' Order 0 puts this element first in the sequence. The element name defaults to the property
      ''' name because the attribute passes no name.
      ''' </summary>
      <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
      Public Property dadosSessao() As sessionED
         Get
            Return Me.dadosSessaoField
         End Get
         Set(ByVal value As sessionED)
            ' The field is assigned before the event is raised, so a handler that reads the
            ' property sees the new value. There is no equality check, so assigning the same value
            ' again still raises the event.
            Me.dadosSessaoField = value
            Me.RaisePropertyChanged("dadosSessao")
         End Set
      End Property
      
      <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
      Public Property defesaRecursoED() As defesaRecursoED
         Get
            Return Me.defesaRecursoEDField
         End Get
         Set(ByVal value As defesaRecursoED)
            Me.defesaRecursoEDField = value
            Me.RaisePropertyChanged("defesaRecursoED")
         End Set
      End Property
      
      <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
      Public Property documentoArmazenadoED() As documentoArmazenadoED
         Get
            Return Me.documentoArmazenadoEDField
         End Get
         Set(ByVal value As documentoArmazenadoED)
            Me.documentoArmazenadoEDField = value
            Me.RaisePropertyChanged("documentoArmazenadoED")
         End Set
      End Property
      
      <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
      Public Property documentoExternoED() As documentoExternoED
         Get
            Return Me.documentoExternoEDField
         End Get
         Set(ByVal value As documentoExternoED)
            Me.documentoExternoEDField = value
            Me.RaisePropertyChanged("documentoExternoED")
         End Set
      End Property
      
      <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
      Public Property efeitoSuspensivoED() As efeitoSuspensivoED
         Get
            Return Me.efeitoSuspensivoEDField
         End Get
         Set(ByVal value As efeitoSuspensivoED)
            Me.efeitoSuspensivoEDField = value
            Me.RaisePropertyChanged("efeitoSuspensivoED")
         End Set
      End Property
      
      <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
      Public Property encerramentoProcessoPenalidadeED() As encerramentoProcessoPenalidadeED
         Get
            Return Me.encerramentoProcessoPenalidadeEDField
         End Get
         Set(ByVal value As encerramentoProcessoPenalidadeED)
            Me.encerramentoProcessoPenalidadeEDField = value
            Me.RaisePropertyChanged("encerramentoProcessoPenalidadeED")
         End Set
      End Property
      
      <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
      Public Property impedimentosED() As impedimentosED
         Get
            Return Me.impedimentosEDField
         End Get
         Set(ByVal value As impedimentosED)
            Me.impedimentosEDField = value
            Me.RaisePropertyChanged("impedimentosED")
         End Set
      End Property
      
      <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
      Public Property informacaoPostalED() As informacaoPostalED
         Get
            Return Me.informacaoPostalEDField
         End Get
         Set(ByVal value As informacaoPostalED)
            Me.informacaoPostalEDField = value
            Me.RaisePropertyChanged("informacaoPostalED")
         End Set
      End Property
      
      <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
      Public Property julgamentoED() As julgamentoED
         Get
            Return Me.julgamentoEDField
         End Get
         Set(ByVal value As julgamentoED)
            Me.julgamentoEDField = value
            Me.RaisePropertyChanged("julgamentoED")
         End Set
      End Property
      
      <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
      Public Property motivoCancelamentoJulgamentoED() As motivoCancelamentoJulgamentoED
         Get
            Return Me.motivoCancelamentoJulgamentoEDField
         End Get
         Set(ByVal value As motivoCancelamentoJulgamentoED)
            Me.motivoCancelamentoJulgamentoEDField = value
            Me.RaisePropertyChanged("motivoCancelamentoJulgamentoED")
         End Set
      End Property
      
      <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
      Public Property motivoCancelamentoPenalidadeED() As motivoCancelamentoPenalidadeED
         Get
            Return Me.motivoCancelamentoPenalidadeEDField
         End Get
         Set(ByVal value As motivoCancelamentoPenalidadeED)
            Me.motivoCancelamentoPenalidadeEDField = value
            Me.RaisePropertyChanged("motivoCancelamentoPenalidadeED")
         End Set
      End Property
      
      ''' <summary>
      ''' The element name comes from the property, not the type. This element holds a penaCnhED but
      ''' is read and written as penaCnhCalmetecED at position 11.
      ''' </summary>
      <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
      Public Property penaCnhCalmetecED() As penaCnhED
         Get
            Return Me.penaCnhCalmetecEDField
         End Get
         Set(ByVal value As penaCnhED)
            Me.penaCnhCalmetecEDField = value
            Me.RaisePropertyChanged("penaCnhCalmetecED")
         End Set
      End Property
      
      <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
      Public Property penaCnhED() As penaCnhED
         Get
            Return Me.penaCnhEDField
         End Get
         Set(ByVal value As penaCnhED)
            Me.penaCnhEDField = value
            Me.RaisePropertyChanged("penaCnhED")
         End Set
      End Property
      
      <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
      Public Property penaCnhJudicialED() As penaCnhED
         Get
            Return Me.penaCnhJudicialEDField
         End Get
         Set(ByVal value As penaCnhED)
            Me.penaCnhJudicialEDField = value
            Me.RaisePropertyChanged("penaCnhJudicialED")
         End Set
      End Property
      
      <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
      Public Property processoPenalidadeManualED() As processoPenalidadeManualED
         Get
            Return Me.processoPenalidadeManualEDField
         End Get
         Set(ByVal value As processoPenalidadeManualED)
            Me.processoPenalidadeManualEDField = value
            Me.RaisePropertyChanged("processoPenalidadeManualED")
         End Set
      End Property
      
      <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
      Public Property recolhimentoCNHGpnED() As recolhimentoCNHGpnED
         Get
            Return Me.recolhimentoCNHGpnEDField
         End Get
         Set(ByVal value As recolhimentoCNHGpnED)
            Me.recolhimentoCNHGpnEDField = value
            Me.RaisePropertyChanged("recolhimentoCNHGpnED")
         End Set
      End Property
      
      <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
      Public Property renachED() As renachED
         Get
            Return Me.renachEDField
         End Get
         Set(ByVal value As renachED)
            Me.renachEDField = value
            Me.RaisePropertyChanged("renachED")
         End Set
      End Property
      
      ''' <summary>
      ''' Order 17 puts this element after renachED and before the valorCampoLista items, which
      ''' makes it the last single element in the sequence.
      ''' </summary>
      <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)> _
      Public Property tipoServicoGPD() As String
         Get
            Return Me.tipoServicoGPDField
         End Get
         Set(ByVal value As String)
            Me.tipoServicoGPDField = value
            Me.RaisePropertyChanged("tipoServicoGPD")
         End Set
      End Property
      
      ''' <summary>
      ''' Naming the element on an array property writes each item as a repeated sibling
      ''' valorCampoLista element with no wrapping element around them. IsNullable lets a Nothing
      ''' item be written as an element marked xsi:nil instead of being skipped, so item positions
      ''' are kept. For example, {a, Nothing, b} writes three elements.
      ''' </summary>
      <XmlElement("valorCampoLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=18)> _
      Public Property valorCampoLista() As valorCampoED()
         Get
            Return Me.valorCampoListaField
         End Get
         Set(ByVal value As valorCampoED())
            Me.valorCampoListaField = value
            Me.RaisePropertyChanged("valorCampoLista")
         End Set
      End Property
      
      ''' <summary>
      ''' Every setter raises this event with its own property name. That name is the string that
      ''' listeners compare against.
      ''' </summary>
      Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
      
      ''' <summary>
      ''' RaiseEvent does nothing when no handler is attached, so no null check is needed, and the
      ''' sender is always this instance. The method is Protected so a derived type can report
      ''' changes through the same event.
      ''' </summary>
      Protected Sub RaisePropertyChanged(ByVal propertyName As String)
         RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
      End Sub
   End Class
   
   ''' <summary>
   ''' IsWrapped places the body inside a cancelaAndamentoLista element in the service namespace.
   ''' The wrapper name, not the class name, is what appears in the message.
   ''' </summary>
   <DebuggerStepThrough()> _
   <System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0")> _
   <MessageContract(WrapperName:="cancelaAndamentoLista", WrapperNamespace:="http://andamentoprocesso.gpn.det.teltalix.com/", IsWrapped:=True)> _
   Public Class cancelaAndamentoLista
      
      ''' <summary>
      ''' The array is written as repeated unqualified arg0 elements, one per andamentoProcessoED,
      ''' with no list element around them. An array of three items gives three arg0 elements in
      ''' array order.
      ''' </summary>
      <MessageBodyMember([Namespace]:="http://andamentoprocesso.gpn.det.teltalix.com/", Order:=0)> _
      <XmlElement("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
      Public arg0() As andamentoProcessoED
      
      ''' <summary>
      ''' The parameterless constructor lets a message be built empty and filled later. It also lets
      ''' the serializer create an instance when reading a message.
      ''' </summary>
      Public Sub New()
         MyBase.New
      End Sub
      
      ''' <summary>
      ''' The constructor stores the caller's array reference itself, not a copy, so later changes
      ''' the caller makes to that array appear in the message.
      ''' </summary>
      Public Sub New(ByVal arg0() As andamentoProcessoED)
         MyBase.New
         Me.arg0 = arg0
      End Sub
   End Class
   
   ''' <summary>
   ''' This response wrapper has no body members. The reply carries only an empty
   ''' cancelaAndamentoListaResponse element, so there is no value for the caller to read.
   ''' </summary>
   <DebuggerStepThrough()> _
   <System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0")> _
   <MessageContract(WrapperName:="cancelaAndamentoListaResponse", WrapperNamespace:="http://andamentoprocesso.gpn.det.teltalix.com/", IsWrapped:=True)> _
   Public Class cancelaAndamentoListaResponse1
      
      Public Sub New()
         MyBase.New
      End Sub
   End Class
   
   ''' <summary>
   ''' The request has two body members, and Order 0 and 1 place arg0 before arg1 inside the
   ''' consultaAndamentoReinicio wrapper. The 1 at the end of the class name does not appear in the
   ''' message, because WrapperName sets the element name.
   ''' </summary>
   <DebuggerStepThrough()> _
   <System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0")> _
   <MessageContract(WrapperName:="consultaAndamentoReinicio", WrapperNamespace:="http://andamentoprocesso.gpn.det.teltalix.com/", IsWrapped:=True)> _
   Public Class consultaAndamentoReinicio1
      
      <MessageBodyMember([Namespace]:="http://andamentoprocesso.gpn.det.teltalix.com/", Order:=0)> _
      <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
      Public arg0 As andamentoProcessoED
      
      ''' <summary>
      ''' XmlSerializer writes the tipoReinicioEnum value as the name of its enum member. A numeric
      ''' value that matches no defined member cannot be written, and serialization throws.
      ''' </summary>
      <MessageBodyMember([Namespace]:="http://andamentoprocesso.gpn.det.teltalix.com/", Order:=1)> _
      <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
      Public arg1 As tipoReinicioEnum
      
      Public Sub New()
         MyBase.New
      End Sub
      
      Public Sub New(ByVal arg0 As andamentoProcessoED, ByVal arg1 As tipoReinicioEnum)
         MyBase.New
         Me.arg0 = arg0
         Me.arg1 = arg1
      End Sub
   End Class
   
   <DebuggerStepThrough()> _
   <System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0")> _
   <MessageContract(WrapperName:="consultaAndamentoReinicioResponse", WrapperNamespace:="http://andamentoprocesso.gpn.det.teltalix.com/", IsWrapped:=True)> _
   Public Class consultaAndamentoReinicioResponse1
      
      ''' <summary>
      ''' The brackets escape the Visual Basic keyword. This lets the member, and so its default
      ''' element name, be return, the name the responses here use for results.
      ''' </summary>
      <MessageBodyMember([Namespace]:="http://andamentoprocesso.gpn.det.teltalix.com/", Order:=0)> _
      <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
      Public [return] As andamentoProcessoED
      
      Public Sub New()
         MyBase.New
      End Sub
      
      Public Sub New(ByVal [return] As andamentoProcessoED)
         MyBase.New
         Me.[return] = [return]
      End Sub
   End Class
   
   ''' <summary>
   ''' This request carries one andamentoProcessoED in arg0 and pairs with the empty
   ''' cancelaAndamentoResponse1 below.
   ''' </summary>
   <DebuggerStepThrough()> _
   <System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0")> _
   <MessageContract(WrapperName:="cancelaAndamento", WrapperNamespace:="http://andamentoprocesso.gpn.det.teltalix.com/", IsWrapped:=True)> _
   Public Class cancelaAndamento1
      
      <MessageBodyMember([Namespace]:="http://andamentoprocesso.gpn.det.teltalix.com/", Order:=0)> _
      <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
      Public arg0 As andamentoProcessoED
      
      Public Sub New()
         MyBase.New
      End Sub
      
      Public Sub New(ByVal arg0 As andamentoProcessoED)
         MyBase.New
         Me.arg0 = arg0
      End Sub
   End Class
   
   ''' <summary>
   ''' The reply has no body members, so only the cancelaAndamentoResponse wrapper element is
   ''' exchanged.
   ''' </summary>
   <DebuggerStepThrough()> _
   <System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0")> _
   <MessageContract(WrapperName:="cancelaAndamentoResponse", WrapperNamespace:="http://andamentoprocesso.gpn.det.teltalix.com/", IsWrapped:=True)> _
   Public Class cancelaAndamentoResponse1
      
      Public Sub New()
         MyBase.New
      End Sub
   End Class
   
   ''' <summary>
   ''' The request is named lista in the message. Its reply type, listaResponse, is the only
   ''' response here whose class name equals its wrapper name.
   ''' </summary>
   <DebuggerStepThrough()> _
   <System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0")> _
   <MessageContract(WrapperName:="lista", WrapperNamespace:="http://andamentoprocesso.gpn.det.teltalix.com/", IsWrapped:=True)> _
   Public Class lista1
      
      <MessageBodyMember([Namespace]:="http://andamentoprocesso.gpn.det.teltalix.com/", Order:=0)> _
      <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
      Public arg0 As andamentoProcessoED
      
      Public Sub New()
         MyBase.New
      End Sub
      
      Public Sub New(ByVal arg0 As andamentoProcessoED)
         MyBase.New
         Me.arg0 = arg0
      End Sub
   End Class
   
   <DebuggerStepThrough()> _
   <System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0")> _
   <MessageContract(WrapperName:="listaResponse", WrapperNamespace:="http://andamentoprocesso.gpn.det.teltalix.com/", IsWrapped:=True)> _
   Public Class listaResponse
      
      ''' <summary>
      ''' Each andamentoProcessoED is written as its own return element. The explicit name is needed
      ''' because, for an array property, the element name is otherwise taken from the member.
      ''' </summary>
      <MessageBodyMember([Namespace]:="http://andamentoprocesso.gpn.det.teltalix.com/", Order:=0)> _
      <XmlElement("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
      Public [return]() As andamentoProcessoED
      
      Public Sub New()
         MyBase.New
      End Sub
      
      Public Sub New(ByVal [return]() As andamentoProcessoED)
         MyBase.New
         Me.[return] = [return]
      End Sub
   End Class
   
   ''' <summary>
   ''' This request sends one andamentoProcessoED followed by a list of Integer values. This class
   ''' itself does not check the array's length or contents.
   ''' </summary>
   <DebuggerStepThrough()> _
   <System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0")> _
   <MessageContract(WrapperName:="cancelaTodosAndamentosDoProcesso", WrapperNamespace:="http://andamentoprocesso.gpn.det.teltalix.com/", IsWrapped:=True)> _
   Public Class cancelaTodosAndamentosDoProcesso1
      
      <MessageBodyMember([Namespace]:="http://andamentoprocesso.gpn.det.teltalix.com/", Order:=0)> _
      <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
      Public arg0 As andamentoProcessoED
      
      ''' <summary>
      ''' Each Integer becomes its own arg1 element after arg0. For example, arg1 = {3, 7} is
      ''' written as two arg1 elements holding 3 and then 7.
      ''' </summary>
      <MessageBodyMember([Namespace]:="http://andamentoprocesso.gpn.det.teltalix.com/", Order:=1)> _
      <XmlElement("arg1", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
      Public arg1() As Integer
      
      Public Sub New()
         MyBase.New
      End Sub
      
      ''' <summary>
      ''' Both arguments are stored as given, and the array is kept by reference just as in the
      ''' cancelaAndamentoLista constructor.
      ''' </summary>
      Public Sub New(ByVal arg0 As andamentoProcessoED, ByVal arg1() As Integer)
         MyBase.New
         Me.arg0 = arg0
         Me.arg1 = arg1
      End Sub
   End Class
   
   <DebuggerStepThrough()> _
   <System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0")> _
   <MessageContract(WrapperName:="cancelaTodosAndamentosDoProcessoResponse", WrapperNamespace:="http://andamentoprocesso.gpn.det.teltalix.com/", IsWrapped:=True)> _
   Public Class cancelaTodosAndamentosDoProcessoResponse1
      
      Public Sub New()
         MyBase.New
      End Sub
   End Class
   
   ''' <summary>
   ''' This request has the same single-arg0 shape as the other one-item requests. Its reply wraps
   ''' one andamentoProcessoED in [return].
   ''' </summary>
   <DebuggerStepThrough()> _
   <System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0")> _
   <MessageContract(WrapperName:="consultaAndamentoAtual", WrapperNamespace:="http://andamentoprocesso.gpn.det.teltalix.com/", IsWrapped:=True)> _
   Public Class consultaAndamentoAtual1
      
      <MessageBodyMember([Namespace]:="http://andamentoprocesso.gpn.det.teltalix.com/", Order:=0)> _
      <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
      Public arg0 As andamentoProcessoED
      
      Public Sub New()
         MyBase.New
      End Sub
      
      Public Sub New(ByVal arg0 As andamentoProcessoED)
         MyBase.New
         Me.arg0 = arg0
      End Sub
   End Class
   
   <DebuggerStepThrough()> _
   <System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0")> _
   <MessageContract(WrapperName:="consultaAndamentoAtualResponse", WrapperNamespace:="http://andamentoprocesso.gpn.det.teltalix.com/", IsWrapped:=True)> _
   Public Class consultaAndamentoAtualResponse1
      
      ''' <summary>
      ''' If the reply has no return element, the member stays Nothing after reading, so callers see
      ''' a null result rather than an empty object.
      ''' </summary>
      <MessageBodyMember([Namespace]:="http://andamentoprocesso.gpn.det.teltalix.com/", Order:=0)> _
      <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
      Public [return] As andamentoProcessoED
      
      Public Sub New()
         MyBase.New
      End Sub
      
      Public Sub New(ByVal [return] As andamentoProcessoED)
         MyBase.New
         Me.[return] = [return]
      End Sub
   End Class
   
   ''' <summary>
   ''' This request carries one andamentoProcessoED in arg0 inside the alteraDataEventoDoAndamento
   ''' wrapper, and the reply below is empty.
   ''' </summary>
   <DebuggerStepThrough()> _
   <System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0")> _
   <MessageContract(WrapperName:="alteraDataEventoDoAndamento", WrapperNamespace:="http://andamentoprocesso.gpn.det.teltalix.com/", IsWrapped:=True)> _
   Public Class alteraDataEventoDoAndamento1
      
      <MessageBodyMember([Namespace]:="http://andamentoprocesso.gpn.det.teltalix.com/", Order:=0)> _
      <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
      Public arg0 As andamentoProcessoED
      
      Public Sub New()
         MyBase.New
      End Sub
      
      Public Sub New(ByVal arg0 As andamentoProcessoED)
         MyBase.New
         Me.arg0 = arg0
      End Sub
   End Class
   
   <DebuggerStepThrough()> _
   <System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0")> _
   <MessageContract(WrapperName:="alteraDataEventoDoAndamentoResponse", WrapperNamespace:="http://andamentoprocesso.gpn.det.teltalix.com/", IsWrapped:=True)> _
   Public Class alteraDataEventoDoAndamentoResponse1
      
      Public Sub New()
         MyBase.New
      End Sub
   End Class
   
   ''' <summary>
   ''' This request takes the same arg0 and tipoReinicioEnum pair as consultaAndamentoReinicio1. Its
   ''' response, however, carries an Integer instead of an andamentoProcessoED.
   ''' </summary>
   <DebuggerStepThrough()> _
   <System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0")> _
   <MessageContract(WrapperName:="consultaOrigemReinicio", WrapperNamespace:="http://andamentoprocesso.gpn.det.teltalix.com/", IsWrapped:=True)> _
   Public Class consultaOrigemReinicio1
      
      <MessageBodyMember([Namespace]:="http://andamentoprocesso.gpn.det.teltalix.com/", Order:=0)> _
      <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
      Public arg0 As andamentoProcessoED
      
      <MessageBodyMember([Namespace]:="http://andamentoprocesso.gpn.det.teltalix.com/", Order:=1)> _
      <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
      Public arg1 As tipoReinicioEnum
      
      Public Sub New()
         MyBase.New
      End Sub
      
      Public Sub New(ByVal arg0 As andamentoProcessoED, ByVal arg1 As tipoReinicioEnum)
         MyBase.New
         Me.arg0 = arg0
         Me.arg1 = arg1
      End Sub
   End Class
   
   <DebuggerStepThrough()> _
   <System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0")> _
   <MessageContract(WrapperName:="consultaOrigemReinicioResponse", WrapperNamespace:="http://andamentoprocesso.gpn.det.teltalix.com/", IsWrapped:=True)> _
   Public Class consultaOrigemReinicioResponse1
      
      ''' <summary>
      ''' Integer is a value type, so the parameterless constructor leaves this member at 0. This
      ''' class alone cannot tell a returned zero from a value that was never set.
      ''' </summary>
      <MessageBodyMember([Namespace]:="http://andamentoprocesso.gpn.det.teltalix.com/", Order:=0)> _
      <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
      Public [return] As Integer
      
      Public Sub New()
         MyBase.New
      End Sub
      
      Public Sub New(ByVal [return] As Integer)
         MyBase.New
         Me.[return] = [return]
      End Sub
   End Class
   
   ''' <summary>
   ''' This request carries one andamentoProcessoED in arg0 inside the alteraAndamentoManualmente
   ''' wrapper.
   ''' </summary>
   <DebuggerStepThrough()> _
   <System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0")> _
   <MessageContract(WrapperName:="alteraAndamentoManualmente", WrapperNamespace:="http://andamentoprocesso.gpn.det.teltalix.com/", IsWrapped:=True)> _
   Public Class alteraAndamentoManualmente1
      
      <MessageBodyMember([Namespace]:="http://andamentoprocesso.gpn.det.teltalix.com/", Order:=0)> _
      <XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
      Public arg0 As andamentoProcessoED
      
      Public Sub New()
         MyBase.New
      End Sub
      
      Public Sub New(ByVal arg0 As andamentoProcessoED)
         MyBase.New
         Me.arg0 = arg0
      End Sub
   End Class
   
   ''' <summary>
   ''' This reply wrapper is empty, so the caller gets no data back from the
   ''' alteraAndamentoManualmente call.
   ''' </summary>
   <DebuggerStepThrough()> _
   <System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "3.0.0.0")> _
   <MessageContract(WrapperName:="alteraAndamentoManualmenteResponse", WrapperNamespace:="http://andamentoprocesso.gpn.det.teltalix.com/", IsWrapped:=True)> _
   Public Class alteraAndamentoManualmenteResponse1
      
      Public Sub New()
         MyBase.New
      End Sub
   End Class
End Namespace
