' Holds one motivoEncerramentoPenalidadeED record for XML exchange: six unqualified elements in
' Order 0 to 5, each property setter storing its field and then announcing the change through
' PropertyChanged. The value-type elements nroIntMotEncerrPenl and tpEncerramento are optional
' only through companion Specified flags. XmlSerializer reads these flags to decide whether to
' emit the elements and sets them when it finds the elements on input. Reference-type elements are
' omitted whenever they are Nothing.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnEncerramentoProcessoPenalidadeWS
	<GeneratedCode("System.Xml", "2.0.50727.9149")> _
	<Serializable()> _
	<DebuggerStepThrough()> _
	<DesignerCategory("code")> _
	<XmlType([Namespace]:="http://encerramentoprocessopenalidade.gpn.det.teltalix.com/")> _
	Public Class motivoEncerramentoPenalidadeED
		Implements INotifyPropertyChanged

		Private controlePropriedadesField As controlePropriedadesOrg

		Private dadosSessaoField As sessionED

		Private descricaoField As String

		''' <summary>
		''' indAtivo is kept as free text, and nothing here checks it against allowed values, so
		''' whatever string is assigned is serialized unchanged.
		''' </summary>
		Private indAtivoField As String

		Private nroIntMotEncerrPenlField As Integer

		Private nroIntMotEncerrPenlFieldSpecified As Boolean

		''' <summary>
		''' SByte limits tpEncerramento to the range -128 through 127, so a value outside that range
		''' cannot be stored in this field.
		''' </summary>
		Private tpEncerramentoField As SByte

		Private tpEncerramentoFieldSpecified As Boolean

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
		Public Property controlePropriedades() As controlePropriedadesOrg
			Get
				Return Me.controlePropriedadesField
			End Get
			Set(ByVal value As controlePropriedadesOrg)
				Me.controlePropriedadesField = value
				Me.RaisePropertyChanged("controlePropriedades")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
		Public Property dadosSessao() As sessionED
			Get
				Return Me.dadosSessaoField
			End Get
			Set(ByVal value As sessionED)
				Me.dadosSessaoField = value
				Me.RaisePropertyChanged("dadosSessao")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
		Public Property descricao() As String
			Get
				Return Me.descricaoField
			End Get
			Set(ByVal value As String)
				Me.descricaoField = value
				Me.RaisePropertyChanged("descricao")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
		Public Property indAtivo() As String
			Get
				Return Me.indAtivoField
			End Get
			Set(ByVal value As String)
				Me.indAtivoField = value
				Me.RaisePropertyChanged("indAtivo")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
		Public Property nroIntMotEncerrPenl() As Integer
			Get
				Return Me.nroIntMotEncerrPenlField
			End Get
			Set(ByVal value As Integer)
				Me.nroIntMotEncerrPenlField = value
				Me.RaisePropertyChanged("nroIntMotEncerrPenl")
			End Set
		End Property

		<XmlIgnore()> _
		Public Property nroIntMotEncerrPenlSpecified() As Boolean
			Get
				Return Me.nroIntMotEncerrPenlFieldSpecified
			End Get
			Set(ByVal value As Boolean)
				Me.nroIntMotEncerrPenlFieldSpecified = value
				Me.RaisePropertyChanged("nroIntMotEncerrPenlSpecified")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
		Public Property tpEncerramento() As SByte
			Get
				Return Me.tpEncerramentoField
			End Get
			Set(ByVal value As SByte)
				Me.tpEncerramentoField = value
				Me.RaisePropertyChanged("tpEncerramento")
			End Set
		End Property

		''' <summary>
		''' Assigning tpEncerramento does not change this flag. For example, tpEncerramento = 0
		''' stays unwritten until this flag is True, which is the only way a real 0 is told apart
		''' from an absent value.
		''' </summary>
		<XmlIgnore()> _
		Public Property tpEncerramentoSpecified() As Boolean
			Get
				Return Me.tpEncerramentoFieldSpecified
			End Get
			Set(ByVal value As Boolean)
				Me.tpEncerramentoFieldSpecified = value
				Me.RaisePropertyChanged("tpEncerramentoSpecified")
			End Set
		End Property

		Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

		''' <summary>
		''' This method is Protected, so derived classes can raise the event too. RaiseEvent does
		''' nothing when no handler is attached, so the setters also work on an unbound instance.
		''' </summary>
		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End Sub
	End Class
End Namespace
