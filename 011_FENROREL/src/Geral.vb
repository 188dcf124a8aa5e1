' Connects this module to its host. It reports a fixed module ID and version, decides for each
' menu name which permission enables the item and which form a click opens, and wraps two actions
' on one auto: deleting it through the talonário web service and opening its detail form. The
' constructor stores the instance in goGeral, and the Modulo helpers read the database, auxiliary
' module and general functions through it, so a Geral must be constructed before any of them runs.
' Every method turns a caught exception into a new Exception with the same message and the
' original as its inner exception.
Imports PRInfraStr.MDI.Automodulos
Imports PRInfraStr.Servidor.Permissoes

Public Class Geral
	Inherits JalsaRia.CGeralPRA

	''' <summary>
	''' Holds the most recently constructed instance. goTrataBD, goSitInf and FunGen in Modulo read
	''' through it on every call, so they fail with a null reference until New has run.
	''' </summary>
	Friend Shared goGeral As Geral

	Public Sub New()
		App = New JalsaRia.CAppVB6(System.Reflection.Assembly.GetExecutingAssembly)
		goGeral = Me
	End Sub

	Public Overrides ReadOnly Property GDDModuloID() As String
		Get
			Return "TEM"
		End Get
	End Property

	Public Overrides ReadOnly Property GDDVersaoModulo() As Integer
		Get
			Return 1
		End Get
	End Property

	Public Overrides ReadOnly Property UsandoModuloGDDauxiliar() As Boolean
		Get
			Return False
		End Get
	End Property

	Public Overrides Sub FecharJanelasAtivas()
	End Sub

	''' <summary>
	''' The host enables a menu when its permission is authorized; a name with no permission here
	''' stays disabled.
	''' </summary>
	Public Overrides Function HabilitarItemMenu(ByVal sNomeMenu As String) As Boolean
		Dim oPermissao As JalsaRia.CPermissao = PermissaoItemMenu(sNomeMenu)
		Return oPermissao IsNot Nothing AndAlso oPermissao.Autorizado()
	End Function

	''' <summary>
	''' Menu names here must match those in MenuClicado. A name missing here returns Nothing, so
	''' HabilitarItemMenu keeps that item disabled even if MenuClicado could open a form for it.
	''' mnuTEMTiposHistorico gets a Livre permission instead of a transaction check.
	''' </summary>
	Public Function PermissaoItemMenu(ByVal sNomeMenu As String) As JalsaRia.CPermissao

		Try
			Select Case sNomeMenu
				Case "mnuTEMAutoAnalise"
					Return New JalsaRia.CPermTrans("SIT", "TEM-LOT-AIT-CS", "S")
				Case "mnuTEMEquipamentos"
					Return New JalsaRia.CPermTrans("SCA", "EQP-MAN-CS", "L")
				Case "mnuTEMTaloes"
					Return New JalsaRia.CPermTrans("SIT", "TEM-TAL-CS", "S")
				Case "mnuTEMTiposTalao"
					Return New JalsaRia.CPermTrans("SIT", "TEM-TP-TAL-CS", "S")
				Case "mnuTEMTiposHistorico"
					Return New Livre
				Case "mnuTEMRelConflitoSessao"
					Return New JalsaRia.CPermTrans("SIT", "RSIT011-CS", "")
			End Select
		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try

		Return Nothing

	End Function

	''' <summary>
	''' Each call returns a new form instance. A name that is not listed returns Nothing.
	''' </summary>
	Public Overrides Function MenuClicado(ByVal sNomeMenu As String) As Object

		Try
			Select Case sNomeMenu
				Case "mnuTEMAutoAnalise"
					Return New FrmLoteAITSelecao()
				Case "mnuTEMEquipamentos"
					Return New FrmLocalizarEquiptoTEM()
				Case "mnuTEMTaloes"
					Return New FrmTaloes()
				Case "mnuTEMTiposTalao"
					Return New FrmLocalizarTipoTalao(FrmLocalizarTipoTalao.TipoTela.Consulta)
				Case "mnuTEMTiposHistorico"
					Return New FrmLocalizarTipoHistorico()
				Case "mnuTEMRelConflitoSessao"
					Return New FrmRelConflitosAIT
			End Select
		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try

		Return Nothing

	End Function

	''' <summary>
	''' Returns True once excluiAuto returns. Any failure, including a failure of the service call,
	''' surfaces as an exception, so callers never receive False.
	''' </summary>
	Public Function ExcluirAuto(ByVal lCodOat As Long, ByVal sSerie As String, ByVal sMotivo As String, ByVal sJustificativa As String) As Boolean

		Try

			ExcluirAuto = False

			Dim oTalonarioWS = CType(gFunCreateObjWebService(GetType(SitTalonarioWS.TalonarioSoapClient)), SitTalonarioWS.TalonarioSoapClient)
			Dim oAuto As New SitTalonarioWS.autoPesqED
			' CInt throws OverflowException for codes outside the Integer range. codOatSpecified
			' must be set, or the serializer leaves codOat out of the request.
			oAuto.codOat = CInt(lCodOat)
			oAuto.codOatSpecified = True
			oAuto.nsuAinfr = sSerie
			oAuto.txtMotivo = sMotivo
			oAuto.txtJustif = sJustificativa
			oTalonarioWS.excluiAuto(oAuto)

			ExcluirAuto = True

		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try

	End Function

	Public Sub DetalhesAuto(ByVal lCodOat As Long, ByVal sSerie As String)

		Try

			Dim oForm = New FrmAutoDetalhes(CInt(lCodOat), sSerie)

			JalsaRia.CFunGen.ShowForm(oForm, False)

		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try

	End Sub

End Class
