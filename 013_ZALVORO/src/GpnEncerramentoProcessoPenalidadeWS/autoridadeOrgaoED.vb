' Holds one autoridadeOrgaoED record as an XML-serializable data object. Each public property
' wraps a private field, and its setter stores the value and then calls RaisePropertyChanged with
' the property's name so that bound listeners are notified. XmlSerializer writes the six elements
' unqualified, under the type's XmlType namespace, in their Order sequence 0 to 5. The two Integer
' elements are optional only through their paired Boolean Specified flags, so a caller must set
' both the value and its flag.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnEncerramentoProcessoPenalidadeWS
	<GeneratedCode("System.Xml", "2.0.50727.9149")> _
	<Serializable()> _
	<DesignerCategory("code")> _
	<DebuggerStepThrough()> _
	<XmlType([Namespace]:="http://encerramentoprocessopenalidade.gpn.det.teltalix.com/")> _
	Public Class autoridadeOrgaoED
		Implements INotifyPropertyChanged

		Private cargoField As String

		Private controlePropriedadesField As controlePropriedadesOrg

		Private dadosSessaoField As sessionED

		Private nomeField As String

		Private nroIntAutoridadeOrgaoField As Integer

		''' <summary>
		''' This flag is False by default, so an assigned nroIntAutoridadeOrgao is left out of the
		''' XML until the flag is set True. XmlSerializer also sets it True when it reads input that
		''' contains the element.
		''' </summary>
		Private nroIntAutoridadeOrgaoFieldSpecified As Boolean

		Private nroIntVaraField As Integer

		Private nroIntVaraFieldSpecified As Boolean

		''' <summary>
		''' String and object properties have no Specified flag: when the value is Nothing, the
		''' element is simply not written.
		''' </summary>
		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
		Public Property cargo() As String
			Get
				Return Me.cargoField
			End Get
			Set(ByVal value As String)
				Me.cargoField = value
				Me.RaisePropertyChanged("cargo")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
		Public Property controlePropriedades() As controlePropriedadesOrg
			Get
				Return Me.controlePropriedadesField
			End Get
			Set(ByVal value As controlePropriedadesOrg)
				Me.controlePropriedadesField = value
				Me.RaisePropertyChanged("controlePropriedades")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
		Public Property dadosSessao() As sessionED
			Get
				Return Me.dadosSessaoField
			End Get
			Set(ByVal value As sessionED)
				Me.dadosSessaoField = value
				Me.RaisePropertyChanged("dadosSessao")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
		Public Property nome() As String
			Get
				Return Me.nomeField
			End Get
			Set(ByVal value As String)
				Me.nomeField = value
				Me.RaisePropertyChanged("nome")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
		Public Property nroIntAutoridadeOrgao() As Integer
			Get
				Return Me.nroIntAutoridadeOrgaoField
			End Get
			Set(ByVal value As Integer)
				Me.nroIntAutoridadeOrgaoField = value
				Me.RaisePropertyChanged("nroIntAutoridadeOrgao")
			End Set
		End Property

		<XmlIgnore()> _
		Public Property nroIntAutoridadeOrgaoSpecified() As Boolean
			Get
				Return Me.nroIntAutoridadeOrgaoFieldSpecified
			End Get
			Set(ByVal value As Boolean)
				Me.nroIntAutoridadeOrgaoFieldSpecified = value
				Me.RaisePropertyChanged("nroIntAutoridadeOrgaoSpecified")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
		Public Property nroIntVara() As Integer
			Get
				Return Me.nroIntVaraField
			End Get
			Set(ByVal value As Integer)
				Me.nroIntVaraField = value
				Me.RaisePropertyChanged("nroIntVara")
			End Set
		End Property

		''' <summary>
		''' For example, nroIntVara = 12 with this flag still False serializes with no nroIntVara
		''' element at all, so the receiver sees it as absent rather than as 12.
		''' </summary>
		<XmlIgnore()> _
		Public Property nroIntVaraSpecified() As Boolean
			Get
				Return Me.nroIntVaraFieldSpecified
			End Get
			Set(ByVal value As Boolean)
				Me.nroIntVaraFieldSpecified = value
				Me.RaisePropertyChanged("nroIntVaraSpecified")
			End Set
		End Property

		Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End Sub
	End Class
End Namespace
