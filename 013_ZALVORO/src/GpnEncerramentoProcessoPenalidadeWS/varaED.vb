' Holds one varaED record, the largest type in this namespace, with nineteen unqualified elements
' in Order 0 to 18. It nests arrays of autoridadeOrgaoED and setorRespOrgaoED and a single
' tipoOrgaoOficialED, so serializing a varaED also writes those objects in place. Six value-type
' elements (cep, codMunicipio, nroIntTipoOrgaoOficial, nroIntVara, numero and telefone) are
' emitted only when their Specified flags are True. Every setter stores its field and then raises
' PropertyChanged with the property name. No member keeps the nested objects consistent with this
' record's own numbers.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnEncerramentoProcessoPenalidadeWS
	<GeneratedCode("System.Xml", "2.0.50727.9149")> _
	<Serializable()> _
	<DesignerCategory("code")> _
	<DebuggerStepThrough()> _
	<XmlType([Namespace]:="http://encerramentoprocessopenalidade.gpn.det.teltalix.com/")> _
	Public Class varaED
		Implements INotifyPropertyChanged

		''' <summary>
		''' Because cep is an Integer, it is written as plain decimal digits with no padding; for
		''' example, 1310100 goes out as 1310100, so a leading zero cannot be kept. It also cannot
		''' exceed 2,147,483,647.
		''' </summary>
		Private cepField As Integer

		''' <summary>
		''' This flag defaults to False, so cep is omitted until it is set True. Assigning cep does
		''' not set the flag.
		''' </summary>
		Private cepFieldSpecified As Boolean

		Private codMunicipioField As Integer

		Private codMunicipioFieldSpecified As Boolean

		Private complementoField As String

		Private controlePropriedadesField As controlePropriedadesOrg

		Private dadosSessaoField As sessionED

		Private descSetorField As String

		Private descricaoField As String

		Private emailContatoField As String

		Private indAtivoField As String

		''' <summary>
		''' Because this property uses XmlElement rather than XmlArray, each item becomes its own
		''' repeated listaAutoridadeOrgao element directly under varaED, with no wrapping container
		''' element.
		''' </summary>
		Private listaAutoridadeOrgaoField() As autoridadeOrgaoED

		Private listaSetorRespOrgaoField() As setorRespOrgaoED

		Private logradouroField As String

		Private nomeMunicipioField As String

		''' <summary>
		''' This number and the nested tipoOrgaoOficialED object are stored independently. Setting
		''' one never updates the other, so the two can be serialized with different values.
		''' </summary>
		Private nroIntTipoOrgaoOficialField As Integer

		Private nroIntTipoOrgaoOficialFieldSpecified As Boolean

		Private nroIntVaraField As Integer

		Private nroIntVaraFieldSpecified As Boolean

		Private numeroField As Integer

		Private numeroFieldSpecified As Boolean

		''' <summary>
		''' telefone is a Long rather than an Integer, so values above 2,147,483,647, such as an
		''' eleven-digit number, still fit. As with cep, any leading zero is not kept.
		''' </summary>
		Private telefoneField As Long

		Private telefoneFieldSpecified As Boolean

		Private tipoOrgaoOficialEDField As tipoOrgaoOficialED

		''' <summary>
		''' uf is an unchecked string, so its length and content are whatever the caller assigns.
		''' </summary>
		Private ufField As String

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
		Public Property cep() As Integer
			Get
				Return Me.cepField
			End Get
			Set(ByVal value As Integer)
				Me.cepField = value
				Me.RaisePropertyChanged("cep")
			End Set
		End Property

		<XmlIgnore()> _
		Public Property cepSpecified() As Boolean
			Get
				Return Me.cepFieldSpecified
			End Get
			Set(ByVal value As Boolean)
				Me.cepFieldSpecified = value
				Me.RaisePropertyChanged("cepSpecified")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
		Public Property codMunicipio() As Integer
			Get
				Return Me.codMunicipioField
			End Get
			Set(ByVal value As Integer)
				Me.codMunicipioField = value
				Me.RaisePropertyChanged("codMunicipio")
			End Set
		End Property

		<XmlIgnore()> _
		Public Property codMunicipioSpecified() As Boolean
			Get
				Return Me.codMunicipioFieldSpecified
			End Get
			Set(ByVal value As Boolean)
				Me.codMunicipioFieldSpecified = value
				Me.RaisePropertyChanged("codMunicipioSpecified")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
		Public Property complemento() As String
			Get
				Return Me.complementoField
			End Get
			Set(ByVal value As String)
				Me.complementoField = value
				Me.RaisePropertyChanged("complemento")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
		Public Property controlePropriedades() As controlePropriedadesOrg
			Get
				Return Me.controlePropriedadesField
			End Get
			Set(ByVal value As controlePropriedadesOrg)
				Me.controlePropriedadesField = value
				Me.RaisePropertyChanged("controlePropriedades")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
		Public Property dadosSessao() As sessionED
			Get
				Return Me.dadosSessaoField
			End Get
			Set(ByVal value As sessionED)
				Me.dadosSessaoField = value
				Me.RaisePropertyChanged("dadosSessao")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
		Public Property descSetor() As String
			Get
				Return Me.descSetorField
			End Get
			Set(ByVal value As String)
				Me.descSetorField = value
				Me.RaisePropertyChanged("descSetor")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
		Public Property descricao() As String
			Get
				Return Me.descricaoField
			End Get
			Set(ByVal value As String)
				Me.descricaoField = value
				Me.RaisePropertyChanged("descricao")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
		Public Property emailContato() As String
			Get
				Return Me.emailContatoField
			End Get
			Set(ByVal value As String)
				Me.emailContatoField = value
				Me.RaisePropertyChanged("emailContato")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
		Public Property indAtivo() As String
			Get
				Return Me.indAtivoField
			End Get
			Set(ByVal value As String)
				Me.indAtivoField = value
				Me.RaisePropertyChanged("indAtivo")
			End Set
		End Property

		''' <summary>
		''' With IsNullable True, a Nothing entry inside the array is written as an element marked
		''' xsi:nil, which keeps its position. When the whole array is Nothing, no
		''' listaAutoridadeOrgao elements are written at all.
		''' </summary>
		<XmlElement("listaAutoridadeOrgao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=9)> _
		Public Property listaAutoridadeOrgao() As autoridadeOrgaoED()
			Get
				Return Me.listaAutoridadeOrgaoField
			End Get
			Set(ByVal value As autoridadeOrgaoED())
				' The setter keeps the caller's array reference. Replacing an item inside that
				' array later raises no PropertyChanged; only assigning a new array does.
				Me.listaAutoridadeOrgaoField = value
				Me.RaisePropertyChanged("listaAutoridadeOrgao")
			End Set
		End Property

		<XmlElement("listaSetorRespOrgao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=10)> _
		Public Property listaSetorRespOrgao() As setorRespOrgaoED()
			Get
				Return Me.listaSetorRespOrgaoField
			End Get
			Set(ByVal value As setorRespOrgaoED())
				' The same rule applies here as for listaAutoridadeOrgao: only assigning a new
				' array notifies listeners, and Nothing items are written as nil elements.
				Me.listaSetorRespOrgaoField = value
				Me.RaisePropertyChanged("listaSetorRespOrgao")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
		Public Property logradouro() As String
			Get
				Return Me.logradouroField
			End Get
			Set(ByVal value As String)
				Me.logradouroField = value
				Me.RaisePropertyChanged("logradouro")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
		Public Property nomeMunicipio() As String
			Get
				Return Me.nomeMunicipioField
			End Get
			Set(ByVal value As String)
				Me.nomeMunicipioField = value
				Me.RaisePropertyChanged("nomeMunicipio")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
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

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
		Public Property nroIntVara() As Integer
			Get
				' nroIntVara is written only when nroIntVaraSpecified is True. For example, a
				' value of 3 with the flag False produces no element.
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

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
		Public Property numero() As Integer
			Get
				Return Me.numeroField
			End Get
			Set(ByVal value As Integer)
				Me.numeroField = value
				Me.RaisePropertyChanged("numero")
			End Set
		End Property

		<XmlIgnore()> _
		Public Property numeroSpecified() As Boolean
			Get
				Return Me.numeroFieldSpecified
			End Get
			Set(ByVal value As Boolean)
				Me.numeroFieldSpecified = value
				Me.RaisePropertyChanged("numeroSpecified")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
		Public Property telefone() As Long
			Get
				Return Me.telefoneField
			End Get
			Set(ByVal value As Long)
				Me.telefoneField = value
				Me.RaisePropertyChanged("telefone")
			End Set
		End Property

		<XmlIgnore()> _
		Public Property telefoneSpecified() As Boolean
			Get
				Return Me.telefoneFieldSpecified
			End Get
			Set(ByVal value As Boolean)
				Me.telefoneFieldSpecified = value
				Me.RaisePropertyChanged("telefoneSpecified")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)> _
		Public Property tipoOrgaoOficialED() As tipoOrgaoOficialED
			Get
				' This nested object has no Specified flag. It is omitted when Nothing and
				' otherwise serialized in full, including its own dadosSessao and
				' controlePropriedades.
				Return Me.tipoOrgaoOficialEDField
			End Get
			Set(ByVal value As tipoOrgaoOficialED)
				Me.tipoOrgaoOficialEDField = value
				Me.RaisePropertyChanged("tipoOrgaoOficialED")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)> _
		Public Property uf() As String
			Get
				Return Me.ufField
			End Get
			Set(ByVal value As String)
				Me.ufField = value
				Me.RaisePropertyChanged("uf")
			End Set
		End Property

		Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

		''' <summary>
		''' Every setter in varaED routes through this method with a literal name, so the literal
		''' must be changed together with any property rename.
		''' </summary>
		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End Sub
	End Class
End Namespace
