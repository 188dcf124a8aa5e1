''' <summary>
''' Geral configures this module for the JalsaRia.CGeralPRP base class by overriding its members,
''' mostly with fixed codes, titles and feature flags. The constructor must run first: it builds the
''' inherited moApp from the executing assembly. AMglobal reaches the shared system object and casts
''' it to ObveTra._CSysCom, and PathPRP works out the folder the assembly was loaded from.
''' </summary>
Public Class Geral
	Inherits JalsaRia.CGeralPRP

	Public ReadOnly Property AMglobal()
		Get
			' With no As clause the property is typed Object; CType throws if pSysComInterno is
			' not an ObveTra._CSysCom.
			Return CType(JalsaRia.CFunGen.pSysComInterno, ObveTra._CSysCom).pAutoModulos
		End Get
	End Property

	''' --------------------------------------------------------------------------------------------
	Public Sub New()
		'
		' Construtor
		'
		Try
			' moApp is not declared here, so it is inherited from CGeralPRP and is bound to this
			' assembly rather than to the calling one.
			moApp = New JalsaRia.CAppVB6(Reflection.Assembly.GetExecutingAssembly)
		Catch ex As Exception
			' The original exception is passed as the inner exception, so its details survive
			' under the module-specific message.
			Throw New Exception("Erro na criação da classe Geral da EVNOZO", ex)
		End Try
	End Sub

	Public Overrides ReadOnly Property CodeName() As String
		Get
			Return "GPN"
		End Get
	End Property

	''' --------------------------------------------------------------------------------------------
	Public Overrides Function Title() As String
		Return "GID Penalidades"
	End Function

	''' --------------------------------------------------------------------------------------------
	Public Overrides Sub ShowPreferencias()

	End Sub

	''' --------------------------------------------------------------------------------------------
	Public Overrides ReadOnly Property AtivarProgressaoNosPrControls() As Boolean
		Get
			Return False
		End Get
	End Property

	''' --------------------------------------------------------------------------------------------
	Public Overrides ReadOnly Property GDDModuloID() As String
		Get
			Return "GPT"
		End Get
	End Property

	''' --------------------------------------------------------------------------------------------
	Public Overrides ReadOnly Property GDDVersaoModulo() As Integer
		Get
			Return 1
		End Get
	End Property

	' evento 17719, inicio
	''' ------------------------------------------------------------------------------------------------
	Public Overrides ReadOnly Property SistemaCALMETEC() As Boolean
		Get
			Return True
		End Get
	End Property
	' evento 17719, inicio

	Public Overrides ReadOnly Property UsarMTM() As Boolean
		Get
			Return True
		End Get
	End Property

	''' --------------------------------------------------------------------------------------------
	Public Overrides ReadOnly Property UsarPRBarraStatus() As Boolean
		Get
			Return False
		End Get
	End Property

	''' --------------------------------------------------------------------------------------------
	Public Overrides ReadOnly Property IsOffline() As Boolean
		Get
			Return False
		End Get
	End Property

	''' --------------------------------------------------------------------------------------------
	Public Overrides ReadOnly Property AmbienteOffLine() As Byte
		Get
			Try
				Return 0
			Catch ex As Exception
				Throw New Exception("Erro no retorno da propriedade AmbienteOffLine da EVNOZO", ex)
			End Try
		End Get
	End Property

	' programa que existe upgrade para versões anteriores
	''' --------------------------------------------------------------------------------------------
	Public Overrides ReadOnly Property ArquivoINI() As String
		Get
			Return ""
		End Get
	End Property

	''' --------------------------------------------------------------------------------------------
	Public Overrides ReadOnly Property WindowPadraoMTM() As String
		Get
			Return "GID"
		End Get
	End Property

	''' --------------------------------------------------------------------------------------------
	Public Overrides ReadOnly Property PathPRP() As String
		Get
			Dim sImageLocation As String = System.Reflection.Assembly.GetExecutingAssembly().Location
			' The string "\" is converted to a one-character array. For "C:\App\EVNOZO.dll" the
			' last backslash is at index 6.
			Dim posDir As Integer = sImageLocation.LastIndexOfAny("\")
			posDir += 1
			' Continuing the example, Substring(0, 7) gives "C:\App\", which keeps the trailing
			' backslash. With no backslash at all, -1 + 1 gives 0 and an empty string is returned.
			Return sImageLocation.Substring(0, posDir)

		End Get
	End Property
End Class
