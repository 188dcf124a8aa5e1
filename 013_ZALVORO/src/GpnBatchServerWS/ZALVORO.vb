' Defines the data shapes that XmlSerializer writes and reads for calls to a batch server, all in
' one XML type namespace. Request classes wrap a single argument in an arg0 element, and response
' classes carry a single return element or none at all. mensagemOperadorED and correiosED hold the
' payloads. Every setter stores the new value and then raises PropertyChanged under the element's
' name, so bound UI or other listeners see each change. For each value-type element, a paired
' Specified flag decides whether the element is written at all.
Namespace GpnBatchServerWS
  ''' <summary>
  ''' Payload of an operator message. Its twenty elements are emitted in the fixed sequence given by
  ''' the Order values 0 to 19, and a schema that checks sequence depends on that order.
  ''' DebuggerStepThrough makes the debugger step over these trivial accessors.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(), _
  System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
  System.SerializableAttribute(), _
  System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://batchserver.gpn.det.teltalix.com/"), _
  System.ComponentModel.DesignerCategoryAttribute("code")> _
  Public Class mensagemOperadorED
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Reference-type fields such as this one have no Specified flag. A Nothing value is simply
    ''' left out when serialized, and an absent element deserializes to Nothing.
    ''' </summary>
    Private assuntoField As String

    ''' <summary>
    ''' A Long cannot be Nothing, so by itself a value of 0 could not be told apart from "not sent".
    ''' classeFieldSpecified below records that difference.
    ''' </summary>
    Private classeField As Long

    ''' <summary>
    ''' Follows the XmlSerializer naming convention ("member name" + "Specified"). While it is
    ''' False, the classe element is not written, whatever value classe holds.
    ''' </summary>
    Private classeFieldSpecified As Boolean

    ''' <summary>
    ''' Nested session object that is serialized as a child element. Its own layout comes from the
    ''' sessionED class.
    ''' </summary>
    Private dadosSessaoField As sessionED

    ''' <summary>
    ''' Declared as Integer (xs:int), unlike the Long counters in this class. Values sent from the
    ''' other side must fit in 32 bits or deserialization fails.
    ''' </summary>
    Private dataFimExibicaoField As Integer

    Private dataFimExibicaoFieldSpecified As Boolean

    Private dataInicioExibicaoField As Integer

    Private dataInicioExibicaoFieldSpecified As Boolean

    Private diaSemanaField As String

    Private empresaField As String

    Private mensagemField As String

    Private observacaoField As String

    Private operadorField As Long

    Private operadorFieldSpecified As Boolean

    Private quantidadeDiasField As Long

    Private quantidadeDiasFieldSpecified As Boolean

    Private quantidadeEnviosField As Long

    Private quantidadeEnviosFieldSpecified As Boolean

    Private seqMsgField As Long

    Private seqMsgFieldSpecified As Boolean

    Private setorField As String

    Private sistemaField As String

    Private tempoExibicaoField As Long

    Private tempoExibicaoFieldSpecified As Boolean

    ''' <summary>
    ''' An enum value is serialized by its member name as declared on codigoTipoDestinatarioEnum,
    ''' not by its numeric value. Text that matches no member makes deserialization throw.
    ''' </summary>
    Private tipoDestinatarioField As codigoTipoDestinatarioEnum

    Private tipoDestinatarioFieldSpecified As Boolean

    Private tipoEmpresaField As Long

    Private tipoEmpresaFieldSpecified As Boolean

    Private tipoLeituraField As codigoTipoLeituraEnum

    Private tipoLeituraFieldSpecified As Boolean

    Private tipoProfissionalField As Long

    Private tipoProfissionalFieldSpecified As Boolean

    ''' <summary>
    ''' Form Unqualified writes the element name without the class's XML namespace. Order fixes its
    ''' position as the first child.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
    Public Property assunto() As String
      Get
        Return Me.assuntoField
      End Get
      Set(ByVal value As String)
        Me.assuntoField = value
        Me.RaisePropertyChanged("assunto")
      End Set
    End Property

    ''' <summary>
    ''' Setting classe does not turn on classeSpecified. For example, classe = 5 with
    ''' classeSpecified still False produces no classe element, and the server never receives the 5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
    Public Property classe() As Long
      Get
        Return Me.classeField
      End Get
      Set(ByVal value As Long)
        Me.classeField = value
        Me.RaisePropertyChanged("classe")
      End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. When reading, XmlSerializer sets it to True
    ''' only if a classe element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property classeSpecified() As Boolean
      Get
        Return Me.classeFieldSpecified
      End Get
      Set(ByVal value As Boolean)
        Me.classeFieldSpecified = value
        Me.RaisePropertyChanged("classeSpecified")
      End Set
    End Property

    ''' <summary>
    ''' If dadosSessao is Nothing, the element is omitted entirely rather than written empty.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
    Public Property dadosSessao() As sessionED
      Get
        Return Me.dadosSessaoField
      End Get
      Set(ByVal value As sessionED)
        Me.dadosSessaoField = value
        Me.RaisePropertyChanged("dadosSessao")
      End Set
    End Property

    ''' <summary>
    ''' The same pairing rule applies here: assign dataFimExibicaoSpecified = True together with the
    ''' value, or the value is dropped on the way out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
    Public Property dataFimExibicao() As Integer
      Get
        Return Me.dataFimExibicaoField
      End Get
      Set(ByVal value As Integer)
        Me.dataFimExibicaoField = value
        Me.RaisePropertyChanged("dataFimExibicao")
      End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property dataFimExibicaoSpecified() As Boolean
      Get
        Return Me.dataFimExibicaoFieldSpecified
      End Get
      Set(ByVal value As Boolean)
        Me.dataFimExibicaoFieldSpecified = value
        Me.RaisePropertyChanged("dataFimExibicaoSpecified")
      End Set
    End Property

    ''' <summary>
    ''' Order 4 places this element directly after dataFimExibicao. The alphabetical member order
    ''' matches the Order numbers, which keeps the sequence easy to check.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
    Public Property dataInicioExibicao() As Integer
      Get
        Return Me.dataInicioExibicaoField
      End Get
      Set(ByVal value As Integer)
        Me.dataInicioExibicaoField = value
        Me.RaisePropertyChanged("dataInicioExibicao")
      End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property dataInicioExibicaoSpecified() As Boolean
      Get
        Return Me.dataInicioExibicaoFieldSpecified
      End Get
      Set(ByVal value As Boolean)
        Me.dataInicioExibicaoFieldSpecified = value
        Me.RaisePropertyChanged("dataInicioExibicaoSpecified")
      End Set
    End Property

    ''' <summary>
    ''' Free text with no Specified flag. An empty string is still written as an empty element,
    ''' while Nothing writes no element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
    Public Property diaSemana() As String
      Get
        Return Me.diaSemanaField
      End Get
      Set(ByVal value As String)
        Me.diaSemanaField = value
        Me.RaisePropertyChanged("diaSemana")
      End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
    Public Property empresa() As String
      Get
        Return Me.empresaField
      End Get
      Set(ByVal value As String)
        Me.empresaField = value
        Me.RaisePropertyChanged("empresa")
      End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
    Public Property mensagem() As String
      Get
        Return Me.mensagemField
      End Get
      Set(ByVal value As String)
        Me.mensagemField = value
        Me.RaisePropertyChanged("mensagem")
      End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
    Public Property observacao() As String
      Get
        Return Me.observacaoField
      End Get
      Set(ByVal value As String)
        Me.observacaoField = value
        Me.RaisePropertyChanged("observacao")
      End Set
    End Property

    ''' <summary>
    ''' A Long field paired with operadorSpecified. After deserialization, a 0 here with the flag
    ''' False means the element was absent, not that the server sent 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
    Public Property operador() As Long
      Get
        Return Me.operadorField
      End Get
      Set(ByVal value As Long)
        Me.operadorField = value
        Me.RaisePropertyChanged("operador")
      End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property operadorSpecified() As Boolean
      Get
        Return Me.operadorFieldSpecified
      End Get
      Set(ByVal value As Boolean)
        Me.operadorFieldSpecified = value
        Me.RaisePropertyChanged("operadorSpecified")
      End Set
    End Property

    ''' <summary>
    ''' Each Long in this class from here to tipoProfissional follows the same value-plus-flag
    ''' pattern. Both properties must be set before sending.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
    Public Property quantidadeDias() As Long
      Get
        Return Me.quantidadeDiasField
      End Get
      Set(ByVal value As Long)
        Me.quantidadeDiasField = value
        Me.RaisePropertyChanged("quantidadeDias")
      End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property quantidadeDiasSpecified() As Boolean
      Get
        Return Me.quantidadeDiasFieldSpecified
      End Get
      Set(ByVal value As Boolean)
        Me.quantidadeDiasFieldSpecified = value
        Me.RaisePropertyChanged("quantidadeDiasSpecified")
      End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
    Public Property quantidadeEnvios() As Long
      Get
        Return Me.quantidadeEnviosField
      End Get
      Set(ByVal value As Long)
        Me.quantidadeEnviosField = value
        Me.RaisePropertyChanged("quantidadeEnvios")
      End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property quantidadeEnviosSpecified() As Boolean
      Get
        Return Me.quantidadeEnviosFieldSpecified
      End Get
      Set(ByVal value As Boolean)
        Me.quantidadeEnviosFieldSpecified = value
        Me.RaisePropertyChanged("quantidadeEnviosSpecified")
      End Set
    End Property

    ''' <summary>
    ''' seqMsg follows the same rule. A caller reading a response should check seqMsgSpecified
    ''' before trusting the number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
    Public Property seqMsg() As Long
      Get
        Return Me.seqMsgField
      End Get
      Set(ByVal value As Long)
        Me.seqMsgField = value
        Me.RaisePropertyChanged("seqMsg")
      End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property seqMsgSpecified() As Boolean
      Get
        Return Me.seqMsgFieldSpecified
      End Get
      Set(ByVal value As Boolean)
        Me.seqMsgFieldSpecified = value
        Me.RaisePropertyChanged("seqMsgSpecified")
      End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
    Public Property setor() As String
      Get
        Return Me.setorField
      End Get
      Set(ByVal value As String)
        Me.setorField = value
        Me.RaisePropertyChanged("setor")
      End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
    Public Property sistema() As String
      Get
        Return Me.sistemaField
      End Get
      Set(ByVal value As String)
        Me.sistemaField = value
        Me.RaisePropertyChanged("sistema")
      End Set
    End Property

    ''' <summary>
    ''' tempoExibicao is stored as a plain Long. Its unit is not stated anywhere in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
    Public Property tempoExibicao() As Long
      Get
        Return Me.tempoExibicaoField
      End Get
      Set(ByVal value As Long)
        Me.tempoExibicaoField = value
        Me.RaisePropertyChanged("tempoExibicao")
      End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property tempoExibicaoSpecified() As Boolean
      Get
        Return Me.tempoExibicaoFieldSpecified
      End Get
      Set(ByVal value As Boolean)
        Me.tempoExibicaoFieldSpecified = value
        Me.RaisePropertyChanged("tempoExibicaoSpecified")
      End Set
    End Property

    ''' <summary>
    ''' A default-constructed object holds the enum member with value 0 here. Because
    ''' tipoDestinatarioSpecified starts False, that default is not sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
    Public Property tipoDestinatario() As codigoTipoDestinatarioEnum
      Get
        Return Me.tipoDestinatarioField
      End Get
      Set(ByVal value As codigoTipoDestinatarioEnum)
        Me.tipoDestinatarioField = value
        Me.RaisePropertyChanged("tipoDestinatario")
      End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property tipoDestinatarioSpecified() As Boolean
      Get
        Return Me.tipoDestinatarioFieldSpecified
      End Get
      Set(ByVal value As Boolean)
        Me.tipoDestinatarioFieldSpecified = value
        Me.RaisePropertyChanged("tipoDestinatarioSpecified")
      End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)> _
    Public Property tipoEmpresa() As Long
      Get
        Return Me.tipoEmpresaField
      End Get
      Set(ByVal value As Long)
        Me.tipoEmpresaField = value
        Me.RaisePropertyChanged("tipoEmpresa")
      End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property tipoEmpresaSpecified() As Boolean
      Get
        Return Me.tipoEmpresaFieldSpecified
      End Get
      Set(ByVal value As Boolean)
        Me.tipoEmpresaFieldSpecified = value
        Me.RaisePropertyChanged("tipoEmpresaSpecified")
      End Set
    End Property

    ''' <summary>
    ''' codigoTipoLeituraEnum is serialized by member name, in the same way as tipoDestinatario.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)> _
    Public Property tipoLeitura() As codigoTipoLeituraEnum
      Get
        Return Me.tipoLeituraField
      End Get
      Set(ByVal value As codigoTipoLeituraEnum)
        Me.tipoLeituraField = value
        Me.RaisePropertyChanged("tipoLeitura")
      End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property tipoLeituraSpecified() As Boolean
      Get
        Return Me.tipoLeituraFieldSpecified
      End Get
      Set(ByVal value As Boolean)
        Me.tipoLeituraFieldSpecified = value
        Me.RaisePropertyChanged("tipoLeituraSpecified")
      End Set
    End Property

    ''' <summary>
    ''' This is the last element (Order 19). A new element added later would need Order 20 or a
    ''' renumbering that keeps the sequence the server expects.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)> _
    Public Property tipoProfissional() As Long
      Get
        Return Me.tipoProfissionalField
      End Get
      Set(ByVal value As Long)
        Me.tipoProfissionalField = value
        Me.RaisePropertyChanged("tipoProfissional")
      End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property tipoProfissionalSpecified() As Boolean
      Get
        Return Me.tipoProfissionalFieldSpecified
      End Get
      Set(ByVal value As Boolean)
        Me.tipoProfissionalFieldSpecified = value
        Me.RaisePropertyChanged("tipoProfissionalSpecified")
      End Set
    End Property

    ''' <summary>
    ''' The event is declared without an explicit backing delegate. VB's RaiseEvent does nothing
    ''' when no handler is attached, so setters are harmless without listeners.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' The event fires on every set, even when the new value equals the old one. Listeners
    ''' therefore cannot rely on an event meaning the value actually changed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
      RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
  End Class

  ''' <summary>
  ''' Request wrapper for the incluiMensagemOperador operation. Its only child element, arg0,
  ''' carries the operator message to the server.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(), _
  System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
  System.SerializableAttribute(), _
  System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://batchserver.gpn.det.teltalix.com/"), _
  System.ComponentModel.DesignerCategoryAttribute("code")> _
  Public Class incluiMensagemOperador
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Nothing here enforces non-Nothing. If arg0 is left as Nothing, the request goes out with no
    ''' arg0 element.
    ''' </summary>
    Private arg0Field As mensagemOperadorED

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
    Public Property arg0() As mensagemOperadorED
      Get
        Return Me.arg0Field
      End Get
      Set(ByVal value As mensagemOperadorED)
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
  ''' Response for geraTotalizadorArquivosCorreioEnviados. It has no elements, so deserializing it
  ''' only confirms that an empty response element came back.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(), _
  System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
  System.SerializableAttribute(), _
  System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://batchserver.gpn.det.teltalix.com/"), _
  System.ComponentModel.DesignerCategoryAttribute("code")> _
  Public Class geraTotalizadorArquivosCorreioEnviadosResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' This class declares the event and raiser like its siblings, though no property here calls
    ''' RaisePropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
      RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
  End Class

  ''' <summary>
  ''' Request wrapper that sends one correiosED as arg0.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(), _
  System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
  System.SerializableAttribute(), _
  System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://batchserver.gpn.det.teltalix.com/"), _
  System.ComponentModel.DesignerCategoryAttribute("code")> _
  Public Class geraTotalizadorArquivosCorreioEnviados
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Holds the correiosED payload by reference. Changes made to that object after assignment
    ''' raise its own PropertyChanged, not arg0's.
    ''' </summary>
    Private arg0Field As correiosED

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
    Public Property arg0() As correiosED
      Get
        Return Me.arg0Field
      End Get
      Set(ByVal value As correiosED)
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
  ''' File-related payload: text content, path, names with and without extension, a reprocessing
  ''' name, session data, and an optional list of sedex entries. Its elements are written in the
  ''' Order 0 to 7 sequence.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(), _
  System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
  System.SerializableAttribute(), _
  System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://batchserver.gpn.det.teltalix.com/"), _
  System.ComponentModel.DesignerCategoryAttribute("code")> _
  Public Class correiosED
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' The field and element are both spelled aquivoTexto. Renaming either one would break matching
    ''' with the server's element name.
    ''' </summary>
    Private aquivoTextoField As String

    Private caminhoField As String

    Private dadosSessaoField As sessionED

    ''' <summary>
    ''' The property shares its name with its enum type. Inside the class, the name resolves to the
    ''' property where an instance member fits.
    ''' </summary>
    Private empresaArquivoCorreiosEnumField As empresaArquivoCorreiosEnum

    ''' <summary>
    ''' Same pairing as in mensagemOperadorED: set this to True, or the enum element is left out.
    ''' </summary>
    Private empresaArquivoCorreiosEnumFieldSpecified As Boolean

    Private nomeArquivoComExtensaoField As String

    Private nomeArquivoParaReprocessamentoField As String

    Private nomeArquivoSemExtensaoField As String

    ''' <summary>
    ''' Array field, which is Nothing until assigned. A Nothing array writes no sedexParaReprocessar
    ''' elements at all.
    ''' </summary>
    Private sedexParaReprocessarField() As String

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
    Public Property aquivoTexto() As String
      Get
        Return Me.aquivoTextoField
      End Get
      Set(ByVal value As String)
        Me.aquivoTextoField = value
        Me.RaisePropertyChanged("aquivoTexto")
      End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
    Public Property caminho() As String
      Get
        Return Me.caminhoField
      End Get
      Set(ByVal value As String)
        Me.caminhoField = value
        Me.RaisePropertyChanged("caminho")
      End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
    Public Property dadosSessao() As sessionED
      Get
        Return Me.dadosSessaoField
      End Get
      Set(ByVal value As sessionED)
        Me.dadosSessaoField = value
        Me.RaisePropertyChanged("dadosSessao")
      End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
    Public Property empresaArquivoCorreiosEnum() As empresaArquivoCorreiosEnum
      Get
        Return Me.empresaArquivoCorreiosEnumField
      End Get
      Set(ByVal value As empresaArquivoCorreiosEnum)
        Me.empresaArquivoCorreiosEnumField = value
        Me.RaisePropertyChanged("empresaArquivoCorreiosEnum")
      End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property empresaArquivoCorreiosEnumSpecified() As Boolean
      Get
        Return Me.empresaArquivoCorreiosEnumFieldSpecified
      End Get
      Set(ByVal value As Boolean)
        Me.empresaArquivoCorreiosEnumFieldSpecified = value
        Me.RaisePropertyChanged("empresaArquivoCorreiosEnumSpecified")
      End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
    Public Property nomeArquivoComExtensao() As String
      Get
        Return Me.nomeArquivoComExtensaoField
      End Get
      Set(ByVal value As String)
        Me.nomeArquivoComExtensaoField = value
        Me.RaisePropertyChanged("nomeArquivoComExtensao")
      End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
    Public Property nomeArquivoParaReprocessamento() As String
      Get
        Return Me.nomeArquivoParaReprocessamentoField
      End Get
      Set(ByVal value As String)
        Me.nomeArquivoParaReprocessamentoField = value
        Me.RaisePropertyChanged("nomeArquivoParaReprocessamento")
      End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
    Public Property nomeArquivoSemExtensao() As String
      Get
        Return Me.nomeArquivoSemExtensaoField
      End Get
      Set(ByVal value As String)
        Me.nomeArquivoSemExtensaoField = value
        Me.RaisePropertyChanged("nomeArquivoSemExtensao")
      End Set
    End Property

    ''' <summary>
    ''' Because XmlElement is used rather than XmlArray, each string becomes its own repeated
    ''' sedexParaReprocessar sibling with no wrapper element. With IsNullable True, a Nothing entry
    ''' is written as an element marked xsi:nil. For example, {"A", Nothing} yields two elements,
    ''' the second nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("sedexParaReprocessar", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=7)> _
    Public Property sedexParaReprocessar() As String()
      Get
        Return Me.sedexParaReprocessarField
      End Get
      Set(ByVal value As String())
        Me.sedexParaReprocessarField = value
        Me.RaisePropertyChanged("sedexParaReprocessar")
      End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
      RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
  End Class

  ''' <summary>
  ''' Response for testaAnoSeqEdital, whose single result is a string in the return element.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(), _
  System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
  System.SerializableAttribute(), _
  System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://batchserver.gpn.det.teltalix.com/"), _
  System.ComponentModel.DesignerCategoryAttribute("code")> _
  Public Class testaAnoSeqEditalResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private returnField As String

    ''' <summary>
    ''' The brackets let the VB keyword Return be used as a property name. The XML element name is
    ''' still return.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
    Public Property [return]() As String
      Get
        Return Me.returnField
      End Get
      Set(ByVal value As String)
        Me.returnField = value
        ' The raised name is "return", without brackets. Listeners should compare against that
        ' exact string.
        Me.RaisePropertyChanged("return")
      End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
      RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
  End Class

  ''' <summary>
  ''' Request wrapper for testaAnoSeqEdital that carries an editalED as arg0.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(), _
  System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
  System.SerializableAttribute(), _
  System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://batchserver.gpn.det.teltalix.com/"), _
  System.ComponentModel.DesignerCategoryAttribute("code")> _
  Public Class testaAnoSeqEdital
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Left as Nothing, the arg0 element is omitted from the request.
    ''' </summary>
    Private arg0Field As editalED

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
    Public Property arg0() As editalED
      Get
        Return Me.arg0Field
      End Get
      Set(ByVal value As editalED)
        Me.arg0Field = value
        Me.RaisePropertyChanged("arg0")
      End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Protected, so subclasses can raise the event for properties they add. The name passed in is
    ''' not checked against any real property.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
      RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
  End Class
End Namespace
