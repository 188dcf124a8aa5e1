' Holds one setorRespOrgaoED record as an XML-serializable object whose setters store the value
' and then raise PropertyChanged with the property name. The five elements are written in Order 0
' to 4. nroIntSetorRespOrgao and nroIntVara are emitted only when their Specified flags are True,
' and the reference-type elements are emitted only when they are not Nothing.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnEncerramentoProcessoPenalidadeWS
	<GeneratedCode("System.Xml", "2.0.50727.9149")> _
	<Serializable()> _
	<DebuggerStepThrough()> _
	<DesignerCategory("code")> _
	<XmlType([Namespace]:="http://encerramentoprocessopenalidade.gpn.det.teltalix.com/")> _
	Public Class setorRespOrgaoED
		Implements INotifyPropertyChanged

		Private controlePropriedadesField As controlePropriedadesOrg

		Private dadosSessaoField As sessionED

		Private descricaoField As String

		Private nroIntSetorRespOrgaoField As Integer

		''' <summary>
		''' This flag defaults to False, so a caller that sets nroIntSetorRespOrgao must also set
		''' the flag True or the number never reaches the XML. On input, XmlSerializer sets it True
		''' when the element is present.
		''' </summary>
		Private nroIntSetorRespOrgaoFieldSpecified As Boolean

		''' <summary>
		''' nroIntVara is a plain number with no link to any varaED object, so keeping the two
		''' consistent is left to the code that fills this record.
		''' </summary>
		Private nroIntVaraField As Integer

		Private nroIntVaraFieldSpecified As Boolean

		''' <summary>
		''' XmlSerializer writes and expects elements in the Order sequence, and once any member has
		''' an Order, every serialized member needs one. A new property must therefore get its own
		''' Order value too.
		''' </summary>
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
		Public Property nroIntSetorRespOrgao() As Integer
			Get
				Return Me.nroIntSetorRespOrgaoField
			End Get
			Set(ByVal value As Integer)
				Me.nroIntSetorRespOrgaoField = value
				Me.RaisePropertyChanged("nroIntSetorRespOrgao")
			End Set
		End Property

		<XmlIgnore()> _
		Public Property nroIntSetorRespOrgaoSpecified() As Boolean
			Get
				Return Me.nroIntSetorRespOrgaoFieldSpecified
			End Get
			Set(ByVal value As Boolean)
				Me.nroIntSetorRespOrgaoFieldSpecified = value
				Me.RaisePropertyChanged("nroIntSetorRespOrgaoSpecified")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
		Public Property nroIntVara() As Integer
			Get
				Return Me.nroIntVaraField
			End Get
			Set(ByVal value As Integer)
				Me.nroIntVaraField = value
				Me.RaisePropertyChanged("nroIntVara")
			End Set
		End Property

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

		''' <summary>
		''' Each setter passes a string literal here, so renaming a property without updating its
		''' literal leaves listeners receiving the old name.
		''' </summary>
		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End Sub
	End Class
End Namespace
