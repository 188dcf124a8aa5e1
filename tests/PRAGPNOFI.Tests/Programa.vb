' The windows and controls are created on one thread, one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program as the tests reach the module: a main window that registers PRAGPNOFI as mdiPRP
''' does and logs on (the module host then loads it), and the SOAP back end's stand-in, run
''' in-process, that ZALVORO's base address points at.
''' </summary>
Friend Class Programa

    ' The application's PRP, as EVNOZO's Geral gives it.
    Private Class PRP
        Inherits CGeralPRP

        Public Sub New()
            moApp = New CAppVB6(GetType(PRP).Assembly)
        End Sub

        Public Overrides ReadOnly Property CodeName() As String
            Get
                Return "GPN"
            End Get
        End Property
        Public Overrides Function Title() As String
            Return "Teste"
        End Function
        Public Overrides Sub ShowPreferencias()
        End Sub
        Public Overrides ReadOnly Property AtivarProgressaoNosPrControls() As Boolean
            Get
                Return False
            End Get
        End Property
        Public Overrides ReadOnly Property UsarPRBarraStatus() As Boolean
            Get
                Return False
            End Get
        End Property
        Public Overrides ReadOnly Property GDDModuloID() As String
            Get
                Return "GPT"
            End Get
        End Property
        Public Overrides ReadOnly Property GDDVersaoModulo() As Integer
            Get
                Return 1
            End Get
        End Property
        Public Overrides ReadOnly Property UsarMTM() As Boolean
            Get
                Return True
            End Get
        End Property
        Public Overrides ReadOnly Property SistemaCALMETEC() As Boolean
            Get
                Return False
            End Get
        End Property
        Public Overrides ReadOnly Property IsOffline() As Boolean
            Get
                Return False
            End Get
        End Property
        Public Overrides ReadOnly Property AmbienteOffLine() As Byte
            Get
                Return 0
            End Get
        End Property
        Public Overrides ReadOnly Property ArquivoINI() As String
            Get
                Return ""
            End Get
        End Property
        Public Overrides ReadOnly Property WindowPadraoMTM() As String
            Get
                Return "GID"
            End Get
        End Property
        Public Overrides ReadOnly Property PathPRP() As String
            Get
                Return ""
            End Get
        End Property
    End Class

    ' The main window, registering the modules in its logon as EVNOZO's mdiPRP does.
    Friend Class MDI
        Inherits frmMDIpadrao

        Private moPRP As New PRP

        Public Overrides ReadOnly Property objPRP() As CGeralPRP
            Get
                Return moPRP
            End Get
        End Property

        ' The GPN preferences (the letters' folder among them), as mdiPRP keeps them.
        Public Overrides Function objPref() As JalsaRia.Preferencias.ManutPref
            If moPref Is Nothing Then moPref = New JalsaRia.Preferencias.ManutPref(objPRP.CodeName, New ZALVORO.ConfigGPNED)
            Return moPref
        End Function

        Protected Overrides Function EfetuaLogon() As Boolean
            goAutoMod.RegistraAM("PRILAREN", "prilaren.geral", "EVNOZO")
            goAutoMod.RegistraAM("PRAGPNOFI", "pragpnofi.geral", "EVNOZO")
            Return MyBase.EfetuaLogon()
        End Function

        Public ReadOnly Property AutoModulos() As Object
            Get
                Return goAutoMod
            End Get
        End Property
    End Class

    Private Shared moServidor As SoapServices.Servidor

    ''' <summary>
    ''' Starts the SOAP stand-in once (free port) and points every environment's base address of
    ''' ZALVORO's settings at it.
    ''' </summary>
    Friend Shared Function Servidor() As SoapServices.Servidor
        If moServidor Is Nothing Then
            moServidor = SoapServices.Servidor.Inicia(0)
            Dim oTipo As Type = GetType(ZALVORO.CGpnGen).Assembly.GetType("ZALVORO.My.MySettings")
            Dim oConfig As Configuration.ApplicationSettingsBase = oTipo.GetProperty("Default").GetValue(Nothing)
            For Each sNome As String In {"EnderecoServicosProducao", "EnderecoServicosDesenvolvimento", "EnderecoServicosHomologacao"}
                oConfig(sNome) = moServidor.EnderecoBase
            Next
        End If
        Return moServidor
    End Function

    ''' <summary>
    ''' Opens the main window and waits for its logon, which loads the module. Dialogs that open on
    ''' the way are closed and their texts added to sDialogos.
    ''' </summary>
    Friend Shared Function Abre(ByRef sDialogos As String) As MDI
        Servidor()
        ' Under Mono a web-service call made on a thread that holds the windows' synchronization
        ' context now and then waits for its reply until the timeout (5 minutes); without that
        ' context it does not.
        WindowsFormsSynchronizationContext.AutoInstall = False
        Dim oMDI As New MDI
        sDialogos &= FechaDialogos(
            Sub()
                oMDI.Show()
                Dim tLimite As Date = Now.AddSeconds(30)
                Do While Not oMDI.Text.Contains("[") And Now < tLimite
                    Application.DoEvents()
                    Threading.Thread.Sleep(20)
                Loop
            End Sub)
        Return oMDI
    End Function

    Friend Shared Function Modulo(ByVal oMDI As MDI) As PRAGPNOFI.Geral
        Return CType(oMDI.AutoModulos, Object).PegaAutoModulo("PRAGPNOFI")
    End Function

    ''' <summary>
    ''' Runs the action; every modal window that opens meanwhile is handed once to oNaJanela (the
    ''' user's part: it returns True when it took the window, which is then closed only if it is
    ''' still open at a later check) and otherwise closed. The texts of the windows are returned.
    ''' </summary>
    Friend Shared Function FechaDialogos(ByVal oAcao As Action, Optional ByVal oNaJanela As Func(Of Form, Boolean) = Nothing) As String
        Dim sDialogos As String = ""
        Dim aVistas As New HashSet(Of Form)
        Dim oGuarda As New Timer With {.Interval = 200}
        AddHandler oGuarda.Tick, Sub()
                                     For Each oJanela As Form In Application.OpenForms.Cast(Of Form).ToList()
                                         If oJanela.Modal AndAlso Not oJanela.IsDisposed AndAlso oJanela.Visible Then
                                             If aVistas.Add(oJanela) Then
                                                 sDialogos &= TextosDe(oJanela) & vbNewLine
                                                 If oNaJanela IsNot Nothing AndAlso oNaJanela(oJanela) Then Continue For
                                             End If
                                             oJanela.Close()
                                         End If
                                     Next
                                 End Sub
        oGuarda.Start()
        Try
            oAcao()
        Finally
            oGuarda.Stop()
        End Try
        Return sDialogos
    End Function

    ''' <summary>The lines the SOAP stand-in logged (one per call) since line iDesde.</summary>
    Friend Shared Function Chamadas(Optional ByVal iDesde As Integer = 0) As String()
        Return IO.File.ReadAllLines(SoapServices.Log.Arquivo).Skip(iDesde).ToArray()
    End Function

    ''' <summary>The control named sNome inside oRaiz (the forms' fields are Friend).</summary>
    Friend Shared Function Controle(Of T As Control)(ByVal oRaiz As Control, ByVal sNome As String) As T
        Return CType(oRaiz.Controls.Find(sNome, True).First(), T)
    End Function

    ''' <summary>The first control of type T inside oRaiz.</summary>
    Friend Shared Function Primeiro(Of T As Control)(ByVal oRaiz As Control) As T
        For Each oFilho As Control In oRaiz.Controls
            If TypeOf oFilho Is T Then Return CType(oFilho, T)
            Dim oAchado As T = Primeiro(Of T)(oFilho)
            If oAchado IsNot Nothing Then Return oAchado
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Clicks the button named sNome inside oRaiz once the window's message loop runs again (so
    ''' that a window it opens is seen by FechaDialogos).
    ''' </summary>
    Friend Shared Sub Clica(ByVal oRaiz As Control, ByVal sNome As String)
        Dim oBotao As Button = Controle(Of Button)(oRaiz, sNome)
        oRaiz.BeginInvoke(New Action(AddressOf oBotao.PerformClick))
    End Sub

    Private Shared Function TextosDe(ByVal oControle As Control) As String
        Dim sTexto As String = oControle.Text
        For Each oFilho As Control In oControle.Controls
            sTexto &= "|" & TextosDe(oFilho)
        Next
        Return sTexto
    End Function

End Class
