' Holds one tipoOrgaoOficialED record for XML exchange, with six unqualified elements in Order 0
' to 5. Each setter stores the value and then raises PropertyChanged with the property name. Only
' nroIntTipoOrgaoOficial, the single value-type element, has a Specified flag deciding whether it
' is written. The String and object elements are simply left out when they are Nothing.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnEncerramentoProcessoPenalidadeWS
	<GeneratedCode("System.Xml", "2.0.50727.9149")> _
	<Serializable()> _
	<DebuggerStepThrough()> _
	<DesignerCategory("code")> _
	<XmlType([Namespace]:="http://encerramentoprocessopenalidade.gpn.det.teltalix.com/")> _
	Public Class tipoOrgaoOficialED
		Implements INotifyPropertyChanged

		Private controlePropriedadesField As controlePropriedadesOrg

		Private dadosSessaoField As sessionED

		Private descricaoField As String

		''' <summary>
		''' indAtivo is an unchecked string, so any text assigned is stored and serialized as given.
		''' </summary>
		Private indAtivoField As String

		Private nroIntTipoOrgaoOficialField As Integer

		''' <summary>
		''' With this flag False, which is the default, nroIntTipoOrgaoOficial is not serialized
		''' even after a value such as 5 is assigned.
		''' </summary>
		Private nroIntTipoOrgaoOficialFieldSpecified As Boolean

		''' <summary>
		''' sigla has no length or format check here, so any string goes out as assigned.
		''' </summary>
		Private siglaField As String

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
		Public Property nroIntTipoOrgaoOficial() As Integer
			Get
				Return Me.nroIntTipoOrgaoOficialField
			End Get
			Set(ByVal value As Integer)
				Me.nroIntTipoOrgaoOficialField = value
				Me.RaisePropertyChanged("nroIntTipoOrgaoOficial")
			End Set
		End Property

		<XmlIgnore()> _
		Public Property nroIntTipoOrgaoOficialSpecified() As Boolean
			Get
				Return Me.nroIntTipoOrgaoOficialFieldSpecified
			End Get
			Set(ByVal value As Boolean)
				Me.nroIntTipoOrgaoOficialFieldSpecified = value
				Me.RaisePropertyChanged("nroIntTipoOrgaoOficialSpecified")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
		Public Property sigla() As String
			Get
				Return Me.siglaField
			End Get
			Set(ByVal value As String)
				Me.siglaField = value
				Me.RaisePropertyChanged("sigla")
			End Set
		End Property

		''' <summary>
		''' XmlSerializer fills an instance through these public setters, so a handler attached
		''' before deserialization sees one event per element read.
		''' </summary>
		Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End Sub
	End Class
End Namespace
