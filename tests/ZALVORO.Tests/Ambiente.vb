''' <summary>
''' Test helpers: a GPN module whose main window is SistemaTeste, the stand-in of the main window
''' and of its CSysCom (environment, session ticket); the base address setting of an environment,
''' set as the program's configuration would; and the SOAP stand-in of the services at that address.
''' </summary>
Public Class ModuloTeste
    Inherits JalsaRia.CGeralPRA

    Public ReadOnly Sistema As New SistemaTeste

    Public Sub New()
        ObjInterface = Sistema
    End Sub

    Public Overrides Function MenuClicado(ByVal sNomeMenu As String) As Object
        Return Nothing
    End Function

    Public Overrides Function HabilitarItemMenu(ByVal sNomeMenu As String) As Boolean
        Return False
    End Function

    Public Overrides ReadOnly Property GDDModuloID() As String
        Get
            Return "GPN"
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
    ''' Makes this module the one CGpnGen works for, in environment iAmbiente.
    ''' </summary>
    Public Shared Function Ativa(ByVal iAmbiente As Integer, Optional ByVal sTicket As String = "T1") As ModuloTeste
        Dim oModulo As New ModuloTeste
        oModulo.Sistema.AmbienteAtual = iAmbiente
        oModulo.Sistema.Ticket = sTicket
        CGpnGen.goGeral = oModulo
        Return oModulo
    End Function

    ''' <summary>
    ''' Starts the stand-in of the GPN services (stubs/SoapServices) on a free port and points
    ''' environment iAmbiente, made current, at it.
    ''' </summary>
    Public Shared Function IniciaServicos(ByVal iAmbiente As Integer) As SoapServices.Servidor
        Dim oServidor = SoapServices.Servidor.Inicia(0, {GetType(CGpnGen).Assembly.Location})
        Ativa(iAmbiente)
        DefineEndereco(iAmbiente, oServidor.EnderecoBase)
        Return oServidor
    End Function

    ''' <summary>
    ''' Sets the base address of environment iAmbiente (0, 1, 2) in ZALVORO's settings.
    ''' </summary>
    Public Shared Sub DefineEndereco(ByVal iAmbiente As Integer, ByVal sEndereco As String)
        Dim oTipo As Type = GetType(CGpnGen).Assembly.GetType("ZALVORO.My.MySettings")
        Dim oConfig As System.Configuration.SettingsBase = oTipo.GetProperty("Default").GetValue(Nothing, Nothing)
        oConfig({"EnderecoServicosProducao", "EnderecoServicosDesenvolvimento", "EnderecoServicosHomologacao"}(iAmbiente)) = sEndereco
    End Sub
End Class

Public Class SistemaTeste
    Public AmbienteAtual As Integer
    Public Ticket As String

    Public ReadOnly Property pMDI() As Object
        Get
            Return Me
        End Get
    End Property

    Public ReadOnly Property objSysCOM() As Object
        Get
            Return Me
        End Get
    End Property

    Public Function Ambiente() As Integer
        Return AmbienteAtual
    End Function

    Public Function GetObjSessao(ByVal vChave As String, ByRef obj As Object) As Boolean
        If Ticket Is Nothing OrElse vChave <> "LG30JV3gT30" Then Return False
        obj = Ticket
        Return True
    End Function
End Class
